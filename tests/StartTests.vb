''' <summary>The main window as the program starts it, its list views' sorting, and edit's to-do list.</summary>
Public Class StartTests
    Inherits ProgramTest

    ''' <summary>Where the program keeps the trial's dates and days.</summary>
    Private Const KeyName As String = "SOFTWARE\OrganizerX\OrganizerX"

    <Fact>
    Public Sub MainWindowListsTodaysMessagesAndTheContactsTree()
        ' Only the message dated today should appear in LVToday; yesterday's entry checks that
        ' filter.
        Run("AddMessage", CStr(Today), "Dentist", "Call at nine", "9:00 AM", "Low")
        Run("AddMessage", CStr(Today.AddDays(-1)), "Old", "Yesterday's", "9:00 AM", "Low")
        AddContact("Ann", "Lee", "ann@example.com")
        Main.Show()
        ' The trial check ran: it keeps today's date under the program's registry key.
        Assert.Equal(CStr(Today), Main.lblregC.Text)
        Assert.Equal(CStr(Today), Microsoft.Win32.Registry.LocalMachine.OpenSubKey(KeyName).GetValue("CurrentDate"))
        ' Sub-item 4 holds the subject.
        Assert.Equal({"Dentist"}, Main.LVToday.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(4).Text))
        Assert.Contains("Lee", Main.treeDB.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Assert.Equal("ann@example.com", Main.cmbSend.Text)
    End Sub

    <Fact>
    Public Sub TrialCountsTheDaysSinceTheSavedStartDate()
        ' A start date twelve days back must give a Days count of 12.
        Microsoft.Win32.Registry.LocalMachine.CreateSubKey(KeyName).SetValue("StartDate", CStr(Today.AddDays(-12)))
        Dim expired As Boolean
        ' If an Expire dialog opens, it is cancelled and recorded; twelve days must not open it.
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f In Application.OpenForms.OfType(Of Expire).ToArray()
                                        expired = True
                                        f.DialogResult = DialogResult.Cancel
                                    Next
                                End Sub
        closer.Start()
        Try
            Main.Show()
            Assert.Equal("12", Main.lblRegDay.Text)
            Assert.Equal("12", Microsoft.Win32.Registry.LocalMachine.OpenSubKey(KeyName).GetValue("Days"))
            Assert.False(expired)
        Finally
            closer.Dispose()
            ' The whole OrganizerX key is removed, so later tests start without trial data.
            Microsoft.Win32.Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\OrganizerX")
        End Try
    End Sub

    <Fact>
    Public Sub SecondClickOnAColumnHeaderReversesTheOrder()
        ' The messages are inserted out of order, so that the first sort has something to change.
        For Each subject As String In {"Beta", "Alpha", "Gamma"}
            Run("AddMessage", CStr(Today), subject, "text", "9:00 AM", "Low")
        Next
        Main.Show()
        Dim subjects = Function() Main.LVToday.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(4).Text).ToArray()
        ' The first click sorts ascending, and the second reverses it and marks the header with "<
        ' ".
        ClickColumn(Main.LVToday, 4)
        Assert.Equal({"Alpha", "Beta", "Gamma"}, subjects())
        ClickColumn(Main.LVToday, 4)
        Assert.Equal({"Gamma", "Beta", "Alpha"}, subjects())
        Assert.StartsWith("< ", Main.LVToday.Columns(4).Text)
    End Sub

    <Fact>
    Public Sub EditListsTheItemsOfItsProfile()
        Directory.CreateDirectory(Path.Combine(Folder, "Profiles"))
        ' The first three fields of each line are a number, the text and a 0 or 1. The line with 0
        ' is the one left out of the expected list.
        File.WriteAllLines(Path.Combine(Folder, "Profiles", "Work.xml"), {"1,Buy milk,1,a", "2,Call Bob,1,b", "3,Milk,0,a|b"})
        ' AppPath ends with a separator, and gstrProfile names the file written above; both are
        ' set before the form is shown.
        TodoProfiles.AppPath = Folder & Path.DirectorySeparatorChar
        TodoProfiles.gstrProfile = "Work"
        Global.OrganizerX.My.MyProject.Forms.edit.Show()
        Assert.Equal({"Buy milk", "Call Bob"}, Global.OrganizerX.My.MyProject.Forms.edit.plistview.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))
    End Sub
End Class
