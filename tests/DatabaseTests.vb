''' <summary>
''' Contacts through StoreDB's saved queries, and the database's failures; messages and e-mail
''' settings go in and out through Form1's own code in the other tests.
''' </summary>
Public Class DatabaseTests
    Inherits TestFolder

    Private Shared Function Query(ByVal name As String, ByVal type As Integer, ParamArray values() As Object) As DataTable
        Dim cmd As Object = OleDb("OleDbCommand", name, OleDb("OleDbConnection", Connection))
        ' A name without a space is run as a saved query; one with a space is sent as SQL text,
        ' which the third failing case relies on.
        If Not name.Contains(" ") Then cmd.CommandType = CommandType.StoredProcedure
        For Each v As Object In values
            ' Every value gets the same name, "@p", the same type and size 255, so values bind by
            ' position alone.
            cmd.Parameters.Add("@p", type, 255).Value = v
        Next
        Dim ds As New DataSet
        OleDb("OleDbDataAdapter", cmd).Fill(ds, "T")
        Return ds.Tables("T")
    End Function

    <Fact>
    Public Sub ContactsAreFoundByLastNameEmailAndID()
        AddContact("Ann", "Lee", "ann@example.com")
        AddContact("Bob", "Ames", "bob@example.com")
        Dim db As New StoreDB
        db.SearchValue = "lee"
        ' Searching with "lee" in lower case must find "Lee".
        Assert.Equal("Ann", db.GetLastname().Rows(0)("Firstname"))
        Assert.Equal("Ann", db.GetLastname3().Rows(0)("Firstname"))
        ' GetLastnameX returns both contacts, sorted by last name.
        Assert.Equal({"Ames", "Lee"}, db.GetLastnameX().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Lastname"))))
        db.SearchValue = "bob@example.com"
        Dim bob As DataRow = db.GetEmailX().Rows(0)
        ' The ID found through the e-mail search is then used for the lookups by ID.
        db.SearchValue = CStr(bob("ID"))
        Assert.Equal("Ames", db.GetSelectID().Rows(0)("Lastname"))
        Assert.Equal("bob@example.com", db.GetClipEmail().Rows(0)("Email"))
    End Sub

    <Fact>
    Public Sub DatabaseFailuresRaiseOleDbException()
        For Each failing As Action In {Sub() Query("NoSuchQuery", VarCharType),
                                       Sub() Query("SelectDate", DateType, "not a date"),
                                       Sub() Query("SELECT * FROM Nowhere", VarCharType)}
            Dim ex = Assert.ThrowsAny(Of Exception)(failing)
            ' The exception is checked by its full name and assembly, because the program's
            ' OleDbException cannot be named as a type here.
            Assert.Equal("System.Data.OleDb.OleDbException", ex.GetType().FullName)
            Assert.Same(GetType(StoreDB).Assembly, ex.GetType().Assembly)
        Next
    End Sub
End Class
