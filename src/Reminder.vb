Imports System.Globalization

Public Class Reminder

    ' Kept for the life of the form, so an asynchronous Speak is not cut short when the tick ends.
    Private voice As SpeechLib.SpVoice

    ''' <summary>
    ''' Returns today's date at the time of day in ComboBox1, or Nothing when no time is chosen:
    ''' the placeholder "Choose", an empty box or text that is not a time.
    ''' </summary>
    Private Function ChosenTime() As Nullable(Of DateTime)
        Dim strTime As String = ComboBox1.Text.Trim()
        Dim dtTime As DateTime

        If strTime = "" Or strTime = "Choose" Then
            Return Nothing
        End If
        ' The list's "8:00 AM" parses in most cultures; the invariant culture is the fallback.
        If DateTime.TryParse(strTime, CultureInfo.CurrentCulture, DateTimeStyles.NoCurrentDateDefault, dtTime) OrElse
           DateTime.TryParse(strTime, CultureInfo.InvariantCulture, DateTimeStyles.NoCurrentDateDefault, dtTime) Then
            Return DateTime.Today.Add(dtTime.TimeOfDay)
        End If
        Return Nothing
    End Function

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        ' The timer runs only for a spoken reminder with a time chosen. Setting DialogResult rather
        ' than Close ends ShowDialog without disposing the form, so Timer3 keeps running.
        Timer3.Enabled = chkReminder.Checked AndAlso ChosenTime().HasValue
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Speaks txtBody once when the chosen time of day has come, then stops the timer. A time
    ''' already past today counts as come, so it is spoken on the next tick.
    ''' </summary>
    Public Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Dim dueTime As Nullable(Of DateTime) = ChosenTime()

        If Not chkReminder.Checked Or Not dueTime.HasValue Then
            Exit Sub
        End If
        If DateTime.Now >= dueTime.Value Then
            Timer3.Enabled = False
            If voice Is Nothing Then
                voice = New SpeechLib.SpVoice
            End If
            voice.Speak(txtBody.Text, SpeechLib.SpeechVoiceSpeakFlags.SVSFlagsAsync)
        End If
    End Sub

End Class
