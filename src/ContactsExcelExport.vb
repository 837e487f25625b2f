' Exports every row of the People table in Journal.mdb into a new, visible Excel worksheet. Main
' starts Excel through COM interop and writes twelve header labels in row 1. It then calls
' GetPeople, which opens an OLE DB connection, fills a DataSet under the table name People and
' closes the connection. Main copies each DataRow into the next sheet row, autofits the rows and
' hands Excel's lifetime to the user.
Imports Microsoft.Office.Interop


Module ContactsExcelExport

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
        oSheet.Cells(1, 2) = "Firstname"
        oSheet.Cells(1, 3) = "Lastname"
        oSheet.Cells(1, 4) = "Email"
        oSheet.Cells(1, 5) = "MobilePhone"
        oSheet.Cells(1, 6) = "WorkPhone"
        oSheet.Cells(1, 7) = "HomePhone"
        oSheet.Cells(1, 8) = "Address"
        oSheet.Cells(1, 9) = "City"
        oSheet.Cells(1, 10) = "State"
        oSheet.Cells(1, 11) = "Zip"
        oSheet.Cells(1, 12) = "Notes"

        Dim ds As DataSet = GetPeople()
        ' This name must match the one passed to Fill in GetPeople, or Tables returns Nothing
        ' and the loop fails.
        Dim table As DataTable = ds.Tables("People")
        Dim row As DataRow
        ' Row 1 holds the headers, so data starts at row 2. An empty table skips the loop and
        ' leaves only the headers.
        i = 2
        For Each row In table.Rows
            ' Each cell goes in the same column as its header above. Every column name read here
            ' must exist in the People table, or the DataRow indexer throws.
            oSheet.Cells(i, 1) = row("ID")
            oSheet.Cells(i, 2) = row("Firstname")
            oSheet.Cells(i, 3) = row("Lastname")

            oSheet.Cells(i, 4) = row("Email")
            oSheet.Cells(i, 5) = row("MobilePhone")
            oSheet.Cells(i, 6) = row("WorkPhone")
            oSheet.Cells(i, 7) = row("HomePhone")

            oSheet.Cells(i, 8) = row("Address")
            oSheet.Cells(i, 9) = row("City")
            oSheet.Cells(i, 10) = row("State")
            oSheet.Cells(i, 11) = row("Zip")
            oSheet.Cells(i, 12) = row("Notes")
            i = i + 1
        Next row
        oSheet.Rows.AutoFit()
        ' With UserControl set to True, Excel stays open after the references below are released,
        ' and the user closes it.
        oX.UserControl = True

        oBook = Nothing
        oSheet = Nothing
        oX = Nothing


    End Sub
    Public Function GetPeople() As DataSet
        Dim connectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb"
        Dim selectSQL As String = "SELECT * FROM People"
        Dim connection As New OleDb.OleDbConnection(connectionString)
        Dim dataset As New DataSet
        Dim adapter As New OleDb.OleDbDataAdapter(selectSQL, connection)
        connection.Open()
        adapter.Fill(dataset, "People")


        connection.Close()
        Return dataset
    End Function

End Module
