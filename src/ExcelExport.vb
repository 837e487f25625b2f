' Exports the Messages table of Journal.mdb into a new, visible Excel worksheet. Main opens Excel,
' writes six headers in row 1 and gets a DataSet from GetMessages. It then copies one DataRow into
' each sheet row, starting at row 2. GetMessages fills the DataSet under the name Messages, which
' is the key Main uses to read the table back.
Imports Microsoft.Office.Interop


Module ExcelExport
    Public Sub Main()
        Dim oX As Excel.Application
        Dim oBook As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        Dim i As Integer

        ' Start Excel and get Application object.
        oX = New Excel.Application
        ' Add a new workbook.
        oBook = oX.Workbooks.Add
        oSheet = oBook.ActiveSheet
        ' Make sure Excel is visible and give the user control
        ' of Microsoft Excel's lifetime.
        oX.Visible = True
        oX.Selection.Columns.Autofit()

        oSheet.Cells(1, 1) = "ID"
        oSheet.Cells(1, 2) = "Date"
        oSheet.Cells(1, 3) = "Time"
        oSheet.Cells(1, 4) = "Subject"
        oSheet.Cells(1, 5) = "Message"
        oSheet.Cells(1, 6) = "Priority"


        Dim ds As DataSet = GetMessages()
        Dim table As DataTable = ds.Tables("Messages")
        Dim row As DataRow
        i = 2
        For Each row In table.Rows
            oSheet.Cells(i, 1) = row("ID")
            ' The database columns are DateX and TimeX, while the sheet headers written above read
            ' Date and Time.
            oSheet.Cells(i, 2) = row("DateX")
            oSheet.Cells(i, 3) = row("TimeX")
            oSheet.Cells(i, 4) = row("Subject")
            oSheet.Cells(i, 5) = row("Message")
            oSheet.Cells(i, 6) = row("Priority")

            i = i + 1
        Next row
        oSheet.Rows.AutoFit()
        oX.UserControl = True

        oBook = Nothing
        oSheet = Nothing
        oX = Nothing


    End Sub
    Public Function GetMessages() As DataSet
        Dim connectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb"
        Dim selectSQL As String = "SELECT * FROM Messages"
        Dim connection As New OleDb.OleDbConnection(connectionString)
        Dim dataset As New DataSet
        Dim adapter As New OleDb.OleDbDataAdapter(selectSQL, connection)
        connection.Open()
        adapter.Fill(dataset, "Messages")


        connection.Close()
        Return dataset
    End Function


End Module
