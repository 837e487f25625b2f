' Stand-in for Microsoft.Office.Interop.Excel (Excel is not installed here, and there is no COM).
' A worksheet keeps its cell values in memory. When the program hands Excel to the user
' (UserControl = True), the active sheet is written as a CSV file, Book<n>.csv in the current
' folder with the first free n, and its full path goes to standard output.
Imports System.IO
Imports System.Text

Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Private Shared _lastSavedFile As String
        Private _userControl As Boolean

        Public ReadOnly Property Workbooks As New Workbooks
        Public Property Visible As Boolean

        ''' <summary>The selected cells; a new sheet's selection is its first cell.</summary>
        Public ReadOnly Property Selection As Object
            Get
                Return New Range
            End Get
        End Property

        ''' <summary>Setting it True writes the active sheet of the last workbook added as CSV.</summary>
        Public Property UserControl As Boolean
            Get
                Return _userControl
            End Get
            Set(ByVal value As Boolean)
                _userControl = value
                If value AndAlso Workbooks.Last IsNot Nothing Then
                    _lastSavedFile = Workbooks.Last.ActiveSheet.SaveCsv()
                    Console.WriteLine("Excel stand-in wrote " & _lastSavedFile)
                End If
            End Set
        End Property

        ''' <summary>Full path of the CSV file written last in this process, or Nothing.</summary>
        Public Shared ReadOnly Property LastSavedFile As String
            Get
                Return _lastSavedFile
            End Get
        End Property
    End Class

    Public Class Workbooks
        Friend Last As Workbook

        Public Function Add() As Workbook
            Last = New Workbook
            Return Last
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As New Worksheet
    End Class

    Public Class Worksheet
        Private ReadOnly _cells As New Dictionary(Of String, Object)
        Private _lastRow As Integer
        Private _lastColumn As Integer

        ''' <summary>A cell's value, 1-based row and column; an empty cell reads Nothing.</summary>
        Public Property Cells(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Object
            Get
                Dim value As Object = Nothing
                _cells.TryGetValue(Key(RowIndex, ColumnIndex), value)
                Return value
            End Get
            Set(ByVal value As Object)
                _cells(Key(RowIndex, ColumnIndex)) = value
                _lastRow = Math.Max(_lastRow, RowIndex)
                _lastColumn = Math.Max(_lastColumn, ColumnIndex)
            End Set
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range
            End Get
        End Property

        Private Shared Function Key(ByVal row As Integer, ByVal column As Integer) As String
            If row < 1 OrElse column < 1 Then Throw New ArgumentOutOfRangeException("Excel stand-in: rows and columns start at 1.")
            Return row & "," & column
        End Function

        ''' <summary>Writes rows 1 to the last used one, columns 1 to the last used one.</summary>
        Friend Function SaveCsv() As String
            Dim text As New StringBuilder
            For row As Integer = 1 To _lastRow
                For column As Integer = 1 To _lastColumn
                    If column > 1 Then text.Append(",")
                    text.Append(CsvField(Cells(row, column)))
                Next
                text.Append(vbCrLf)
            Next

            Dim n As Integer = 1
            Do
                Dim fileName As String = Path.Combine(Environment.CurrentDirectory, "Book" & n & ".csv")
                Try
                    Using stream As New FileStream(fileName, FileMode.CreateNew)
                        Dim bytes() As Byte = New UTF8Encoding(False).GetBytes(text.ToString())
                        stream.Write(bytes, 0, bytes.Length)
                    End Using
                    Return fileName
                Catch ex As IOException When File.Exists(fileName)
                    n += 1
                End Try
            Loop
        End Function

        Private Shared Function CsvField(ByVal value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim s As String = Convert.ToString(value)
            If s.IndexOfAny(New Char() {","c, """"c, ChrW(13), ChrW(10)}) >= 0 Then
                Return """" & s.Replace("""", """""") & """"
            End If
            Return s
        End Function
    End Class

    ''' <summary>Rows, columns or a selection; sizes mean nothing in a CSV file.</summary>
    Public Class Range
        Public ReadOnly Property Columns As Range
            Get
                Return Me
            End Get
        End Property

        Public Function AutoFit() As Object
            Return Nothing
        End Function
    End Class

End Namespace
