Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' A mail server of tests/mailservers.py on 127.0.0.1 at a free port, for one test. It stops when
''' disposed, or by itself after two minutes.
''' </summary>
Public NotInheritable Class MailServer
    Implements IDisposable

    ''' <summary>
    ''' Set once by the constructor from FreePort and passed to the server on its command line, so a
    ''' test learns the port without reading anything the server prints.
    ''' </summary>
    Public ReadOnly Port As Integer
    ''' <summary>Where the server keeps its files; an SMTP server stores each message there as n.eml.</summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "mail-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' The python3 child process; Dispose ends it with a signal and waits for it to exit before the
    ''' folder is deleted.
    ''' </summary>
    Private ReadOnly server As Process

    ''' <summary>kind is "smtp", or "pop3" followed by its user and password.</summary>
    Public Sub New(ByVal kind As String, ParamArray args() As String)
        ' The port is chosen here, before the server starts, and then handed to it as an argument.
        Port = FreePort()
        ' Assembly.Location is the path of the DLL file itself, so the first ".." only drops the
        ' file name; for a DLL at tests/a/b/c/T.dll, the four steps resolve to
        ' tests/mailservers.py.
        Dim script As String = Path.GetFullPath(Path.Combine(GetType(MailServer).Assembly.Location, "../../../../mailservers.py"))
        ' The command line is the script, "--for 120", the kind, the port, any extra arguments and
        ' then the folder. For example, New MailServer("pop3", user, password) passes the user and
        ' password between the port and the folder. "--for 120" is what gives the two-minute
        ' self-stop.
        server = Process.Start(New ProcessStartInfo("python3", String.Join(" ", {script, "--for", "120", kind, CStr(Port)}.Concat(args).Concat({Folder}))) With {.UseShellExecute = False})
        ' The constructor returns only once a TCP connection succeeds, so tests never talk to a
        ' server that is not listening yet.
        Dim waiting = Stopwatch.StartNew()
        Do
            Try
                ' Connecting and closing at once is only a probe; the server sees an empty
                ' connection.
                Using probe As New TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As SocketException When waiting.ElapsedMilliseconds < 15000 AndAlso Not server.HasExited
                ' Probes run 100 ms apart, so there are at most about 150 of them.
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    ''' <summary>A port of 127.0.0.1 that nothing listens on.</summary>
    Public Shared Function FreePort() As Integer
        ' Port 0 makes the system pick an unused loopback port.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' Assigning to the function's name sets its return value, so the port is still returned
        ' after Stop.
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        ' Stopping releases the port again, so that another process can bind it.
        listener.Stop()
    End Function

    ''' <summary>The messages received so far, oldest first.</summary>
    Public Function Messages() As String()
        ' The names are sorted as numbers, so 10.eml comes after 9.eml and not between 1 and 2 as
        ' string order would put it. A file name that is not a number makes CInt throw.
        Return Directory.GetFiles(Folder, "*.eml").OrderBy(Function(f) CInt(Path.GetFileNameWithoutExtension(f))).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

    ''' <summary>Stops the server as Ctrl+C would (SIGTERM), so that it stops what it started itself.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' kill without a signal option sends SIGTERM; this WaitForExit waits only for the kill
        ' command itself.
        Process.Start("kill", CStr(server.Id)).WaitForExit()
        ' Waiting for the server to exit means it no longer writes into Folder when the folder is
        ' deleted.
        server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class

''' <summary>Form1's composer tab and its Email Settings tab.</summary>
Public Class ComposerTests
    Inherits ProgramTest

    ''' <summary>The Email Settings tab pointed at servers on 127.0.0.1, as a user would fill it.</summary>
    Private Shared Sub Settings(ByVal smtpPort As Integer, Optional ByVal pop3Port As Integer = 0, Optional ByVal password As String = "secret")
        ' Only the fields are filled here; nothing is sent or saved, so callers press the button
        ' they test. A pop3Port of 0 serves the tests that only send.
        Main.Show()
        Main.txtSMTP.Text = "127.0.0.1"
        Main.txtPort.Text = CStr(smtpPort)
        Main.CheckBox1.Checked = False
        Main.txtEmailUser.Text = "ann"
        Main.txtEmailPass.Text = password
        Main.txtEmailAddress.Text = "ann@example.com"
        Main.txtPOP3Server.Text = "127.0.0.1"
        Main.txtPOP3.Text = CStr(pop3Port)
        ' Index 3 is the tab the composer tests work on; every test using rtbBody or cmbSend for a
        ' letter selects it.
        Main.TabControl1.SelectedIndex = 3
    End Sub

    <Fact>
    Public Sub SendDeliversSubjectBodyAndAttachment()
        ' Using stops the server and deletes its folder even when an assertion fails.
        Using smtp As New MailServer("smtp")
            Settings(smtp.Port)
            ' The relative path lands in the test's own temporary folder, which TestFolder made
            ' the current directory.
            File.WriteAllText("notes.txt", "Bring the maps")
            Main.TextBox2.Text = Path.GetFullPath("notes.txt")
            ' Button21 attaches the path in TextBox2; the test of the oversized file shows the
            ' same button refusing it.
            Main.Button21.PerformClick()
            Main.cmbSend.Text = "bob@example.com"
            Main.txtSubline.Text = "Lunch"
            Main.rtbBody.Text = "See you at noon."
            Main.Button2.PerformClick()
            Assert.Equal("Mail Sent to bob@example.com", Main.txtResponse.Text)
            Assert.True(Main.Timer4.Enabled)
            ' The messages are read right after the click, so this relies on the server having
            ' written the file by the time the send returns. Single also fails if more than one
            ' message arrived.
            Dim mail As String = smtp.Messages().Single()
            Assert.Contains("Subject: Lunch", mail)
            Assert.Contains("See you at noon.", mail)
            Assert.Contains("filename=notes.txt", mail)
            ' The attachment is looked for in Base64, as MIME carries it; its 14 bytes encode to
            ' 20 characters, short enough to sit on one line.
            Assert.Contains(Convert.ToBase64String(Text.Encoding.ASCII.GetBytes("Bring the maps")), mail)
        End Using
    End Sub

    <Fact>
    Public Sub AttachmentOverTenMillionBytesIsRefused()
        Main.Show()
        Main.TabControl1.SelectedIndex = 3
        Using big As New FileStream("big.bin", FileMode.Create)
            ' SetLength makes a zero-filled file of 10,000,001 bytes, one byte over ten million,
            ' which is the smallest size the test expects to be refused.
            big.SetLength(10000001)
        End Using
        Main.TextBox2.Text = Path.GetFullPath("big.bin")
        Main.Button21.PerformClick()
        Assert.Equal("", Main.TextBox2.Text)
        Assert.Equal("Attachment is too Large", Main.Label15.Text)
        ' A second click with TextBox2 now empty is expected to reset the label; the leading space
        ' belongs to the expected text.
        Main.Button21.PerformClick()
        Assert.Equal(" No Attachment", Main.Label15.Text)
    End Sub

    <Theory>
    <InlineData("", "Parameter name: to")>
    <InlineData("bob@example.com", "Connection refused")>
    Public Sub SendShowsWhyItFailed(ByVal recipient As String, ByVal told As String)
        ' Nothing listens on a fresh FreePort, so the valid-recipient case gets "Connection
        ' refused". The empty recipient is expected to fail on its "to" argument before any
        ' connection is made.
        Settings(MailServer.FreePort())
        Main.cmbSend.Text = recipient
        Main.rtbBody.Text = "Hello"
        ' Both failures must show up only in txtResponse; any message box makes Assert.Empty fail.
        Assert.Empty(Answer(Sub() Main.Button2.PerformClick()))
        Assert.Contains(told, Main.txtResponse.Text)
    End Sub

    <Theory>
    <InlineData("secret", "+OK Logged in.")>
    <InlineData("wrong", "-ERR [AUTH] Authentication failed.")>
    Public Sub CheckEmailUserShowsThePop3ServersAnswer(ByVal password As String, ByVal answer As String)
        ' The server accepts one user and password; the "wrong" case logs in with another
        ' password.
        Using pop3 As New MailServer("pop3", "ann", "secret")
            Settings(0, pop3.Port, password)
            Main.Button32.PerformClick()
            ' Even the refused login starts with "+OK", so txtResponse holds more than one server
            ' reply, with the login's answer after the first.
            Assert.StartsWith("+OK", Main.txtResponse.Text)
            Assert.Contains(answer, Main.txtResponse.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SpellCheckListsTheMisspeltWordAndReplacePutsTheSuggestionInItsPlace()
        Main.Show()
        Main.TabControl1.SelectedIndex = 3
        Main.rtbBody.Text = "See you tomorow at noon."
        Main.Button8.PerformClick()
        ' ListBox1 must list the misspelt word and nothing else.
        Assert.Equal({"tomorow"}, Main.ListBox1.Items.Cast(Of String)())
        Main.ListBox1.SelectedIndex = 0
        ' ListBox2 is expected to offer the suggestion, and Button26 uses the word selected in
        ' ListBox1 together with the suggestion selected in ListBox2.
        Main.ListBox2.SelectedItem = "tomorrow"
        Main.Button26.PerformClick()
        Assert.Equal("See you tomorrow at noon.", Main.rtbBody.Text)
        Assert.Empty(Main.ListBox1.Items)
    End Sub

    <Fact>
    Public Sub SaveYourEmailInfoKeepsTheSettingsForLoadData()
        Main.Show()
        ' The provider is chosen before Settings fills the fields, so the save goes under that
        ' provider's record.
        Main.cmbSmtp.SelectedItem = "Gmail"
        Settings(2525, 1110)
        Main.TabControl1.SelectedIndex = 6
        Assert.Equal({"Update Succeeded!!!"}, Answer(Sub() Main.Button25.PerformClick()))
        ' Switching to another provider and back reloads the fields, so the assertion reads what
        ' was stored, not what was typed.
        Main.cmbSmtp.SelectedItem = "AOL"
        Main.cmbSmtp.SelectedItem = "Gmail"
        Assert.Equal({"127.0.0.1", "2525", "ann", "secret", "ann@example.com", "127.0.0.1", "1110"},
                     {Main.txtSMTP.Text, Main.txtPort.Text, Main.txtEmailUser.Text, Main.txtEmailPass.Text, Main.txtEmailAddress.Text, Main.txtPOP3Server.Text, Main.txtPOP3.Text})
    End Sub

    <Fact>
    Public Sub SaveYourEmailInfoAsksForAProviderFirst()
        Main.Show()
        Main.TabControl1.SelectedIndex = 6
        Assert.Equal({"Select your Email Provider"}, Answer(Sub() Main.Button25.PerformClick()))
    End Sub

    <Fact>
    Public Sub SaveAsThenLoadFileKeepsTheLettersText()
        Main.Show()
        Main.rtbBody.Text = "Dear Bob, see you at noon."
        ChooseFile(Main.SaveFileDialog1, Path.GetFullPath("letter.rtf"), Sub() Main.SaveAsToolStripMenuItem.PerformClick())
        Using saved As New RichTextBox
            ' Loading the file into a separate RichTextBox checks the file on disk rather than the
            ' form's own box.
            saved.LoadFile("letter.rtf")
            ' The RTF ends with a paragraph mark.
            Assert.Equal("Dear Bob, see you at noon." & vbLf, saved.Text)
        End Using
        ChooseFile(Main.OpenFileDialog1, Path.GetFullPath("letter.rtf"), Sub() Main.LoadFileToolStripMenuItem.PerformClick())
        Assert.Equal("Dear Bob, see you at noon." & vbLf, Main.rtbBody.Text)
        File.WriteAllText("plain.txt", "Dear Ann, thanks.")
        ' A plain text file loads with no trailing newline added, unlike the RTF file.
        ChooseFile(Main.OpenFileDialog1, Path.GetFullPath("plain.txt"), Sub() Main.LoadFileToolStripMenuItem.PerformClick())
        Assert.Equal("Dear Ann, thanks.", Main.rtbBody.Text)
    End Sub

    <Theory>
    <InlineData("Button36", "Yahoo Mail")>
    <InlineData("Button34", "Gmail")>
    <InlineData("Button35", "HotMail")>
    Public Sub MailButtonsOpenAProvidersWebMailOnTheWebTab(ByVal button As String, ByVal provider As String)
        Main.Show()
        Main.TabControl1.SelectedIndex = 6
        ' Every case starts from the same provider; in the Yahoo Mail case the test can only check
        ' that the provider stays selected.
        Main.cmbSmtp.SelectedItem = "Yahoo Mail"
        ' Find searches nested controls, because the buttons sit inside tab pages. Single fails if
        ' the name is missing or used twice.
        CType(Main.Controls.Find(button, True).Single(), Button).PerformClick()
        Assert.Equal({provider, provider, "2"}, {Main.cmbSmtp.Text, Main.tsCB.Text, CStr(Main.TabControl1.SelectedIndex)})
    End Sub

    <Fact>
    Public Sub UseYourEmailSettingsLoadsTheProvidersSavedSettings()
        Main.Show()
        Main.cmbSmtp.SelectedItem = "Gmail"
        ' The values follow UpdateSmtp's parameter order, not the order of the form's fields: the
        ' address comes before the password, and the POP3 port before its server. The ID comes
        ' from txtSmtpID, which choosing Gmail filled in.
        Run("UpdateSmtp", "127.0.0.1", "2525", "ann", "ann@example.com", "secret", "1110", "127.0.0.1", CInt(Main.txtSmtpID.Text))
        Main.TabControl1.SelectedIndex = 3
        Main.Button28.PerformClick()
        Assert.Equal("Sending as ann@example.com through 127.0.0.1:2525", Main.txtResponse.Text)
    End Sub

    <Fact>
    Public Sub NetBrowseThisEmailShowsTheRecipientsContact()
        ' The contact is stored before Main.Show, so it is in the database when the form first
        ' loads.
        AddContact("Bob", "Stone", "bob@example.com")
        Main.Show()
        Main.TabControl1.SelectedIndex = 3
        Main.cmbSend.Text = "bob@example.com"
        Main.Button38.PerformClick()
        Dim people = Global.OrganizerX.My.MyProject.Forms.People
        Assert.True(people.Visible)
        Assert.Equal({"Bob", "Stone"}, {people.txtFirst.Text, people.txtLast.Text})
    End Sub

    ''' <summary>Whether espeak-ng is still writing the speech stand-in's last WAV file.</summary>
    Private Shared Function Reading() As Boolean
        ' Any process whose command line contains the WAV path counts, so this finds the speech
        ' process by its output file.
        Return Directory.GetDirectories("/proc").Any(Function(p)
                                                         Try
                                                             Return File.ReadAllText(Path.Combine(p, "cmdline")).Contains(SpeechLib.SpVoice.LastWaveFile)
                                                         Catch ex As IOException
                                                             Return False
                                                         Catch ex As UnauthorizedAccessException
                                                             Return False
                                                         End Try
                                                     End Function)
    End Function

    <Fact>
    Public Sub StopReadingStopsTheVoice()
        Main.Show()
        Main.TabControl1.SelectedIndex = 3
        ' The slowest rate, together with the long text below, keeps speech running long enough to
        ' stop it partway.
        Main.tbarRateOfSpeech.Value = Main.tbarRateOfSpeech.Minimum
        ' Some seconds of espeak-ng's work.
        Main.rtbBody.Text = String.Join(" ", Enumerable.Repeat("A long letter.", 2000))
        Spoken(Sub() Main.Button23.PerformClick())
        Try
            ' Speech must already be running, or the later check that it stopped would prove
            ' nothing.
            Assert.True(Reading())
            Main.Button37.PerformClick()
            Dim waiting = Stopwatch.StartNew()
            ' The speech process gets up to half a second to end after the stop button is pressed.
            Do While Reading() AndAlso waiting.ElapsedMilliseconds < 500
                Threading.Thread.Sleep(20)
            Loop
            Assert.False(Reading())
        Finally
            ' The WAV file is deleted whether or not the assertions passed.
            File.Delete(SpeechLib.SpVoice.LastWaveFile)
        End Try
    End Sub

    <Fact>
    Public Sub VolumeStartsTheVolumeProgramWithNoErrorBox()
        Main.Show()
        Main.TabControl1.SelectedIndex = 3
        Assert.Empty(Answer(Sub() Main.Button6.PerformClick()))
    End Sub

    <Fact>
    Public Sub PrintLeavesTheLetterInAPdf()
        ' The GUID makes text that only this run's PDF can contain, and it is turned to capitals
        ' as PrintedPdf advises.
        Dim letter As String = "Dear Bob " & Guid.NewGuid().ToString("N").ToUpper()
        Main.Show()
        Main.TabControl1.SelectedIndex = 3
        Main.rtbBody.Text = letter
        ' Taken before printing; PrintedPdf ignores PDFs last written more than two seconds before
        ' this time.
        Dim start As Date = Now
        Assert.Empty(Answer(Sub() Main.Button22.PerformClick()))
        Assert.Contains(letter, PrintedPdf(start, letter))
    End Sub
End Class
