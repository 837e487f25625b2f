''' <summary>Form1's web tab, web-mail menus, tools menu and closing.</summary>
Public Class WebAndToolsTests
    Inherits ProgramTest

    <Fact>
    Public Sub WebMailMenuItemLoadsThatProvidersSettings()
        Main.Show()
        Main.cmbSmtp.Text = "Gmail"
        Main.LoadData()
        Run("UpdateSmtp", "smtp.example.com", "587", "ann", "ann@example.com", "secret", "995", "pop.example.com", CInt(Main.txtSmtpID.Text))
        Main.cmbSmtp.Text = "AOL"
        Main.LoadData()
        Main.GmailToolStripMenuItem.PerformClick()
        Assert.Equal({"smtp.example.com", "587", "ann", "ann@example.com", "secret", "995", "pop.example.com"},
                     {Main.txtSMTP.Text, Main.txtPort.Text, Main.txtEmailUser.Text, Main.txtEmailAddress.Text, Main.txtEmailPass.Text, Main.txtPOP3.Text, Main.txtPOP3Server.Text})
    End Sub

    <Fact>
    Public Sub IEBarGoListsTheAddressOfLocalhostAndShowsItOnLine()
        Dim bar = Global.OrganizerX.My.MyProject.Forms.IEBar
        bar.Show()
        bar.ComboBox1.Text = "localhost"
        bar.Button1.PerformClick()
        Assert.Contains("127.0.0.1", bar.ListBox1.Items.Cast(Of Object).Select(Function(i) CStr(i)))
        Assert.Equal("OnLine", bar.Label3.Text)
    End Sub

    <Fact>
    Public Sub CalculatorReachesTheProgramWithNoErrorBox()
        Main.Show()
        Assert.Empty(Answer(Sub() Main.CalculatorToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowEndsTheProgram()
        ' An edit form that its Exit only hid is still open, owned by the main window, as the program ends.
        Dim edit = MessageInTheEditForm()
        edit.ExitToolStripMenuItem.PerformClick()
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    closer.Stop()
                                    Main.Close()
                                End Sub
        closer.Start()
        ' The program's message loop, as My.Application runs it: it returns once the program ends.
        Answer(Sub() Application.Run(Main))
        Assert.False(Main.Visible)
        Assert.True(edit.IsDisposed)
    End Sub
End Class
