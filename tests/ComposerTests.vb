Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>
''' A mail server of tests/mailservers.py on 127.0.0.1 at a free port, for one test. It stops when
''' disposed, or by itself after two minutes.
''' </summary>
Public NotInheritable Class MailServer
    Implements IDisposable

    Public ReadOnly Port As Integer
    ''' <summary>Where the server keeps its files; an SMTP server stores each message there as n.eml.</summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "mail-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly server As Process

    ''' <summary>kind is "smtp", or "pop3" followed by its user and password.</summary>
    Public Sub New(ByVal kind As String, ParamArray args() As String)
        Port = FreePort()
        Dim script As String = Path.GetFullPath(Path.Combine(GetType(MailServer).Assembly.Location, "../../../../mailservers.py"))
        server = Process.Start(New ProcessStartInfo("python3", String.Join(" ", {script, "--for", "120", kind, CStr(Port)}.Concat(args).Concat({Folder}))) With {.UseShellExecute = False})
        Dim waiting = Stopwatch.StartNew()
        Do
            Try
                Using probe As New TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As SocketException When waiting.ElapsedMilliseconds < 15000 AndAlso Not server.HasExited
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    ''' <summary>A port of 127.0.0.1 that nothing listens on.</summary>
    Public Shared Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ''' <summary>The messages received so far, oldest first.</summary>
    Public Function Messages() As String()
        Return Directory.GetFiles(Folder, "*.eml").OrderBy(Function(f) CInt(Path.GetFileNameWithoutExtension(f))).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Kill()
        server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>Form1's composer tab and its Email Settings tab.</summary>
Public Class ComposerTests
    Inherits ProgramTest

    ''' <summary>The Email Settings tab pointed at servers on 127.0.0.1, as a user would fill it.</summary>
    Private Shared Sub Settings(ByVal smtpPort As Integer, Optional ByVal pop3Port As Integer = 0, Optional ByVal password As String = "secret")
        Main.Show()
        Main.txtSMTP.Text = "127.0.0.1"
        Main.txtPort.Text = CStr(smtpPort)
        Main.CheckBox1.Checked = False
        Main.txtEmailUser.Text = "ann"
        Main.txtEmailPass.Text = password
        Main.txtEmailAddress.Text = "ann@example.com"
        Main.txtPOP3Server.Text = "127.0.0.1"
        Main.txtPOP3.Text = CStr(pop3Port)
    End Sub

    ''' <summary>Runs an action, answering the file dialog it opens as a user does: types the name and presses Open or Save.</summary>
    Private Shared Sub AnswerFileDialog(ByVal dialog As FileDialog, ByVal fileName As String, ByVal action As Action)
        Dim part = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
        Dim answerer As New Timer With {.Interval = 100}
        AddHandler answerer.Tick, Sub()
                                      If Application.OpenForms.Cast(Of Form).Contains(CType(part("form"), Form)) Then
                                          answerer.Stop()
                                          CType(part("fileNameComboBox"), ComboBox).Text = fileName
                                          CType(part("openSaveButton"), Button).PerformClick()
                                      End If
                                  End Sub
        answerer.Start()
        Try
            action()
        Finally
            answerer.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SendDeliversSubjectBodyAndAttachment()
        Using smtp As New MailServer("smtp")
            Settings(smtp.Port)
            File.WriteAllText("notes.txt", "Bring the maps")
            Main.TextBox2.Text = Path.GetFullPath("notes.txt")
            Main.Button21.PerformClick()
            Main.cmbSend.Text = "bob@example.com"
            Main.txtSubline.Text = "Lunch"
            Main.rtbBody.Text = "See you at noon."
            Main.Button2.PerformClick()
            Assert.Equal("Mail Sent to bob@example.com", Main.txtResponse.Text)
            Assert.True(Main.Timer4.Enabled)
            Dim mail As String = smtp.Messages().Single()
            Console.WriteLine(mail)
            Assert.Contains("Subject: Lunch", mail)
            Assert.Contains("See you at noon.", mail)
            Assert.Contains(Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("Bring the maps")), mail)
        End Using
    End Sub

    <Fact>
    Public Sub AttachmentOverTenMillionBytesIsRefused()
        Main.Show()
        Using big As New FileStream("big.bin", FileMode.Create)
            big.SetLength(10000001)
        End Using
        Main.TextBox2.Text = Path.GetFullPath("big.bin")
        Main.Button21.PerformClick()
        Assert.Equal("", Main.TextBox2.Text)
        Assert.Equal("Attachment is too Large", Main.Label15.Text)
    End Sub

    <Theory>
    <InlineData("", "to")>
    <InlineData("bob@example.com", "Failure sending mail.")>
    Public Sub SendShowsWhyItFailed(ByVal recipient As String, ByVal told As String)
        Settings(MailServer.FreePort())
        Main.cmbSend.Text = recipient
        Main.rtbBody.Text = "Hello"
        Assert.Empty(Answer(Sub() Main.Button2.PerformClick()))
        Assert.Contains(told, Main.txtResponse.Text)
        Console.WriteLine(Main.txtResponse.Text)
    End Sub

    <Theory>
    <InlineData("secret", "+OK Logged in.")>
    <InlineData("wrong", "-ERR [AUTH] Authentication failed.")>
    Public Sub CheckEmailUserShowsThePop3ServersAnswer(ByVal password As String, ByVal answer As String)
        Using pop3 As New MailServer("pop3", "ann", "secret")
            Settings(0, pop3.Port, password)
            Main.Button32.PerformClick()
            Console.WriteLine(Main.txtResponse.Text)
            Assert.StartsWith("+OK", Main.txtResponse.Text)
            Assert.Contains(answer, Main.txtResponse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SpellCheckListsTheMisspeltWordAndReplacePutsTheSuggestionInItsPlace()
        Main.Show()
        Main.rtbBody.Text = "See you tomorow at noon."
        Main.Button8.PerformClick()
        Assert.Equal({"tomorow"}, Main.ListBox1.Items.Cast(Of String)())
        Main.ListBox1.SelectedIndex = 0
        Main.ListBox2.SelectedItem = "tomorrow"
        Main.Button26.PerformClick()
        Assert.Equal("See you tomorrow at noon.", Main.rtbBody.Text)
        Assert.Empty(Main.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub SaveYourEmailInfoKeepsTheSettingsForLoadData()
        Settings(2525, 1110)
        Main.cmbSmtp.SelectedItem = "Gmail"
        Settings(2525, 1110)
        Assert.Equal({"Update Succeeded!!!"}, Answer(Sub() Main.Button25.PerformClick()))
        Main.cmbSmtp.SelectedItem = "AOL"
        Main.cmbSmtp.SelectedItem = "Gmail"
        Assert.Equal({"127.0.0.1", "2525", "ann", "secret", "ann@example.com", "127.0.0.1", "1110"},
                     {Main.txtSMTP.Text, Main.txtPort.Text, Main.txtEmailUser.Text, Main.txtEmailPass.Text, Main.txtEmailAddress.Text, Main.txtPOP3Server.Text, Main.txtPOP3.Text})
    End Sub

    <Fact>
    Public Sub SaveAsThenLoadFileKeepsTheLettersText()
        Main.Show()
        Main.rtbBody.Text = "Dear Bob, see you at noon."
        AnswerFileDialog(Main.SaveFileDialog1, Path.GetFullPath("letter.rtf"), Sub() Main.SaveAsToolStripMenuItem.PerformClick())
        Using saved As New RichTextBox
            saved.LoadFile("letter.rtf")
            Assert.Equal("Dear Bob, see you at noon.", saved.Text)
        End Using
        File.WriteAllText("plain.txt", "Dear Ann, thanks.")
        AnswerFileDialog(Main.OpenFileDialog1, Path.GetFullPath("plain.txt"), Sub() Main.LaodFileToolStripMenuItem.PerformClick())
        Assert.Equal("Dear Ann, thanks.", Main.rtbBody.Text)
    End Sub
End Class
