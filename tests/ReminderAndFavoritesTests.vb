''' <summary>The spoken reminder and the web favorites.</summary>
Public Class ReminderAndFavoritesTests
    Inherits ProgramTest

    Private Shared Function ReminderAt(ByVal time As String) As Reminder
        Dim r = Global.OrganizerX.My.MyProject.Forms.Reminder
        r.Show()
        r.txtBody.Text = "Call Bob"
        r.chkReminder.Checked = True
        r.ComboBox1.Text = time
        Return r
    End Function

    <Fact>
    Public Sub ReminderSpeaksTheNoteOnceWhenItsTimeHasCome()
        Dim r = ReminderAt(Now.ToString("h:mm tt", Globalization.CultureInfo.InvariantCulture))
        r.btnSet.PerformClick()
        Dim ticking = Stopwatch.StartNew()
        Assert.Equal({"SpVoice: Call Bob"}, Spoken(Sub()
                                                      Do While ticking.ElapsedMilliseconds < 2500
                                                          Application.DoEvents()
                                                          Threading.Thread.Sleep(20)
                                                      Loop
                                                  End Sub))
        Assert.False(r.Timer3.Enabled)
    End Sub

    <Fact>
    Public Sub ReminderWithNoTimeChosenSaysNothing()
        Dim r = ReminderAt("Choose")
        r.btnSet.PerformClick()
        Assert.False(r.Timer3.Enabled)
        Assert.Empty(Spoken(Sub() r.Timer3_Tick(r, EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub FavoritesListsTheShortcutsAndReportsTheUnreadable()
        File.WriteAllText(Path.Combine(Folder, "News.url"), "[InternetShortcut]" & vbCrLf & "URL=http://news.example/" & vbCrLf & "URL=http://other.example/" & vbCrLf)
        File.WriteAllText(Path.Combine(Folder, "Mail.url"), "[InternetShortcut]" & vbCrLf & "URL=http://mail.example/" & vbCrLf)
        Directory.CreateDirectory(Path.Combine(Folder, "Broken.url"))
        Dim favorites = Global.OrganizerX.My.MyProject.Forms.OrganizeFavorites
        favorites.LoadFavorites(Folder)
        Assert.Equal({"Mail", "News"}, favorites.lstFavorites.Items.Cast(Of String))
        Assert.Equal("http://news.example/", favorites.Favorites(1).Url)
        Assert.Single(favorites.lstProblems.Items)
        Assert.StartsWith("Broken.url: ", CStr(favorites.lstProblems.Items(0)))
    End Sub
End Class
