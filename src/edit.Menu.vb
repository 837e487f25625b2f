' Menu handlers for the edit form that check its text fields and then pass work to shared default
' form instances: Form1 edits, deletes or builds documents, Future and Reminder take over
' scheduling. The message text is copied into Form1 or Reminder before they are shown. Speaking
' uses a late-bound SAPI voice, and printing drives a hidden Word instance.
Partial Public Class edit

    Private Sub UpdateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdateToolStripMenuItem.Click
        'update record

        If txtTime.Text = "" Or txtDate.Text = "" Or txtMessage.Text = "" Or txtSubject.Text = "" Or cmbP.Text = "" Or cmbP.Text = "Select Level" Then
            MessageBox.Show("Missing Text FieldsError")
        Else
            ' Only reached when every field is filled and a level other than the "Select Level"
            ' placeholder is chosen.
            Form1.EditTable()

            ' Hide keeps this instance alive, so its fields still hold their values if it is shown
            ' again.
            Me.Hide()

        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click

        Me.Hide()

    End Sub
    Private Sub SendMessageToTheEmailerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendMessageToTheEmailerToolStripMenuItem.Click
        'Send
        If txtMessage.Text = "" Or txtSubject.Text = "" Then
            MessageBox.Show("Missing Text FieldsError")
        Else
            ' Subject and body are copied before Form1 is shown, so it opens already filled in.
            Form1.txtSubline.Text = txtSubject.Text
            Form1.rtbBody.Text = txtMessage.Text
            Form1.Show()
            ' The index is zero-based, so this selects the fourth tab.
            Form1.TabControl1.SelectedIndex = 3
            Me.Hide()
        End If

    End Sub

    Private Sub SpeakToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpeakToolStripMenuItem.Click
        'speak

        Dim oVoice As Object
        ' CreateObject binds late, so Speak is resolved at run time and this throws if the SAPI
        ' voice class is not registered.
        oVoice = CreateObject("SAPI.spvoice")
        oVoice.Speak(txtMessage.Text)


    End Sub

    Private Sub SaveAsMSWordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsMSWordToolStripMenuItem.Click
        'call Form1.CreateMessageDoc
        Form1.CreateMessageDoc()


    End Sub

    Private Sub ScheduleFutureEventsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScheduleFutureEventsToolStripMenuItem.Click
        'Schedule future events

        Future.Show()
        Me.Hide()

    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        'delete record
        Form1.DeleteRecord()

    End Sub

    Private Sub SetASpokenReminderAtACertainTimeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SetASpokenReminderAtACertainTimeToolStripMenuItem.Click
        'reminder
        Reminder.txtBody.Text = txtMessage.Text
        ' ShowDialog blocks until Reminder closes. The scheduling handler instead uses Show, which
        ' does not wait.
        Reminder.ShowDialog()

    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click

        'Word
        If txtMessage.Text = "" Then
            MessageBox.Show("Add some text", "Title", MessageBoxButtons.OKCancel)
            ' Returns whichever button is pressed.
            Exit Sub
        End If
        Dim oDoc As Microsoft.Office.Interop.Word.Document
        Dim oApp As New Microsoft.Office.Interop.Word.Application

        oApp.Visible = False

        oDoc = oApp.Documents.Add()
        With oDoc

            ' A new document starts with one empty paragraph. It gets the bold 14-point style, and
            ' the paragraph added after it gets plain 12-point.
            .Paragraphs(1).Range.Font.Bold = True
            .Paragraphs(1).Range.Font.Size = 14
            .Range.InsertParagraphAfter()

            .Paragraphs(2).Range.Font.Bold = False
            .Paragraphs(2).Range.Font.Size = 12

            ' InsertAfter appends the message at the end of the whole document range.
            .Range.InsertAfter(txtMessage.Text)
            .Range.InsertParagraphAfter()

            .PrintOut(True, True)
        End With

        ' Word is shut down after printing, and the document is never saved.
        oApp.Quit()
        oApp = Nothing

    End Sub

End Class
