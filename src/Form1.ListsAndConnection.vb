' Sorts the message list by the clicked column, opens the Journal.mdb database through Jet OLE DB,
' lays out the columns of the two message lists, fills the today list from the SelectDate stored
' procedure, keeps a clock text box current and shuts Word down on close. LoadTodaysMessages opens
' the connection, then reads through the shared objConnection, objCommand and objDataReader fields
' before calling CloseConnection. The sort direction lives in the header text itself as a "> " or
' "< " prefix, so m_SortingColumn and that prefix must stay in step.
Imports System.Data.OleDb
Imports SpeechLib

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub LVmessages_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles lvMessages.ColumnClick
        Dim clickedCol As ColumnHeader = Me.lvMessages.Columns(e.Column)

        Dim sortOrd As SortOrder

        ' On the first click no earlier header carries a prefix, so nothing is stripped and the
        ' sort starts ascending.
        If m_SortingColumn Is Nothing Then
            sortOrd = SortOrder.Ascending
        Else
            ' See if this is the same column
            If clickedCol.Equals(m_SortingColumn) Then
                ' Same column. Switch the sort order.
                If m_SortingColumn.Text.StartsWith("> ") Then
                    ' A "> " prefix marks the current sort as ascending, so clicking the same
                    ' header again flips it. For example, "Date" becomes "> Date", a second click
                    ' gives "< Date", and a third gives "> Date" again.
                    sortOrd = SortOrder.Descending
                Else
                    sortOrd = SortOrder.Ascending
                End If
            Else
                ' New column. Sort ascending.
                sortOrd = SortOrder.Ascending
            End If

            ' Remove the old sort indicator.
            m_SortingColumn.Text = _
                m_SortingColumn.Text.Substring(2)
        End If

        ' Display the new sort order.
        m_SortingColumn = clickedCol
        If sortOrd = SortOrder.Ascending Then
            ' This prefix is what the next click on the same header reads to choose the direction,
            ' and it is cut off again by Substring(2) before another prefix is added.
            m_SortingColumn.Text = "> " & m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " & m_SortingColumn.Text
        End If

        ' Create a comparer.
        Me.lvMessages.ListViewItemSorter = New _
            ListViewComparer(e.Column, sortOrd)

        ' Sort.
        Me.lvMessages.Sort()
    End Sub
    Public Sub OpenConnection()
        Try
            ' The data source is a bare file name, so Jet looks for it relative to the process's
            ' current directory.
            objConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb;")
            objConnection.Open()
        Catch Excep As OleDbException
            ' Provider errors and errors from opening an already open connection both come back to
            ' the caller as a plain Exception with the same message.
            Throw New Exception(Excep.Message, Excep.InnerException)
        Catch Excep As InvalidOperationException
            Throw New Exception(Excep.Message, Excep.InnerException)
        End Try
    End Sub

    Public Sub FormatTodayList()

        Me.LVToday.Margin = New System.Windows.Forms.Padding(4)
        Me.LVToday.MultiSelect = False
        Me.LVToday.Name = "LVCONNECT1"
        Me.LVToday.UseCompatibleStateImageBehavior = True
        Me.LVToday.View = System.Windows.Forms.View.Details

        ' The untitled first column shows the item's own image. The subitems added later fill the
        ' ID through Priority columns in this order. Each call appends seven more columns.
        Me.LVToday.Columns.Add("", 125, HorizontalAlignment.Left)
        Me.LVToday.Columns.Add("ID", 100, HorizontalAlignment.Left)
        Me.LVToday.Columns.Add("Date", 150, HorizontalAlignment.Left)
        Me.LVToday.Columns.Add("Time", 150, HorizontalAlignment.Left)
        Me.LVToday.Columns.Add("Subject", 150, HorizontalAlignment.Left)
        Me.LVToday.Columns.Add("Message", 350, HorizontalAlignment.Left)
        Me.LVToday.Columns.Add("Priority", 150, HorizontalAlignment.Left)
    End Sub
    Public Sub FormatMessagesList()

        Me.lvMessages.Margin = New System.Windows.Forms.Padding(4)
        Me.lvMessages.MultiSelect = False
        Me.lvMessages.Name = "LVCONNECT1"
        Me.lvMessages.UseCompatibleStateImageBehavior = True
        Me.lvMessages.View = System.Windows.Forms.View.Details

        Me.lvMessages.Columns.Add("", 125, HorizontalAlignment.Left)
        Me.lvMessages.Columns.Add("ID", 100, HorizontalAlignment.Left)
        Me.lvMessages.Columns.Add("Date", 150, HorizontalAlignment.Left)
        Me.lvMessages.Columns.Add("Time", 150, HorizontalAlignment.Left)
        Me.lvMessages.Columns.Add("Subject", 150, HorizontalAlignment.Left)
        Me.lvMessages.Columns.Add("Message", 350, HorizontalAlignment.Left)
        Me.lvMessages.Columns.Add("Priority", 150, HorizontalAlignment.Left)
    End Sub
    Public Sub LoadTodaysMessages()
        LVToday.Items.Clear()
        ' The connection is opened outside the Try, so a failure here leaves the method as an
        ' exception instead of showing a message box.
        OpenConnection()
        Dim objListItem As ListViewItem
        Try
            objCommand = New OleDb.OleDbCommand("SelectDate", objConnection)
            objCommand.CommandType = CommandType.StoredProcedure
            ' The text box value is bound as a Date parameter, so it must be text that converts to
            ' a date.
            objCommand.Parameters.Add("@DateX", OleDb.OleDbType.Date, 50).Value = txtToday.Text
            objDataReader = objCommand.ExecuteReader()
            If objDataReader.HasRows Then
                While objDataReader.Read()
                    objListItem = New ListViewItem
                    'Set the image index
                    objListItem.ImageIndex = 0

                    ' The row's ID is kept in Tag so a selected item can be traced back to its
                    ' record.
                    objListItem.Tag = objDataReader.Item("ID")
                    'Fill information related To the object type
                    objListItem.SubItems.Add(objDataReader.Item("ID"))
                    objListItem.SubItems.Add(objDataReader.Item("DateX"))
                    objListItem.SubItems.Add(objDataReader.Item("TimeX"))
                    objListItem.SubItems.Add(objDataReader.Item("Subject"))
                    objListItem.SubItems.Add(objDataReader.Item("Message"))
                    objListItem.SubItems.Add(objDataReader.Item("Priority"))
                    LVToday.Items.Add(objListItem)
                End While
            End If
            ' The reader is closed before the connection, because it holds the connection while
            ' open.
            objDataReader.Close()
            CloseConnection()
        Catch Excep As OleDbException
            MessageBox.Show(Excep.Message)
            CloseConnection()
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay is refreshed on every timer tick, so the display is only as current as the
        ' timer interval.
        txtTime.Text = TimeOfDay
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Mono raises FormClosing again from the Application.Exit below; that second call has nothing left to do.
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub
        CloseWord()
        CreateKillWordScript()
        ' Exit raises FormClosing again, and the ApplicationExitCall check above lets that second
        ' call return at once.
        Application.Exit()
    End Sub
End Class
