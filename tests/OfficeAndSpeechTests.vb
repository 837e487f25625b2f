''' <summary>The exports to Excel, and speaking through CreateObject, as the program's own code does them.</summary>
Public Class OfficeAndSpeechTests
    Inherits ProgramTest

    <Fact>
    Public Sub ContactsExportWritesTheHeaderAndEveryContact()
        AddContact("Ann", "Lee", "ann@example.com")
        ' The comma in this address checks that the export quotes fields.
        AddContact("Bob", "Ames", "bob, jr@example.com")
        Main.ExportToExcelToolStripMenuItem.PerformClick()
        Dim rows = File.ReadAllLines(Directory.GetFiles(Folder, "*.csv").Single())
        ' One header line plus one line per contact.
        Assert.Equal(3, rows.Length)
        Assert.StartsWith("ID,Firstname,Lastname,Email,", rows(0))
        ' The second contact gets ID 2 and its address comes out quoted; "555-0101" is the phone
        ' that AddContact always stores.
        Assert.StartsWith("2,Bob,Ames,""bob, jr@example.com"",555-0101", rows(2))
    End Sub

    <Fact>
    Public Sub SpeakReadsTheNoteThroughCreateObject()
        Main.Show()
        Main.TabControl1.SelectedIndex = 0
        Main.RichTextBox1.Text = "Call Bob"
        Assert.Equal({"SpVoice: Call Bob"}, Spoken(Sub() Main.Button16.PerformClick()))
    End Sub

    <Fact>
    Public Sub CreateObjectOfAnUnknownNameFailsAsWithoutTheStandIn()
        ' Assert.Throws requires exactly Exception, not a subclass of it.
        Dim ex = Assert.Throws(Of Exception)(Sub() ComObjects.CreateObject("No.SuchServer"))
        Assert.Equal("Cannot create ActiveX component.", ex.Message)
    End Sub
End Class
