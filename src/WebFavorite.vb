Option Explicit On
Option Strict On

Imports System.IO

''' <summary>
''' Holds the name and URL read from one shortcut file; Load sets both fields from that file.
''' </summary>
Public Class WebFavorite
    Implements IDisposable

    Private disposed As Boolean = False

    ' Favorite name
    Public Name As String

    ' Favorite URL
    Public Url As String

    '************************************************************
    '*
    '*  This is the class' Dispose method
    '*
    '*  It is called to dispose the class
    '*
    '*  bDisposing: Indicates wheter the class is disposing or not
    '*
    '*  1.2
    '*
    '************************************************************
    Private Sub Dispose(ByVal bDisposing As Boolean)
        ' Check wheter the class has already been disposed, if it hasn't...
        If Not Me.disposed Then
            ' If the disposing parameter is true, free the class' managed objects
        End If
        ' State that the class has already been disposed
        Me.disposed = True
    End Sub

    '************************************************************
    '*
    '*  This is the class' Dispose method
    '*
    '*  It has been implemented from the IDisposable interface
    '*
    '*  1.0
    '*
    '************************************************************
    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' Dispose the class
        Dispose(True)
        ' Suppress finalization
        GC.SuppressFinalize(Me)
    End Sub

    '************************************************************
    '*
    '*  This method loads a favorite from it's file
    '*
    '*  This method will load the information from a web
    '*  favorite from the file "fileName" and it will
    '*  initialize the class' variables
    '*
    '*  We use the FileSystem object included with VB.NET to
    '*  read the whole file. We just take the name of the
    '*  favorite and the "URL" line of the file
    '*
    '*  fileName: The path to the file we want to load
    '*
    '*  1.0
    '*
    '************************************************************
    Public Sub Load(ByVal fileName As String)

        ' File name without extension: "News.url" gives "News", "a.b.url" gives "a.b", and a name
        ' with no extension is kept whole.
        Dim file As New FileInfo(fileName)

        ' Take the favorite's name using it's file name
        Name = file.Name.Substring(0, file.Name.Length - file.Extension.Length)

        Dim text As String, line As String
        Dim lines() As String

        ' Name is set before the read, so a failed read leaves Name filled and Url unchanged.
        Try
            ' Read the file
            text = My.Computer.FileSystem.ReadAllText(fileName)

            ' Take the lines
            lines = text.Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)

            ' Lines are split only on CRLF; with bare LF endings the whole file is one line, so
            ' URL= matches only at the very start. The match is case-sensitive and allows no
            ' leading spaces.
            For Each line In lines
                'Searching for the 'URL' field'
                If line.StartsWith("URL=") Then
                    'URL found'
                    Url = line.Substring(4)
                    ' The first URL= line wins; with none, Url keeps its earlier value, which is
                    ' Nothing on a new object.
                    Exit Sub
                End If
            Next

        Catch ex As IO.IOException
            ' Only IOException, including FileNotFoundException, is rewrapped as a plain Exception
            ' carrying just the message; others such as UnauthorizedAccessException pass through
            ' unchanged.
            Throw New Exception(ex.Message)
        End Try
    End Sub

End Class

'************************************************************
'*
'*  This is the class we'll use to hold a collection of
'*  web favorites
'*
'*  We will inherit from the CollectionBase class. This
'*  class will have 1 Add method and it's used to add a
'*  WebFavortite object to the WebFavorites. This is used
'*  instead of the standard "List.Add" because we want it
'*  to handle only WebFavorites objects, so nobody will add
'*  an element that's not a favorite to the collection
'*
'*  1.0
'*
'************************************************************
Public Class WebFavoriteCollection
    Inherits System.Collections.CollectionBase

    '************************************************************
    '*
    '*  This method adds a favorite to the collection
    '*
    '*  It adds a WebFavorite object to the WebFavorites
    '*  This method is used instead of the standard "List.Add"
    '*  method included with the CollectionBase class for reasons
    '*  explained above
    '*
    '*  Favorite: The favorite we are going to add to the collection
    '*
    '*  1.0
    '*
    '************************************************************
    Public Sub Add(ByVal Favorite As WebFavorite)
        ' Add the WebFavorite to the collection
        List.Add(Favorite)
    End Sub

    '************************************************************
    '*
    '*  This method is used to remove a favorite from the collection
    '*
    '*  It removes a favorite from the collection.
    '*
    '*  Index: The index of the favorite we are going to remove
    '*
    '*  1.0
    '*
    '************************************************************
    Public Sub Remove(ByVal Index As Integer)
        ' Ckeck to see if there are favorites at Index.
        If Index >= 0 And Index < Count Then
            ' Remove the favorite
            List.RemoveAt(Index)
        End If
    End Sub

    ''' <summary>
    ''' An out-of-range Index throws ArgumentOutOfRangeException here, while Remove ignores it.
    ''' </summary>
    Public ReadOnly Default Property Item(ByVal Index As Integer) As WebFavorite
        Get
            ' An item added through the IList interface that is not a WebFavorite makes this cast
            ' throw InvalidCastException.
            Return DirectCast(List.Item(Index), WebFavorite)
        End Get
    End Property
End Class
