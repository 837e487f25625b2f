' Ties together a registry-based trial count, assembly details shown in labels, a message list
' read from a stored query, a rich-text body editor and an embedded web browser on one form.
' RegEdit builds its registry path from companyLabel and productLabel, so Register has to fill
' those labels before RegEdit runs. Most web handlers follow one pattern: put the same service
' name into cmbSmtp and tsCB, call LoadData, then navigate WebBrowser1. GetHigh shares the form's
' objConnection, objCommand and objDataReader with other queries, opening and closing the
' connection around its own read. Timer4 and Timer5 take turns by enabling each other.
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.IO
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a trial count under LocalMachine\SOFTWARE\company\product. On first run the key is
    ''' created with StartDate set to today and Days set to 0. Every run then recomputes the days
    ''' between StartDate and today, writes CurrentDate and Days back, and opens Expire once the
    ''' count passes 30. Writing under LocalMachine usually needs administrator rights. Because On
    ''' Error Resume Next is on, any failing statement is skipped and the ones after it still run.
    ''' </summary>
    Public Sub RegEdit()
        On Error Resume Next
        On Error Resume Next

        Dim Regmachine As RegistryKey
        ' The key is opened writable (True) because CurrentDate and Days are written back further
        ' down.
        Regmachine = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\" &
            companyLabel.Text & "\" & productLabel.Text, True)
        If (Regmachine Is Nothing) Then
            Regmachine = My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\" &
              companyLabel.Text & "\" & productLabel.Text)
            ' The start date is stored as the text form of Today. Later runs parse it back with
            ' IsDate and an implicit Date conversion, and both use the current culture.
            lblregstart.Text = Today
            Regmachine.SetValue("StartDate", lblregstart.Text)
            Regmachine.SetValue("Days", 0)
        End If
        ' This is read back on every run, including the first, so the label always shows the value
        ' held in the registry.
        lblregstart.Text = Regmachine.GetValue("StartDate")
        Dim [CDate] As New Date

        [CDate] = Today
        lblregC.Text = [CDate]
        Dim d As New Date
        Dim SDate As Date
        Dim c As Long
        ' Example: a StartDate ten days before today gives a DateDiff of 10, which goes into
        ' lblRegDay. If the stored text does not parse as a date, lblRegDay keeps whatever it held
        ' before.
        If IsDate(lblregstart.Text) Then
            SDate = lblregstart.Text
            c = DateDiff(DateInterval.Day, SDate, [CDate])
            lblRegDay.Text = c
        End If
        ' Days was created as the integer 0 but is written here as label text. From this point on
        ' it is stored as a string.
        Regmachine.SetValue("CurrentDate", lblregC.Text)
        Regmachine.SetValue("Days", lblRegDay.Text)
        Regmachine.Close()
        Regmachine = Nothing
        ' The label text is converted implicitly for the comparison, so 31 days or more trips it.
        ' ShowDialog blocks until Expire closes, and only then is this form hidden.
        If lblRegDay.Text > 30 Then
            Expire.ShowDialog()
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Copies assembly attributes into labels. companyLabel and productLabel are the path parts
    ''' RegEdit reads, so call this first.
    ''' </summary>
    Public Sub Register()

        ' Access assembly information using the AssemblyInfo class.
        Dim ai As ApplicationServices.AssemblyInfo = My.Application.Info
        nameLabel.Text = ai.AssemblyName
        titleLabel.Text = ai.Title
        DescriptionLabel.Text = ai.Description
        companyLabel.Text = ai.CompanyName
        productLabel.Text = ai.ProductName
        ' Version.ToString gives the dotted components exactly as the assembly defines them.
        versionLabel.Text = "Version: " & ai.Version.ToString
        copyrightLabel.Text = ai.Copyright
        ai = Nothing
    End Sub
    ''' <summary>
    ''' The two combo boxes are set before LoadData runs, and navigation comes last. If tsCB holds
    ''' an item matching the new text, setting its Text can raise tsCB_SelectedIndexChanged, which
    ''' also calls LoadData and navigates.
    ''' </summary>
    Private Sub LinkToolStripMenuItem_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        cmbSmtp.Text = "Linkedin"
        tsCB.Text = "Linkedin"
        LoadData()
        WebBrowser1.Navigate("https://www.linkedin.com")

    End Sub

    Private Sub PasteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem1.Click
        ' rtbBody takes focus first because SendKeys types Ctrl+V into whichever control has
        ' focus. SendWait returns only after the keystroke has been processed.
        rtbBody.Select()
        SendKeys.SendWait("^v")
    End Sub
    Public Sub GetHigh()

        ' The list is emptied first, so a failed query leaves it blank instead of stale.
        lvMessages.Items.Clear()
        OpenConnection()
        Try
            objCommand = New OleDbCommand("High", objConnection)
            objCommand.CommandType = CommandType.StoredProcedure

            ' OleDb binds parameters by position, not by name, so this single value fills the
            ' first parameter of the stored query High.
            objCommand.Parameters.Add("@Priority", OleDbType.VarChar, 255).Value = "High"
            objDataReader = objCommand.ExecuteReader()
            ' Each row becomes one ListViewItem with image 5 and the row ID as its Tag. The item's
            ' own text, which is column zero, stays empty. SubItems.Add therefore places ID,
            ' DateX, TimeX, Subject, Message and Priority in columns one to six.
            If objDataReader.HasRows Then
                While objDataReader.Read()
                    Dim l As New ListViewItem

                    l.ImageIndex = 5
                    l.Tag = objDataReader("ID")
                    l.SubItems.Add(objDataReader("ID"))
                    l.SubItems.Add(objDataReader("DateX"))
                    l.SubItems.Add(objDataReader("TimeX"))
                    l.SubItems.Add(objDataReader("Subject"))
                    l.SubItems.Add(objDataReader("Message"))
                    l.SubItems.Add(objDataReader("Priority"))

                    lvMessages.Items.Add(l)
                End While
            End If
            ' On success the reader is closed before CloseConnection. On an OleDbException the
            ' message is shown and the connection is closed.
            objDataReader.Close()
            CloseConnection()
        Catch ex As OleDbException
            MessageBox.Show(ex.Message)
            CloseConnection()
        End Try
    End Sub
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click

        GetHigh()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        ' Pastes into whatever control has focus right now. The other Paste item selects rtbBody
        ' first.
        SendKeys.SendWait("^v")
    End Sub

    Private Sub ViewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewToolStripMenuItem.Click
        On Error Resume Next

        ' ListContacts runs before People loads and shows, and Timer3 starts last. With On Error
        ' Resume Next, a failure in one step does not stop the steps after it.
        ListContacts()
        People.LoadData()
        People.Show()
        Timer3.Enabled = True

    End Sub

    Public Sub FindLastname()
        ' Selection is cleared before the grid is rebound. Callers set Program.StoreDB.SearchValue
        ' first, as Button47 does.
        DataGridView1.ClearSelection()
        DataGridView1.DataSource = Program.StoreDB.GetLastname()

    End Sub

    ''' <summary>
    ''' An empty name is rejected before SearchValue is set, so the search never runs on a blank
    ''' value.
    ''' </summary>
    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        If txtFindLast.Text = "" Then
            MessageBox.Show("Enter a Computer Name to Search For")
            Exit Sub
        End If
        Program.StoreDB.SearchValue = txtFindLast.Text
        FindLastname()
    End Sub

    ''' <summary>
    ''' Timer5 and Timer4 hand off to each other. Each tick sets one color, enables the other timer
    ''' and disables itself, so txtResponse alternates Khaki and Gold until both timers are turned
    ''' off.
    ''' </summary>
    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        txtResponse.BackColor = Color.Khaki
        Timer4.Enabled = True
        Timer5.Enabled = False
    End Sub

    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        txtResponse.BackColor = Color.Gold
        Timer5.Enabled = True
        Timer4.Enabled = False
    End Sub

    Private Sub cmbSend_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSend.SelectedIndexChanged
        Timeroff()
    End Sub

    Private Sub InsertLogoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InsertLogoToolStripMenuItem.Click

        InsertLogo()
    End Sub

    Private Sub SelectFontToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectFontToolStripMenuItem.Click
        On Error Resume Next

        ' The dialog result is not checked. On Cancel, the dialog's current Font (its last choice
        ' or its default) is still applied.
        FontDialog1.ShowDialog()
        Dim SelFont As Font = FontDialog1.Font
        ' SelectAll makes SelectionFont cover the whole body instead of only the current
        ' selection.
        rtbBody.SelectAll()
        rtbBody.SelectionFont = SelFont

    End Sub

    Public Sub CreateKillWordScript()
        On Error Resume Next
        ' The text of rtbScript is written to KillWord.vbs, a relative path in the process's
        ' working directory, and then run through ShellandWait. Windows file names ignore case, so
        ' Killword.vbs names the same file.
        Dim aText As String = rtbScript.Text
        Dim theWriter As New System.IO.StreamWriter("KillWord.vbs")
        theWriter.Write(aText)
        ' Closing the writer flushes the script to disk before it is launched.
        theWriter.Close()
        ShellandWait("Killword.vbs")
    End Sub

    Private Sub ClearDocToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearDocToolStripMenuItem.Click
        rtbBody.Text = ""
    End Sub

    Private Sub LoadFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadFileToolStripMenuItem.Click
        On Error Resume Next
        ' The body is cleared before the dialog opens. If the dialog is cancelled, the file reads
        ' fail, each failing statement is skipped, and the body stays empty.
        rtbBody.Text = ""
        OpenFileDialog1.Filter = "Rich Text Files (*.rtf)|*.rtf|MS WORD DOC (*.doc)|*.doc|All Files (*.*) | *.*"

        OpenFileDialog1.ShowDialog()
        Dim fs1 As FileStream = New FileStream(OpenFileDialog1.FileName, FileMode.Open, FileAccess.Read)
        Dim sr1 As StreamReader = New StreamReader(fs1)
        ' An RTF file, such as Save As writes, is shown formatted; any other file as plain text.
        Dim fileText As String = sr1.ReadToEnd()
        ' The StreamReader decodes the bytes as text. Any file that lacks the RTF header, such as
        ' a binary .doc, is shown as that decoded raw text.
        If fileText.StartsWith("{\rtf") Then rtbBody.Rtf = fileText Else rtbBody.Text = fileText
        fs1.Close()
        sr1.Close()
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveAsToolStripMenuItem.Click
        On Error Resume Next
        ' An empty body stops the save. Both buttons of the message box lead to Exit Sub.
        If rtbBody.Text = "" Then

            MessageBox.Show("Add some text", "Title", MessageBoxButtons.OKCancel)
            Exit Sub
        End If
        SaveFileDialog1.Filter = "Rich Text Files (*.rtf)|*.rtf|MS Word Files (*.docx)|*.doc|All Files (*.*) | *.*"


        SaveFileDialog1.ShowDialog()
        ' SaveFile with only a path writes RTF whatever extension the filter shows. The saved file
        ' therefore starts with the RTF header, and Load File shows it formatted.
        rtbBody.SaveFile(SaveFileDialog1.FileName)

    End Sub

    Private Sub LeftAlignToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LeftAlignToolStripMenuItem.Click
        ' SelectAll makes the alignment cover every paragraph. The Center and Right items below
        ' work the same way.
        rtbBody.SelectAll()
        rtbBody.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub CenterAlignToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CenterAlignToolStripMenuItem.Click
        rtbBody.SelectAll()
        rtbBody.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub RightAlignToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RightAlignToolStripMenuItem.Click
        rtbBody.SelectAll()
        rtbBody.SelectionAlignment = HorizontalAlignment.Right
    End Sub

    Private Sub UpperCaseToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles UpperCaseToolStripMenuItem1.Click
        rtbBody.Focus()
        rtbBody.SelectAll()
        ' Assigning Text replaces the content with plain text, so fonts, colors and alignment in
        ' the body are dropped. The SelectAll before it does not change the result.
        rtbBody.Text = UCase(rtbBody.Text)
    End Sub

    Private Sub KillWordToolStripMenuItem_Click(sender As Object, e As EventArgs)
        CreateKillWordScript()
    End Sub

    Private Sub NotepadexeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NotepadexeToolStripMenuItem.Click
        ' ShellandWait runs first. SendWait then types its fixed text into whichever window has
        ' focus at that moment.
        ShellandWait("Notepad.exe")
        SendKeys.SendWait("Weldario Software")
    End Sub

    Private Sub tsCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tsCB.SelectedIndexChanged
        ' The Ifs are independent, but the text can equal only one name, so at most one branch
        ' runs. Under the default Option Compare Binary each test is case-sensitive. Names that
        ' differ only in case, such as Hotmail, LinkedIn or Plenty Of Fish set by the menu
        ' handlers below, match none of the branches.
        If tsCB.Text = "Gmail" Then
            cmbSmtp.Text = "Gmail"
            LoadData()
            WebBrowser1.Navigate("http://www.Gmail.com")
        End If
        If tsCB.Text = "Yahoo Mail" Then
            cmbSmtp.Text = "Yahoo Mail"
            LoadData()
            WebBrowser1.Navigate("http://www.Yahoo.com")
        End If

        If tsCB.Text = "Verizon" Then
            cmbSmtp.Text = "Verizon"
            LoadData()
            WebBrowser1.Navigate("http://www.Verizon.net")
        End If

        If tsCB.Text = "Comcast" Then
            cmbSmtp.Text = "Comcast"
            LoadData()
            WebBrowser1.Navigate("http://www.Comcast.net")
        End If
        If tsCB.Text = "HotMail" Then
            cmbSmtp.Text = "HotMail"
            LoadData()
            WebBrowser1.Navigate("http://www.HotMail.com")
        End If

        If tsCB.Text = "Facebook" Then
            cmbSmtp.Text = "Facebook"
            LoadData()
            WebBrowser1.Navigate("http://www.Facebook.com")
        End If
        If tsCB.Text = "Twitter" Then
            cmbSmtp.Text = "Twitter"
            LoadData()
            WebBrowser1.Navigate("http://www.Twitter.com")
        End If

        If tsCB.Text = "YouTube" Then
            cmbSmtp.Text = "YouTube"
            LoadData()
            WebBrowser1.Navigate("http://www.YouTube.com")
        End If

        If tsCB.Text = "Linkedin" Then
            cmbSmtp.Text = "Linkedin"
            LoadData()
            WebBrowser1.Navigate("http://www.Linkedin.com")
        End If


        If tsCB.Text = "Plenty of Fish" Then
            cmbSmtp.Text = "Plenty of Fish"
            LoadData()
            WebBrowser1.Navigate("http://www.POF.com")
        End If

        If tsCB.Text = "Pandora" Then
            cmbSmtp.Text = "Pandora"
            LoadData()
            WebBrowser1.Navigate("http://www.pandora.com")
        End If

        If tsCB.Text = "AOL" Then
            cmbSmtp.Text = "AOL"
            LoadData()
            WebBrowser1.Navigate("http://www.AOL.com")
        End If

    End Sub

    ''' <summary>
    ''' The menu handlers below repeat the same pattern, each with its own address. Some use https,
    ''' and the Yahoo Mail entries open a sign-in page instead of a home page.
    ''' </summary>
    Private Sub ComcastToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ComcastToolStripMenuItem1.Click
        On Error Resume Next
        cmbSmtp.Text = "Comcast"
        tsCB.Text = "Comcast"
        LoadData()
        WebBrowser1.Navigate("https://comcast.net")

    End Sub

    Private Sub AolToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AolToolStripMenuItem1.Click
        On Error Resume Next
        cmbSmtp.Text = "AOL"
        tsCB.Text = "AOL"
        LoadData()
        WebBrowser1.Navigate("https://AOL.com")
    End Sub

    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        On Error Resume Next
        cmbSmtp.Text = "Facebook"
        tsCB.Text = "Facebook"
        LoadData()
        WebBrowser1.Navigate("https://Facebook.com")
    End Sub

    Private Sub ToolStripMenuItem11_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem11.Click
        On Error Resume Next
        cmbSmtp.Text = "Verizon"
        tsCB.Text = "Verizon"
        LoadData()
        WebBrowser1.Navigate("https://verizon.net")
    End Sub

    Private Sub ToolStripMenuItem12_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem12.Click
        On Error Resume Next
        cmbSmtp.Text = "Yahoo Mail"
        tsCB.Text = "Yahoo Mail"
        LoadData()
        WebBrowser1.Navigate("https://login.yahoo.com/config/login_verify2?.intl=us&.src=ym")
    End Sub

    Private Sub ToolStripButton34_Click(sender As Object, e As EventArgs) Handles ToolStripButton34.Click
        WebBrowser1.Print()
    End Sub

    Private Sub ToolStripMenuItem23_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem23.Click
        On Error Resume Next
        cmbSmtp.Text = "Gmail"
        tsCB.Text = "Gmail"
        LoadData()
        WebBrowser1.Navigate("http://gmail.com")

    End Sub

    Private Sub ToolStripMenuItem22_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem22.Click
        On Error Resume Next
        cmbSmtp.Text = "Yahoo Mail"
        tsCB.Text = "Yahoo Mail"
        LoadData()
        WebBrowser1.Navigate("https://login.yahoo.com/config/login_verify2?.intl=us&.src=ym")
    End Sub

    Private Sub VerizonToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles VerizonToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Verizon"
        tsCB.Text = "Verizon"
        LoadData()
        WebBrowser1.Navigate("http://Verizon.net")
    End Sub

    Private Sub ToolStripButton1_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        ' Uri.EscapeDataString keeps spaces and symbols inside the q parameter. For example, a&b c
        ' is sent as a%26b%20c, so the ampersand cannot start a new query parameter.
        WebBrowser1.Navigate("http://www.google.com/search?q=" & Uri.EscapeDataString(txtWebS.Text))
        WebBrowser1.Visible = True
        WebBrowser1.Show()
    End Sub

    Private Sub ToolStripButton2_Click_1(sender As Object, e As EventArgs)
        On Error Resume Next
        WebBrowser1.Navigate("http://powerzsoftware.com/IndexX.html")
    End Sub

    Private Sub ToolStripButton3_Click_1(sender As Object, e As EventArgs)
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripButton4_Click_1(sender As Object, e As EventArgs)
        WebBrowser1.GoForward()
    End Sub

    Private Sub YahooToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles YahooToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Yahoo Mail"
        tsCB.Text = "Yahoo Mail"
        LoadData()
        WebBrowser1.Navigate("https://login.yahoo.com/config/login_verify2?.intl=us&.src=ym")
    End Sub

    Private Sub GmailToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles GmailToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Gmail"
        tsCB.Text = "Gmail"
        LoadData()
        WebBrowser1.Navigate("http://gmail.com")
    End Sub

    Private Sub HotMailToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles HotMailToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Hotmail"
        tsCB.Text = "Hotmail"
        LoadData()
        WebBrowser1.Navigate("http://Hotmail.com")
    End Sub

    Private Sub tsEmail_Click_1(sender As Object, e As EventArgs) Handles tsEmail.Click
        ' The text is wrapped in a DataObject. SetDataObject without the copy flag keeps it on the
        ' clipboard only while this process is running.
        Dim t = New DataObject()
        t.SetData(txtEmailAddress.Text)
        Clipboard.SetDataObject(t)
    End Sub

    Private Sub tsPassword_Click_1(sender As Object, e As EventArgs) Handles tsPassword.Click
        Dim t = New DataObject()
        t.SetData(txtEmailPass.Text)
        Clipboard.SetDataObject(t)
    End Sub

    Private Sub ToolStripButton14_Click_1(sender As Object, e As EventArgs) Handles ToolStripButton14.Click
        IEBar.Show()
    End Sub

    Private Sub GetFavoritesToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles GetFavoritesToolStripMenuItem.Click
        OrganizeFavorites.Show()
    End Sub

    Private Sub AOLToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles AOLToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "AOL"
        tsCB.Text = "AOL"
        LoadData()
        WebBrowser1.Navigate("http://AOL.com")
    End Sub

    Private Sub ComcastToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles ComcastToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Comcast"
        tsCB.Text = "Comcast"
        LoadData()
        WebBrowser1.Navigate("http://Comcast.net")
    End Sub

    Private Sub FaceBookToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles FaceBookToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Facebook"
        tsCB.Text = "Facebook"
        LoadData()
        WebBrowser1.Navigate("http://Facebook.com")
    End Sub

    Private Sub TwitterToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles TwitterToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Twitter"
        tsCB.Text = "Twitter"
        LoadData()
        WebBrowser1.Navigate("http://Twitter.com")
    End Sub

    Private Sub PlentyOfFishToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PlentyOfFishToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Plenty Of Fish"
        tsCB.Text = "Plenty Of Fish"
        LoadData()
        WebBrowser1.Navigate("http://www.pof.com/")
    End Sub

    Private Sub LinkToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles LinkToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "LinkedIn"
        tsCB.Text = "LinkedIn"
        LoadData()
        WebBrowser1.Navigate("http://LinkedIn.com")
    End Sub

    Private Sub YouTubeToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles YouTubeToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "YouTube"
        tsCB.Text = "YouTube"
        LoadData()
        WebBrowser1.Navigate("http://YouTube.com")
    End Sub

    Private Sub PandoraToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles PandoraToolStripMenuItem.Click
        On Error Resume Next
        cmbSmtp.Text = "Pandora"
        tsCB.Text = "Pandora"
        LoadData()
        WebBrowser1.Navigate("http://Pandora.com")
    End Sub

    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        ' Fields are cleared and the logo is hidden before showing, so People opens as an empty
        ' form for a new entry.
        People.ClearFields()
        People.picLogo.Visible = False
        People.Show()
    End Sub

    Private Sub ExportToExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExportToExcelToolStripMenuItem.Click
        ContactsExcelExport.Main()
    End Sub


    ''' <summary>
    ''' SearchValue is set before LoadDataFilter runs.
    ''' </summary>
    Private Sub ToolStripButton5_Click1(sender As Object, e As EventArgs) Handles ToolStripButton5.Click
        SearchValue = cmbBrowser.Text
        LoadDataFilter()
        People.Show()
        People.DataBindEmail()
    End Sub

    Private Sub SelectToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectToolStripMenuItem.Click
        ViewDatabase()
    End Sub

    Private Sub Timer6_Tick(sender As Object, e As EventArgs) Handles Timer6.Tick
        ' column is never assigned, so it keeps its default of 0, and the first cell of the first
        ' selected row is read.
        Dim column As Integer
        ' The grid's ID is copied only when People has none yet, meaning -1 or empty. Either way
        ' the timer disables itself, so it acts once each time it is enabled. The cell value goes
        ' through ToString into an Integer and then back to text for txtIDD.
        If People.txtIDD.Text = "-1" Or People.txtIDD.Text = "" Then
            Dim id As Integer = DataGridView1.SelectedRows.Item(0).Cells(column).Value.ToString

            People.txtIDD.Text = id
            People.Show()
            People.DataBindID()
            Timer6.Enabled = False

        Else
            Timer6.Enabled = False

        End If

    End Sub


End Class
