' Keeps dated messages in a database through OleDb stored procedures and shows them in list views,
' and adds speech, file attachment checks and text files opened in other programs. The data
' methods share the objConnection, objCommand, objDataReader and intRowsAffected fields. Each one
' opens the connection with OpenConnection, runs a single command and closes it before returning,
' so calls must not overlap. Form1_Load sets the date fields, fills the voice list and loads
' messages and contacts. The add and edit methods read the form's text boxes and then reload the
' lists so they show the change.
Imports System.Data.OleDb 'this allows us to use the Ole DB objects
Imports System.Data.SqlClient 'Gives us access to SQL Libraries
Imports SpeechLib 'Allows us to use speech Libraries
Imports System.IO 'Allows us to do file reading and writting

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On Error Resume Next skips any statement that fails and carries on, so a missing voice or a
    ''' failed query does not stop the later setup steps. Failed steps are silent, with no message
    ''' shown.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ToolStrip3.Visible = True
        genericImage = ImageList1.Images(1)
        Register()
        RegEdit()
        txtToday.Text = Today
        txtTime.Text = TimeOfDay
        ' The date text is converted back to a Date here. The next assignment sets today's date
        ' directly, so the picker still holds today if this conversion fails and is skipped.
        DateTimePicker3.Value = txtToday.Text
        DateTimePicker3.Value = Today
        WebBrowser1.Navigate("http://www.organizer-vendor.example/Index5.html")

        FormatMessagesList()
        FormatTodayList()

        picLogo.BackgroundImage = PictureBox9.BackgroundImage

        Dim voiceToken As ISpeechObjectToken

        ' Voice descriptions are added in the order GetVoices returns them. Index n in
        ' cboVoxOptions therefore matches voice n, which cboVoxOptions_SelectedIndexChanged
        ' depends on.
        For Each voiceToken In Vox.GetVoices("", "")
            cboVoxOptions.Items.Add(voiceToken.GetDescription(0))
        Next
        ' Setting the index raises SelectedIndexChanged, which makes the first voice the current
        ' one. With no voices installed this line fails and is skipped.
        cboVoxOptions.SelectedIndex = 0

        ' LoadMessagesOfDate reads its date from txtDate2, so it is filled here before any date
        ' query runs.
        txtDate2.Text = DateTimePicker3.Value
        ' Index 6 is the same page that AboutToolStripMenuItem_Click selects.
        TabControl1.SelectedIndex = 6
        LoadTodaysMessages()
        GetContacts()
        LoadPeopleTree()
        LoadContactsGrid()
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
        GetRounds()

    End Sub
    Private Sub cboVoxOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboVoxOptions.SelectedIndexChanged

        ' Enumerates the voices again and takes the one at the combo's selected index. This only
        ' works while the combo keeps the order filled in Form1_Load.
        Vox.Voice = Vox.GetVoices("", "").Item(cboVoxOptions.SelectedIndex)

    End Sub

    ''' <summary>
    ''' Uses the rate stored in RateOfSpeech by tbarRateOfSpeech_Scroll. The async flag makes Speak
    ''' return at once while the speech keeps playing.
    ''' </summary>
    Private Sub ReadMessage()
        Vox.Rate = RateOfSpeech
        Vox.Speak(rtbBody.Text, SpeechVoiceSpeakFlags.SVSFlagsAsync)
    End Sub

    Private Sub tbarRateOfSpeech_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbarRateOfSpeech.Scroll

        RateOfSpeech = tbarRateOfSpeech.Value

    End Sub

    ''' <summary>
    ''' Closes the shared connection that OpenConnection opened; every data method in this class
    ''' closes it once its command finishes.
    ''' </summary>
    Public Sub CloseConnection()
        objConnection.Close()
    End Sub

    ''' <summary>
    ''' If DataGridView1 has no "Lastname" column, the style lines fail and are skipped under On
    ''' Error Resume Next. Freezing that column keeps it, and any columns to its left, in view
    ''' during horizontal scrolling.
    ''' </summary>
    Private Sub AddImage()
        On Error Resume Next
        DataGridView1.ColumnHeadersHeight = 55
        DataGridView1.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridView1.Columns("Lastname").DefaultCellStyle.BackColor = Color.Gold
        DataGridView1.Columns("Lastname").Frozen = True
    End Sub


    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        On Error Resume Next
        ' Runs before the form closes; under On Error Resume Next, a failure here still lets the
        ' application exit.
        CreateKillWordScript()
        Me.Close()
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Each menu handler selects a fixed TabControl1 page by index (0, 1, 2, 3, 4 and 6), so
    ''' reordering the tabs changes which page each item opens.
    ''' </summary>
    Private Sub TodayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TodayToolStripMenuItem.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub MessagesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessagesToolStripMenuItem.Click

        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub WebSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebSearchToolStripMenuItem.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub TheEmailerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TheEmailerToolStripMenuItem.Click
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub ContactsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactsToolStripMenuItem.Click
        TabControl1.SelectedIndex = 4
    End Sub


    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        TabControl1.SelectedIndex = 6
    End Sub

    ''' <summary>
    ''' Adds txtList's text to rtbList as a new line and clears txtList. For example, "milk" +
    ''' newline followed by "eggs" gives "milk", newline, "eggs", newline. Both branches give the
    ''' same result when rtbList is empty.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If rtbList.Text = "" Then
            rtbList.Text = txtList.Text + vbNewLine
            txtList.Text = ""
            Exit Sub
        Else
            rtbList.Text = rtbList.Text + txtList.Text + vbNewLine
            txtList.Text = ""
        End If


    End Sub

    ''' <summary>
    ''' Adds one root node per row of GetTreePeople, labelled with Lastname. The node's Tag keeps
    ''' the whole DataRow so other handlers can read the row's other fields without a new query.
    ''' </summary>
    Public Sub LoadPeopleTree()
        treeDB.Nodes.Clear()
        Dim tnPeople As TreeNode
        OpenConnection()

        Try
            For Each drTreeRow As DataRow In Program.StoreDB.GetTreePeople.Rows
                tnPeople = treeDB.Nodes.Add(drTreeRow.Item("Lastname").ToString)
                tnPeople.Tag = drTreeRow
            Next
            CloseConnection()
        Catch ex As OleDb.OleDbException
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the "Lastname" procedure with the text of the node selected in treeDB and stores that
    ''' text in SearchValue. Each matching row adds its fields as separate top-level nodes, so two
    ''' matches give two runs of nodes in a row. Under On Error Resume Next, having no selected node
    ''' makes the statements that read it fail and be skipped.
    ''' </summary>
    Public Sub Loadtree()


        On Error Resume Next
        TreeView1.Nodes.Clear()
        OpenConnection()
        objCommand = New OleDbCommand("Lastname", objConnection)
        objCommand.CommandType = CommandType.StoredProcedure
        objCommand.Parameters.Add("@Lastname", OleDbType.VarChar, 50).Value = treeDB.SelectedNode.Text
        SearchValue = treeDB.SelectedNode.Text
        objDataReader = objCommand.ExecuteReader

        Do While objDataReader.Read
            If objDataReader.HasRows Then
                Dim NamesNode, FirstNameNode As TreeNode
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("Lastname"))
                FirstNameNode = TreeView1.Nodes.Add(objDataReader.Item("Firstname"))
                FirstNameNode = TreeView1.Nodes("Firstname")
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("Email"))
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("Mobilephone"))
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("HomePhone"))
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("WorkPhone"))
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("Address"))
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("City"))
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("State"))
                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("Zip"))


                NamesNode = TreeView1.Nodes.Add(objDataReader.Item("Notes"))
            End If
        Loop
        objDataReader.Close()
        CloseConnection()
    End Sub

    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Loadtree()

    End Sub

    ''' <summary>
    ''' Each row becomes one item with image 0 and the ID in its Tag. A new ListViewItem already
    ''' holds one subitem for its own text, so the added values land at indexes 1 to 6: ID, DateX,
    ''' TimeX, Subject, Message, Priority. GetTodaylist reads those same positions.
    ''' </summary>
    Public Sub LoadMessages()
        OpenConnection()
        Try
            objCommand = New OleDbCommand("SelectAll", objConnection)
            objCommand.CommandType = CommandType.StoredProcedure
            objDataReader = objCommand.ExecuteReader
            ' Cleared before the rows are read, so an empty result leaves an empty list.
            lvMessages.Items.Clear()
            If objDataReader.HasRows Then
                Do While objDataReader.Read
                    Dim objitm As New ListViewItem
                    objitm.ImageIndex = 0
                    objitm.Tag = objDataReader.Item("ID")
                    objitm.SubItems.Add(objDataReader.Item("ID"))
                    objitm.SubItems.Add(objDataReader.Item("DateX")) 'Alternative is to use the index instead of field names for the Schema Table
                    objitm.SubItems.Add((objDataReader.Item("TimeX")))
                    objitm.SubItems.Add((objDataReader.Item("Subject")))
                    objitm.SubItems.Add((objDataReader.Item("Message")))
                    objitm.SubItems.Add((objDataReader.Item("Priority")))


                    lvMessages.Items.Add(objitm)

                Loop
            End If
            objDataReader.Close()
            CloseConnection()
        Catch ex As OleDb.OleDbException
            MessageBox.Show(ex.Message)
            CloseConnection()
        End Try
    End Sub

    Private Sub btnShowAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowAll.Click
        LoadMessages()
    End Sub

    ''' <summary>
    ''' Works like LoadMessages but runs "SelectDate" filtered to one day, and marks items with
    ''' image 6. The list is cleared before the connection opens, so a failed query leaves it empty.
    ''' </summary>
    Public Sub LoadMessagesOfDate()

        lvMessages.Items.Clear()
        OpenConnection()
        Try
            objCommand = New OleDbCommand("SelectDate", objConnection)
            objCommand.CommandType = CommandType.StoredProcedure
            ' txtDate2 holds the picker's value as text, and this Date-typed parameter has to
            ' convert that text back into a date when the command runs.
            objCommand.Parameters.Add("@DateX", OleDbType.Date, 50).Value = txtDate2.Text
            objDataReader = objCommand.ExecuteReader
            If objDataReader.HasRows Then

                Do While objDataReader.Read
                    Dim objitm As New ListViewItem
                    objitm.ImageIndex = 6
                    objitm.Tag = objDataReader.Item("ID")
                    objitm.SubItems.Add(objDataReader.Item("ID"))
                    objitm.SubItems.Add(objDataReader.Item("DateX")) 'Alternative is to use the index instead of field names for the Schema Table
                    objitm.SubItems.Add((objDataReader.Item("TimeX")))
                    objitm.SubItems.Add((objDataReader.Item("Subject")))
                    objitm.SubItems.Add((objDataReader.Item("Message")))
                    objitm.SubItems.Add((objDataReader.Item("Priority")))


                    lvMessages.Items.Add(objitm)

                Loop
            End If
            objDataReader.Close()
            CloseConnection()
        Catch ex As OleDb.OleDbException
            MessageBox.Show(ex.Message)
            CloseConnection()
        End Try

    End Sub

    Private Sub btnShowOnly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowOnly.Click
        LoadMessagesOfDate()
    End Sub

    ''' <summary>
    ''' Keeps txtDate2 in step with the picker so that the next LoadMessagesOfDate uses the chosen
    ''' day.
    ''' </summary>
    Private Sub DateTimePicker3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker3.ValueChanged
        txtDate2.Text = DateTimePicker3.Value
    End Sub
    ''' <summary>
    ''' On OK, the chosen path goes to TextBox2, where CheckFileSize reads it. On Cancel, TextBox2
    ''' is left as it was, so an earlier path stays attached.
    ''' </summary>
    Public Sub AttachSize()

        If FileDB.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = FileDB.FileName
            lblFileCheck.Text = "File Attached"
        Else

            lblFileCheck.Text = "User selected Cancel"
        End If


    End Sub
    ''' <summary>
    ''' DisplayMember and ValueMember are set before DataSource so that each combo shows Email and
    ''' returns ID as soon as it is bound. Each combo gets the result of its own GetEmail call.
    ''' </summary>
    Public Sub GetContacts()
        cmbSend.DisplayMember = "Email"
        cmbSend.ValueMember = "ID"
        cmbSend.DataSource = Program.StoreDB.GetEmail

        cmbBrowser.ComboBox.DisplayMember = "Email"
        cmbBrowser.ComboBox.ValueMember = "ID"
        cmbBrowser.ComboBox.DataSource = Program.StoreDB.GetEmail

    End Sub
    ''' <summary>
    ''' The limit is strictly above 10,000,000 bytes. A file of exactly 10,000,000 bytes passes. A
    ''' 12,345,678-byte file shows "too Large" and clears TextBox2, so the next check reports "No
    ''' Attachment". A 500-byte file shows "File Attached!Size: 500 byte(s)".
    ''' </summary>
    Public Sub CheckFileSize()

        Dim myFile As System.IO.FileInfo
        ' TextBox2 holds a path, normally set by AttachSize; empty or typed, it may name no file.
        If Not My.Computer.FileSystem.FileExists(TextBox2.Text) Then
            Label15.Text = " No Attachment"
            Exit Sub
        End If
        myFile = My.Computer.FileSystem.GetFileInfo(TextBox2.Text)
        Label15.Text = "File Attached!Size: " & myFile.Length & " byte(s)"
        If myFile.Length > 10000000 Then
            Label15.Text = "Attachment is too Large"
            TextBox2.Text = ""
            Exit Sub
        End If

    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        AttachSize()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        CheckFileSize()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click

        ' Takes the rate straight from the trackbar rather than from RateOfSpeech. Speak is
        ' asynchronous, so the voice is reassigned from cboVoxOptions while the speech is still
        ' playing.
        Vox.Rate = tbarRateOfSpeech.Value
        Vox.Speak(rtbBody.Text, SpeechVoiceSpeakFlags.SVSFlagsAsync)
        Vox.Voice = Vox.GetVoices("", "").Item(cboVoxOptions.SelectedIndex)
    End Sub

    ''' <summary>
    ''' m_SortingColumn remembers the last sorted header, and its text carries a two-character
    ''' marker: "&gt; " for ascending, "&lt; " for descending. Clicking "Subject" gives "&gt;
    ''' Subject" (ascending). Clicking it again gives "&lt; Subject" (descending). Clicking "Date"
    ''' then restores "Subject" and shows "&gt; Date".
    ''' </summary>
    Private Sub LVToday_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles LVToday.ColumnClick

        'Get the new sorting column.
        Dim new_sorting_column As ColumnHeader = _
            LVToday.Columns(e.Column)

        ' Figure out the new sorting order.
        Dim sort_order As System.Windows.Forms.SortOrder
        If m_SortingColumn Is Nothing Then
            ' New column. Sort ascending.
            sort_order = Windows.Forms.SortOrder.Ascending
        Else
            ' See if this is the same column.
            If new_sorting_column.Equals(m_SortingColumn) Then
                ' Same column. Switch the sort order.
                If m_SortingColumn.Text.StartsWith("> ") Then
                    sort_order = Windows.Forms.SortOrder.Descending
                Else
                    sort_order = Windows.Forms.SortOrder.Ascending
                End If
            Else
                ' New column. Sort ascending.
                sort_order = Windows.Forms.SortOrder.Ascending
            End If

            ' Remove the old sort indicator.
            m_SortingColumn.Text = _
                m_SortingColumn.Text.Substring(2)
        End If

        ' Display the new sort order.
        m_SortingColumn = new_sorting_column
        ' The old marker is removed before the new one is added, so Substring(2) always strips
        ' exactly one prefix and markers never pile up.
        If sort_order = Windows.Forms.SortOrder.Ascending Then
            m_SortingColumn.Text = "> " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " & m_SortingColumn.Text
        End If

        ' Create a comparer.
        LVToday.ListViewItemSorter = New _
            ListViewComparer(e.Column, sort_order)

        ' Sort.
        LVToday.Sort()

    End Sub
    Public Sub GetTodaylist()
        On Error Resume Next
        txtID.Text = LVToday.SelectedItems.Item(0).SubItems(1).Text
        Dim dateText As String = LVToday.SelectedItems.Item(0).SubItems(2).Text
        Dim timeText As String = LVToday.SelectedItems.Item(0).SubItems(3).Text
        txtSubject.Text = LVToday.SelectedItems.Item(0).SubItems(4).Text
        RichTextBox1.Text = LVToday.SelectedItems.Item(0).SubItems(5).Text
        cmbP.Text = LVToday.SelectedItems.Item(0).SubItems(6).Text

    End Sub

    Private Sub LVToday_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LVToday.Click

        GetTodaylist()
    End Sub

    ''' <summary>
    ''' Inserts a message from the fields of the Future form. OleDb passes stored procedure
    ''' parameters by position, not by name, so the order Date, Subject, Message, Time, Priority
    ''' must match the parameter order of "AddMessage".
    ''' </summary>
    Public Sub AddFutureEvent()
        OpenConnection()
        Try
            objCommand = New OleDbCommand("AddMessage", objConnection)
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.Parameters.Add("@DateX", OleDbType.VarChar, 255).Value = Future.txtDate.Text
            objCommand.Parameters.Add("@Subject", OleDbType.VarChar, 50).Value = Future.txtSubject.Text
            objCommand.Parameters.Add("@Message", OleDbType.VarChar, 255).Value = Future.txtMessage.Text
            objCommand.Parameters.Add("@Time", OleDbType.VarChar, 255).Value = Future.txtTime.Text
            objCommand.Parameters.Add("@Priority", OleDbType.VarChar, 255).Value = Future.cmbP.Text

            intRowsAffected = objCommand.ExecuteNonQuery
            CloseConnection()
            ' "Insert Failed" is not an OleDbException, so the Catch below does not handle it. It
            ' propagates to the caller and the fields are neither cleared nor refreshed.
            If intRowsAffected = 0 Then
                Throw New Exception("Insert Failed")
            Else

            End If
            RichTextBox1.Text = String.Empty
            txtSubject.Text = String.Empty
            ' Button18 stays disabled until Button17 starts a new entry.
            Button18.Enabled = False
            LoadTodaysMessages()
            LoadMessages()

        Catch ex As OleDb.OleDbException
            MessageBox.Show(ex.Message)
            CloseConnection()

        End Try
    End Sub

    ''' <summary>
    ''' Prepares a new entry: it enables Button18, which adds through FieldCheck and AddToday.
    ''' Clearing txtID means an old ID cannot carry over to the new entry.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Button18.Enabled = True
        RichTextBox1.Text = ""
        txtSubject.Text = ""
        txtID.Text = ""
    End Sub

    ''' <summary>
    ''' Same insert as AddFutureEvent, but it reads this form's fields. txtToday and txtTime are
    ''' filled in Form1_Load, so a message gets the date and time from when the form loaded unless
    ''' those boxes are changed.
    ''' </summary>
    Public Sub AddToday()

        OpenConnection()
        Try
            objCommand = New OleDbCommand("AddMessage", objConnection)
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.Parameters.Add("@DateX", OleDbType.VarChar, 255).Value = txtToday.Text
            objCommand.Parameters.Add("@Subject", OleDbType.VarChar, 50).Value = txtSubject.Text
            objCommand.Parameters.Add("@Message", OleDbType.VarChar, 255).Value = RichTextBox1.Text
            objCommand.Parameters.Add("@Time", OleDbType.VarChar, 255).Value = txtTime.Text
            objCommand.Parameters.Add("@Priority", OleDbType.VarChar, 255).Value = cmbP.Text


            intRowsAffected = objCommand.ExecuteNonQuery
            CloseConnection()
            If intRowsAffected = 0 Then
                Throw New Exception("Insert Failed")
            Else
            End If

            RichTextBox1.Text = String.Empty
            txtSubject.Text = String.Empty

            LoadTodaysMessages()
            LoadMessages()
        Catch ex As OleDb.OleDbException
            MessageBox.Show(ex.Message)
            CloseConnection()

        End Try
    End Sub

    Public Sub FieldCheck()

        ' Any empty field, or the placeholder "Select Level", stops the insert. For example,
        ' subject "Call", body "x" and priority "Select Level" show the message and add nothing.
        If txtSubject.Text = "" Or RichTextBox1.Text = "" Or cmbP.Text = "" Or cmbP.Text = "Select Level" Then
            MessageBox.Show("Error Has OccurredError")
            Exit Sub
        End If
        AddToday()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click


        FieldCheck()


    End Sub
    ''' <summary>
    ''' Starts the given path as a process; for a document, this opens it in the application tied to
    ''' its file type. Close frees this Process object's resources, while the started program keeps
    ''' running and the method returns without waiting for it. Any failure, such as a missing file,
    ''' shows the path in a message box.
    ''' </summary>
    Public Sub ShellandWait(ByVal ProcessPath As String)

        Try
            Dim objProcess As New System.Diagnostics.Process

            'With Shell command
            objProcess.StartInfo.FileName = ProcessPath
            objProcess.StartInfo.CreateNoWindow = False
            objProcess.StartInfo.WindowStyle = ProcessWindowStyle.Normal

            objProcess.Start()
            objProcess.Close()
            Exit Sub
        Catch ex As Exception
            MessageBox.Show("Error Has Occurred" & ProcessPath, "Error")
        End Try

    End Sub
    Public Sub CreateMessageDoc()

        Dim file As System.IO.StreamWriter
        ' A relative name, so the file is created in the current working directory and overwrites
        ' any earlier copy. Its content is plain text despite the .doc extension.
        file = New System.IO.StreamWriter("Message.doc")
        file.Write(edit.txtMessage.Text)
        ' The writer is closed before the file is opened so that all text is flushed to disk
        ' first.
        file.Close()
        ShellandWait("Message.doc")

    End Sub
    ''' <summary>
    ''' Same steps as CreateMessageDoc, but it writes rtbBody's text to "WebLetter.doc".
    ''' </summary>
    Public Sub CreateLetterDoc()

        Dim file As System.IO.StreamWriter
        file = New System.IO.StreamWriter("WebLetter.doc")
        file.Write(rtbBody.Text)
        file.Close()
        ShellandWait("WebLetter.doc")

    End Sub


    ''' <summary>
    ''' Creates a new late-bound SAPI voice on each click and uses its default voice and rate,
    ''' ignoring cboVoxOptions and the trackbar. Speak without flags is synchronous, so the form
    ''' waits until the speech ends.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        Dim vox
        vox = CreateObject("SAPI.spvoice")
        vox.Speak(RichTextBox1.Text)

    End Sub
    Public Sub EditToday()

        OpenConnection()
        Try
            objCommand = New OleDbCommand("UpdateMessages", objConnection)
            objCommand.CommandType = CommandType.StoredProcedure
            objCommand.Parameters.Add("@Message", OleDbType.VarChar, 255).Value = RichTextBox1.Text
            objCommand.Parameters.Add("@Subject", OleDbType.VarChar, 255).Value = txtSubject.Text
            objCommand.Parameters.Add("@DateX", OleDbType.VarChar, 255).Value = txtToday.Text
            objCommand.Parameters.Add("@TimeX", OleDbType.VarChar, 255).Value = txtTime.Text

            objCommand.Parameters.Add("@Priority", OleDbType.VarChar, 255).Value = cmbP.Text
            ' CInt throws on an empty txtID, for example after Button17 clears it; the handler
            ' below shows that error too.
            objCommand.Parameters.Add("@ID", OleDbType.Integer, 32).Value = CInt(txtID.Text)
            intRowsAffected = objCommand.ExecuteNonQuery
            objConnection.Close()
            ' Here the Catch takes any Exception, so "Update Failed" appears in a message box like
            ' a database error. On success, only lvMessages is reloaded.
            If intRowsAffected = 0 Then
                Throw New Exception("Update Failed")
            Else
                LoadMessages()

                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            objConnection.Close()
        End Try
    End Sub

End Class
