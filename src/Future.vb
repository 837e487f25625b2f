''' <summary>
''' Schedules an event on a later day: Save hands the fields to Form1.AddFutureEvent, which stores
''' them with the AddMessage query.
''' </summary>
Public Class Future

    Private Sub Future_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowDate()
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        ShowDate()
    End Sub

    ''' <summary>
    ''' The date is written as the rest of the program writes it (txtToday.Text = Today): the
    ''' Date value at midnight converted to text, so the SelectDate query finds the event that day.
    ''' </summary>
    Private Sub ShowDate()
        txtDate.Text = CStr(DateTimePicker1.Value.Date)
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' "Select Level" is the priority combo's prompt text and counts as no choice.
        If txtDate.Text = "" Or txtTime.Text = "" Or txtSubject.Text = "" Or txtMessage.Text = "" Or cmbP.Text = "" Or cmbP.Text = "Select Level" Then
            MessageBox.Show("Missing Text FieldsError")
            Exit Sub
        End If
        Form1.AddFutureEvent()
        Me.Hide()
    End Sub

End Class
