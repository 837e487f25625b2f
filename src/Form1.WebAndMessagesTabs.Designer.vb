Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeWebAndMessagesTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TreeView1.SelectedImageKey = "cv.png"
        Me.TreeView1.Size = New System.Drawing.Size(245, 291)
        Me.TreeView1.TabIndex = 2
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel4.Controls.Add(Me.Button47)
        Me.Panel4.Controls.Add(Me.txtFindLast)
        Me.Panel4.Controls.Add(Me.Label31)
        Me.Panel4.Controls.Add(Me.Button41)
        Me.Panel4.Controls.Add(Me.Button39)
        Me.Panel4.Controls.Add(Me.btnSelect)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1026, 49)
        Me.Panel4.TabIndex = 1
        '
        'Button47
        '
        Me.Button47.BackgroundImage = CType(resources.GetObject("Button47.BackgroundImage"), System.Drawing.Image)
        Me.Button47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button47.Image = CType(resources.GetObject("Button47.Image"), System.Drawing.Image)
        Me.Button47.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button47.Location = New System.Drawing.Point(751, 3)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(114, 41)
        Me.Button47.TabIndex = 5
        Me.Button47.Text = "Find"
        Me.Button47.UseVisualStyleBackColor = True
        '
        'txtFindLast
        '
        Me.txtFindLast.BackColor = System.Drawing.Color.Khaki
        Me.txtFindLast.Location = New System.Drawing.Point(543, 15)
        Me.txtFindLast.Name = "txtFindLast"
        Me.txtFindLast.Size = New System.Drawing.Size(202, 25)
        Me.txtFindLast.TabIndex = 4
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(444, 14)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(82, 22)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Lastname"
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.BackgroundImage = CType(resources.GetObject("Button41.BackgroundImage"), System.Drawing.Image)
        Me.Button41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button41.Image = CType(resources.GetObject("Button41.Image"), System.Drawing.Image)
        Me.Button41.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button41.Location = New System.Drawing.Point(291, 3)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(147, 46)
        Me.Button41.TabIndex = 2
        Me.Button41.Text = "Export to Excel"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.BackgroundImage = CType(resources.GetObject("Button39.BackgroundImage"), System.Drawing.Image)
        Me.Button39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button39.Image = CType(resources.GetObject("Button39.Image"), System.Drawing.Image)
        Me.Button39.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button39.Location = New System.Drawing.Point(137, 3)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(148, 46)
        Me.Button39.TabIndex = 1
        Me.Button39.Text = "New Contact"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'btnSelect
        '
        Me.btnSelect.BackColor = System.Drawing.Color.White
        Me.btnSelect.BackgroundImage = CType(resources.GetObject("btnSelect.BackgroundImage"), System.Drawing.Image)
        Me.btnSelect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSelect.Enabled = False
        Me.btnSelect.Image = CType(resources.GetObject("btnSelect.Image"), System.Drawing.Image)
        Me.btnSelect.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnSelect.Location = New System.Drawing.Point(3, 4)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(128, 46)
        Me.btnSelect.TabIndex = 0
        Me.btnSelect.Text = "Select"
        Me.btnSelect.UseVisualStyleBackColor = False
        '
        'ToolStrip5
        '
        Me.ToolStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton13})
        Me.ToolStrip5.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip5.Name = "ToolStrip5"
        Me.ToolStrip5.Size = New System.Drawing.Size(1037, 25)
        Me.ToolStrip5.TabIndex = 0
        Me.ToolStrip5.Text = "ToolStrip5"
        Me.ToolStrip5.Visible = False
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton13.Image = CType(resources.GetObject("ToolStripButton13.Image"), System.Drawing.Image)
        Me.ToolStripButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton13.Name = "ToolStripButton13"
        Me.ToolStripButton13.Size = New System.Drawing.Size(64, 22)
        Me.ToolStripButton13.Text = "Select"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.WebBrowser1)
        Me.TabPage3.Controls.Add(Me.ToolStrip3)
        Me.TabPage3.Controls.Add(Me.ToolStrip9)
        Me.TabPage3.Controls.Add(Me.ToolStrip8)
        Me.TabPage3.Controls.Add(Me.ToolStrip7)
        Me.TabPage3.Location = New System.Drawing.Point(4, 27)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1276, 634)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Web Search"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1276, 634)
        Me.WebBrowser1.TabIndex = 6
        '
        'ToolStrip3
        '
        Me.ToolStrip3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton2, Me.ToolStripLabel1, Me.txtWebS, Me.ToolStripButton1, Me.ToolStripDropDownButton2, Me.cmbBrowser, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripDropDownButton4, Me.ToolStripButton14})
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Size = New System.Drawing.Size(1276, 26)
        Me.ToolStrip3.TabIndex = 5
        Me.ToolStrip3.Text = "Print"
        Me.ToolStrip3.UseWaitCursor = True
        Me.ToolStrip3.Visible = False
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Navigate Back"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Navigate Forward"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(66, 23)
        Me.ToolStripButton2.Text = "Home"
        Me.ToolStripButton2.ToolTipText = "Home"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(97, 23)
        Me.ToolStripLabel1.Text = "Search Web"
        '
        'txtWebS
        '
        Me.txtWebS.BackColor = System.Drawing.SystemColors.Info
        Me.txtWebS.Name = "txtWebS"
        Me.txtWebS.Size = New System.Drawing.Size(200, 26)
        Me.txtWebS.ToolTipText = "Type in text to search the web"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(47, 23)
        Me.ToolStripButton1.Text = "Go"
        '
        'ToolStripDropDownButton2
        '
        Me.ToolStripDropDownButton2.BackgroundImage = CType(resources.GetObject("ToolStripDropDownButton2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripDropDownButton2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerizonToolStripMenuItem, Me.GmailToolStripMenuItem, Me.HotMailToolStripMenuItem, Me.YahooToolStripMenuItem, Me.ComcastToolStripMenuItem, Me.AOLToolStripMenuItem, Me.FaceBookToolStripMenuItem, Me.PlentyOfFishToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.LinkToolStripMenuItem, Me.PandoraToolStripMenuItem, Me.YouTubeToolStripMenuItem, Me.tsEmail, Me.tsPassword})
        Me.ToolStripDropDownButton2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton2.Image = CType(resources.GetObject("ToolStripDropDownButton2.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton2.Name = "ToolStripDropDownButton2"
        Me.ToolStripDropDownButton2.Size = New System.Drawing.Size(125, 23)
        Me.ToolStripDropDownButton2.Text = "ONLINE Email"
        '
        'VerizonToolStripMenuItem
        '
        Me.VerizonToolStripMenuItem.BackgroundImage = CType(resources.GetObject("VerizonToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.VerizonToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.VerizonToolStripMenuItem.Image = CType(resources.GetObject("VerizonToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VerizonToolStripMenuItem.Name = "VerizonToolStripMenuItem"
        Me.VerizonToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.VerizonToolStripMenuItem.Text = "Verizon"
        '
        'GmailToolStripMenuItem
        '
        Me.GmailToolStripMenuItem.BackgroundImage = CType(resources.GetObject("GmailToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.GmailToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.GmailToolStripMenuItem.Image = CType(resources.GetObject("GmailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GmailToolStripMenuItem.Name = "GmailToolStripMenuItem"
        Me.GmailToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.GmailToolStripMenuItem.Text = "Gmail"
        '
        'HotMailToolStripMenuItem
        '
        Me.HotMailToolStripMenuItem.BackgroundImage = CType(resources.GetObject("HotMailToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.HotMailToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HotMailToolStripMenuItem.Image = CType(resources.GetObject("HotMailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HotMailToolStripMenuItem.Name = "HotMailToolStripMenuItem"
        Me.HotMailToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.HotMailToolStripMenuItem.Text = "HotMail"
        '
        'YahooToolStripMenuItem
        '
        Me.YahooToolStripMenuItem.BackgroundImage = CType(resources.GetObject("YahooToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.YahooToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.YahooToolStripMenuItem.Image = CType(resources.GetObject("YahooToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YahooToolStripMenuItem.Name = "YahooToolStripMenuItem"
        Me.YahooToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.YahooToolStripMenuItem.Text = "Yahoo"
        '
        'ComcastToolStripMenuItem
        '
        Me.ComcastToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ComcastToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ComcastToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ComcastToolStripMenuItem.Image = CType(resources.GetObject("ComcastToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ComcastToolStripMenuItem.Name = "ComcastToolStripMenuItem"
        Me.ComcastToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.ComcastToolStripMenuItem.Text = "Comcast"
        '
        'AOLToolStripMenuItem
        '
        Me.AOLToolStripMenuItem.BackgroundImage = CType(resources.GetObject("AOLToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.AOLToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AOLToolStripMenuItem.Image = CType(resources.GetObject("AOLToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AOLToolStripMenuItem.Name = "AOLToolStripMenuItem"
        Me.AOLToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.AOLToolStripMenuItem.Text = "AOL"
        '
        'FaceBookToolStripMenuItem
        '
        Me.FaceBookToolStripMenuItem.BackgroundImage = CType(resources.GetObject("FaceBookToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.FaceBookToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FaceBookToolStripMenuItem.Image = CType(resources.GetObject("FaceBookToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FaceBookToolStripMenuItem.Name = "FaceBookToolStripMenuItem"
        Me.FaceBookToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.FaceBookToolStripMenuItem.Text = "FaceBook"
        '
        'PlentyOfFishToolStripMenuItem
        '
        Me.PlentyOfFishToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PlentyOfFishToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PlentyOfFishToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PlentyOfFishToolStripMenuItem.Image = CType(resources.GetObject("PlentyOfFishToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PlentyOfFishToolStripMenuItem.Name = "PlentyOfFishToolStripMenuItem"
        Me.PlentyOfFishToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PlentyOfFishToolStripMenuItem.Text = "Plenty of Fish"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.BackgroundImage = CType(resources.GetObject("TwitterToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.TwitterToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TwitterToolStripMenuItem.Image = CType(resources.GetObject("TwitterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'LinkToolStripMenuItem
        '
        Me.LinkToolStripMenuItem.BackgroundImage = CType(resources.GetObject("LinkToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.LinkToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.LinkToolStripMenuItem.Image = CType(resources.GetObject("LinkToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LinkToolStripMenuItem.Name = "LinkToolStripMenuItem"
        Me.LinkToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.LinkToolStripMenuItem.Text = "Linkedin"
        '
        'PandoraToolStripMenuItem
        '
        Me.PandoraToolStripMenuItem.BackgroundImage = CType(resources.GetObject("PandoraToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.PandoraToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PandoraToolStripMenuItem.Image = CType(resources.GetObject("PandoraToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PandoraToolStripMenuItem.Name = "PandoraToolStripMenuItem"
        Me.PandoraToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.PandoraToolStripMenuItem.Text = "Pandora"
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.BackgroundImage = CType(resources.GetObject("YouTubeToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.YouTubeToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.YouTubeToolStripMenuItem.Image = CType(resources.GetObject("YouTubeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'tsEmail
        '
        Me.tsEmail.BackgroundImage = CType(resources.GetObject("tsEmail.BackgroundImage"), System.Drawing.Image)
        Me.tsEmail.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tsEmail.Image = CType(resources.GetObject("tsEmail.Image"), System.Drawing.Image)
        Me.tsEmail.Name = "tsEmail"
        Me.tsEmail.Size = New System.Drawing.Size(163, 22)
        Me.tsEmail.Text = "Email Address"
        '
        'tsPassword
        '
        Me.tsPassword.BackgroundImage = CType(resources.GetObject("tsPassword.BackgroundImage"), System.Drawing.Image)
        Me.tsPassword.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.tsPassword.Image = CType(resources.GetObject("tsPassword.Image"), System.Drawing.Image)
        Me.tsPassword.Name = "tsPassword"
        Me.tsPassword.Size = New System.Drawing.Size(163, 22)
        Me.tsPassword.Text = "Password"
        '
        'cmbBrowser
        '
        Me.cmbBrowser.BackColor = System.Drawing.SystemColors.Info
        Me.cmbBrowser.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbBrowser.Name = "cmbBrowser"
        Me.cmbBrowser.Size = New System.Drawing.Size(199, 26)
        Me.cmbBrowser.ToolTipText = "type in website without http:///www"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(51, 23)
        Me.ToolStripButton5.Text = "Go!"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(57, 23)
        Me.ToolStripButton6.Text = "Print"
        '
        'ToolStripDropDownButton4
        '
        Me.ToolStripDropDownButton4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetFavoritesToolStripMenuItem})
        Me.ToolStripDropDownButton4.Image = CType(resources.GetObject("ToolStripDropDownButton4.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton4.Name = "ToolStripDropDownButton4"
        Me.ToolStripDropDownButton4.Size = New System.Drawing.Size(109, 23)
        Me.ToolStripDropDownButton4.Text = "IE Favorites"
        '
        'GetFavoritesToolStripMenuItem
        '
        Me.GetFavoritesToolStripMenuItem.Image = CType(resources.GetObject("GetFavoritesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GetFavoritesToolStripMenuItem.Name = "GetFavoritesToolStripMenuItem"
        Me.GetFavoritesToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.GetFavoritesToolStripMenuItem.Text = "Get Favorites"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Image = CType(resources.GetObject("ToolStripButton14.Image"), System.Drawing.Image)
        Me.ToolStripButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton14.Name = "ToolStripButton14"
        Me.ToolStripButton14.Size = New System.Drawing.Size(128, 23)
        Me.ToolStripButton14.Text = "Go to a Web Site"
        '
        'ToolStrip9
        '
        Me.ToolStrip9.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip9.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton29, Me.ToolStripButton30, Me.ToolStripButton31, Me.ToolStripLabel5, Me.ToolStripTextBox3, Me.ToolStripButton32, Me.ToolStripDropDownButton13, Me.ToolStripComboBox3, Me.ToolStripButton33, Me.ToolStripButton34, Me.ToolStripDropDownButton14, Me.ToolStripButton35})
        Me.ToolStrip9.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip9.Name = "ToolStrip9"
        Me.ToolStrip9.Size = New System.Drawing.Size(1276, 26)
        Me.ToolStrip9.TabIndex = 4
        Me.ToolStrip9.Text = "Print"
        Me.ToolStrip9.Visible = False
        '
        'ToolStripButton29
        '
        Me.ToolStripButton29.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton29.Image = CType(resources.GetObject("ToolStripButton29.Image"), System.Drawing.Image)
        Me.ToolStripButton29.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton29.Name = "ToolStripButton29"
        Me.ToolStripButton29.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripButton29.Text = "ToolStripButton3"
        Me.ToolStripButton29.ToolTipText = "Navigate Back"
        '
        'ToolStripButton30
        '
        Me.ToolStripButton30.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton30.Image = CType(resources.GetObject("ToolStripButton30.Image"), System.Drawing.Image)
        Me.ToolStripButton30.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton30.Name = "ToolStripButton30"
        Me.ToolStripButton30.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripButton30.Text = "ToolStripButton4"
        Me.ToolStripButton30.ToolTipText = "Navigate Forward"
        '
        'ToolStripButton31
        '
        Me.ToolStripButton31.Image = CType(resources.GetObject("ToolStripButton31.Image"), System.Drawing.Image)
        Me.ToolStripButton31.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton31.Name = "ToolStripButton31"
        Me.ToolStripButton31.Size = New System.Drawing.Size(66, 23)
        Me.ToolStripButton31.Text = "Home"
        Me.ToolStripButton31.ToolTipText = "Home"
        '
        'ToolStripLabel5
        '
        Me.ToolStripLabel5.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel5.Name = "ToolStripLabel5"
        Me.ToolStripLabel5.Size = New System.Drawing.Size(97, 23)
        Me.ToolStripLabel5.Text = "Search Web"
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(200, 26)
        Me.ToolStripTextBox3.ToolTipText = "Type in text to search the web"
        '
        'ToolStripButton32
        '
        Me.ToolStripButton32.Image = CType(resources.GetObject("ToolStripButton32.Image"), System.Drawing.Image)
        Me.ToolStripButton32.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton32.Name = "ToolStripButton32"
        Me.ToolStripButton32.Size = New System.Drawing.Size(47, 23)
        Me.ToolStripButton32.Text = "Go"
        '
        'ToolStripDropDownButton13
        '
        Me.ToolStripDropDownButton13.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29})
        Me.ToolStripDropDownButton13.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton13.Image = CType(resources.GetObject("ToolStripDropDownButton13.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton13.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton13.Name = "ToolStripDropDownButton13"
        Me.ToolStripDropDownButton13.Size = New System.Drawing.Size(125, 23)
        Me.ToolStripDropDownButton13.Text = "ONLINE Email"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Image = CType(resources.GetObject("ToolStripMenuItem21.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem21.Text = "Verizon"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Image = CType(resources.GetObject("ToolStripMenuItem22.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem22.Text = "Yahoo"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Image = CType(resources.GetObject("ToolStripMenuItem23.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem23.Text = "Gmail"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Image = CType(resources.GetObject("ToolStripMenuItem24.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem24.Text = "HotMail"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Image = My.Resources.bank
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem25.Text = "FaceBook"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Image = CType(resources.GetObject("ToolStripMenuItem26.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem26.Text = "Twitter"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Image = CType(resources.GetObject("ToolStripMenuItem27.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem27.Text = "YouTube"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Image = CType(resources.GetObject("ToolStripMenuItem28.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem28.Text = "Email Address"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Image = CType(resources.GetObject("ToolStripMenuItem29.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem29.Text = "Password"
        '
        'ToolStripComboBox3
        '
        Me.ToolStripComboBox3.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripComboBox3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox3.Name = "ToolStripComboBox3"
        Me.ToolStripComboBox3.Size = New System.Drawing.Size(199, 26)
        Me.ToolStripComboBox3.ToolTipText = "type in website without http:///www"
        '
        'ToolStripButton33
        '
        Me.ToolStripButton33.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton33.Image = CType(resources.GetObject("ToolStripButton33.Image"), System.Drawing.Image)
        Me.ToolStripButton33.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton33.Name = "ToolStripButton33"
        Me.ToolStripButton33.Size = New System.Drawing.Size(51, 23)
        Me.ToolStripButton33.Text = "Go!"
        '
        'ToolStripButton34
        '
        Me.ToolStripButton34.Image = CType(resources.GetObject("ToolStripButton34.Image"), System.Drawing.Image)
        Me.ToolStripButton34.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton34.Name = "ToolStripButton34"
        Me.ToolStripButton34.Size = New System.Drawing.Size(57, 23)
        Me.ToolStripButton34.Text = "Print"
        '
        'ToolStripDropDownButton14
        '
        Me.ToolStripDropDownButton14.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem30})
        Me.ToolStripDropDownButton14.Image = CType(resources.GetObject("ToolStripDropDownButton14.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton14.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton14.Name = "ToolStripDropDownButton14"
        Me.ToolStripDropDownButton14.Size = New System.Drawing.Size(109, 23)
        Me.ToolStripDropDownButton14.Text = "IE Favorites"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Image = CType(resources.GetObject("ToolStripMenuItem30.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem30.Text = "Get Favorites"
        '
        'ToolStripButton35
        '
        Me.ToolStripButton35.Image = CType(resources.GetObject("ToolStripButton35.Image"), System.Drawing.Image)
        Me.ToolStripButton35.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton35.Name = "ToolStripButton35"
        Me.ToolStripButton35.Size = New System.Drawing.Size(128, 23)
        Me.ToolStripButton35.Text = "Go to a Web Site"
        '
        'ToolStrip8
        '
        Me.ToolStrip8.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip8.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton22, Me.ToolStripButton23, Me.ToolStripButton24, Me.ToolStripLabel4, Me.ToolStripTextBox2, Me.ToolStripButton25, Me.ToolStripDropDownButton11, Me.ToolStripComboBox2, Me.ToolStripButton26, Me.ToolStripButton27, Me.ToolStripDropDownButton12, Me.ToolStripButton28})
        Me.ToolStrip8.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip8.Name = "ToolStrip8"
        Me.ToolStrip8.Size = New System.Drawing.Size(1276, 26)
        Me.ToolStrip8.TabIndex = 3
        Me.ToolStrip8.Text = "Print"
        Me.ToolStrip8.Visible = False
        '
        'ToolStripButton22
        '
        Me.ToolStripButton22.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton22.Image = CType(resources.GetObject("ToolStripButton22.Image"), System.Drawing.Image)
        Me.ToolStripButton22.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton22.Name = "ToolStripButton22"
        Me.ToolStripButton22.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripButton22.Text = "ToolStripButton3"
        Me.ToolStripButton22.ToolTipText = "Navigate Back"
        '
        'ToolStripButton23
        '
        Me.ToolStripButton23.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton23.Image = CType(resources.GetObject("ToolStripButton23.Image"), System.Drawing.Image)
        Me.ToolStripButton23.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton23.Name = "ToolStripButton23"
        Me.ToolStripButton23.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripButton23.Text = "ToolStripButton4"
        Me.ToolStripButton23.ToolTipText = "Navigate Forward"
        '
        'ToolStripButton24
        '
        Me.ToolStripButton24.Image = CType(resources.GetObject("ToolStripButton24.Image"), System.Drawing.Image)
        Me.ToolStripButton24.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton24.Name = "ToolStripButton24"
        Me.ToolStripButton24.Size = New System.Drawing.Size(66, 23)
        Me.ToolStripButton24.Text = "Home"
        Me.ToolStripButton24.ToolTipText = "Home"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(97, 23)
        Me.ToolStripLabel4.Text = "Search Web"
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(200, 26)
        Me.ToolStripTextBox2.ToolTipText = "Type in text to search the web"
        '
        'ToolStripButton25
        '
        Me.ToolStripButton25.Image = CType(resources.GetObject("ToolStripButton25.Image"), System.Drawing.Image)
        Me.ToolStripButton25.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton25.Name = "ToolStripButton25"
        Me.ToolStripButton25.Size = New System.Drawing.Size(47, 23)
        Me.ToolStripButton25.Text = "Go"
        '
        'ToolStripDropDownButton11
        '
        Me.ToolStripDropDownButton11.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.ToolStripDropDownButton11.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton11.Image = CType(resources.GetObject("ToolStripDropDownButton11.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton11.Name = "ToolStripDropDownButton11"
        Me.ToolStripDropDownButton11.Size = New System.Drawing.Size(125, 23)
        Me.ToolStripDropDownButton11.Text = "ONLINE Email"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem11.Text = "Verizon"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem12.Text = "Yahoo"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem13.Text = "Gmail"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem14.Text = "HotMail"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = My.Resources.bank
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem15.Text = "FaceBook"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem16.Text = "Twitter"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Image = CType(resources.GetObject("ToolStripMenuItem17.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem17.Text = "YouTube"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem18.Text = "Email Address"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem19.Text = "Password"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripComboBox2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(199, 26)
        Me.ToolStripComboBox2.ToolTipText = "type in website without http:///www"
        '
        'ToolStripButton26
        '
        Me.ToolStripButton26.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton26.Image = CType(resources.GetObject("ToolStripButton26.Image"), System.Drawing.Image)
        Me.ToolStripButton26.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton26.Name = "ToolStripButton26"
        Me.ToolStripButton26.Size = New System.Drawing.Size(51, 23)
        Me.ToolStripButton26.Text = "Go!"
        '
        'ToolStripButton27
        '
        Me.ToolStripButton27.Image = CType(resources.GetObject("ToolStripButton27.Image"), System.Drawing.Image)
        Me.ToolStripButton27.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton27.Name = "ToolStripButton27"
        Me.ToolStripButton27.Size = New System.Drawing.Size(57, 23)
        Me.ToolStripButton27.Text = "Print"
        '
        'ToolStripDropDownButton12
        '
        Me.ToolStripDropDownButton12.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20})
        Me.ToolStripDropDownButton12.Image = CType(resources.GetObject("ToolStripDropDownButton12.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton12.Name = "ToolStripDropDownButton12"
        Me.ToolStripDropDownButton12.Size = New System.Drawing.Size(109, 23)
        Me.ToolStripDropDownButton12.Text = "IE Favorites"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem20.Text = "Get Favorites"
        '
        'ToolStripButton28
        '
        Me.ToolStripButton28.Image = CType(resources.GetObject("ToolStripButton28.Image"), System.Drawing.Image)
        Me.ToolStripButton28.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton28.Name = "ToolStripButton28"
        Me.ToolStripButton28.Size = New System.Drawing.Size(128, 23)
        Me.ToolStripButton28.Text = "Go to a Web Site"
        '
        'ToolStrip7
        '
        Me.ToolStrip7.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip7.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripLabel3, Me.ToolStripTextBox1, Me.ToolStripButton18, Me.ToolStripDropDownButton9, Me.ToolStripComboBox1, Me.ToolStripButton19, Me.ToolStripButton20, Me.ToolStripDropDownButton10, Me.ToolStripButton21})
        Me.ToolStrip7.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip7.Name = "ToolStrip7"
        Me.ToolStrip7.Size = New System.Drawing.Size(1276, 26)
        Me.ToolStrip7.TabIndex = 1
        Me.ToolStrip7.Text = "Print"
        Me.ToolStrip7.Visible = False
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton15.Image = CType(resources.GetObject("ToolStripButton15.Image"), System.Drawing.Image)
        Me.ToolStripButton15.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton15.Name = "ToolStripButton15"
        Me.ToolStripButton15.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripButton15.Text = "ToolStripButton3"
        Me.ToolStripButton15.ToolTipText = "Navigate Back"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton16.Image = CType(resources.GetObject("ToolStripButton16.Image"), System.Drawing.Image)
        Me.ToolStripButton16.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton16.Name = "ToolStripButton16"
        Me.ToolStripButton16.Size = New System.Drawing.Size(23, 23)
        Me.ToolStripButton16.Text = "ToolStripButton4"
        Me.ToolStripButton16.ToolTipText = "Navigate Forward"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.Image = CType(resources.GetObject("ToolStripButton17.Image"), System.Drawing.Image)
        Me.ToolStripButton17.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton17.Name = "ToolStripButton17"
        Me.ToolStripButton17.Size = New System.Drawing.Size(66, 23)
        Me.ToolStripButton17.Text = "Home"
        Me.ToolStripButton17.ToolTipText = "Home"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(97, 23)
        Me.ToolStripLabel3.Text = "Search Web"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(200, 26)
        Me.ToolStripTextBox1.ToolTipText = "Type in text to search the web"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.Image = CType(resources.GetObject("ToolStripButton18.Image"), System.Drawing.Image)
        Me.ToolStripButton18.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton18.Name = "ToolStripButton18"
        Me.ToolStripButton18.Size = New System.Drawing.Size(47, 23)
        Me.ToolStripButton18.Text = "Go"
        '
        'ToolStripDropDownButton9
        '
        Me.ToolStripDropDownButton9.BackgroundImage = CType(resources.GetObject("ToolStripDropDownButton9.BackgroundImage"), System.Drawing.Image)
        Me.ToolStripDropDownButton9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripDropDownButton9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ComcastToolStripMenuItem1, Me.AolToolStripMenuItem1, Me.LinkedInToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9})
        Me.ToolStripDropDownButton9.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton9.Image = CType(resources.GetObject("ToolStripDropDownButton9.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton9.Name = "ToolStripDropDownButton9"
        Me.ToolStripDropDownButton9.Size = New System.Drawing.Size(125, 23)
        Me.ToolStripDropDownButton9.Text = "ONLINE Email"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem1.Text = "Verizon"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Image = CType(resources.GetObject("ToolStripMenuItem2.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem2.Text = "Yahoo"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Image = CType(resources.GetObject("ToolStripMenuItem3.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem3.Text = "Gmail"
        '
        'ComcastToolStripMenuItem1
        '
        Me.ComcastToolStripMenuItem1.Name = "ComcastToolStripMenuItem1"
        Me.ComcastToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.ComcastToolStripMenuItem1.Text = "Comcast"
        '
        'AolToolStripMenuItem1
        '
        Me.AolToolStripMenuItem1.Name = "AolToolStripMenuItem1"
        Me.AolToolStripMenuItem1.Size = New System.Drawing.Size(163, 22)
        Me.AolToolStripMenuItem1.Text = "Aol"
        '
        'LinkedInToolStripMenuItem
        '
        Me.LinkedInToolStripMenuItem.Name = "LinkedInToolStripMenuItem"
        Me.LinkedInToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.LinkedInToolStripMenuItem.Text = "LinkedIn"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Image = CType(resources.GetObject("ToolStripMenuItem4.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem4.Text = "HotMail"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Image = My.Resources.bank
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem5.Text = "FaceBook"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Image = CType(resources.GetObject("ToolStripMenuItem6.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem6.Text = "Twitter"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Image = CType(resources.GetObject("ToolStripMenuItem7.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem7.Text = "YouTube"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Image = CType(resources.GetObject("ToolStripMenuItem8.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem8.Text = "Email Address"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Image = CType(resources.GetObject("ToolStripMenuItem9.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(163, 22)
        Me.ToolStripMenuItem9.Text = "Password"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ToolStripComboBox1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(199, 26)
        Me.ToolStripComboBox1.ToolTipText = "type in website without http:///www"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton19.Image = CType(resources.GetObject("ToolStripButton19.Image"), System.Drawing.Image)
        Me.ToolStripButton19.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton19.Name = "ToolStripButton19"
        Me.ToolStripButton19.Size = New System.Drawing.Size(51, 23)
        Me.ToolStripButton19.Text = "Go!"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.Image = CType(resources.GetObject("ToolStripButton20.Image"), System.Drawing.Image)
        Me.ToolStripButton20.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton20.Name = "ToolStripButton20"
        Me.ToolStripButton20.Size = New System.Drawing.Size(57, 23)
        Me.ToolStripButton20.Text = "Print"
        '
        'ToolStripDropDownButton10
        '
        Me.ToolStripDropDownButton10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem10})
        Me.ToolStripDropDownButton10.Image = CType(resources.GetObject("ToolStripDropDownButton10.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton10.Name = "ToolStripDropDownButton10"
        Me.ToolStripDropDownButton10.Size = New System.Drawing.Size(109, 23)
        Me.ToolStripDropDownButton10.Text = "IE Favorites"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Image = CType(resources.GetObject("ToolStripMenuItem10.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(157, 22)
        Me.ToolStripMenuItem10.Text = "Get Favorites"
        '
        'ToolStripButton21
        '
        Me.ToolStripButton21.Image = CType(resources.GetObject("ToolStripButton21.Image"), System.Drawing.Image)
        Me.ToolStripButton21.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton21.Name = "ToolStripButton21"
        Me.ToolStripButton21.Size = New System.Drawing.Size(128, 23)
        Me.ToolStripButton21.Text = "Go to a Web Site"
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.ToolStrip2)
        Me.TabPage2.Controls.Add(Me.Button43)
        Me.TabPage2.Controls.Add(Me.Button42)
        Me.TabPage2.Controls.Add(Me.Button11)
        Me.TabPage2.Controls.Add(Me.Button10)
        Me.TabPage2.Controls.Add(Me.txtDate2)
        Me.TabPage2.Controls.Add(Me.lvMessages)
        Me.TabPage2.Controls.Add(Me.btnShowAll)
        Me.TabPage2.Controls.Add(Me.btnShowOnly)
        Me.TabPage2.Controls.Add(Me.DateTimePicker3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.TabPage2.Size = New System.Drawing.Size(1276, 634)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Messages"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Location = New System.Drawing.Point(5, 7)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1266, 25)
        Me.ToolStrip2.TabIndex = 0
        Me.ToolStrip2.Text = "ToolStrip2"
        Me.ToolStrip2.Visible = False
        '
        'Button43
        '
        Me.Button43.BackgroundImage = CType(resources.GetObject("Button43.BackgroundImage"), System.Drawing.Image)
        Me.Button43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button43.Image = CType(resources.GetObject("Button43.Image"), System.Drawing.Image)
        Me.Button43.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button43.Location = New System.Drawing.Point(582, 51)
    End Sub
End Class
