Imports System.IO

Public Class OrganizeFavorites

    ' Holds the favorites listed in lstFavorites, in the same order.
    Public Favorites As New WebFavoriteCollection

    ''' <summary>
    ''' The user's Favorites folder. Mono on Linux gives an empty path for it, so the folder
    ''' "Favorites" in the home folder stands in.
    ''' </summary>
    Public Shared Function FavoritesFolder() As String
        Dim strFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.Favorites)

        If strFolder = "" Then
            strFolder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "Favorites")
        End If
        Return strFolder
    End Function

    ''' <summary>
    ''' Lists the Internet shortcuts (*.url) found directly in folder by name. An entry that
    ''' cannot be read (a file without read access, or a folder named like a shortcut) or has no
    ''' URL= line goes to lstProblems instead, as "name: reason".
    ''' </summary>
    Public Sub LoadFavorites(ByVal folder As String)
        Dim favorite As WebFavorite

        Favorites.Clear()
        lstFavorites.Items.Clear()
        lstProblems.Items.Clear()

        If Not Directory.Exists(folder) Then
            lstProblems.Items.Add(folder & ": folder not found")
            Exit Sub
        End If

        Dim strFiles As String() = Directory.GetFileSystemEntries(folder, "*.url")
        ' Sorted by name, as the folder's own listing order differs between systems.
        Array.Sort(strFiles, StringComparer.OrdinalIgnoreCase)
        For Each strFile As String In strFiles
            favorite = New WebFavorite
            Try
                favorite.Load(strFile)
                If favorite.Url Is Nothing Then
                    lstProblems.Items.Add(Path.GetFileName(strFile) & ": no URL")
                Else
                    Favorites.Add(favorite)
                    lstFavorites.Items.Add(favorite.Name)
                End If
            Catch ex As Exception
                lstProblems.Items.Add(Path.GetFileName(strFile) & ": " & ex.Message)
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Shows the selected favorite in Form1's browser. Nothing happens when none is selected.
    ''' </summary>
    Public Sub OpenSelected()
        If lstFavorites.SelectedIndex < 0 Then
            Exit Sub
        End If
        Form1.WebBrowser1.Navigate(Favorites(lstFavorites.SelectedIndex).Url)
    End Sub

    Private Sub OrganizeFavorites_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadFavorites(FavoritesFolder())
    End Sub

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        OpenSelected()
    End Sub

    Private Sub lstFavorites_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstFavorites.DoubleClick
        OpenSelected()
    End Sub

End Class
