''' <summary>Form1's Today, Messages and Contacts tabs, the People card and the PrintOut Agreement tab.</summary>
Public Class TodayContactsTests
    Inherits ProgramTest

    ''' <summary>
    ''' Reads the fifth cell (index 4) of every row in the list's own order, so an assert on the
    ''' result also checks the order the rows were listed in.
    ''' </summary>
    Private Shared Function Subjects(ByVal list As ListView) As String()
        Return list.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(4).Text).ToArray()
    End Function

    ''' <summary>
    ''' Goes through the project's My.Forms default instance, so each call in a test gives the same
    ''' People card that View, New Contact or Select opened, not a new form.
    ''' </summary>
    Private Shared Function Card() As People
        Return Global.OrganizerX.My.MyProject.Forms.People
    End Function

    <Fact>
    Public Sub AddOnTodayListsTheMessageAndWarnsOfAnEmptyField()
        ShowTab(0)
        ' With subject, message and priority still empty, the click gives exactly one answer, and
        ' this is its text.
        Assert.Equal({"Error Has OccurredError"}, Answer(Sub() Main.Button18.PerformClick()))
        Main.txtSubject.Text = "Dentist"
        Main.RichTextBox1.Text = "Call at nine"
        Main.cmbP.Text = "Low"
        ' Once all three fields are filled, the same click gives no answer and the list holds just
        ' the one row.
        Assert.Empty(Answer(Sub() Main.Button18.PerformClick()))
        Assert.Equal({"Dentist"}, Subjects(Main.LVToday))
    End Sub

    <Fact>
    Public Sub SelectingAMessageOnTodayShowsItInTheFieldsBelow()
        Run("AddMessage", CStr(Today), "Dentist", "Call at nine", "9:00 AM", "High")
        ShowTab(0)
        ' Selecting the row in code, with no click, is enough to fill the three fields below.
        Main.LVToday.Items(0).Selected = True
        Assert.Equal({"Dentist", "Call at nine", "High"}, {Main.txtSubject.Text, Main.RichTextBox1.Text, Main.cmbP.Text})
        ' Update once New has emptied the ID box tells of the error and changes nothing.
        Main.Button17.PerformClick()
        Main.txtSubject.Text = "Dentist"
        Main.RichTextBox1.Text = "Call at ten"
        Assert.Single(Answer(Sub() Main.Button19.PerformClick()))
        ' Column index 5 holds the message text; Single also proves the failed update added no
        ' second row.
        Assert.Equal("Call at nine", Main.LVToday.Items.Cast(Of ListViewItem).Single().SubItems(5).Text)
    End Sub

    <Fact>
    Public Sub ListIsSavedToAFileAndOpenedBack()
        Dim list As String = Path.Combine(Folder, "list.txt")
        ShowTab(0)
        ' Every line, the last one too, ends in a bare LF, so the exact comparisons show that
        ' neither saving nor opening adds or drops a newline or turns LF into CR LF.
        Main.rtbList.Text = "Buy milk" & vbLf & "Call Bob" & vbLf
        ChooseFile(Main.SaveFileDialog1, list, Sub() Main.Button15.PerformClick())
        Assert.Equal("Buy milk" & vbLf & "Call Bob" & vbLf, File.ReadAllText(list))
        Main.rtbList.Text = ""
        ChooseFile(Main.OpenFileDialog1, list, Sub() Main.OpenListFileToolStripMenuItem.PerformClick())
        Assert.Equal("Buy milk" & vbLf & "Call Bob" & vbLf, Main.rtbList.Text)
    End Sub

    <Fact>
    Public Sub PrintListLeavesAPdfWithTheListsLinesOnTwoPages()
        ' Seventy-one lines in all; the first carries a fresh uppercase 32-digit GUID, and that
        ' line with the start time is what PrintedPdf is given to find this print's output.
        Dim lines = {"Milk " & Guid.NewGuid().ToString("N").ToUpper()}.Concat(Enumerable.Range(1, 70).Select(Function(i) "Item " & i)).ToArray()
        ShowTab(0)
        Main.rtbList.Text = String.Join(vbLf, lines)
        Dim start As Date = Now
        Assert.Empty(Answer(Sub() Main.Button27.PerformClick()))
        ' Pages are split on form feeds and lines on LF with empty entries dropped, so blank lines
        ' are not counted; the 71 lines must fall on exactly two pages and read back in order.
        Dim pages = PrintedPdf(start, lines(0)).Split({vbFormFeed}, StringSplitOptions.RemoveEmptyEntries).Select(Function(p) p.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)).ToArray()
        Assert.Equal(2, pages.Length)
        Assert.Equal(lines, pages.SelectMany(Function(p) p))
    End Sub

    <Fact>
    Public Sub UploadImageMakesTheChosenPictureTheBusinessCard()
        Dim picture As String = Path.Combine(Folder, "card.png")
        ' The 7 by 5 size is what the final assert looks for on picLogo's background image.
        Using bitmap As New Drawing.Bitmap(7, 5)
            bitmap.Save(picture, Drawing.Imaging.ImageFormat.Png)
        End Using
        ShowTab(0)
        ChooseFile(Main.OpenFileDialog2, picture, Sub() Main.Button40.PerformClick())
        Assert.Equal(New Drawing.Size(7, 5), Main.picLogo.BackgroundImage.Size)
    End Sub

    <Fact>
    Public Sub MessagesShowAllOnlyADayAndHigh()
        ' Two messages for today and one for yesterday, with only Taxes marked High.
        Run("AddMessage", CStr(Today), "Dentist", "Call at nine", "9:00 AM", "Low")
        Run("AddMessage", CStr(Today), "Taxes", "File them", "1:00 PM", "High")
        Run("AddMessage", CStr(Today.AddDays(-1)), "Old", "Yesterday's", "9:00 AM", "Low")
        ShowTab(1)
        ' Show All lists all three in the order they were added, whatever their date.
        Main.btnShowAll.PerformClick()
        Assert.Equal({"Dentist", "Taxes", "Old"}, Subjects(Main.lvMessages))
        Main.DateTimePicker3.Value = Today.AddDays(-1)
        Main.btnShowOnly.PerformClick()
        Assert.Equal({"Old"}, Subjects(Main.lvMessages))
        ' The picker still holds yesterday, yet this button yields only today's High message,
        ' Taxes, so the High filter does not use that date.
        Main.Button43.PerformClick()
        Assert.Equal({"Taxes"}, Subjects(Main.lvMessages))
    End Sub

    <Fact>
    Public Sub MessageIsEditedAndDeletedThroughTheEditForm()
        Dim edit = MessageInTheEditForm()
        Assert.Equal("Taxes", edit.txtSubject.Text)
        ' Delete with no message selected leaves alone the one the hidden edit form still holds.
        edit.ExitToolStripMenuItem.PerformClick()
        Main.btnShowAll.PerformClick()
        Assert.Empty(Answer(Sub() Main.Button11.PerformClick()))
        Assert.Equal({"Taxes"}, Subjects(Main.lvMessages))
        edit.txtMessage.Text = "File them now"
        ' The edit form still holds Taxes after Exit, so Update writes its new text back, and
        ' column 5 of the first row shows it.
        edit.UpdateToolStripMenuItem.PerformClick()
        Assert.Equal("File them now", Main.lvMessages.Items(0).SubItems(5).Text)
        Main.lvMessages.Items(0).Selected = True
        ' Exactly one prompt, the delete confirmation, appears; the empty list afterwards shows
        ' the delete went through.
        Assert.Equal({"Do you want to delete this Record!!!"}, Answer(Sub() edit.DeleteToolStripMenuItem.PerformClick()))
        Main.btnShowOnly.PerformClick()
        Assert.Empty(Main.lvMessages.Items)
        ' Update of the record just deleted tells that it failed.
        Assert.Equal({"Update Failed"}, Answer(Sub() edit.UpdateToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub EditFormClosedByItsFrameLeavesTheMainWindowOpen()
        Dim edit = MessageInTheEditForm()
        ' Closing the form, unlike its Exit menu, disposes it, and the main window stays shown.
        edit.Close()
        Assert.True(edit.IsDisposed)
        Assert.True(Main.Visible)
    End Sub

    <Fact>
    Public Sub ExportButtonsHandMessagesAndContactsToExcel()
        ' One message and one contact, so each CSV holds a header and a single data row with ID 1.
        Run("AddMessage", CStr(Today), "Dentist", "Call at nine", "9:00 AM", "Low")
        AddContact("Ann", "Lee", "ann@example.com")
        ShowTab(1)
        Main.Button42.PerformClick()
        Assert.Equal({"ID,Date,Time,Subject,Message,Priority", "1," & CStr(Today) & ",9:00 AM,Dentist,Call at nine,Low"},
                     File.ReadAllLines(Path.Combine(Folder, "Book1.csv")))
        Main.TabControl1.SelectedIndex = 4
        Main.Button41.PerformClick()
        ' Index 1 skips the header; the phone and address fields come from AddContact, which is
        ' given only names and email here.
        Assert.Equal("1,Ann,Lee,ann@example.com,555-0101,,,1 Main St,Springfield,IL,62701,",
                     File.ReadAllLines(Path.Combine(Folder, "Book2.csv"))(1))
    End Sub

    <Fact>
    Public Sub FindByLastNameListsThatContactAndWarnsOfAnEmptyName()
        AddContact("Ann", "Lee", "ann@example.com")
        AddContact("Bob", "Ames", "bob@example.com")
        ShowTab(4)
        ' An empty txtFindLast gives this single warning.
        Assert.Equal({"Enter a Computer Name to Search For"}, Answer(Sub() Main.Button47.PerformClick()))
        ' Lowercase "lee" still finds Lee, so the search does not depend on letter case.
        Main.txtFindLast.Text = "lee"
        Main.Button47.PerformClick()
        ' The grid's blank new row is left out before the first names are read.
        Assert.Equal({"Ann"}, Main.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Firstname").Value)))
        Main.ClearDATAGRIDToolStripMenuItem.PerformClick()
        Assert.Empty(Main.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow))
    End Sub

    <Fact>
    Public Sub ClickedFieldOfAContactIsCopiedAndKeptWhenAnotherIsChosen()
        AddContact("Ann", "Lee", "ann@example.com")
        AddContact("Bob", "Ames", "bob@example.com")
        ShowTab(4)
        ' The tree lists last names sorted, Ames then Lee, so index 1 is Ann Lee.
        Main.treeDB.SelectedNode = Main.treeDB.Nodes(1)
        Dim email As TreeNode = Main.TreeView1.Nodes(2)
        Main.TreeView1.SelectedNode = email
        ' As a click on it does.
        GetType(TreeView).GetMethod("OnAfterSelect", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.TreeView1, {New TreeViewEventArgs(email, TreeViewAction.ByMouse)})
        ' Switching to Bob afterwards must leave Ann's email on the clipboard.
        Main.treeDB.SelectedNode = Main.treeDB.Nodes(0)
        Assert.Equal("ann@example.com", Clipboard.GetText())
    End Sub

    ''' <summary>
    ''' View starts Form1's Timer3, which copies the grid's selected ID into an empty People.txtID; New
    ''' Contact must still give a card that saves as a new contact.
    ''' </summary>
    <Fact>
    Public Sub NewContactCardIsSavedAsANewContactAndListed()
        AddContact("Ann", "Lee", "ann@example.com")
        ShowTab(4)
        Main.DataGridView1.Rows(0).Selected = True
        Main.ViewToolStripMenuItem.PerformClick()
        ' The card must come up blank even though View has just shown Ann and started Timer3.
        Main.Button39.PerformClick()
        Assert.Equal({"", ""}, {Card().txtID.Text, Card().txtLast.Text})
        ' Pumping events for half a second lets Timer3 tick while the card is open; saving must
        ' still add a new contact rather than overwrite Ann.
        Dim ticking = Stopwatch.StartNew()
        Do While ticking.ElapsedMilliseconds < 500
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Card().txtFirst.Text = "Bob"
        ' A first name alone is refused with this one warning.
        Assert.Equal({"Enter a Last Name"}, Answer(Sub() Card().btnSave.PerformClick()))
        Card().txtLast.Text = "Ames"
        Card().txtEmail.Text = "bob@example.com"
        Card().btnSave.PerformClick()
        ' Both contacts are now listed, sorted by last name, and the send list holds both emails.
        Assert.Equal({"Ames", "Lee"}, Main.treeDB.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
        Assert.Equal({"ann@example.com", "bob@example.com"}, Main.cmbSend.Items.Cast(Of DataRowView).Select(Function(r) CStr(r("Email"))))
        Assert.False(Card().Visible)
    End Sub

    <Fact>
    Public Sub SavedCardOfAContactUpdatesItInTheGrid()
        AddContact("Ann", "Lee", "ann@example.com")
        ShowTab(4)
        Main.DataGridView1.Rows(0).Selected = True
        ' btnSelect opens the card for the selected row, so saving updates Ann in place and the
        ' grid keeps one row.
        Main.btnSelect.PerformClick()
        Card().txtEmail.Text = "ann@work.example"
        Card().btnSave.PerformClick()
        Assert.Equal({"ann@work.example"}, Main.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("Email").Value)))
    End Sub

    <Fact>
    Public Sub AgreementGoesOnToTheComposerOnceTickedAndCancelGoesBack()
        ShowTab(5)
        Main.chkDis.Checked = False
        Assert.Equal({"Tick ""I Agree With Terms and Disclaimer..."" to continue"}, Answer(Sub() Main.btnAccept.PerformClick()))
        ' Without the tick the tab stays on the agreement, index 5.
        Assert.Equal(5, Main.TabControl1.SelectedIndex)
        Main.chkDis.Checked = True
        Main.btnAccept.PerformClick()
        ' Once ticked, Accept moves on to tab 3, and Disagree always returns to tab 0.
        Assert.Equal(3, Main.TabControl1.SelectedIndex)
        Main.TabControl1.SelectedIndex = 5
        Main.btnDisagree.PerformClick()
        Assert.Equal(0, Main.TabControl1.SelectedIndex)
    End Sub
End Class
