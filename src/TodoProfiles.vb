Imports System.IO

''' <summary>
''' Settings and helpers shared by the to-do list on the edit form. A profile is the file
''' Profiles\name.xml in the program folder; each of its lines holds comma-separated fields.
''' </summary>
Public Module TodoProfiles

    ' Name of the colour theme. Only the name is kept; no theme changes the look yet.
    Public gTheme As String = "Default"

    ' Name of the current profile.
    Public gstrProfile As String = "Default"

    ' Program folder, ending in a path separator.
    Public AppPath As String = AppDomain.CurrentDomain.BaseDirectory

    ' Sub-item lines of the current profile, each as cleaned by CleanStringForNormal.
    Public lstSubItems As New List(Of String)

    ''' <summary>
    ''' Makes theme the current theme.
    ''' </summary>
    Public Sub SetTheme(ByVal theme As String)
        gTheme = theme
    End Sub

    ''' <summary>
    ''' The current profile's file; it follows gstrProfile. Path.Combine gives the same path as
    ''' AppPath &amp; "Profiles\" &amp; gstrProfile &amp; ".xml" on Windows and a usable one elsewhere.
    ''' </summary>
    Public ReadOnly Property gProfileFileLoc As String
        Get
            Return Path.Combine(AppPath, "Profiles", gstrProfile & ".xml")
        End Get
    End Property

    ''' <summary>
    ''' Returns the lines of the file at path, leaving out blank ones, which hold no fields. A
    ''' missing file, such as a new profile's, gives an empty array.
    ''' </summary>
    Public Function Read(ByVal path As String) As String()
        If Not File.Exists(path) Then
            Return New String() {}
        End If
        Return File.ReadAllLines(path).Where(Function(line) line.Trim() <> "").ToArray()
    End Function

    ''' <summary>
    ''' Tidies a field or line for display: surrounding spaces are removed.
    ''' </summary>
    Public Function CleanStringForNormal(ByVal text As String) As String
        Return text.Trim()
    End Function

    ''' <summary>
    ''' Reduces a whole sub-item line to the form kept in lstSubItems: every field but the last,
    ''' each followed by a comma, then tidied, so "x,y,0,t" gives "x,y,0,". A line seen before
    ''' is then found in the list and not added twice.
    ''' </summary>
    Public Function CleanStringForRowCount(ByVal text As String) As String
        Return CleanStringForNormal(text.Substring(0, text.LastIndexOf(","c) + 1))
    End Function

End Module

''' <summary>
''' Lists the profiles: the names of the *.xml files in the Profiles folder.
''' </summary>
Public Class frmProfileControl

    ''' <summary>
    ''' Returns the profile names, sorted and comma-separated, or "" when there are none. The
    ''' Profiles folder is created when missing.
    ''' </summary>
    Public Shared Function GetProfiles() As String
        Dim strFolder As String = Path.Combine(AppPath, "Profiles")
        Dim strNames As New List(Of String)

        Directory.CreateDirectory(strFolder)
        For Each strFile As String In Directory.GetFiles(strFolder, "*.xml")
            strNames.Add(Path.GetFileNameWithoutExtension(strFile))
        Next
        strNames.Sort(StringComparer.OrdinalIgnoreCase)
        Return String.Join(",", strNames)
    End Function

End Class
