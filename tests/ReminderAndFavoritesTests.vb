''' <summary>The spoken reminder and the web favorites.</summary>
Public Class ReminderAndFavoritesTests
    Inherits ProgramTest

    ''' <summary>
    ''' Presses the main window's Set Audio Reminder, as a user does, and answers the dialog it opens
    ''' with the note, that time and Set. Fails if the dialog did not open.
    ''' </summary>
    Private Shared Function SetReminder(ByVal time As String) As Reminder
        Dim r = Global.OrganizerX.My.MyProject.Forms.Reminder
        Dim answered As Boolean
        ' A timer does the answering because the button opens a modal dialog and PerformClick does
        ' not return until it closes. The ticks run inside the dialog's message loop, and the
        ' answered flag keeps them from filling the dialog twice.
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    If r.Visible AndAlso Not answered Then
                                        answered = True
                                        r.txtBody.Text = "Call Bob"
                                        r.chkReminder.Checked = True
                                        r.ComboBox1.Text = time
                                        r.btnSet.PerformClick()
                                    End If
                                End Sub
        answer.Start()
        Try
            Main.ToolStripButton12.PerformClick()
        Finally
            answer.Dispose()
        End Try
        ' False means PerformClick returned without the dialog ever becoming visible.
        Assert.True(answered)
        Return r
    End Function

    <Fact>
    Public Sub ReminderSpeaksOnceAndTheDialogOpensAgainWithNoTimeChosen()
        Main.Show()
        ' The current minute in invariant "h:mm tt" format, for example "3:05 PM", makes the
        ' reminder due at once.
        Dim r = SetReminder(Now.ToString("h:mm tt", Globalization.CultureInfo.InvariantCulture))
        ' The main window can take focus, so no modal dialog is left blocking it.
        Assert.True(Main.CanFocus)
        Dim ticking = Stopwatch.StartNew()
        Assert.Equal({"SpVoice: Call Bob"}, Spoken(Sub()
                                                      ' The test runs on the UI thread, so DoEvents has to
                                                      ' pump messages for the reminder's timer to tick
                                                      ' during these 2.5 seconds.
                                                      Do While ticking.ElapsedMilliseconds < 2500
                                                          Application.DoEvents()
                                                          Threading.Thread.Sleep(20)
                                                      Loop
                                                  End Sub))
        Assert.False(r.Timer3.Enabled)
        ' "Choose" is not a time, so the timer must stay off, and calling its tick directly must
        ' speak nothing.
        SetReminder("Choose")
        Assert.False(r.Timer3.Enabled)
        Assert.Empty(Spoken(Sub() r.Timer3_Tick(r, EventArgs.Empty)))
    End Sub

    <Fact>
    Public Sub FavoritesListsTheShortcutsAndReportsTheUnreadable()
        ' Two URL lines, with the test expecting the first one to be used.
        File.WriteAllText(Path.Combine(Folder, "News.url"), "[InternetShortcut]" & vbCrLf & "URL=http://news.example/" & vbCrLf & "URL=http://other.example/" & vbCrLf)
        File.WriteAllText(Path.Combine(Folder, "Mail.url"), "[InternetShortcut]" & vbCrLf & "URL=http://mail.example/" & vbCrLf)
        ' A folder named like a shortcut is listed but cannot be read as a file, so it must end up
        ' in lstProblems instead.
        Directory.CreateDirectory(Path.Combine(Folder, "Broken.url"))
        Dim favorites = Global.OrganizerX.My.MyProject.Forms.OrganizeFavorites
        favorites.LoadFavorites(Folder)
        ' The names are listed without the extension and sorted, which puts this file's entry
        ' first and News second.
        Assert.Equal({"Mail", "News"}, favorites.lstFavorites.Items.Cast(Of String))
        Assert.Equal("http://news.example/", favorites.Favorites(1).Url)
        Assert.Single(favorites.lstProblems.Items)
        Assert.StartsWith("Broken.url: ", CStr(favorites.lstProblems.Items(0)))
    End Sub
End Class
