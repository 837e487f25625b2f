''' <summary>Messages, contacts and e-mail settings in and out of Journal.mdb through the saved queries.</summary>
Public Class DatabaseTests
    Inherits TestFolder

    Private Shared Function Query(ByVal name As String, ByVal type As Integer, ParamArray values() As Object) As DataTable
        Dim cmd As Object = OleDb("OleDbCommand", name, OleDb("OleDbConnection", Connection))
        If Not name.Contains(" ") Then cmd.CommandType = CommandType.StoredProcedure
        For Each v As Object In values
            cmd.Parameters.Add("@p", type, 255).Value = v
        Next
        Dim ds As New DataSet
        OleDb("OleDbDataAdapter", cmd).Fill(ds, "T")
        Return ds.Tables("T")
    End Function

    <Fact>
    Public Sub AddedMessageComesBackByItsDateAndInSelectAll()
        Dim day As String = CStr(Today)
        Run("AddMessage", day, "Dentist", "Call at nine", "9:00 AM", "Low")
        Run("AddMessage", CStr(Today.AddDays(1)), "Later", "Not today", "9:00 AM", "Low")
        ' The program passes the date picker's value as text to a Date parameter.
        Dim found = Query("SelectDate", DateType, CStr(DateTimePicker3Value()))
        Assert.Equal(1, found.Rows.Count)
        Assert.Equal("Dentist", found.Rows(0)("Subject"))
        Assert.Equal(2, Query("SelectAll", VarCharType).Rows.Count)
    End Sub

    Private Shared Function DateTimePicker3Value() As Date
        Return Today
    End Function

    <Fact>
    Public Sub MessageIsUpdatedFoundByPriorityAndDeleted()
        Run("AddMessage", CStr(Today), "Taxes", "File them", "1:00 PM", "Low")
        Dim id As Integer = CInt(Query("SelectAll", VarCharType).Rows(0)("ID"))
        Assert.Equal(1, Run("UpdateMessages", "File them now", "Taxes", CStr(Today), "2:00 PM", "High", id))
        Dim high = Query("High", VarCharType, "High")
        Assert.Equal("File them now", high.Rows(0)("Message"))
        Assert.Equal(1, Run("DeleteMessage", id))
        Assert.Equal(0, Query("SelectMessage2", IntegerType, id).Rows.Count)
    End Sub

    <Fact>
    Public Sub ContactsAreFoundByLastNameEmailAndID()
        AddContact("Ann", "Lee", "ann@example.com")
        AddContact("Bob", "Ames", "bob@example.com")
        Dim db As New StoreDB
        db.PCName = "lee"
        Assert.Equal("Ann", db.GetLastname().Rows(0)("Firstname"))
        db.PCName = "bob@example.com"
        Dim bob As DataRow = db.GetEmailx().Rows(0)
        db.PCName = CStr(bob("ID"))
        Assert.Equal("Ames", db.GetSelectID().Rows(0)("Lastname"))
        Assert.Equal("bob@example.com", db.GetClipboardE().Rows(0)("Email"))
    End Sub

    <Fact>
    Public Sub TreeAndEmailListsHoldEveryContact()
        AddContact("Ann", "Lee", "ann@example.com")
        AddContact("Bob", "Ames", "bob@example.com")
        Dim db As New StoreDB
        Assert.Equal({"Ames", "Lee"}, db.GetTreePeople().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Lastname"))))
        Assert.Equal({"ann@example.com", "bob@example.com"}, db.GetEmail().Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Email"))))
        Assert.Equal(2, db.GetMessages().Rows.Count)
    End Sub

    <Fact>
    Public Sub SavedEmailSettingsComeBackByProviderName()
        Dim gmail As DataRow = Query("SelectSmtp", VarCharType, "Gmail").Rows(0)
        Run("UpdateSmtp", "127.0.0.1", "2525", "ann", "ann@example.com", "secret", "1110", "127.0.0.1", CInt(gmail("ID")))
        Dim saved As DataRow = Query("SelectSmtp", VarCharType, "GMAIL").Rows(0)
        Assert.Equal("2525", saved("Port"))
        Assert.Equal("secret", saved("Password"))
        Assert.Equal("", Query("SelectSmtp", VarCharType, "AOL").Rows(0)("Server"))
    End Sub

    <Fact>
    Public Sub DatabaseFailuresRaiseOleDbException()
        For Each failing As Action In {Sub() Query("NoSuchQuery", VarCharType),
                                       Sub() Query("SelectDate", DateType, "not a date"),
                                       Sub() Query("SELECT * FROM Nowhere", VarCharType)}
            Dim ex = Assert.ThrowsAny(Of Exception)(failing)
            Assert.Equal("System.Data.OleDb.OleDbException", ex.GetType().FullName)
            Assert.Same(GetType(StoreDB).Assembly, ex.GetType().Assembly)
        Next
    End Sub
End Class
