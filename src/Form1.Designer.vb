Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Firstname")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Email")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Mobile Phone")
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("WorkPhone")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HomePhone")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lastname", 3, 4, New System.Windows.Forms.TreeNode() {TreeNode16, TreeNode17, TreeNode18, TreeNode19, TreeNode20})
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.TodayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MessagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheEmailerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrinterPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.tsCB = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripDropDownButton3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.LoadTreeViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadDataGidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearDATAGRIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripDropDownButton5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.VolumeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoteDesktopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CalculatorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotepadexeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton6 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.MSWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MSExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PowerpointToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenListFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip4 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.dlgFont = New System.Windows.Forms.FontDialog()
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button40 = New System.Windows.Forms.Button()
        Me.rtbList = New System.Windows.Forms.RichTextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ContextMenuStrip5 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Process1 = New System.Diagnostics.Process()
        Me.Process2 = New System.Diagnostics.Process()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblRegDay = New System.Windows.Forms.Label()
        Me.lblDue = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.lblregstart = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblregC = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.companyLabel = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.copyrightLabel = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.DescriptionLabel = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.versionLabel = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.titleLabel = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.productLabel = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.nameLabel = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.rtbTom = New System.Windows.Forms.RichTextBox()
        Me.txtGlam = New System.Windows.Forms.TextBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.txtPOP3Server = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtSmtpID = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtPOP3 = New System.Windows.Forms.TextBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.cmbSmtp = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtEmailAddress = New System.Windows.Forms.TextBox()
        Me.txtEmailPass = New System.Windows.Forms.TextBox()
        Me.txtEmailUser = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.txtSMTP = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.btnDisagree = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.chkDis = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.rtbScript = New System.Windows.Forms.RichTextBox()
        Me.ToolStrip6 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripDropDownButton7 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.InsertLogoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectFontToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearDocToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDropDownButton8 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.LeftAlignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CenterAlignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RightAlignToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpperCaseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripLabel6 = New System.Windows.Forms.ToolStripLabel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtResponse = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.txtUpload = New System.Windows.Forms.TextBox()
        Me.rtbBody = New System.Windows.Forms.RichTextBox()
        Me.txtSubline = New System.Windows.Forms.TextBox()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.tbarRateOfSpeech = New System.Windows.Forms.TrackBar()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.cboVoxOptions = New System.Windows.Forms.ComboBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.btnMSWord = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblFileCheck = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbSend = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.treeDB = New System.Windows.Forms.TreeView()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.txtFindLast = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.ToolStrip5 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.txtWebS = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.VerizonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GmailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HotMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YahooToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComcastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AOLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FaceBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PlentyOfFishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PandoraToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsEmail = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsPassword = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmbBrowser = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GetFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip9 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton29 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton30 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton31 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel5 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox3 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton32 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton13 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton33 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton34 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton14 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton35 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip8 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton22 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton23 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton24 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox2 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton25 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton11 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton26 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton27 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton12 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton28 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip7 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton9 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComcastToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AolToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LinkedInToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton10 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripButton21 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.txtDate2 = New System.Windows.Forms.TextBox()
        Me.lvMessages = New System.Windows.Forms.ListView()
        Me.btnShowAll = New System.Windows.Forms.Button()
        Me.btnShowOnly = New System.Windows.Forms.Button()
        Me.DateTimePicker3 = New System.Windows.Forms.DateTimePicker()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.txtList = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        Me.txtToday = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.cmbP = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.LVToday = New System.Windows.Forms.ListView()
        Me.txtID = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.txtListCount = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.SelectListPeopleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip4.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip5.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.ToolStrip6.SuspendLayout()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.tbarRateOfSpeech, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.ToolStrip5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.ToolStrip9.SuspendLayout()
        Me.ToolStrip8.SuspendLayout()
        Me.ToolStrip7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        CType(Me.SelectListPeopleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TodayToolStripMenuItem, Me.MessagesToolStripMenuItem, Me.WebSearchToolStripMenuItem, Me.TheEmailerToolStripMenuItem, Me.ContactsToolStripMenuItem, Me.PrinterPageToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ToolStripDropDownButton1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton1.Image = CType(resources.GetObject("ToolStripDropDownButton1.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(105, 26)
        Me.ToolStripDropDownButton1.Text = "Navigation"
        '
        'TodayToolStripMenuItem
        '
        Me.TodayToolStripMenuItem.Image = CType(resources.GetObject("TodayToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TodayToolStripMenuItem.Name = "TodayToolStripMenuItem"
        Me.TodayToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.TodayToolStripMenuItem.Text = "Today"
        '
        'MessagesToolStripMenuItem
        '
        Me.MessagesToolStripMenuItem.Image = CType(resources.GetObject("MessagesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MessagesToolStripMenuItem.Name = "MessagesToolStripMenuItem"
        Me.MessagesToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.MessagesToolStripMenuItem.Text = "Messages"
        '
        'WebSearchToolStripMenuItem
        '
        Me.WebSearchToolStripMenuItem.Image = CType(resources.GetObject("WebSearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WebSearchToolStripMenuItem.Name = "WebSearchToolStripMenuItem"
        Me.WebSearchToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.WebSearchToolStripMenuItem.Text = "Web Search"
        '
        'TheEmailerToolStripMenuItem
        '
        Me.TheEmailerToolStripMenuItem.Image = CType(resources.GetObject("TheEmailerToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TheEmailerToolStripMenuItem.Name = "TheEmailerToolStripMenuItem"
        Me.TheEmailerToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.TheEmailerToolStripMenuItem.Text = "The Composer"
        '
        'ContactsToolStripMenuItem
        '
        Me.ContactsToolStripMenuItem.Image = CType(resources.GetObject("ContactsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ContactsToolStripMenuItem.Name = "ContactsToolStripMenuItem"
        Me.ContactsToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ContactsToolStripMenuItem.Text = "Contacts"
        '
        'PrinterPageToolStripMenuItem
        '
        Me.PrinterPageToolStripMenuItem.Image = CType(resources.GetObject("PrinterPageToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrinterPageToolStripMenuItem.Name = "PrinterPageToolStripMenuItem"
        Me.PrinterPageToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PrinterPageToolStripMenuItem.Text = "Aggreement"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.AboutToolStripMenuItem.Text = "Email Settings"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = CType(resources.GetObject("ExitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton1, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripLabel2, Me.tsCB, Me.ToolStripDropDownButton3, Me.ToolStripSeparator1, Me.ToolStripDropDownButton5, Me.ToolStripDropDownButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1284, 29)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton11.Image = CType(resources.GetObject("ToolStripButton11.Image"), System.Drawing.Image)
        Me.ToolStripButton11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton11.Name = "ToolStripButton11"
        Me.ToolStripButton11.Size = New System.Drawing.Size(180, 26)
        Me.ToolStripButton11.Text = "Set Future Appointments"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton12.Image = CType(resources.GetObject("ToolStripButton12.Image"), System.Drawing.Image)
        Me.ToolStripButton12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton12.Name = "ToolStripButton12"
        Me.ToolStripButton12.Size = New System.Drawing.Size(150, 26)
        Me.ToolStripButton12.Text = "Set Audio Reminder"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel2.Image = CType(resources.GetObject("ToolStripLabel2.Image"), System.Drawing.Image)
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(197, 26)
        Me.ToolStripLabel2.Text = "Set Email/Social Media"
        '
        'tsCB
        '
        Me.tsCB.BackColor = System.Drawing.SystemColors.Info
        Me.tsCB.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsCB.Items.AddRange(New Object() {"AOL", "Comcast", "Facebook", "Gmail", "HotMail", "Linkedin", "Pandora", "Plenty of Fish", "Twitter", "Verizon", "Yahoo Mail", "YouTube"})
        Me.tsCB.Name = "tsCB"
        Me.tsCB.Size = New System.Drawing.Size(150, 29)
        Me.tsCB.Text = "Set Provider"
        '
        'ToolStripDropDownButton3
        '
        Me.ToolStripDropDownButton3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadTreeViewToolStripMenuItem, Me.LoadDataGidToolStripMenuItem, Me.ClearDATAGRIDToolStripMenuItem})
        Me.ToolStripDropDownButton3.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton3.Image = CType(resources.GetObject("ToolStripDropDownButton3.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton3.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolStripDropDownButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton3.Name = "ToolStripDropDownButton3"
        Me.ToolStripDropDownButton3.Size = New System.Drawing.Size(104, 26)
        Me.ToolStripDropDownButton3.Text = "Contacts"
        '
        'LoadTreeViewToolStripMenuItem
        '
        Me.LoadTreeViewToolStripMenuItem.Image = CType(resources.GetObject("LoadTreeViewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadTreeViewToolStripMenuItem.Name = "LoadTreeViewToolStripMenuItem"
        Me.LoadTreeViewToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.LoadTreeViewToolStripMenuItem.Text = "Load TreeView"
        '
        'LoadDataGidToolStripMenuItem
        '
        Me.LoadDataGidToolStripMenuItem.Image = CType(resources.GetObject("LoadDataGidToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadDataGidToolStripMenuItem.Name = "LoadDataGidToolStripMenuItem"
        Me.LoadDataGidToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.LoadDataGidToolStripMenuItem.Text = "Load DataGid"
        '
        'ClearDATAGRIDToolStripMenuItem
        '
        Me.ClearDATAGRIDToolStripMenuItem.Image = CType(resources.GetObject("ClearDATAGRIDToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearDATAGRIDToolStripMenuItem.Name = "ClearDATAGRIDToolStripMenuItem"
        Me.ClearDATAGRIDToolStripMenuItem.Size = New System.Drawing.Size(213, 26)
        Me.ClearDATAGRIDToolStripMenuItem.Text = "Clear DATAGRID"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 29)
        '
        'ToolStripDropDownButton5
        '
        Me.ToolStripDropDownButton5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VolumeToolStripMenuItem, Me.RemoteDesktopToolStripMenuItem, Me.CalculatorToolStripMenuItem, Me.NotepadexeToolStripMenuItem})
        Me.ToolStripDropDownButton5.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton5.Image = CType(resources.GetObject("ToolStripDropDownButton5.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton5.Name = "ToolStripDropDownButton5"
        Me.ToolStripDropDownButton5.Size = New System.Drawing.Size(113, 26)
        Me.ToolStripDropDownButton5.Text = "WINTOOLS"
        '
        'VolumeToolStripMenuItem
        '
        Me.VolumeToolStripMenuItem.Image = CType(resources.GetObject("VolumeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VolumeToolStripMenuItem.Name = "VolumeToolStripMenuItem"
        Me.VolumeToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.VolumeToolStripMenuItem.Text = "Volume"
        '
        'RemoteDesktopToolStripMenuItem
        '
        Me.RemoteDesktopToolStripMenuItem.Image = CType(resources.GetObject("RemoteDesktopToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RemoteDesktopToolStripMenuItem.Name = "RemoteDesktopToolStripMenuItem"
        Me.RemoteDesktopToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.RemoteDesktopToolStripMenuItem.Text = "Remote Desktop"
        '
        'CalculatorToolStripMenuItem
        '
        Me.CalculatorToolStripMenuItem.Image = CType(resources.GetObject("CalculatorToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CalculatorToolStripMenuItem.Name = "CalculatorToolStripMenuItem"
        Me.CalculatorToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.CalculatorToolStripMenuItem.Text = "Calculator"
        '
        'NotepadexeToolStripMenuItem
        '
        Me.NotepadexeToolStripMenuItem.Image = CType(resources.GetObject("NotepadexeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NotepadexeToolStripMenuItem.Name = "NotepadexeToolStripMenuItem"
        Me.NotepadexeToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.NotepadexeToolStripMenuItem.Text = "Notepad"
        '
        'ToolStripDropDownButton6
        '
        Me.ToolStripDropDownButton6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MSWordToolStripMenuItem, Me.MSExcelToolStripMenuItem, Me.PowerpointToolStripMenuItem})
        Me.ToolStripDropDownButton6.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton6.Image = CType(resources.GetObject("ToolStripDropDownButton6.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton6.Name = "ToolStripDropDownButton6"
        Me.ToolStripDropDownButton6.Size = New System.Drawing.Size(108, 26)
        Me.ToolStripDropDownButton6.Text = "Office Apps"
        '
        'MSWordToolStripMenuItem
        '
        Me.MSWordToolStripMenuItem.Image = CType(resources.GetObject("MSWordToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MSWordToolStripMenuItem.Name = "MSWordToolStripMenuItem"
        Me.MSWordToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MSWordToolStripMenuItem.Text = "MS Word"
        '
        'MSExcelToolStripMenuItem
        '
        Me.MSExcelToolStripMenuItem.Image = CType(resources.GetObject("MSExcelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MSExcelToolStripMenuItem.Name = "MSExcelToolStripMenuItem"
        Me.MSExcelToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.MSExcelToolStripMenuItem.Text = "MS Excel"
        '
        'PowerpointToolStripMenuItem
        '
        Me.PowerpointToolStripMenuItem.Image = CType(resources.GetObject("PowerpointToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PowerpointToolStripMenuItem.Name = "PowerpointToolStripMenuItem"
        Me.PowerpointToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PowerpointToolStripMenuItem.Text = "Powerpoint"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenListFileToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(161, 26)
        '
        'OpenListFileToolStripMenuItem
        '
        Me.OpenListFileToolStripMenuItem.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenListFileToolStripMenuItem.Image = CType(resources.GetObject("OpenListFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.OpenListFileToolStripMenuItem.Name = "OpenListFileToolStripMenuItem"
        Me.OpenListFileToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.OpenListFileToolStripMenuItem.Text = "Open List File"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "issue.png")
        Me.ImageList1.Images.SetKeyName(1, "Users.png")
        Me.ImageList1.Images.SetKeyName(2, "user.png")
        Me.ImageList1.Images.SetKeyName(3, "cv.png")
        Me.ImageList1.Images.SetKeyName(4, "special-offer.png")
        Me.ImageList1.Images.SetKeyName(5, "flag_red.png")
        Me.ImageList1.Images.SetKeyName(6, "clock_.png")
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteToolStripMenuItem1})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(108, 26)
        '
        'PasteToolStripMenuItem1
        '
        Me.PasteToolStripMenuItem1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasteToolStripMenuItem1.Image = CType(resources.GetObject("PasteToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem1.Name = "PasteToolStripMenuItem1"
        Me.PasteToolStripMenuItem1.Size = New System.Drawing.Size(107, 22)
        Me.PasteToolStripMenuItem1.Text = "Paste"
        '
        'ContextMenuStrip4
        '
        Me.ContextMenuStrip4.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip4.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewToolStripMenuItem})
        Me.ContextMenuStrip4.Name = "ContextMenuStrip4"
        Me.ContextMenuStrip4.Size = New System.Drawing.Size(120, 30)
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.BackgroundImage = CType(resources.GetObject("ViewToolStripMenuItem.BackgroundImage"), System.Drawing.Image)
        Me.ViewToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ViewToolStripMenuItem.Image = CType(resources.GetObject("ViewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Size = New System.Drawing.Size(119, 26)
        Me.ViewToolStripMenuItem.Text = "View"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'dlgFont
        '
        Me.dlgFont.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.FileName = "OpenFileDialog2"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "For your Info "
        '
        'Button40
        '
        Me.Button40.BackgroundImage = CType(resources.GetObject("Button40.BackgroundImage"), System.Drawing.Image)
        Me.Button40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button40.Location = New System.Drawing.Point(154, 116)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(67, 38)
        Me.Button40.TabIndex = 41
        Me.Button40.Text = "Upload Image "
        Me.ToolTip1.SetToolTip(Me.Button40, "Upload Your Business Card")
        Me.Button40.UseVisualStyleBackColor = True
        '
        'rtbList
        '
        Me.rtbList.AcceptsTab = True
        Me.rtbList.AutoWordSelection = True
        Me.rtbList.BackColor = System.Drawing.Color.Khaki
        Me.rtbList.ContextMenuStrip = Me.ContextMenuStrip1
        Me.rtbList.EnableAutoDragDrop = True
        Me.rtbList.Location = New System.Drawing.Point(3, 78)
        Me.rtbList.Name = "rtbList"
        Me.rtbList.Size = New System.Drawing.Size(218, 202)
        Me.rtbList.TabIndex = 28
        Me.rtbList.Text = ""
        Me.ToolTip1.SetToolTip(Me.rtbList, "Right Click to Load a saved List")
        '
        'DataGridView1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip5
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Info
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.GridColor = System.Drawing.Color.Khaki
        Me.DataGridView1.Location = New System.Drawing.Point(0, 49)
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Khaki
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1026, 590)
        Me.DataGridView1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.DataGridView1, "Right Click to Access Commands")
        '
        'ContextMenuStrip5
        '
        Me.ContextMenuStrip5.Font = New System.Drawing.Font("Palatino Linotype", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContextMenuStrip5.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectToolStripMenuItem, Me.NewToolStripMenuItem, Me.ExportToExcelToolStripMenuItem})
        Me.ContextMenuStrip5.Name = "ContextMenuStrip5"
        Me.ContextMenuStrip5.Size = New System.Drawing.Size(184, 82)
        '
        'SelectToolStripMenuItem
        '
        Me.SelectToolStripMenuItem.Image = CType(resources.GetObject("SelectToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SelectToolStripMenuItem.Name = "SelectToolStripMenuItem"
        Me.SelectToolStripMenuItem.Size = New System.Drawing.Size(183, 26)
        Me.SelectToolStripMenuItem.Text = "Select"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(183, 26)
        Me.NewToolStripMenuItem.Text = "New"
        '
        'ExportToExcelToolStripMenuItem
        '
        Me.ExportToExcelToolStripMenuItem.Image = CType(resources.GetObject("ExportToExcelToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ExportToExcelToolStripMenuItem.Name = "ExportToExcelToolStripMenuItem"
        Me.ExportToExcelToolStripMenuItem.Size = New System.Drawing.Size(183, 26)
        Me.ExportToExcelToolStripMenuItem.Text = "Export to Excel"
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.FileName = "sndvol.exe"
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'Process2
        '
        Me.Process2.StartInfo.Domain = ""
        Me.Process2.StartInfo.FileName = "C:\Windows\system32\SoundRecorder.exe"
        Me.Process2.StartInfo.LoadUserProfile = False
        Me.Process2.StartInfo.Password = Nothing
        Me.Process2.StartInfo.StandardErrorEncoding = Nothing
        Me.Process2.StartInfo.StandardOutputEncoding = Nothing
        Me.Process2.StartInfo.UserName = ""
        Me.Process2.SynchronizingObject = Me
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PasteToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(108, 26)
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'TabPage8
        '
        Me.TabPage8.BackgroundImage = CType(resources.GetObject("TabPage8.BackgroundImage"), System.Drawing.Image)
        Me.TabPage8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage8.Controls.Add(Me.Label32)
        Me.TabPage8.Controls.Add(Me.Panel6)
        Me.TabPage8.Controls.Add(Me.PictureBox36)
        Me.TabPage8.Location = New System.Drawing.Point(4, 27)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(1276, 634)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "About"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Image = CType(resources.GetObject("Label32.Image"), System.Drawing.Image)
        Me.Label32.Location = New System.Drawing.Point(132, 422)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(983, 144)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = resources.GetString("Label32.Text")
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.lblRegDay)
        Me.Panel6.Controls.Add(Me.lblDue)
        Me.Panel6.Controls.Add(Me.Label63)
        Me.Panel6.Controls.Add(Me.Label30)
        Me.Panel6.Controls.Add(Me.Label29)
        Me.Panel6.Controls.Add(Me.Label65)
        Me.Panel6.Controls.Add(Me.lblregstart)
        Me.Panel6.Controls.Add(Me.Label50)
        Me.Panel6.Controls.Add(Me.lblregC)
        Me.Panel6.Controls.Add(Me.Label51)
        Me.Panel6.Controls.Add(Me.Label47)
        Me.Panel6.Controls.Add(Me.Label48)
        Me.Panel6.Controls.Add(Me.Label62)
        Me.Panel6.Controls.Add(Me.Label82)
        Me.Panel6.Controls.Add(Me.companyLabel)
        Me.Panel6.Controls.Add(Me.Label54)
        Me.Panel6.Controls.Add(Me.copyrightLabel)
        Me.Panel6.Controls.Add(Me.Label57)
        Me.Panel6.Controls.Add(Me.DescriptionLabel)
        Me.Panel6.Controls.Add(Me.Label55)
        Me.Panel6.Controls.Add(Me.versionLabel)
        Me.Panel6.Controls.Add(Me.Label52)
        Me.Panel6.Controls.Add(Me.titleLabel)
        Me.Panel6.Controls.Add(Me.Label56)
        Me.Panel6.Controls.Add(Me.productLabel)
        Me.Panel6.Controls.Add(Me.Label53)
        Me.Panel6.Controls.Add(Me.nameLabel)
        Me.Panel6.Controls.Add(Me.Label58)
        Me.Panel6.Location = New System.Drawing.Point(132, 117)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(983, 253)
        Me.Panel6.TabIndex = 49
        '
        'lblRegDay
        '
        Me.lblRegDay.BackColor = System.Drawing.SystemColors.Info
        Me.lblRegDay.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRegDay.ForeColor = System.Drawing.Color.Black
        Me.lblRegDay.Location = New System.Drawing.Point(612, 385)
        Me.lblRegDay.Name = "lblRegDay"
        Me.lblRegDay.Size = New System.Drawing.Size(267, 23)
        Me.lblRegDay.TabIndex = 68
        Me.lblRegDay.Text = "0"
        Me.lblRegDay.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDue
        '
        Me.lblDue.BackColor = System.Drawing.SystemColors.Info
        Me.lblDue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDue.ForeColor = System.Drawing.Color.Black
        Me.lblDue.Location = New System.Drawing.Point(612, 362)
        Me.lblDue.Name = "lblDue"
        Me.lblDue.Size = New System.Drawing.Size(267, 23)
        Me.lblDue.TabIndex = 67
        Me.lblDue.Text = "0"
        Me.lblDue.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.SteelBlue
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(478, 357)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(128, 25)
        Me.Label63.TabIndex = 66
        Me.Label63.Text = "Current Date"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Info
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(612, 339)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(267, 23)
        Me.Label30.TabIndex = 65
        Me.Label30.Text = "0"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Info
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(612, 316)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(267, 23)
        Me.Label29.TabIndex = 64
        Me.Label29.Text = "0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.SteelBlue
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(478, 305)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(128, 25)
        Me.Label65.TabIndex = 63
        Me.Label65.Text = "Days Used 30 Max"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblregstart
        '
        Me.lblregstart.BackColor = System.Drawing.SystemColors.Info
        Me.lblregstart.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblregstart.ForeColor = System.Drawing.Color.Black
        Me.lblregstart.Location = New System.Drawing.Point(232, 305)
        Me.lblregstart.Name = "lblregstart"
        Me.lblregstart.Size = New System.Drawing.Size(245, 23)
        Me.lblregstart.TabIndex = 62
        Me.lblregstart.Text = "0"
        Me.lblregstart.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.SteelBlue
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(102, 303)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(124, 25)
        Me.Label50.TabIndex = 61
        Me.Label50.Text = "Start Date"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblregC
        '
        Me.lblregC.BackColor = System.Drawing.SystemColors.Info
        Me.lblregC.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblregC.ForeColor = System.Drawing.Color.Black
        Me.lblregC.Location = New System.Drawing.Point(612, 293)
        Me.lblregC.Name = "lblregC"
        Me.lblregC.Size = New System.Drawing.Size(267, 23)
        Me.lblregC.TabIndex = 60
        Me.lblregC.Text = "0"
        Me.lblregC.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.SystemColors.Info
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(612, 255)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(267, 23)
        Me.Label51.TabIndex = 59
        Me.Label51.Text = "0"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.SteelBlue
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(478, 255)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(128, 25)
        Me.Label47.TabIndex = 58
        Me.Label47.Text = "Days Used 30 Max"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.Info
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(232, 255)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(245, 23)
        Me.Label48.TabIndex = 57
        Me.Label48.Text = "0"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.SteelBlue
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label62.ForeColor = System.Drawing.Color.White
        Me.Label62.Location = New System.Drawing.Point(102, 253)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(124, 25)
        Me.Label62.TabIndex = 56
        Me.Label62.Text = "Start Date"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.OrangeRed
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label82.Location = New System.Drawing.Point(483, 188)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(396, 31)
        Me.Label82.TabIndex = 55
        Me.Label82.Text = "Unlicensed "
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'companyLabel
        '
        Me.companyLabel.BackColor = System.Drawing.SystemColors.Info
        Me.companyLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.companyLabel.ForeColor = System.Drawing.Color.Black
        Me.companyLabel.Location = New System.Drawing.Point(232, 196)
        Me.companyLabel.Name = "companyLabel"
        Me.companyLabel.Size = New System.Drawing.Size(245, 23)
        Me.companyLabel.TabIndex = 54
        Me.companyLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.SteelBlue
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(102, 194)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(124, 25)
        Me.Label54.TabIndex = 53
        Me.Label54.Text = "Company"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'copyrightLabel
        '
        Me.copyrightLabel.BackColor = System.Drawing.SystemColors.Info
        Me.copyrightLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.copyrightLabel.ForeColor = System.Drawing.Color.Black
        Me.copyrightLabel.Location = New System.Drawing.Point(612, 141)
        Me.copyrightLabel.Name = "copyrightLabel"
        Me.copyrightLabel.Size = New System.Drawing.Size(267, 25)
        Me.copyrightLabel.TabIndex = 33
        Me.copyrightLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.SteelBlue
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(478, 141)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(128, 25)
        Me.Label57.TabIndex = 32
        Me.Label57.Text = "Copyright"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.BackColor = System.Drawing.SystemColors.Info
        Me.DescriptionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.DescriptionLabel.ForeColor = System.Drawing.Color.Black
        Me.DescriptionLabel.Location = New System.Drawing.Point(232, 141)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(240, 25)
        Me.DescriptionLabel.TabIndex = 31
        Me.DescriptionLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.SteelBlue
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(102, 141)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(124, 25)
        Me.Label55.TabIndex = 30
        Me.Label55.Text = "Description"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'versionLabel
        '
        Me.versionLabel.BackColor = System.Drawing.SystemColors.Info
        Me.versionLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.versionLabel.ForeColor = System.Drawing.Color.Black
        Me.versionLabel.Location = New System.Drawing.Point(612, 91)
        Me.versionLabel.Name = "versionLabel"
        Me.versionLabel.Size = New System.Drawing.Size(267, 23)
        Me.versionLabel.TabIndex = 29
        Me.versionLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.SteelBlue
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(478, 91)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(128, 25)
        Me.Label52.TabIndex = 28
        Me.Label52.Text = "Version"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'titleLabel
        '
        Me.titleLabel.BackColor = System.Drawing.SystemColors.Info
        Me.titleLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.titleLabel.ForeColor = System.Drawing.Color.Black
        Me.titleLabel.Location = New System.Drawing.Point(232, 91)
        Me.titleLabel.Name = "titleLabel"
        Me.titleLabel.Size = New System.Drawing.Size(240, 25)
        Me.titleLabel.TabIndex = 25
        Me.titleLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.SteelBlue
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(102, 91)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(124, 25)
        Me.Label56.TabIndex = 24
        Me.Label56.Text = "Application"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'productLabel
        '
        Me.productLabel.BackColor = System.Drawing.SystemColors.Info
        Me.productLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.productLabel.ForeColor = System.Drawing.Color.Black
        Me.productLabel.Location = New System.Drawing.Point(612, 35)
        Me.productLabel.Name = "productLabel"
        Me.productLabel.Size = New System.Drawing.Size(267, 25)
        Me.productLabel.TabIndex = 23
        Me.productLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.SteelBlue
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(478, 35)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(128, 25)
        Me.Label53.TabIndex = 22
        Me.Label53.Text = "Product"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'nameLabel
        '
        Me.nameLabel.BackColor = System.Drawing.SystemColors.Info
        Me.nameLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.nameLabel.ForeColor = System.Drawing.Color.Black
        Me.nameLabel.Location = New System.Drawing.Point(232, 35)
        Me.nameLabel.Name = "nameLabel"
        Me.nameLabel.Size = New System.Drawing.Size(240, 23)
        Me.nameLabel.TabIndex = 18
        Me.nameLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.SteelBlue
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(102, 35)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(124, 25)
        Me.Label58.TabIndex = 17
        Me.Label58.Text = "Assembly"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.SteelBlue
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(357, 33)
        Me.PictureBox36.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(501, 51)
        Me.PictureBox36.TabIndex = 48
        Me.PictureBox36.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.BackgroundImage = CType(resources.GetObject("TabPage6.BackgroundImage"), System.Drawing.Image)
        Me.TabPage6.Controls.Add(Me.Button35)
        Me.TabPage6.Controls.Add(Me.Button34)
        Me.TabPage6.Controls.Add(Me.PictureBox15)
        Me.TabPage6.Controls.Add(Me.TextBox3)
        Me.TabPage6.Controls.Add(Me.rtbTom)
        Me.TabPage6.Controls.Add(Me.txtGlam)
        Me.TabPage6.Controls.Add(Me.PictureBox9)
        Me.TabPage6.Controls.Add(Me.Panel1)
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 27)
        Me.TabPage6.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1276, 634)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Email Settings"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Image = CType(resources.GetObject("Button35.Image"), System.Drawing.Image)
        Me.Button35.Location = New System.Drawing.Point(61, 446)
        Me.Button35.Margin = New System.Windows.Forms.Padding(4)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(187, 125)
        Me.Button35.TabIndex = 29
        Me.Button35.Text = "Mail"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Image = CType(resources.GetObject("Button34.Image"), System.Drawing.Image)
        Me.Button34.Location = New System.Drawing.Point(61, 276)
        Me.Button34.Margin = New System.Windows.Forms.Padding(4)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(187, 125)
        Me.Button34.TabIndex = 28
        Me.Button34.Text = "Mail"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox15.BackgroundImage = CType(resources.GetObject("PictureBox15.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox15.Location = New System.Drawing.Point(364, 0)
        Me.PictureBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(787, 82)
        Me.PictureBox15.TabIndex = 27
        Me.PictureBox15.TabStop = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(959, 21)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 26
        Me.TextBox3.Text = resources.GetString("TextBox3.Text")
        '
        'rtbTom
        '
        Me.rtbTom.Location = New System.Drawing.Point(558, -13)
        Me.rtbTom.Name = "rtbTom"
        Me.rtbTom.Size = New System.Drawing.Size(303, 96)
        Me.rtbTom.TabIndex = 25
        Me.rtbTom.Text = resources.GetString("rtbTom.Text")
        Me.rtbTom.Visible = False
        '
        'txtGlam
        '
        Me.txtGlam.Location = New System.Drawing.Point(39, 475)
        Me.txtGlam.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGlam.Multiline = True
        Me.txtGlam.Name = "txtGlam"
        Me.txtGlam.Size = New System.Drawing.Size(440, 82)
        Me.txtGlam.TabIndex = 11
        Me.txtGlam.Text = resources.GetString("txtGlam.Text")
        Me.txtGlam.Visible = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(9, 4)
        Me.PictureBox9.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(347, 101)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 15
        Me.PictureBox9.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Khaki
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox16)
        Me.Panel1.Controls.Add(Me.Button36)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.txtPOP3Server)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.txtSmtpID)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.txtPOP3)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        Me.Panel1.Controls.Add(Me.Button25)
        Me.Panel1.Controls.Add(Me.cmbSmtp)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txtEmailAddress)
        Me.Panel1.Controls.Add(Me.txtEmailPass)
        Me.Panel1.Controls.Add(Me.txtEmailUser)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.txtPort)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.txtSMTP)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Location = New System.Drawing.Point(303, 79)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(848, 492)
        Me.Panel1.TabIndex = 14
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(198, 428)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(186, 50)
        Me.PictureBox16.TabIndex = 29
        Me.PictureBox16.TabStop = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.Cornsilk
        Me.Button36.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.Image = CType(resources.GetObject("Button36.Image"), System.Drawing.Image)
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button36.Location = New System.Drawing.Point(417, 429)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(204, 49)
        Me.Button36.TabIndex = 28
        Me.Button36.Text = "Apply to Online Email" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Button36.UseVisualStyleBackColor = False
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(92, 242)
        Me.PictureBox14.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(71, 54)
        Me.PictureBox14.TabIndex = 27
        Me.PictureBox14.TabStop = False
        '
        'txtPOP3Server
        '
        Me.txtPOP3Server.BackColor = System.Drawing.SystemColors.Info
        Me.txtPOP3Server.Location = New System.Drawing.Point(532, 187)
        Me.txtPOP3Server.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPOP3Server.Name = "txtPOP3Server"
        Me.txtPOP3Server.ReadOnly = True
        Me.txtPOP3Server.Size = New System.Drawing.Size(295, 25)
        Me.txtPOP3Server.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(197, 190)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 18)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "POP3 Server"
        '
        'txtSmtpID
        '
        Me.txtSmtpID.Location = New System.Drawing.Point(717, 12)
        Me.txtSmtpID.Name = "txtSmtpID"
        Me.txtSmtpID.Size = New System.Drawing.Size(100, 25)
        Me.txtSmtpID.TabIndex = 24
        Me.txtSmtpID.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(197, 237)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 18)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "POP3 Port"
        '
        'txtPOP3
        '
        Me.txtPOP3.BackColor = System.Drawing.SystemColors.Info
        Me.txtPOP3.Location = New System.Drawing.Point(532, 237)
        Me.txtPOP3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPOP3.Name = "txtPOP3"
        Me.txtPOP3.ReadOnly = True
        Me.txtPOP3.Size = New System.Drawing.Size(295, 25)
        Me.txtPOP3.TabIndex = 22
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(92, 351)
        Me.PictureBox13.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(71, 39)
        Me.PictureBox13.TabIndex = 21
        Me.PictureBox13.TabStop = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.Cornsilk
        Me.Button25.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.Image = CType(resources.GetObject("Button25.Image"), System.Drawing.Image)
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button25.Location = New System.Drawing.Point(627, 429)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(200, 49)
        Me.Button25.TabIndex = 20
        Me.Button25.Text = "Save your Email Info"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'cmbSmtp
        '
        Me.cmbSmtp.BackColor = System.Drawing.Color.LemonChiffon
        Me.cmbSmtp.DisplayMember = "Email"
        Me.cmbSmtp.FormattingEnabled = True
        Me.cmbSmtp.Items.AddRange(New Object() {"AOL", "Comcast", "Facebook", "Gmail", "HotMail", "Linkedin", "Pandora", "Plenty of Fish", "Twitter", "Verizon", "Yahoo Mail", "YouTube"})
        Me.cmbSmtp.Location = New System.Drawing.Point(596, 53)
        Me.cmbSmtp.Name = "cmbSmtp"
        Me.cmbSmtp.Size = New System.Drawing.Size(231, 26)
        Me.cmbSmtp.Sorted = True
        Me.cmbSmtp.TabIndex = 19
        Me.cmbSmtp.Text = "Select your Email Provider"
        Me.cmbSmtp.ValueMember = "ID"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(197, 56)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(381, 18)
        Me.Label19.TabIndex = 18
        Me.Label19.Text = "Get Settings to Configure your outbound Email Server(SMTP)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(195, 351)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 18)
        Me.Label18.TabIndex = 17
        Me.Label18.Text = "Email Address"
        '
        'txtEmailAddress
        '
        Me.txtEmailAddress.BackColor = System.Drawing.SystemColors.Info
        Me.txtEmailAddress.Location = New System.Drawing.Point(532, 344)
        Me.txtEmailAddress.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmailAddress.Name = "txtEmailAddress"
        Me.txtEmailAddress.Size = New System.Drawing.Size(295, 25)
        Me.txtEmailAddress.TabIndex = 16
        '
        'txtEmailPass
        '
        Me.txtEmailPass.BackColor = System.Drawing.SystemColors.Info
        Me.txtEmailPass.Location = New System.Drawing.Point(532, 389)
        Me.txtEmailPass.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmailPass.Name = "txtEmailPass"
        Me.txtEmailPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtEmailPass.Size = New System.Drawing.Size(295, 25)
        Me.txtEmailPass.TabIndex = 14
        '
        'txtEmailUser
        '
        Me.txtEmailUser.BackColor = System.Drawing.SystemColors.Info
        Me.txtEmailUser.Location = New System.Drawing.Point(532, 297)
        Me.txtEmailUser.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEmailUser.Name = "txtEmailUser"
        Me.txtEmailUser.Size = New System.Drawing.Size(295, 25)
        Me.txtEmailUser.TabIndex = 13
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(195, 396)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(67, 18)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Password"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(197, 304)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 18)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Username"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(92, 396)
        Me.PictureBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(71, 69)
        Me.PictureBox6.TabIndex = 10
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(92, 304)
        Me.PictureBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(71, 39)
        Me.PictureBox5.TabIndex = 9
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(92, 190)
        Me.PictureBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(71, 54)
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(532, 270)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(68, 17)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Text = "Use SSL"
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'txtPort
        '
        Me.txtPort.BackColor = System.Drawing.SystemColors.Info
        Me.txtPort.Location = New System.Drawing.Point(532, 135)
        Me.txtPort.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.ReadOnly = True
        Me.txtPort.Size = New System.Drawing.Size(295, 25)
        Me.txtPort.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(197, 135)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 18)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Outgoing Port"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(92, 135)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(71, 47)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'txtSMTP
        '
        Me.txtSMTP.BackColor = System.Drawing.SystemColors.Info
        Me.txtSMTP.Location = New System.Drawing.Point(532, 93)
        Me.txtSMTP.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSMTP.Name = "txtSMTP"
        Me.txtSMTP.ReadOnly = True
        Me.txtSMTP.Size = New System.Drawing.Size(295, 25)
        Me.txtSMTP.TabIndex = 3
        Me.txtSMTP.Text = " "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(195, 93)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(189, 18)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "(SMTP) Outgoing Mail Server"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(92, 56)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(71, 55)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Palatino Linotype", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(231, 7)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(378, 28)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Your Email Settings for Sending Mail"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(61, 114)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(187, 125)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "Glam Metal Jukebox"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TabPage7
        '
        Me.TabPage7.BackgroundImage = CType(resources.GetObject("TabPage7.BackgroundImage"), System.Drawing.Image)
        Me.TabPage7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage7.Controls.Add(Me.WebBrowser2)
        Me.TabPage7.Controls.Add(Me.btnAccept)
        Me.TabPage7.Controls.Add(Me.btnDisagree)
        Me.TabPage7.Controls.Add(Me.TextBox1)
        Me.TabPage7.Controls.Add(Me.chkDis)
        Me.TabPage7.Controls.Add(Me.Label27)
        Me.TabPage7.Controls.Add(Me.PictureBox20)
        Me.TabPage7.Controls.Add(Me.PictureBox17)
        Me.TabPage7.Controls.Add(Me.PictureBox10)
        Me.TabPage7.Location = New System.Drawing.Point(4, 27)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(1276, 634)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "PrintOut Agreement"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(896, 93)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScriptErrorsSuppressed = True
        Me.WebBrowser2.Size = New System.Drawing.Size(250, 56)
        Me.WebBrowser2.TabIndex = 10
        Me.WebBrowser2.Visible = False
        '
        'btnAccept
        '
        Me.btnAccept.BackgroundImage = CType(resources.GetObject("btnAccept.BackgroundImage"), System.Drawing.Image)
        Me.btnAccept.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAccept.Location = New System.Drawing.Point(826, 528)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(110, 38)
        Me.btnAccept.TabIndex = 9
        Me.btnAccept.Text = "Accept"
        Me.btnAccept.UseVisualStyleBackColor = True
        '
        'btnDisagree
        '
        Me.btnDisagree.BackgroundImage = CType(resources.GetObject("btnDisagree.BackgroundImage"), System.Drawing.Image)
        Me.btnDisagree.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnDisagree.Location = New System.Drawing.Point(718, 529)
        Me.btnDisagree.Name = "btnDisagree"
        Me.btnDisagree.Size = New System.Drawing.Size(102, 37)
        Me.btnDisagree.TabIndex = 8
        Me.btnDisagree.Text = "Cancel"
        Me.btnDisagree.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox1.Location = New System.Drawing.Point(282, 289)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(5)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(654, 232)
        Me.TextBox1.TabIndex = 7
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        '
        'chkDis
        '
        Me.chkDis.BackColor = System.Drawing.Color.Gold
        Me.chkDis.Checked = True
        Me.chkDis.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDis.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.chkDis.Image = CType(resources.GetObject("chkDis.Image"), System.Drawing.Image)
        Me.chkDis.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkDis.Location = New System.Drawing.Point(282, 531)
        Me.chkDis.Margin = New System.Windows.Forms.Padding(5)
        Me.chkDis.Name = "chkDis"
        Me.chkDis.Size = New System.Drawing.Size(428, 37)
        Me.chkDis.TabIndex = 6
        Me.chkDis.Text = "I Agree With Terms and Disclaimer..."
        Me.chkDis.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Palatino Linotype", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Image = CType(resources.GetObject("Label27.Image"), System.Drawing.Image)
        Me.Label27.Location = New System.Drawing.Point(279, 176)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(657, 108)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = resources.GetString("Label27.Text")
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox20
        '
        Me.PictureBox20.BackgroundImage = CType(resources.GetObject("PictureBox20.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox20.Image = CType(resources.GetObject("PictureBox20.Image"), System.Drawing.Image)
        Me.PictureBox20.Location = New System.Drawing.Point(420, 93)
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.Size = New System.Drawing.Size(376, 80)
        Me.PictureBox20.TabIndex = 4
        Me.PictureBox20.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(67, 37)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(1146, 559)
        Me.PictureBox17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox17.TabIndex = 3
        Me.PictureBox17.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox10.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(1276, 634)
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackgroundImage = CType(resources.GetObject("TabPage4.BackgroundImage"), System.Drawing.Image)
        Me.TabPage4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage4.Controls.Add(Me.rtbScript)
        Me.TabPage4.Controls.Add(Me.ToolStrip6)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.txtResponse)
        Me.TabPage4.Controls.Add(Me.TextBox2)
        Me.TabPage4.Controls.Add(Me.txtUpload)
        Me.TabPage4.Controls.Add(Me.rtbBody)
        Me.TabPage4.Controls.Add(Me.txtSubline)
        Me.TabPage4.Controls.Add(Me.PictureBox19)
        Me.TabPage4.Controls.Add(Me.PictureBox18)
        Me.TabPage4.Controls.Add(Me.Button32)
        Me.TabPage4.Controls.Add(Me.Button6)
        Me.TabPage4.Controls.Add(Me.Button38)
        Me.TabPage4.Controls.Add(Me.Panel5)
        Me.TabPage4.Controls.Add(Me.Button28)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Button26)
        Me.TabPage4.Controls.Add(Me.ListBox2)
        Me.TabPage4.Controls.Add(Me.ListBox1)
        Me.TabPage4.Controls.Add(Me.btnMSWord)
        Me.TabPage4.Controls.Add(Me.Button23)
        Me.TabPage4.Controls.Add(Me.Button22)
        Me.TabPage4.Controls.Add(Me.Button21)
        Me.TabPage4.Controls.Add(Me.Button20)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.Button8)
        Me.TabPage4.Controls.Add(Me.Button7)
        Me.TabPage4.Controls.Add(Me.Button5)
        Me.TabPage4.Controls.Add(Me.Button4)
        Me.TabPage4.Controls.Add(Me.Button3)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.lblFileCheck)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.cmbSend)
        Me.TabPage4.Controls.Add(Me.Label3)
        Me.TabPage4.Controls.Add(Me.Button2)
        Me.TabPage4.Controls.Add(Me.PictureBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 27)
        Me.TabPage4.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1276, 634)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "The Composer"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'rtbScript
        '
        Me.rtbScript.BackColor = System.Drawing.Color.Khaki
        Me.rtbScript.Location = New System.Drawing.Point(180, 123)
        Me.rtbScript.Name = "rtbScript"
        Me.rtbScript.Size = New System.Drawing.Size(958, 248)
        Me.rtbScript.TabIndex = 57
        Me.rtbScript.Text = resources.GetString("rtbScript.Text")
        Me.rtbScript.Visible = False
        '
        'ToolStrip6
        '
        Me.ToolStrip6.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripDropDownButton7, Me.ToolStripDropDownButton8, Me.ToolStripLabel6})
        Me.ToolStrip6.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip6.Name = "ToolStrip6"
        Me.ToolStrip6.Size = New System.Drawing.Size(1276, 29)
        Me.ToolStrip6.TabIndex = 56
        Me.ToolStrip6.Text = "ToolStrip6"
        '
        'ToolStripDropDownButton7
        '
        Me.ToolStripDropDownButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertLogoToolStripMenuItem, Me.SelectFontToolStripMenuItem, Me.ClearDocToolStripMenuItem, Me.LoadFileToolStripMenuItem, Me.SaveAsToolStripMenuItem})
        Me.ToolStripDropDownButton7.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton7.Image = CType(resources.GetObject("ToolStripDropDownButton7.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton7.Name = "ToolStripDropDownButton7"
        Me.ToolStripDropDownButton7.Size = New System.Drawing.Size(127, 26)
        Me.ToolStripDropDownButton7.Text = "Doc Actions"
        '
        'InsertLogoToolStripMenuItem
        '
        Me.InsertLogoToolStripMenuItem.Image = CType(resources.GetObject("InsertLogoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.InsertLogoToolStripMenuItem.Name = "InsertLogoToolStripMenuItem"
        Me.InsertLogoToolStripMenuItem.Size = New System.Drawing.Size(165, 26)
        Me.InsertLogoToolStripMenuItem.Text = "Insert Logo"
        '
        'SelectFontToolStripMenuItem
        '
        Me.SelectFontToolStripMenuItem.Image = CType(resources.GetObject("SelectFontToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SelectFontToolStripMenuItem.Name = "SelectFontToolStripMenuItem"
        Me.SelectFontToolStripMenuItem.Size = New System.Drawing.Size(165, 26)
        Me.SelectFontToolStripMenuItem.Text = "Select Font"
        '
        'ClearDocToolStripMenuItem
        '
        Me.ClearDocToolStripMenuItem.Image = CType(resources.GetObject("ClearDocToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ClearDocToolStripMenuItem.Name = "ClearDocToolStripMenuItem"
        Me.ClearDocToolStripMenuItem.Size = New System.Drawing.Size(165, 26)
        Me.ClearDocToolStripMenuItem.Text = "Clear Doc"
        '
        'LoadFileToolStripMenuItem
        '
        Me.LoadFileToolStripMenuItem.Image = CType(resources.GetObject("LoadFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LoadFileToolStripMenuItem.Name = "LoadFileToolStripMenuItem"
        Me.LoadFileToolStripMenuItem.Size = New System.Drawing.Size(165, 26)
        Me.LoadFileToolStripMenuItem.Text = "Load File"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.Image = CType(resources.GetObject("SaveAsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(165, 26)
        Me.SaveAsToolStripMenuItem.Text = "Save As"
        '
        'ToolStripDropDownButton8
        '
        Me.ToolStripDropDownButton8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LeftAlignToolStripMenuItem, Me.CenterAlignToolStripMenuItem, Me.RightAlignToolStripMenuItem, Me.UpperCaseToolStripMenuItem1})
        Me.ToolStripDropDownButton8.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripDropDownButton8.Image = CType(resources.GetObject("ToolStripDropDownButton8.Image"), System.Drawing.Image)
        Me.ToolStripDropDownButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton8.Name = "ToolStripDropDownButton8"
        Me.ToolStripDropDownButton8.Size = New System.Drawing.Size(93, 26)
        Me.ToolStripDropDownButton8.Text = "Format"
        '
        'LeftAlignToolStripMenuItem
        '
        Me.LeftAlignToolStripMenuItem.Image = CType(resources.GetObject("LeftAlignToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LeftAlignToolStripMenuItem.Name = "LeftAlignToolStripMenuItem"
        Me.LeftAlignToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.LeftAlignToolStripMenuItem.Text = "Left Align"
        '
        'CenterAlignToolStripMenuItem
        '
        Me.CenterAlignToolStripMenuItem.Image = CType(resources.GetObject("CenterAlignToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CenterAlignToolStripMenuItem.Name = "CenterAlignToolStripMenuItem"
        Me.CenterAlignToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.CenterAlignToolStripMenuItem.Text = "Center Align"
        '
        'RightAlignToolStripMenuItem
        '
        Me.RightAlignToolStripMenuItem.Image = CType(resources.GetObject("RightAlignToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RightAlignToolStripMenuItem.Name = "RightAlignToolStripMenuItem"
        Me.RightAlignToolStripMenuItem.Size = New System.Drawing.Size(175, 26)
        Me.RightAlignToolStripMenuItem.Text = "Right Align"
        '
        'UpperCaseToolStripMenuItem1
        '
        Me.UpperCaseToolStripMenuItem1.Image = CType(resources.GetObject("UpperCaseToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.UpperCaseToolStripMenuItem1.Name = "UpperCaseToolStripMenuItem1"
        Me.UpperCaseToolStripMenuItem1.Size = New System.Drawing.Size(175, 26)
        Me.UpperCaseToolStripMenuItem1.Text = "Upper Case"
        '
        'ToolStripLabel6
        '
        Me.ToolStripLabel6.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel6.Image = CType(resources.GetObject("ToolStripLabel6.Image"), System.Drawing.Image)
        Me.ToolStripLabel6.Name = "ToolStripLabel6"
        Me.ToolStripLabel6.Size = New System.Drawing.Size(404, 26)
        Me.ToolStripLabel6.Text = "Must use a Gmail or Hotmail Account to Send Mail"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(8, 402)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(152, 18)
        Me.Label26.TabIndex = 52
        Me.Label26.Text = "Message sent Response"
        '
        'txtResponse
        '
        Me.txtResponse.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.txtResponse.Location = New System.Drawing.Point(166, 399)
        Me.txtResponse.Name = "txtResponse"
        Me.txtResponse.Size = New System.Drawing.Size(1090, 25)
        Me.txtResponse.TabIndex = 51
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Khaki
        Me.TextBox2.Location = New System.Drawing.Point(298, 470)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(284, 25)
        Me.TextBox2.TabIndex = 27
        '
        'txtUpload
        '
        Me.txtUpload.BackColor = System.Drawing.Color.AliceBlue
        Me.txtUpload.Location = New System.Drawing.Point(347, 714)
        Me.txtUpload.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUpload.Name = "txtUpload"
        Me.txtUpload.Size = New System.Drawing.Size(331, 25)
        Me.txtUpload.TabIndex = 18
        '
        'rtbBody
        '
        Me.rtbBody.BackColor = System.Drawing.SystemColors.Info
        Me.rtbBody.ContextMenuStrip = Me.ContextMenuStrip3
        Me.rtbBody.Location = New System.Drawing.Point(0, 139)
        Me.rtbBody.Margin = New System.Windows.Forms.Padding(4)
        Me.rtbBody.Name = "rtbBody"
        Me.rtbBody.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtbBody.Size = New System.Drawing.Size(1276, 253)
        Me.rtbBody.TabIndex = 10
        Me.rtbBody.Text = ""
        '
        'txtSubline
        '
        Me.txtSubline.BackColor = System.Drawing.SystemColors.Info
        Me.txtSubline.Location = New System.Drawing.Point(311, 91)
        Me.txtSubline.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSubline.Name = "txtSubline"
        Me.txtSubline.Size = New System.Drawing.Size(542, 25)
        Me.txtSubline.TabIndex = 9
        '
        'PictureBox19
        '
        Me.PictureBox19.ErrorImage = CType(resources.GetObject("PictureBox19.ErrorImage"), System.Drawing.Image)
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(28, 455)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(46, 50)
        Me.PictureBox19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox19.TabIndex = 50
        Me.PictureBox19.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.ErrorImage = CType(resources.GetObject("PictureBox18.ErrorImage"), System.Drawing.Image)
        Me.PictureBox18.Image = CType(resources.GetObject("PictureBox18.Image"), System.Drawing.Image)
        Me.PictureBox18.Location = New System.Drawing.Point(134, 44)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(46, 50)
        Me.PictureBox18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox18.TabIndex = 49
        Me.PictureBox18.TabStop = False
        '
        'Button32
        '
        Me.Button32.BackgroundImage = CType(resources.GetObject("Button32.BackgroundImage"), System.Drawing.Image)
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.Image = CType(resources.GetObject("Button32.Image"), System.Drawing.Image)
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button32.Location = New System.Drawing.Point(1139, 42)
        Me.Button32.Margin = New System.Windows.Forms.Padding(4)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(125, 83)
        Me.Button32.TabIndex = 48
        Me.Button32.Text = "Check Email User"
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Image = CType(resources.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button6.Location = New System.Drawing.Point(897, 430)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(123, 62)
        Me.Button6.TabIndex = 47
        Me.Button6.Text = "Volume"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button38
        '
        Me.Button38.BackgroundImage = CType(resources.GetObject("Button38.BackgroundImage"), System.Drawing.Image)
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button38.Image = CType(resources.GetObject("Button38.Image"), System.Drawing.Image)
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button38.Location = New System.Drawing.Point(1003, 42)
        Me.Button38.Margin = New System.Windows.Forms.Padding(4)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(128, 83)
        Me.Button38.TabIndex = 44
        Me.Button38.Text = "Net Browse this  Email"
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackgroundImage = CType(resources.GetObject("Panel5.BackgroundImage"), System.Drawing.Image)
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel5.Controls.Add(Me.Button37)
        Me.Panel5.Controls.Add(Me.tbarRateOfSpeech)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.PictureBox12)
        Me.Panel5.Controls.Add(Me.cboVoxOptions)
        Me.Panel5.Controls.Add(Me.PictureBox11)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Location = New System.Drawing.Point(588, 498)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(668, 118)
        Me.Panel5.TabIndex = 40
        '
        'Button37
        '
        Me.Button37.BackgroundImage = CType(resources.GetObject("Button37.BackgroundImage"), System.Drawing.Image)
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button37.Image = CType(resources.GetObject("Button37.Image"), System.Drawing.Image)
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button37.Location = New System.Drawing.Point(528, 16)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(123, 84)
        Me.Button37.TabIndex = 43
        Me.Button37.Text = "Stop  Reading"
        Me.Button37.UseVisualStyleBackColor = True
        '
        'tbarRateOfSpeech
        '
        Me.tbarRateOfSpeech.BackColor = System.Drawing.Color.Gold
        Me.tbarRateOfSpeech.LargeChange = 10
        Me.tbarRateOfSpeech.Location = New System.Drawing.Point(271, 55)
        Me.tbarRateOfSpeech.Maximum = 50
        Me.tbarRateOfSpeech.Minimum = -50
        Me.tbarRateOfSpeech.Name = "tbarRateOfSpeech"
        Me.tbarRateOfSpeech.Size = New System.Drawing.Size(258, 45)
        Me.tbarRateOfSpeech.SmallChange = 5
        Me.tbarRateOfSpeech.TabIndex = 42
        Me.tbarRateOfSpeech.Value = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(95, 62)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(170, 18)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Change the speed of Voice"
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(34, 62)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(41, 38)
        Me.PictureBox12.TabIndex = 40
        Me.PictureBox12.TabStop = False
        '
        'cboVoxOptions
        '
        Me.cboVoxOptions.BackColor = System.Drawing.Color.Khaki
        Me.cboVoxOptions.FormattingEnabled = True
        Me.cboVoxOptions.Location = New System.Drawing.Point(271, 16)
        Me.cboVoxOptions.Name = "cboVoxOptions"
        Me.cboVoxOptions.Size = New System.Drawing.Size(258, 26)
        Me.cboVoxOptions.TabIndex = 39
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(34, 18)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(41, 38)
        Me.PictureBox11.TabIndex = 38
        Me.PictureBox11.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(95, 19)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(92, 18)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Select a Voice"
        '
        'Button28
        '
        Me.Button28.BackgroundImage = CType(resources.GetObject("Button28.BackgroundImage"), System.Drawing.Image)
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.Image = CType(resources.GetObject("Button28.Image"), System.Drawing.Image)
        Me.Button28.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button28.Location = New System.Drawing.Point(432, 560)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(150, 56)
        Me.Button28.TabIndex = 39
        Me.Button28.Text = "Use Your Email Settings"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(223, 498)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 18)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Suggestions"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 498)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(118, 18)
        Me.Label20.TabIndex = 37
        Me.Label20.Text = "Misspelled Words"
        '
        'Button26
        '
        Me.Button26.BackgroundImage = CType(resources.GetObject("Button26.BackgroundImage"), System.Drawing.Image)
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.Image = CType(resources.GetObject("Button26.Image"), System.Drawing.Image)
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button26.Location = New System.Drawing.Point(432, 498)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(150, 56)
        Me.Button26.TabIndex = 36
        Me.Button26.Text = "Replace Misspelled Word"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 18
        Me.ListBox2.Location = New System.Drawing.Point(226, 528)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(200, 94)
        Me.ListBox2.TabIndex = 35
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 18
        Me.ListBox1.Location = New System.Drawing.Point(11, 528)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(200, 94)
        Me.ListBox1.TabIndex = 34
        '
        'btnMSWord
        '
        Me.btnMSWord.BackgroundImage = CType(resources.GetObject("btnMSWord.BackgroundImage"), System.Drawing.Image)
        Me.btnMSWord.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnMSWord.Image = CType(resources.GetObject("btnMSWord.Image"), System.Drawing.Image)
        Me.btnMSWord.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btnMSWord.Location = New System.Drawing.Point(1133, 430)
        Me.btnMSWord.Name = "btnMSWord"
        Me.btnMSWord.Size = New System.Drawing.Size(123, 62)
        Me.btnMSWord.TabIndex = 32
        Me.btnMSWord.Text = "Export to MS Word"
        Me.btnMSWord.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.BackgroundImage = CType(resources.GetObject("Button23.BackgroundImage"), System.Drawing.Image)
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.Image = CType(resources.GetObject("Button23.Image"), System.Drawing.Image)
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button23.Location = New System.Drawing.Point(1016, 430)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(122, 62)
        Me.Button23.TabIndex = 31
        Me.Button23.Text = "SPEAK"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackgroundImage = CType(resources.GetObject("Button22.BackgroundImage"), System.Drawing.Image)
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.Image = CType(resources.GetObject("Button22.Image"), System.Drawing.Image)
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button22.Location = New System.Drawing.Point(794, 430)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(108, 62)
        Me.Button22.TabIndex = 30
        Me.Button22.Text = "Print"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackgroundImage = CType(resources.GetObject("Button21.BackgroundImage"), System.Drawing.Image)
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.Image = CType(resources.GetObject("Button21.Image"), System.Drawing.Image)
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button21.Location = New System.Drawing.Point(691, 430)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(108, 62)
        Me.Button21.TabIndex = 29
        Me.Button21.Text = "Attach !!"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.BackgroundImage = CType(resources.GetObject("Button20.BackgroundImage"), System.Drawing.Image)
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.Image = CType(resources.GetObject("Button20.Image"), System.Drawing.Image)
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button20.Location = New System.Drawing.Point(588, 430)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(108, 62)
        Me.Button20.TabIndex = 28
        Me.Button20.Text = "Browse"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(80, 470)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(203, 18)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Upload Attachment 10 MB Limit"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Gold
        Me.Label15.Location = New System.Drawing.Point(8, 430)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(574, 22)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = " No Attachment"
        '
        'Button8
        '
        Me.Button8.BackgroundImage = CType(resources.GetObject("Button8.BackgroundImage"), System.Drawing.Image)
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Image = CType(resources.GetObject("Button8.Image"), System.Drawing.Image)
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button8.Location = New System.Drawing.Point(859, 41)
        Me.Button8.Margin = New System.Windows.Forms.Padding(4)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(136, 83)
        Me.Button8.TabIndex = 24
        Me.Button8.Text = "SpellCheck"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(1153, 714)
        Me.Button7.Margin = New System.Windows.Forms.Padding(4)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(155, 43)
        Me.Button7.TabIndex = 23
        Me.Button7.Text = "SPEAK"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(991, 714)
        Me.Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(155, 43)
        Me.Button5.TabIndex = 21
        Me.Button5.Text = "Print"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(839, 714)
        Me.Button4.Margin = New System.Windows.Forms.Padding(4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(144, 43)
        Me.Button4.TabIndex = 20
        Me.Button4.Text = "Attach !!"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(687, 714)
        Me.Button3.Margin = New System.Windows.Forms.Padding(4)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(144, 43)
        Me.Button3.TabIndex = 19
        Me.Button3.Text = "Browse"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 719)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(203, 18)
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Upload Attachment 10 MB Limit"
        '
        'lblFileCheck
        '
        Me.lblFileCheck.BackColor = System.Drawing.Color.Gold
        Me.lblFileCheck.Location = New System.Drawing.Point(4, 659)
        Me.lblFileCheck.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblFileCheck.Name = "lblFileCheck"
        Me.lblFileCheck.Size = New System.Drawing.Size(603, 30)
        Me.lblFileCheck.TabIndex = 16
        Me.lblFileCheck.Text = " No Attachment"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(209, 91)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 18)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Subject Line"
        '
        'cmbSend
        '
        Me.cmbSend.BackColor = System.Drawing.SystemColors.Info
        Me.cmbSend.FormattingEnabled = True
        Me.cmbSend.Location = New System.Drawing.Point(311, 41)
        Me.cmbSend.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSend.Name = "cmbSend"
        Me.cmbSend.Size = New System.Drawing.Size(542, 26)
        Me.cmbSend.TabIndex = 7
        Me.cmbSend.Text = "recipient@mail.example"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(209, 44)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 18)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Send To:"
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Palatino Linotype", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button2.Location = New System.Drawing.Point(11, 42)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(116, 75)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "Send"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1276, 139)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.SplitContainer1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 27)
        Me.TabPage5.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1276, 634)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Contacts"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(4)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.ToolStrip5)
        Me.SplitContainer1.Size = New System.Drawing.Size(1276, 639)
        Me.SplitContainer1.SplitterDistance = 245
        Me.SplitContainer1.SplitterWidth = 5
        Me.SplitContainer1.TabIndex = 1
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.treeDB)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.TreeView1)
        Me.SplitContainer3.Size = New System.Drawing.Size(245, 639)
        Me.SplitContainer3.SplitterDistance = 344
        Me.SplitContainer3.TabIndex = 0
        '
        'treeDB
        '
        Me.treeDB.BackColor = System.Drawing.Color.Khaki
        Me.treeDB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.treeDB.ImageIndex = 2
        Me.treeDB.ImageList = Me.ImageList1
        Me.treeDB.Location = New System.Drawing.Point(0, 0)
        Me.treeDB.Margin = New System.Windows.Forms.Padding(4)
        Me.treeDB.Name = "treeDB"
        Me.treeDB.SelectedImageIndex = 0
        Me.treeDB.Size = New System.Drawing.Size(245, 344)
        Me.treeDB.TabIndex = 1
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Cornsilk
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.ImageIndex = 4
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Margin = New System.Windows.Forms.Padding(4)
        Me.TreeView1.Name = "TreeView1"
        TreeNode16.Name = "Firstname"
        TreeNode16.Text = "Firstname"
        TreeNode17.Name = "Email"
        TreeNode17.Text = "Email"
        TreeNode18.Name = "Mobile Phone"
        TreeNode18.Text = "Mobile Phone"
        TreeNode19.Name = "WorkPhone"
        TreeNode19.Text = "WorkPhone"
        TreeNode20.Name = "HomePhone"
        TreeNode20.Text = "HomePhone"
        TreeNode21.ForeColor = System.Drawing.Color.Black
        TreeNode21.ImageIndex = 3
        TreeNode21.Name = "Lastname"
        TreeNode21.SelectedImageIndex = 4
        TreeNode21.Text = "Lastname"
        TreeNode21.ToolTipText = "Lastname"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode21})
        InitializeWebAndMessagesTabs()
        InitializeTodayTab()
    End Sub

End Class
