Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTodayTab()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button43.Margin = New System.Windows.Forms.Padding(7)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(179, 58)
        Me.Button43.TabIndex = 36
        Me.Button43.Text = "Show High Priority"
        Me.Button43.UseVisualStyleBackColor = True
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.BackgroundImage = CType(resources.GetObject("Button42.BackgroundImage"), System.Drawing.Image)
        Me.Button42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button42.Image = CType(resources.GetObject("Button42.Image"), System.Drawing.Image)
        Me.Button42.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button42.Location = New System.Drawing.Point(1088, 50)
        Me.Button42.Margin = New System.Windows.Forms.Padding(4)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(184, 58)
        Me.Button42.TabIndex = 35
        Me.Button42.Text = "Export" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " to Excel"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Image = CType(resources.GetObject("Button11.Image"), System.Drawing.Image)
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button11.Location = New System.Drawing.Point(931, 50)
        Me.Button11.Margin = New System.Windows.Forms.Padding(4)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(162, 58)
        Me.Button11.TabIndex = 34
        Me.Button11.Text = "Delete"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button10.Location = New System.Drawing.Point(758, 51)
        Me.Button10.Margin = New System.Windows.Forms.Padding(4)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(177, 58)
        Me.Button10.TabIndex = 33
        Me.Button10.Text = "Update"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'txtDate2
        '
        Me.txtDate2.BackColor = System.Drawing.SystemColors.Info
        Me.txtDate2.Location = New System.Drawing.Point(187, 84)
        Me.txtDate2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDate2.Name = "txtDate2"
        Me.txtDate2.ReadOnly = True
        Me.txtDate2.Size = New System.Drawing.Size(203, 25)
        Me.txtDate2.TabIndex = 32
        '
        'lvMessages
        '
        Me.lvMessages.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvMessages.BackColor = System.Drawing.SystemColors.Info
        Me.lvMessages.BackgroundImage = CType(resources.GetObject("lvMessages.BackgroundImage"), System.Drawing.Image)
        Me.lvMessages.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lvMessages.FullRowSelect = True
        Me.lvMessages.GridLines = True
        Me.lvMessages.HoverSelection = True
        Me.lvMessages.Location = New System.Drawing.Point(5, 113)
        Me.lvMessages.Margin = New System.Windows.Forms.Padding(7)
        Me.lvMessages.Name = "lvMessages"
        Me.lvMessages.Size = New System.Drawing.Size(1266, 514)
        Me.lvMessages.SmallImageList = Me.ImageList1
        Me.lvMessages.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvMessages.StateImageList = Me.ImageList1
        Me.lvMessages.TabIndex = 31
        Me.lvMessages.UseCompatibleStateImageBehavior = False
        '
        'btnShowAll
        '
        Me.btnShowAll.BackgroundImage = CType(resources.GetObject("btnShowAll.BackgroundImage"), System.Drawing.Image)
        Me.btnShowAll.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowAll.Image = CType(resources.GetObject("btnShowAll.Image"), System.Drawing.Image)
        Me.btnShowAll.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnShowAll.Location = New System.Drawing.Point(406, 51)
        Me.btnShowAll.Margin = New System.Windows.Forms.Padding(7)
        Me.btnShowAll.Name = "btnShowAll"
        Me.btnShowAll.Size = New System.Drawing.Size(177, 58)
        Me.btnShowAll.TabIndex = 30
        Me.btnShowAll.Text = "Show All"
        Me.btnShowAll.UseVisualStyleBackColor = True
        '
        'btnShowOnly
        '
        Me.btnShowOnly.BackgroundImage = CType(resources.GetObject("btnShowOnly.BackgroundImage"), System.Drawing.Image)
        Me.btnShowOnly.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnShowOnly.Image = CType(resources.GetObject("btnShowOnly.Image"), System.Drawing.Image)
        Me.btnShowOnly.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnShowOnly.Location = New System.Drawing.Point(7, 51)
        Me.btnShowOnly.Margin = New System.Windows.Forms.Padding(7)
        Me.btnShowOnly.Name = "btnShowOnly"
        Me.btnShowOnly.Size = New System.Drawing.Size(169, 58)
        Me.btnShowOnly.TabIndex = 29
        Me.btnShowOnly.Text = "Show Only"
        Me.btnShowOnly.UseVisualStyleBackColor = True
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CalendarMonthBackground = System.Drawing.SystemColors.Info
        Me.DateTimePicker3.CalendarTrailingForeColor = System.Drawing.Color.WhiteSmoke
        Me.DateTimePicker3.CustomFormat = """MMMM dd, yyyy"""
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(177, 51)
        Me.DateTimePicker3.Margin = New System.Windows.Forms.Padding(7)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(227, 25)
        Me.DateTimePicker3.TabIndex = 27
        Me.DateTimePicker3.Value = New Date(2011, 11, 28, 0, 0, 0, 0)
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.SplitContainer2)
        Me.TabPage1.Controls.Add(Me.txtListCount)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.btnUpdate)
        Me.TabPage1.Controls.Add(Me.Button14)
        Me.TabPage1.Controls.Add(Me.Button13)
        Me.TabPage1.Controls.Add(Me.Button9)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.TabPage1.Size = New System.Drawing.Size(1276, 634)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Today"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(5, 7)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel3)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.RichTextBox1)
        Me.SplitContainer2.Panel2.Controls.Add(Me.PictureBox8)
        Me.SplitContainer2.Panel2.Controls.Add(Me.PictureBox7)
        Me.SplitContainer2.Panel2.Controls.Add(Me.cmbP)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label17)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label14)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button19)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button18)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button17)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button16)
        Me.SplitContainer2.Panel2.Controls.Add(Me.LVToday)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtID)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Label6)
        Me.SplitContainer2.Panel2.Controls.Add(Me.txtSubject)
        Me.SplitContainer2.Size = New System.Drawing.Size(1266, 620)
        Me.SplitContainer2.SplitterDistance = 231
        Me.SplitContainer2.TabIndex = 30
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Button15)
        Me.Panel3.Controls.Add(Me.Button27)
        Me.Panel3.Controls.Add(Me.rtbList)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.txtList)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 291)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(231, 329)
        Me.Panel3.TabIndex = 1
        '
        'Button15
        '
        Me.Button15.Image = CType(resources.GetObject("Button15.Image"), System.Drawing.Image)
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button15.Location = New System.Drawing.Point(4, 285)
        Me.Button15.Margin = New System.Windows.Forms.Padding(4)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(101, 40)
        Me.Button15.TabIndex = 30
        Me.Button15.Text = "SaveList List"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Image = CType(resources.GetObject("Button27.Image"), System.Drawing.Image)
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button27.Location = New System.Drawing.Point(104, 285)
        Me.Button27.Margin = New System.Windows.Forms.Padding(4)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(117, 40)
        Me.Button27.TabIndex = 29
        Me.Button27.Text = "Print List"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(7, 6)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(156, 18)
        Me.Label8.TabIndex = 27
        Me.Label8.Text = "Create a List for yourself"
        '
        'Button12
        '
        Me.Button12.Image = CType(resources.GetObject("Button12.Image"), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(179, 31)
        Me.Button12.Margin = New System.Windows.Forms.Padding(4)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(47, 40)
        Me.Button12.TabIndex = 22
        Me.Button12.Text = "Add"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'txtList
        '
        Me.txtList.BackColor = System.Drawing.SystemColors.Info
        Me.txtList.Location = New System.Drawing.Point(4, 31)
        Me.txtList.Margin = New System.Windows.Forms.Padding(4)
        Me.txtList.Name = "txtList"
        Me.txtList.Size = New System.Drawing.Size(175, 25)
        Me.txtList.TabIndex = 21
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Khaki
        Me.Panel2.Controls.Add(Me.Button40)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.picLogo)
        Me.Panel2.Controls.Add(Me.txtToday)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.txtTime)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(231, 298)
        Me.Panel2.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 125)
        Me.Label28.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(147, 18)
        Me.Label28.TabIndex = 40
        Me.Label28.Text = "MY Business Card"
        '
        'picLogo
        '
        Me.picLogo.BackgroundImage = CType(resources.GetObject("picLogo.BackgroundImage"), System.Drawing.Image)
        Me.picLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(10, 150)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(210, 135)
        Me.picLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picLogo.TabIndex = 39
        Me.picLogo.TabStop = False
        '
        'txtToday
        '
        Me.txtToday.BackColor = System.Drawing.SystemColors.Info
        Me.txtToday.Location = New System.Drawing.Point(23, 29)
        Me.txtToday.Margin = New System.Windows.Forms.Padding(7)
        Me.txtToday.Name = "txtToday"
        Me.txtToday.ReadOnly = True
        Me.txtToday.Size = New System.Drawing.Size(182, 25)
        Me.txtToday.TabIndex = 37
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Modern No. 20", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 64)
        Me.Label2.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 18)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "The Time is"
        '
        'txtTime
        '
        Me.txtTime.BackColor = System.Drawing.SystemColors.Info
        Me.txtTime.Location = New System.Drawing.Point(23, 93)
        Me.txtTime.Margin = New System.Windows.Forms.Padding(7)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(182, 25)
        Me.txtTime.TabIndex = 33
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 22)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Today is"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.AcceptsTab = True
        Me.RichTextBox1.AutoWordSelection = True
        Me.RichTextBox1.BackColor = System.Drawing.Color.Khaki
        Me.RichTextBox1.CausesValidation = False
        Me.RichTextBox1.EnableAutoDragDrop = True
        Me.RichTextBox1.HideSelection = False
        Me.RichTextBox1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.RichTextBox1.Location = New System.Drawing.Point(93, 347)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ShowSelectionMargin = True
        Me.RichTextBox1.Size = New System.Drawing.Size(873, 194)
        Me.RichTextBox1.TabIndex = 46
        Me.RichTextBox1.Text = ""
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(659, 295)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 45
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(159, 291)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(41, 38)
        Me.PictureBox7.TabIndex = 44
        Me.PictureBox7.TabStop = False
        '
        'cmbP
        '
        Me.cmbP.BackColor = System.Drawing.Color.Khaki
        Me.cmbP.FormattingEnabled = True
        Me.cmbP.Items.AddRange(New Object() {"Low", "Medium", "High", "Completed"})
        Me.cmbP.Location = New System.Drawing.Point(796, 295)
        Me.cmbP.Name = "cmbP"
        Me.cmbP.Size = New System.Drawing.Size(170, 26)
        Me.cmbP.TabIndex = 38
        Me.cmbP.Text = "Select Level"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(700, 295)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(89, 18)
        Me.Label17.TabIndex = 37
        Me.Label17.Text = "Priority Level"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(15, 295)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 18)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Record ID"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Image = CType(resources.GetObject("Button19.Image"), System.Drawing.Image)
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button19.Location = New System.Drawing.Point(659, 547)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(116, 53)
        Me.Button19.TabIndex = 35
        Me.Button19.Text = "Update"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Image = CType(resources.GetObject("Button18.Image"), System.Drawing.Image)
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button18.Location = New System.Drawing.Point(549, 547)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(113, 53)
        Me.Button18.TabIndex = 34
        Me.Button18.Text = "Add"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button17.Location = New System.Drawing.Point(424, 547)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(119, 53)
        Me.Button17.TabIndex = 33
        Me.Button17.Text = "New"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Image = CType(resources.GetObject("Button16.Image"), System.Drawing.Image)
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button16.Location = New System.Drawing.Point(307, 547)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(120, 53)
        Me.Button16.TabIndex = 32
        Me.Button16.Text = "Speak"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'LVToday
        '
        Me.LVToday.BackColor = System.Drawing.SystemColors.Info
        Me.LVToday.BackgroundImage = CType(resources.GetObject("LVToday.BackgroundImage"), System.Drawing.Image)
        Me.LVToday.BackgroundImageTiled = True
        Me.LVToday.Dock = System.Windows.Forms.DockStyle.Top
        Me.LVToday.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVToday.FullRowSelect = True
        Me.LVToday.Location = New System.Drawing.Point(0, 0)
        Me.LVToday.Margin = New System.Windows.Forms.Padding(7)
        Me.LVToday.Name = "LVToday"
        Me.LVToday.Size = New System.Drawing.Size(1031, 281)
        Me.LVToday.SmallImageList = Me.ImageList1
        Me.LVToday.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.LVToday.StateImageList = Me.ImageList1
        Me.LVToday.TabIndex = 30
        Me.LVToday.UseCompatibleStateImageBehavior = False
        '
        'txtID
        '
        Me.txtID.BackColor = System.Drawing.SystemColors.Info
        Me.txtID.Location = New System.Drawing.Point(93, 296)
        Me.txtID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtID.Name = "txtID"
        Me.txtID.ReadOnly = True
        Me.txtID.Size = New System.Drawing.Size(47, 25)
        Me.txtID.TabIndex = 24
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(207, 292)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 18)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Subject"
        '
        'txtSubject
        '
        Me.txtSubject.BackColor = System.Drawing.SystemColors.Info
        Me.txtSubject.Location = New System.Drawing.Point(260, 295)
        Me.txtSubject.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(392, 25)
        Me.txtSubject.TabIndex = 8
        '
        'txtListCount
        '
        Me.txtListCount.BackColor = System.Drawing.SystemColors.Info
        Me.txtListCount.Location = New System.Drawing.Point(289, 775)
        Me.txtListCount.Margin = New System.Windows.Forms.Padding(4)
        Me.txtListCount.Name = "txtListCount"
        Me.txtListCount.Size = New System.Drawing.Size(43, 25)
        Me.txtListCount.TabIndex = 29
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(40, 777)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(166, 18)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Total number of List Items"
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(1004, 782)
        Me.btnUpdate.Margin = New System.Windows.Forms.Padding(4)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(139, 55)
        Me.btnUpdate.TabIndex = 27
        Me.btnUpdate.Text = "Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(527, 782)
        Me.Button14.Margin = New System.Windows.Forms.Padding(4)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(149, 55)
        Me.Button14.TabIndex = 23
        Me.Button14.Text = "Speak"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(684, 782)
        Me.Button13.Margin = New System.Windows.Forms.Padding(4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(143, 55)
        Me.Button13.TabIndex = 22
        Me.Button13.Text = "New"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(857, 782)
        Me.Button9.Margin = New System.Windows.Forms.Padding(4)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(139, 55)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "Add"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 29)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(5, 7, 5, 7)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1284, 665)
        Me.TabControl1.TabIndex = 2
        '
        'SelectListPeopleBindingSource
        '
        Me.SelectListPeopleBindingSource.DataMember = "ID"
        Me.SelectListPeopleBindingSource.DataSource = GetType(OrganizerX.SelectListPeople)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1284, 694)
        Me.ContextMenuStrip = Me.ContextMenuStrip2
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Organizer XXX"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip4.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip5.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.ToolStrip6.ResumeLayout(False)
        Me.ToolStrip6.PerformLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.tbarRateOfSpeech, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ToolStrip5.ResumeLayout(False)
        Me.ToolStrip5.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ToolStrip9.ResumeLayout(False)
        Me.ToolStrip9.PerformLayout()
        Me.ToolStrip8.ResumeLayout(False)
        Me.ToolStrip8.PerformLayout()
        Me.ToolStrip7.ResumeLayout(False)
        Me.ToolStrip7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        CType(Me.SelectListPeopleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
