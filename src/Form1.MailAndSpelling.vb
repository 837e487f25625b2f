Imports Microsoft.Office.Interop
Imports SpeechLib
Imports System.IO
Imports System.Net.Mail
Imports System.Net.Sockets

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the settings on the Email Settings tab for the provider that LoadData loaded from
    ''' cmbSmtp; txtSmtpID is empty until one is chosen.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If txtSmtpID.Text = "" Then
            MessageBox.Show("Select your Email Provider")
            Exit Sub
        End If
        UpdateSmtp()
    End Sub

    ''' <summary>
    ''' Opens the web mail of the provider chosen in cmbSmtp on the web tab: choosing it in tsCB does
    ''' (tsCB_SelectedIndexChanged).
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        tsCB.Text = cmbSmtp.Text
        TabControl1.SelectedIndex = 2
    End Sub

    ' The tab's two Mail buttons: Gmail and Hotmail, the providers its help text (rtbTom) names.
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        GmailToolStripMenuItem_Click_1(sender, e)
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        HotMailToolStripMenuItem_Click_1(sender, e)
        TabControl1.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' Sends the letter through the SMTP server of the Email Settings tab, with TextBox2's file
    ''' attached when there is one. txtResponse tells what happened and flashes until Timeroff.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Timeroff()
        Try
            Using mail As New MailMessage(txtEmailAddress.Text, cmbSend.Text, txtSubline.Text, rtbBody.Text)
                If TextBox2.Text <> "" Then
                    mail.Attachments.Add(New Attachment(TextBox2.Text))
                End If
                Using smtp As New SmtpClient(txtSMTP.Text, CInt(txtPort.Text))
                    smtp.EnableSsl = CheckBox1.Checked
                    smtp.Credentials = New System.Net.NetworkCredential(txtEmailUser.Text, txtEmailPass.Text)
                    smtp.Send(mail)
                End Using
            End Using
            txtResponse.Text = "Mail Sent to " & cmbSend.Text
        Catch ex As Exception
            ' An SmtpException's own message is general; the reason is in its inner exception.
            txtResponse.Text = ex.Message & If(ex.InnerException Is Nothing, "", " " & ex.InnerException.Message)
        End Try
        Timer4.Enabled = True
    End Sub

    ''' <summary>
    ''' Logs in to the POP3 server of the Email Settings tab as txtEmailUser and shows the server's
    ''' greeting and its answers to USER, PASS and QUIT in txtResponse.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Timeroff()
        ' A TcpClient connects only once, so each check takes a new one.
        myTcpClient = New TcpClient
        Try
            myTcpClient.ReceiveTimeout = 10000
            myTcpClient.Connect(txtPOP3Server.Text, CInt(txtPOP3.Text))
            myNetworkStream = myTcpClient.GetStream()
            Dim reader As New StreamReader(myNetworkStream)
            Dim writer As New StreamWriter(myNetworkStream) With {.AutoFlush = True, .NewLine = vbCrLf}
            Dim answers As String = reader.ReadLine()
            For Each command As String In {"USER " & txtEmailUser.Text, "PASS " & txtEmailPass.Text, "QUIT"}
                writer.WriteLine(command)
                answers &= "  " & reader.ReadLine()
            Next
            txtResponse.Text = answers
        Catch ex As Exception
            txtResponse.Text = ex.Message
        Finally
            myTcpClient.Close()
        End Try
        Timer4.Enabled = True
    End Sub

    ''' <summary>Loads the saved settings of the provider in cmbSmtp for sending.</summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        LoadData()
        txtResponse.Text = "Sending as " & txtEmailAddress.Text & " through " & txtSMTP.Text & ":" & txtPort.Text
    End Sub

    ''' <summary>Shows the contact whose address the letter goes to on the People form.</summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        cmbBrowser.Text = cmbSend.Text
        LoadDataFilter2()
    End Sub

    ''' <summary>Lists the misspelled words of the letter, as Word finds them, in ListBox1.</summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        Dim doc As Word.Document = objWordApp.Documents.Add()
        doc.Range.InsertAfter(rtbBody.Text)
        objSpellCollection = doc.SpellingErrors
        For i As Integer = 1 To objSpellCollection.Count
            ListBox1.Items.Add(objSpellCollection.Item(i).Text)
        Next
    End Sub

    ''' <summary>Word's suggestions for the misspelled word chosen in ListBox1 go into ListBox2.</summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ListBox2.Items.Clear()
        If ListBox1.SelectedIndex = -1 Then Exit Sub
        objCorrectionsCollection = objWordApp.GetSpellingSuggestions(ListBox1.SelectedItem.ToString)
        For i As Integer = 1 To objCorrectionsCollection.Count
            ListBox2.Items.Add(objCorrectionsCollection.Item(i).Name)
        Next
    End Sub

    ''' <summary>
    ''' Puts the suggestion chosen in ListBox2 in place of the first whole-word use of the word
    ''' chosen in ListBox1, and takes that word off the list.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If ListBox1.SelectedIndex = -1 Or ListBox2.SelectedIndex = -1 Then
            MessageBox.Show("Select a Misspelled Word and a Suggestion")
            Exit Sub
        End If
        Dim at As Integer = rtbBody.Find(ListBox1.SelectedItem.ToString, RichTextBoxFinds.WholeWord Or RichTextBoxFinds.MatchCase)
        If at >= 0 Then
            rtbBody.Select(at, ListBox1.SelectedItem.ToString.Length)
            rtbBody.SelectedText = ListBox2.SelectedItem.ToString
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        End If
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        ' Purging with no text stops what Vox is still reading.
        Vox.Speak("", SpeechVoiceSpeakFlags.SVSFPurgeBeforeSpeak)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ShellandWait("sndvol.exe")
    End Sub
End Class
