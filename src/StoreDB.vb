Imports System.Data.OleDb

''' <summary>
''' Runs saved queries in the Jet database and returns each result as a DataTable; the parameterized
''' queries take their value from SearchValue.
''' </summary>
Public Class StoreDB
    Public m_SearchValue As String
    Public m_ID As Integer

    ''' <summary>
    ''' A relative Data Source is resolved against the process working directory, so Journal.mdb
    ''' must be found there.
    ''' </summary>
    Dim connectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb;"

    Public Sub New()

        m_SearchValue = SearchValue

    End Sub ' New

    Public Function GetPeople() As DataTable

        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)

        ' Setup the command object
        Dim cmd As New OleDbCommand("SelectAllPeople", con)
        ' With Jet, StoredProcedure runs the saved query of this name; Fill opens and closes the
        ' connection itself.
        cmd.CommandType = CommandType.StoredProcedure

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)
        ' Create and fill the dataset
        Dim ds As New DataSet
        ' The table name passed to Fill must match the name looked up below; "People" is also the
        ' only name GetDisplayText recognises.
        da.Fill(ds, "People")
        Return ds.Tables("People")
    End Function

    Public Function GetClipEmail() As DataTable

        Dim con As New OleDbConnection(connectionString)

        ' Setup the command object
        Dim cmd As New OleDbCommand("ClipEmail", con)
        ' The @ID parameter is typed Integer but receives SearchValue, so SearchValue must hold
        ' integer text such as "42" or the query fails when it runs.
        cmd.CommandType = CommandType.StoredProcedure

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)

        ' Create the command parameters to the customer ID
        cmd.Parameters.Add("@ID", OleDbType.Integer, 32).Value = SearchValue
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "People")
        Return ds.Tables("People")
    End Function

    Public Function GetDisplayText(ByVal row As DataRow) As String
        ' Store the text to display for the row
        Dim Displaytext As String = ""
        ' Get the table name
        Dim tableName As String = row.Table.TableName
        ' There are different return values for the different tables
        Select Case tableName
            Case "People"
                ' Column 0 is whatever the query returns first; a row whose first value is 7 gives
                ' "ID: 7" followed by CRLF. Tables with any other name give "".
                Displaytext = "ID: " & row(0) & vbCrLf

        End Select
        Return Displaytext
    End Function

    Public Function GetLastname() As DataTable

        ' Lets OLE DB pooling be cleared once the last provider is released; each query method
        ' calls this before running.
        OleDbConnection.ReleaseObjectPool()
        Dim con As New OleDbConnection(connectionString)

        ' Setup the command object
        Dim cmd As New OleDbCommand("Lastname", con)
        cmd.CommandType = CommandType.StoredProcedure

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)

        ' Create the command parameters to the last name
        cmd.Parameters.Add("@Lastname", OleDbType.VarChar, 255).Value = SearchValue

        Dim ds As New DataSet
        da.Fill(ds, "People")
        Return ds.Tables("People")
    End Function

    Public Function GetSelectID() As DataTable

        OleDbConnection.ReleaseObjectPool()
        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)
        ' Setup the command object
        Dim cmd As New OleDbCommand("ID", con)
        cmd.CommandType = CommandType.StoredProcedure

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)

        ' Create the command parameters to the ID
        cmd.Parameters.Add("@ID", OleDbType.VarChar, 255).Value = SearchValue
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "People")
        Return ds.Tables("People")

    End Function

    Public Function GetLastnameX() As DataTable
        On Error Resume Next

        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)
        OleDbConnection.ReleaseObjectPool()
        ' Setup the command object
        Dim cmd As New OleDbCommand("LastnameX", con)
        cmd.CommandType = CommandType.StoredProcedure

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "LastnameX")
        Return ds.Tables("LastnameX")

    End Function

    Public Function GetEmailX() As DataTable

        OleDbConnection.ReleaseObjectPool()
        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)
        ' Setup the command object
        Dim cmd As New OleDbCommand("EmailX", con)
        cmd.CommandType = CommandType.StoredProcedure
        ' OLE DB binds parameters by position, not by name, so the Add order must follow the order
        ' the saved query declares them.
        cmd.Parameters.Add("@Email", OleDbType.VarChar, 255).Value = SearchValue

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "EmailX")
        Return ds.Tables("EmailX")

    End Function

    Public Function GetHighPriority() As DataTable

        OleDbConnection.ReleaseObjectPool()
        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)
        ' Setup the command object
        Dim cmd As New OleDbCommand("High", con)
        cmd.CommandType = CommandType.StoredProcedure
        ' This query always filters on the fixed value "High", never on SearchValue.
        cmd.Parameters.Add("@Priority", OleDbType.VarChar, 255).Value = "High"

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "High")
        Return ds.Tables("High")

    End Function

    Public Function GetEmailImage() As DataTable

        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)
        OleDbConnection.ReleaseObjectPool()
        ' A failed step does not raise here; if Fill fails, no "Images" table exists and the
        ' function returns Nothing, so callers must check for it.
        On Error Resume Next
        ' Setup the command object
        Dim cmd As New OleDbCommand("GetImage", con)
        cmd.CommandType = CommandType.StoredProcedure
        cmd.Parameters.Add("@Email", OleDbType.VarChar, 255).Value = SearchValue

        cmd.Parameters.Add("@ID", OleDbType.Integer, 32)
        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "Images")
        Return ds.Tables("Images")
    End Function

    Public Function GetEmail() As DataTable

        OleDbConnection.ReleaseObjectPool()
        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)
        ' Setup the command object
        Dim cmd As New OleDbCommand("SelectEmail", con)
        cmd.CommandType = CommandType.StoredProcedure

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "Email")
        Return ds.Tables("Email")

    End Function

    Public Function GetTreePeople() As DataTable

        OleDbConnection.ReleaseObjectPool()
        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)
        ' Setup the command object
        Dim cmd As New OleDbCommand("TreePeople", con)
        cmd.CommandType = CommandType.StoredProcedure

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "TreePeople")
        Return ds.Tables("TreePeople")
    End Function

    Public Function GetLastname3() As DataTable

        ' Create the connection object
        Dim con As New OleDbConnection(connectionString)
        ' Setup the command object
        Dim cmd As New OleDbCommand("Lastname", con)
        cmd.CommandType = CommandType.StoredProcedure

        ' Create the data adapter object
        Dim da As New OleDbDataAdapter(cmd)
        cmd.Parameters.Add("@Lastname", OleDbType.VarChar, 255).Value = SearchValue
        ' Create and fill the dataset
        Dim ds As New DataSet
        da.Fill(ds, "Lastname")

        Return ds.Tables("Lastname")

    End Function


    Public Class Table
        Public Const People As String = "People"
        Public Const Images As String = "Images"
    End Class

    ''' <summary>
    ''' These constants must match the column names in the database; changing one here does not
    ''' rename the column.
    ''' </summary>
    Public Class PeopleField
        Public Const ID As String = "ID"
        Public Const Firstname As String = "Firstname"
        Public Const Lastname As String = "Lastname"
        Public Const Email As String = "Email"
        Public Const Mobilephone As String = "Mobilephone"
        Public Const Workphone As String = "Workphone"
        Public Const Homephone As String = "Homephone"
        Public Const Address As String = "Address"
        Public Const City As String = "City"
        Public Const State As String = "State"
        Public Const Zip As String = "Zip"
        Public Const Notes As String = "Notes"
        Public Const Pic As String = "Pic"

    End Class

    Public Class ImageField
        Public Const ID As String = "ID"
        Public Const Email As String = "Email"
        Public Const Image As String = "Image"

    End Class


    Public Property ID() As Integer
        Get
            Return m_ID
        End Get
        Set(ByVal value As Integer)
            m_ID = value
        End Set
    End Property


    ''' <summary>
    ''' SearchValue is the single input for the Lastname, ID, EmailX, ClipEmail and GetImage
    ''' queries; set it before calling them.
    ''' </summary>
    Public Property SearchValue() As String
        Get
            Return m_SearchValue
        End Get
        Set(ByVal value As String)
            m_SearchValue = value
        End Set
    End Property
End Class
