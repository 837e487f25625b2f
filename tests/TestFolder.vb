<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in its own temporary working folder, where the program finds (or builds) its
''' Journal.mdb, and goes back to the old folder afterwards.
''' </summary>
Public MustInherit Class TestFolder
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "orgx-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldFolder As String = Environment.CurrentDirectory
    Protected Const Connection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb;"

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>
    ''' The program's own System.Data.OleDb types (the Jet stand-in), reached by name: the test project
    ''' also sees System.Data's, and VB cannot tell the two apart.
    ''' </summary>
    Protected Shared Function OleDb(ByVal typeName As String, ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(StoreDB).Assembly.GetType("System.Data.OleDb." & typeName), args)
    End Function

    Protected Const VarCharType As Integer = 200, IntegerType As Integer = 3, DateType As Integer = 7

    ''' <summary>Runs a saved query with its values, in order, and returns the rows it changed.</summary>
    Protected Shared Function Run(ByVal query As String, ParamArray values() As Object) As Integer
        Dim con As Object = OleDb("OleDbConnection", Connection)
        con.Open()
        Try
            Dim cmd As Object = OleDb("OleDbCommand", query, con)
            cmd.CommandType = CommandType.StoredProcedure
            For Each v As Object In values
                cmd.Parameters.Add("@p", If(TypeOf v Is Integer, IntegerType, VarCharType), 255).Value = v
            Next
            Return cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
    End Function

    Protected Shared Sub AddContact(ByVal first As String, ByVal last As String, ByVal email As String)
        Run("AddPeople", first, last, email, "555-0101", "", "", "1 Main St", "Springfield", "IL", "62701", "")
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = oldFolder
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
