' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which cannot be had here.
' The program's "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb" connections are handed on
' to SQLite through Mono.Data.Sqlite. A StoredProcedure command runs the saved query of that name from
' the database's Queries table; parameters bind by position, as in OLE DB. A missing database file is
' built from Journal.sql beside the program. Database failures are raised as OleDbException.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        [Date] = 7
        VarChar = 200
    End Enum

    ''' <summary>
    ''' Derives straight from Exception, unlike the System.Data.OleDb class, which is a DbException
    ''' and so an ExternalException; a Catch for either of those base types does not catch this one.
    ''' </summary>
    Public Class OleDbException
        Inherits Exception

        Public Sub New(ByVal message As String, Optional ByVal inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                If Sqlite Is Nothing Then Return ConnectionState.Closed
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Dim file As String = Nothing
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    file = Path.GetFullPath(pair(1).Trim())
                End If
            Next
            If file Is Nothing Then Throw New OleDbException("No Data Source in the connection string.")
            Dim isNew As Boolean = Not IO.File.Exists(file)
            ' Calling Open on a connection that is already open replaces Sqlite with a second
            ' SQLite connection and leaves the first one undisposed. System.Data.OleDb throws
            ' InvalidOperationException in that case instead.
            Sqlite = New SqliteConnection("Data Source=" & file & ";Version=3")
            Try
                Sqlite.Open()
                If isNew Then
                    Using cmd As New SqliteCommand(IO.File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Journal.sql")), Sqlite)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
            Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is IOException
                Sqlite.Dispose()
                Sqlite = Nothing
                If isNew Then IO.File.Delete(file)
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        ''' <summary>SQLite keeps no provider pool, so there is nothing to release.</summary>
        Public Shared Sub ReleaseObjectPool()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Overloads Function Add(ByVal name As String, ByVal type As OleDbType, ByVal size As Integer) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .OleDbType = type, .Size = size}
            Add(p)
            Return p
        End Function
    End Class

    ''' <summary>
    ''' Does not implement IDisposable, unlike the System.Data.OleDb command, so it cannot be the
    ''' subject of a Using block.
    ''' </summary>
    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Function ExecuteReader() As OleDbDataReader
            Dim cmd As SqliteCommand = Build()
            Try
                Return New OleDbDataReader(cmd.ExecuteReader())
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = Build()
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        ''' <summary>The SQLite command for this one, on an open connection.</summary>
        Friend Function Build() As SqliteCommand
            If Connection Is Nothing OrElse Connection.Sqlite Is Nothing Then
                Throw New InvalidOperationException("The connection is not open.")
            End If
            Dim sql As String = CommandText
            If CommandType = CommandType.StoredProcedure Then
                Using lookup As New SqliteCommand("SELECT SQL FROM Queries WHERE Name = ?", Connection.Sqlite)
                    lookup.Parameters.Add(New SqliteParameter With {.Value = CommandText})
                    Try
                        sql = TryCast(lookup.ExecuteScalar(), String)
                    Catch ex As SqliteException
                        Throw New OleDbException(ex.Message, ex)
                    End Try
                End Using
                If sql Is Nothing Then Throw New OleDbException("The saved query '" & CommandText & "' does not exist.")
            End If
            Dim cmd As New SqliteCommand(sql, Connection.Sqlite)
            For Each p As OleDbParameter In Parameters
                cmd.Parameters.Add(New SqliteParameter With {.Value = ToDbValue(p)})
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' Converts a value to its parameter's type, as OLE DB does when the command runs. A Date is
        ''' stored as the program writes dates (CStr of the Date), so SelectDate finds what AddMessage saved.
        ''' </summary>
        Private Shared Function ToDbValue(ByVal p As OleDbParameter) As Object
            Dim v As Object = p.Value
            If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
            Select Case p.OleDbType
                Case OleDbType.Date
                    If Not IsDate(v) Then Throw New OleDbException("Data type mismatch: '" & CStr(v) & "' is not a date.")
                    Return CStr(CDate(v))
                Case OleDbType.Integer
                    If Not IsNumeric(v) Then Throw New OleDbException("Data type mismatch: '" & CStr(v) & "' is not a number.")
                    Return CLng(v)
                Case Else
                    Return CStr(v)
            End Select
        End Function
    End Class

    ''' <summary>
    ''' Has only Close and does not implement IDisposable, unlike the System.Data.OleDb reader.
    ''' </summary>
    Public Class OleDbDataReader
        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property

        Public Sub Close()
            reader.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly command As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            command = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal connection As OleDbConnection)
            command = New OleDbCommand(selectCommandText, connection)
        End Sub

        ''' <summary>Opens a closed connection for the fill and closes it again, as OLE DB does.</summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim wasClosed As Boolean = command.Connection.State <> ConnectionState.Open
            If wasClosed Then command.Connection.Open()
            Try
                Using da As New SqliteDataAdapter(command.Build())
                    Return da.Fill(dataSet, srcTable)
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            Finally
                If wasClosed Then command.Connection.Close()
            End Try
        End Function
    End Class

End Namespace
