' Handles the main form's message editing, mail settings, contact lookup, Word output and browser
' buttons. Most message work goes through the shared objConnection, objCommand, objDataReader and
' intRowsAffected members. A handler opens the connection, runs one stored procedure with
' parameters taken from form controls, closes the connection and then refreshes a list. Selected
' rows are moved into the edit and People forms by copying sub-item or cell text into their
' controls, so those forms must hold the right record before EditTable or DeleteTable send its ID
' back to the database. Several routines use On Error Resume Next, so a failing step is skipped
' and the next one still runs.
Imports System.IO
Imports Microsoft.Office.Interop
Imports System.Net.Mail
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs EditToday only when the message, subject, date, time and priority are all filled; a
    ''' priority box still showing its Select Level prompt counts as empty. LoadTodaysMessages runs
    ''' after EditToday, so the list reloads only once that call has returned.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        'If there is a field empty 
        If RichTextBox1.Text = "" Or txtSubject.Text = "" Or txtToday.Text = "" Or txtTime.Text = "" Or cmbP.Text = "" Or cmbP.Text = "Select Level" Then
            MessageBox.Show(Me, "Field in all fields", "Warning")
            Exit Sub
        End If
        EditToday()
        LoadTodaysMessages()
    End Sub

    ''' <summary>
    ''' Rebinds DataGridView1 to Program.StoreDB.GetPeople and then calls AddImage. Under On Error
    ''' Resume Next a failure in any step is skipped, so AddImage still runs even when the rebind
    ''' fails and the grid keeps its old source.
    ''' </summary>
    Public Sub Reload()
        On Error Resume Next
        DataGridView1.ColumnHeadersHeight = 35
        DataGridView1.ClearSelection()
        DataGridView1.DataSource = Program.StoreDB.GetPeople
        AddImage()
    End Sub

    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Reload()
    End Sub

    ''' <summary>
    ''' Copies the selected message row into the edit form. Sub-items 1 to 6 hold ID, date, time,
    ''' subject, message text and priority in that order, so any change to the list's column layout
    ''' must be made here too. With nothing selected, each SelectedItems(0) lookup fails and is
    ''' skipped, and the edit form opens still showing whatever it held before.
    ''' </summary>
    Public Sub GetMessagelist()
        On Error Resume Next
        edit.txtUpdateID.Text = lvMessages.SelectedItems(0).SubItems(1).Text
        edit.txtDate.Text = lvMessages.SelectedItems(0).SubItems(2).Text
        edit.txtTime.Text = lvMessages.SelectedItems(0).SubItems(3).Text
        edit.txtSubject.Text = lvMessages.SelectedItems(0).SubItems(4).Text
        edit.txtMessage.Text = lvMessages.SelectedItems(0).SubItems(5).Text
        edit.cmbP.Text = lvMessages.SelectedItems(0).SubItems(6).Text
        ' With this form as owner, the edit form stays above it.
        edit.Show(Me)

    End Sub

    ''' <summary>
    ''' Writes the edit form's values back through the UpdateMessages stored procedure, then reloads
    ''' the message list with LoadMessages. Any exception, including a failed ID conversion or the
    ''' zero-rows case, is caught below and shown, and the list is then not reloaded.
    ''' </summary>
    Public Sub EditTable()
        OpenConnection()

        Try
            'Update Record
            objCommand = New OleDb.OleDbCommand("UpdateMessages", objConnection)

            objCommand.CommandType = CommandType.StoredProcedure

            ' Each text parameter is declared with Size 255, the largest value length the
            ' parameter is set to send.
            objCommand.Parameters.Add("@Message", OleDb.OleDbType.VarChar, 255).Value = edit.txtMessage.Text
            objCommand.Parameters.Add("@Subject", OleDb.OleDbType.VarChar, 255).Value = edit.txtSubject.Text
            objCommand.Parameters.Add("@DateX", OleDb.OleDbType.VarChar, 255).Value = edit.txtDate.Text
            objCommand.Parameters.Add("@TimeX", OleDb.OleDbType.VarChar, 255).Value = edit.txtTime.Text
            objCommand.Parameters.Add("@Priority", OleDb.OleDbType.VarChar, 255).Value = edit.cmbP.Text
            ' OLE DB binds stored-procedure parameters by position, not by name, so this order
            ' must match the order UpdateMessages declares them, with the ID last. CInt throws on
            ' empty or non-numeric text, and the handler below shows that error too.
            objCommand.Parameters.Add("@ID", OleDb.OleDbType.Integer, 32).Value = CInt(edit.txtUpdateID.Text)


            'Execute the command
            intRowsAffected = objCommand.ExecuteNonQuery()

            'Close database connection
            objConnection.Close()

            'If rows were not affected throw an exception
            If intRowsAffected = 0 Then
                ' The handler below shows it and LoadMessages is skipped. The connection is
                ' already closed at this point.
                Throw New Exception("Update Failed")
            End If

            ' Reached only when at least one row changed.
            LoadMessages()

        Catch ex As Exception

            'Have OLE DB provider display an error message
            MessageBox.Show(ex.Message)
            ' Closing again is harmless when the connection was already closed before the throw.
            objConnection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Saves the mail settings text boxes through the UpdateSmtp procedure, keyed by the integer in
    ''' txtSmtpID. The parameters follow the same positional order as the procedure's own list and
    ''' end with the ID, as in EditTable.
    ''' </summary>
    Public Sub UpdateSmtp()
        OpenConnection()

        Try
            'Update Record
            objCommand = New OleDb.OleDbCommand("UpdateSmtp", objConnection)

            objCommand.CommandType = CommandType.StoredProcedure

            objCommand.Parameters.Add("@Server", OleDb.OleDbType.VarChar, 255).Value = txtSMTP.Text
            objCommand.Parameters.Add("@Port", OleDb.OleDbType.VarChar, 255).Value = txtPort.Text
            objCommand.Parameters.Add("@Username", OleDb.OleDbType.VarChar, 255).Value = txtEmailUser.Text
            objCommand.Parameters.Add("@EmailAddress", OleDb.OleDbType.VarChar, 255).Value = txtEmailAddress.Text
            objCommand.Parameters.Add("@Password", OleDb.OleDbType.VarChar, 255).Value = txtEmailPass.Text
            objCommand.Parameters.Add("@POP3", OleDb.OleDbType.VarChar, 255).Value = txtPOP3.Text
            objCommand.Parameters.Add("@POP3Server", OleDb.OleDbType.VarChar, 255).Value = txtPOP3Server.Text
            ' CInt throws when txtSmtpID is empty or not a whole number. That error is not an
            ' OleDbException, so it leaves this method without the message box below.
            objCommand.Parameters.Add("@ID", OleDb.OleDbType.Integer, 32).Value = CInt(txtSmtpID.Text)


            'Execute the command
            intRowsAffected = objCommand.ExecuteNonQuery()

            'Close database connection
            objConnection.Close()

            'If rows were not affected throw an exception
            If intRowsAffected = 0 Then
                ' This plain Exception is not caught by the OleDbException handler, so it goes up
                ' to the caller and the success message is skipped.
                Throw New Exception("Update Failed")
            End If

        Catch ex As OleDb.OleDbException

            'Have OLE DB provider display an error message
            MessageBox.Show(ex.Message)
            objConnection.Close()
            ' Exit Sub keeps a database error from falling through to the success message.
            Exit Sub
        End Try

        MsgBox("Update Succeeded!!!")

    End Sub
    ''' <summary>
    ''' Opens the selected message for editing, the same as clicking it in lvMessages.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        GetMessagelist()
        edit.Show()
    End Sub

    ''' <summary>
    ''' The click has already updated the list selection, so the clicked row is the one copied into
    ''' the edit form.
    ''' </summary>
    Private Sub lvMessages_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvMessages.MouseClick
        GetMessagelist()
    End Sub


    ''' <summary>
    ''' Deletes the message whose ID the edit form holds through DeleteMessage, then clears the
    ''' compose boxes and reloads the list. Under On Error Resume Next a failed conversion or
    ''' execute does not stop the method; a failed execute leaves intRowsAffected at the value the
    ''' previous command set, and the check below reads that value.
    ''' </summary>
    Public Sub DeleteTable()
        On Error Resume Next
        OpenConnection()

        'Delete Record
        objCommand = New OleDb.OleDbCommand("DeleteMessage", objConnection)
        objCommand.CommandType = CommandType.StoredProcedure
        ' The ID comes from the edit form, filled by Loadform or GetMessagelist, not from the list
        ' selection directly.
        objCommand.Parameters.Add("@ID", OleDb.OleDbType.Integer, 32).Value = CInt(edit.txtUpdateID.Text)
        ' The edit form is shown before the delete runs.
        edit.Show()

        'Execute the command
        intRowsAffected = objCommand.ExecuteNonQuery()

        'Close database connection
        objConnection.Close()

        'If rows were not affected throw an exception
        If intRowsAffected = 0 Then
            MsgBox("Delete Failed")
            Exit Sub
        End If
        ' The compose boxes are emptied and the list reloaded only after a delete that reports
        ' changed rows.
        Me.RichTextBox1.Text = ""
        txtSubject.Text = ""
        LoadMessages()
    End Sub

    Public Sub CreateJukeboxPage()
        ' A relative path resolves against the current working directory, not the application
        ' folder. The file is created or overwritten each time, and OpenJukeboxPage opens it
        ' afterwards, so CreateJukeboxPage must run first.
        Dim s As New System.IO.StreamWriter("Jukebox.html")
        ' The page content is exactly the text of txtGlam. Close flushes it to disk before
        ' OpenJukeboxPage uses the file.
        s.Write(Me.txtGlam.Text)
        s.Close()
    End Sub
    ''' <summary>
    ''' Writes the page from txtGlam and then opens it, in the order OpenJukeboxPage needs.
    ''' </summary>
    Public Sub ShowJukebox()

        CreateJukeboxPage()
        OpenJukeboxPage()

    End Sub
    ''' <summary>
    ''' Passes the relative file name to ShellandWait and selects tab 8 only after that call
    ''' returns.
    ''' </summary>
    Public Sub OpenJukeboxPage()

        ShellandWait("Jukebox.html")
        TabControl1.SelectedIndex = 8

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ShowJukebox()
    End Sub

    ''' <summary>
    ''' Reloads the selected message from the database through SelectMessage2 and fills the edit
    ''' form from the first row returned, rather than copying list text as GetMessagelist does.
    ''' </summary>
    Public Sub Loadform()
        On Error Resume Next
        'Connection to the database
        OpenConnection()
        objCommand = New OleDb.OleDbCommand("SelectMessage2", objConnection)
        objCommand.CommandType = CommandType.StoredProcedure
        ' The record ID is read from the item's Tag here, while GetMessagelist reads it from
        ' sub-item 1. Both have to hold the same value.
        objCommand.Parameters.Add("@ID", OleDb.OleDbType.Integer, 32).Value = lvMessages.SelectedItems(0).Tag
        objDataReader = objCommand.ExecuteReader

        ' With no row for the ID, the edit form keeps its earlier values but is still shown below.
        If objDataReader.HasRows Then
            'Move the cursor forward
            objDataReader.Read()

            ' The ID goes through ToString, while the other columns are assigned as objects and
            ' converted to text on assignment. A DBNull column fails that conversion, and under On
            ' Error Resume Next that box keeps its earlier text.
            edit.txtUpdateID.Text = objDataReader("ID").ToString.ToUpper
            edit.txtDate.Text = objDataReader("DateX")
            edit.txtTime.Text = objDataReader("TimeX")
            edit.txtSubject.Text = objDataReader("Subject")
            edit.txtMessage.Text = objDataReader("Message")
            edit.cmbP.Text = objDataReader("Priority")
        End If

        'Close the Data Reader
        objDataReader.Close()

        'Close the database connection
        CloseConnection()

        edit.Show(Me)
    End Sub

    ''' <summary>
    ''' Asks for confirmation and then deletes the message loaded into the edit form.
    ''' </summary>
    Public Sub DeleteRecord()
        Dim msg, Title As String
        Dim Response As Windows.Forms.DialogResult
        Dim i As Integer

        ' Define message.
        msg = "Do you want to delete this Record!!!"
        Title = "Information"    ' Define title.
        i = 0
        ' The record is loaded into the edit form before the prompt. The user sees what will be
        ' deleted, and DeleteTable reads the ID from edit.txtUpdateID filled here. With no message
        ' selected Loadform loads nothing, so only a record the edit form shows may be deleted.
        If lvMessages.SelectedItems.Count = 0 AndAlso Not edit.Visible Then Exit Sub
        Loadform()
        ' OK runs DeleteTable. Cancel, or closing the box, which also returns Cancel, leaves the
        ' record in place.
        Response = MessageBox.Show(Me, msg, Title, MessageBoxButtons.OKCancel)    ' Display message.

        If Response = Windows.Forms.DialogResult.OK Then    ' User chose OK.
            DeleteTable()
        Else
            Exit Sub
        End If
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        DeleteRecord()
    End Sub

    Private Sub ToolStripButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        People.Show()
    End Sub

    ''' <summary>
    ''' Resets the reminder form's two check boxes, its timer and its combo prompt before showing
    ''' it, so each opening starts cleared. ShowDialog is modal, so this handler waits until the
    ''' reminder form closes.
    ''' </summary>
    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        Reminder.chkReminder.CheckState = CheckState.Unchecked
        Reminder.chkApplication.CheckState = CheckState.Unchecked
        Reminder.Timer3.Enabled = False
        Reminder.ComboBox1.Text = "Choose"
        Reminder.ShowDialog()
    End Sub

    ''' <summary>
    ''' GoBack and GoForward do nothing when the browser has no page in that direction.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Me.WebBrowser1.GoForward()
    End Sub

    ''' <summary>
    ''' Sets both provider combo boxes to the same name before LoadData runs, then opens the
    ''' provider's sign-in page in the embedded browser. The next three handlers follow the same
    ''' pattern with a different name and address.
    ''' </summary>
    Private Sub GmailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        cmbSmtp.Text = "Gmail"
        tsCB.Text = "Gmail"
        LoadData()
        Me.WebBrowser1.Navigate("http://www.gmail.com")

    End Sub

    Private Sub YahooToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        cmbSmtp.Text = "Yahoo Mail"
        tsCB.Text = "Yahoo Mail"
        LoadData()
        Me.WebBrowser1.Navigate("https://login.yahoo.com/config/login_verify2?.intl=us&.src=ym")

    End Sub

    Private Sub VerizonToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        cmbSmtp.Text = "Verizon"
        tsCB.Text = "Verizon"
        LoadData()
        Me.WebBrowser1.Navigate("http://www.verizon.net")
    End Sub

    Private Sub HotMailToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        cmbSmtp.Text = "HotMail"
        tsCB.Text = "HotMail"
        LoadData()
        Me.WebBrowser1.Navigate("http://www.hotmail.com")
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        On Error Resume Next
        ' Opens the fixed start page in the embedded browser; errors from Navigate are skipped.
        Me.WebBrowser1.Navigate("http://www.vendor-site.example/IndexX.html")
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' EscapeDataString keeps a & or # in the search text from cutting the q value short.
        Me.WebBrowser1.Navigate("http://www.google.com/search?q=" & Uri.EscapeDataString(txtWebS.Text))
        ' Visible and Show both make the browser visible, in case another step hid it.
        Me.WebBrowser1.Visible = True
        Me.WebBrowser1.Show()
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Prints the current page with the browser's present print settings.
        Me.WebBrowser1.Print()
    End Sub

    ''' <summary>
    ''' Loads the contact matching the address in cmbBrowser into People, shows the form and then
    ''' calls DataBindEmail, so the text boxes are filled before that call.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        LoadDataFilter()
        People.Show()
        People.DataBindEmail()

    End Sub

    ''' <summary>
    ''' Looks up a contact by the address in cmbBrowser through the EmailX procedure and copies the
    ''' first row returned into the People form's boxes. When nothing matches, those boxes keep
    ''' their earlier values and the form is still shown.
    ''' </summary>
    Public Sub LoadDataFilter()


        OpenConnection()

        Try
            objCommand = New System.Data.OleDb.OleDbCommand
            objCommand.CommandText = "EmailX"
            objCommand.CommandType = CommandType.StoredProcedure

            objCommand.Connection = objConnection

            objCommand.Parameters.Add("@EMail", OleDb.OleDbType.VarChar, 255).Value = cmbBrowser.Text
            objDataReader = objCommand.ExecuteReader
            If objDataReader.HasRows Then

                'Move the cursor forward
                objDataReader.Read()

                ' Assigning a DBNull column to Text throws InvalidCastException, which the
                ' handler below shows before the reader and connection are closed.
                People.txtID.Text = objDataReader("ID")
                People.txtFirst.Text = objDataReader("Firstname")
                People.txtLast.Text = objDataReader("Lastname")
                People.txtEmail.Text = objDataReader("Email")
                People.txtMobile.Text = objDataReader("Mobilephone")
                People.txtWork.Text = objDataReader("Workphone")
                People.txtHome.Text = objDataReader("HomePhone")
                People.txtAddress.Text = objDataReader("Address")
                People.txtCity.Text = objDataReader("City")
                People.cmbState.Text = objDataReader("State")
                People.txtZip.Text = objDataReader("Zip")
                People.txtNotes.Text = objDataReader("Notes")

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' These closes come after the handler, so an error while copying fields still reaches
        ' them.
        objDataReader.Close()
        objConnection.Close()
        People.Show()
    End Sub

    ''' <summary>
    ''' Performs the same EmailX lookup and field copy as LoadDataFilter; any change to the column
    ''' list must be made in both.
    ''' </summary>
    Public Sub LoadDataFilter2()

        OpenConnection()

        Try
            objCommand = New System.Data.OleDb.OleDbCommand
            objCommand.CommandText = "EmailX"
            objCommand.CommandType = CommandType.StoredProcedure

            objCommand.Connection = objConnection

            objCommand.Parameters.Add("@EMail", OleDb.OleDbType.VarChar, 255).Value = cmbBrowser.Text
            objDataReader = objCommand.ExecuteReader
            If objDataReader.HasRows Then

                'Move the cursor forward
                objDataReader.Read()

                People.txtID.Text = objDataReader("ID")
                People.txtFirst.Text = objDataReader("Firstname")
                People.txtLast.Text = objDataReader("Lastname")
                People.txtEmail.Text = objDataReader("Email")
                People.txtMobile.Text = objDataReader("Mobilephone")
                People.txtWork.Text = objDataReader("Workphone")
                People.txtHome.Text = objDataReader("HomePhone")
                People.txtAddress.Text = objDataReader("Address")
                People.txtCity.Text = objDataReader("City")
                People.cmbState.Text = objDataReader("State")
                People.txtZip.Text = objDataReader("Zip")
                People.txtNotes.Text = objDataReader("Notes")

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        objDataReader.Close()
        objConnection.Close()

        People.Show()

    End Sub
    ''' <summary>
    ''' Loads buildingLogo.bmp from the application folder and puts it on the clipboard, where a
    ''' later Ctrl+V paste, such as the ones in btnMSWord_Click, picks it up. A missing file makes
    ''' Image.FromFile throw, and nothing here handles that.
    ''' </summary>
    Public Sub Imageword()
        Dim imgfilename As String = System.IO.Path.Combine(Application.StartupPath, _
              "buildingLogo.bmp")
        Dim myimage As Image = Image.FromFile(imgfilename)
        Clipboard.SetDataObject(myimage)

    End Sub
   
    Private Sub treeDB_AfterSelect_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles treeDB.AfterSelect
        ' Each new tree selection runs Loadtree.
        Loadtree()
    End Sub

    ''' <summary>
    ''' Starts a visible Word instance, adds a document and builds it partly by keystrokes. SendKeys
    ''' sends Ctrl+V to whichever window has focus, so the paste lands in Word because Word was just
    ''' activated. Paragraph 1 gets the bold font chosen in FontDialog1, rtbBody's text is appended,
    ''' then a second paste follows. Word is left open for the user.
    ''' </summary>
    Private Sub btnMSWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMSWord.Click
        Dim obj As Word.Application = New Word.Application
        Dim MytempDoc As Word.Document = New Word.Document

        obj.Visible = True
        obj.Activate()

        With obj.Documents
            MytempDoc = .Add()
        End With

        With MytempDoc
            SendKeys.SendWait("^v")
            .Paragraphs(1).Range.Font.Bold = True
            .Paragraphs(1).Range.Font.Name = FontDialog1.Font.Name
            .Paragraphs(1).Range.Font.Size = FontDialog1.Font.Size
            .Range.InsertAfter(rtbBody.Text)
            .Range.InsertParagraphAfter()
            SendKeys.SendWait("^v")
        End With
    End Sub

    Private Sub LoadTreeViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTreeViewToolStripMenuItem.Click
        ' Switches to tab 4 before LoadPeopleTree fills the tree.
        TabControl1.SelectedIndex = 4

        LoadPeopleTree()

    End Sub


    Private Sub NEWCONTACTSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        People.Show()
    End Sub

   
    ''' <summary>
    ''' Fills DataGridView1 from the People table through its own Jet connection to Journal.mdb,
    ''' separate from objConnection. The relative Data Source resolves against the current working
    ''' directory. btnSelect is enabled at the end, and under On Error Resume Next that happens even
    ''' if an earlier step failed.
    ''' </summary>
    Public Sub LoadContactsGrid()
        On Error Resume Next
        TabControl1.SelectedIndex = 4

        Dim cnt As String
        Dim sql As String
        Dim dbConnection As OleDb.OleDbConnection
        Dim docmds As OleDb.OleDbDataAdapter
        Dim dst As DataSet

        cnt = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb"

        ' ID comes first, which ShowSelectedContact, ListContacts and Timer3_Tick read as cell 0.
        sql = "SELECT ID, Firstname, Lastname, Email, MobilePhone, HomePhone, WorkPhone, Address, City, State, zip, notes FROM People"

        dbConnection = New OleDb.OleDbConnection(cnt)
        dst = New DataSet
        docmds = New OleDb.OleDbDataAdapter(sql, dbConnection)
        dbConnection.Open()
        ' Fill puts the rows into a DataTable named People, which the next line binds by that
        ' name.
        docmds.Fill(dst, "People")
        Me.DataGridView1.DataSource = dst.Tables("People")
        AddImage()
        dbConnection.Close()
        Me.btnSelect.Enabled = True
    End Sub
    ''' <summary>
    ''' Any failure inside ShowSelectedContact, such as no selected row, ends that call at the
    ''' failing step and returns here quietly.
    ''' </summary>
    Public Sub ViewDatabase()
        On Error Resume Next
        ShowSelectedContact()
    End Sub

    ''' <summary>
    ''' Copies the selected row's second-column value into People.txtIDD, then reloads the grid and
    ''' sets its columns to fill the width.
    ''' </summary>
    Private Sub LoadDataGidToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDataGidToolStripMenuItem.Click
        On Error Resume Next
        Dim x As Integer = 1
        Dim j As Integer
        ' x = 1 picks the second column, unlike Timer3_Tick and ListContacts, which read the first.
        ' The text is converted to Integer on assignment.
        j = DataGridView1.SelectedRows(0).Cells(x).Value.ToString()
        People.txtIDD.Text = j
        LoadContactsGrid()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill

    End Sub

    ''' <summary>
    ''' Prints rtbBody through a hidden Word instance. Paragraph 1 takes the bold font from
    ''' FontDialog1, paragraph 2 is plain 12 point, and the body text follows. An empty body stops
    ''' with a prompt first.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        If rtbBody.Text = "" Then
            ' The user's button choice is not read; either one ends the handler.
            MessageBox.Show("Add some text", "Title", MessageBoxButtons.OKCancel)
            Exit Sub
        End If

        Dim MytempDoc As Word.Document

        Dim objWordApp As Word.Application = New Word.Application
        objWordApp.Visible = False

        MytempDoc = objWordApp.Documents.Add()
        With MytempDoc
            .Paragraphs(1).Range.Font.Bold = True
            .Paragraphs(1).Range.Font.Name = FontDialog1.Font.Name
            .Paragraphs(1).Range.Font.Size = FontDialog1.Font.Size

            .Range.InsertParagraphAfter()
            .Paragraphs(2).Range.Font.Bold = False
            .Paragraphs(2).Range.Font.Size = 12

            .Range.InsertAfter(rtbBody.Text)
            .Range.InsertParagraphAfter()

            .PrintOut(Background:=True, Append:=True)

        End With

        ' The cast to _Application picks the Quit method directly, because Application also has a
        ' Quit event with the same name.
        CType(objWordApp, Word._Application).Quit()
        objWordApp = Nothing

    End Sub

    Private Sub PrinterPageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterPageToolStripMenuItem.Click
        TabControl1.SelectedIndex = 5
    End Sub

    ''' <summary>
    ''' Creates the Word instance held in the objWordApp member. CloseWord quits it and clears the
    ''' reference, so the two are used as a pair.
    ''' </summary>
    Private Sub OpenWord()

        On Error Resume Next
        'Declare as the win32 word object
        objWordApp = New Word.Application

    End Sub

    Private Sub CloseWord()

        On Error Resume Next
        'Quit Word
        CType(objWordApp, Word._Application).Quit()
        objWordApp = Nothing

    End Sub


    ''' <summary>
    ''' Copies the ID in cell 0 of the selected grid row into People.txtID while that box is still
    ''' unset, marked by -1 or 0. Once copied, the timer disables itself, so it acts once each time
    ''' it is enabled. The first test compares text and the second converts the text to a number, so
    ''' 0 and 00 both match.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        On Error Resume Next
        Dim x As Integer
        Dim j As Integer
        If People.txtID.Text = "-1" Or People.txtID.Text = 0 Then
            j = DataGridView1.SelectedRows(0).Cells(x).Value.ToString()
            People.txtID.Text = j
            People.BindingNavigator1.Enabled = True
            Timer3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Binds the People form to the full people list, shows its logo and navigator, and sets its ID
    ''' box from cell 0 of the selected grid row. Timer3 is disabled here because the ID it would
    ''' copy has already been set.
    ''' </summary>
    Public Sub ListContacts()
        On Error Resume Next
        People.SelectListPeopleBindingSource.DataSource = Program.StoreDB.GetPeople
        People.picLogo.Visible = True
        People.BindingNavigator1.Enabled = True
        Dim x As Integer
        Dim j As Integer
        ' j is an Integer, so the cell text is converted on assignment. A non-numeric cell or no
        ' selected row fails here, and both ID assignments below then set 0.
        j = DataGridView1.SelectedRows(0).Cells(x).Value.ToString()
        People.BindingNavigator1.Text = j
        People.txtID.Text = j
        Timer3.Enabled = False

    End Sub
    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click

        On Error Resume Next
        ViewDatabase()

    End Sub

    ''' <summary>
    ''' Unbinding the source empties the grid, and ClearSelection then drops any leftover selection.
    ''' </summary>
    Public Sub ClearGrid()
        DataGridView1.DataSource = Nothing
        DataGridView1.ClearSelection()
    End Sub
    Private Sub ClearDATAGRIDToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearDATAGRIDToolStripMenuItem.Click
        ClearGrid()
    End Sub

    ''' <summary>
    ''' Passes cell 0 of the selected row to People.txtIDD, shows the form and then calls
    ''' DataBindID. It has no error handling of its own, so with no selected row SelectedRows(0)
    ''' throws to the caller.
    ''' </summary>
    Public Sub ShowSelectedContact()
        Dim x As Integer
        Dim j As Integer
        j = DataGridView1.SelectedRows(0).Cells(x).Value.ToString()
        People.txtIDD.Text = j
        People.Show()
        People.DataBindID()
    End Sub

End Class
