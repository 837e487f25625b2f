Imports System.IO
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub LVToday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles LVToday.SelectedIndexChanged
        GetTodaylist()
    End Sub

    ''' <summary>Saves the list as plain text, one item a line, to the file the user chooses.</summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            File.WriteAllText(SaveFileDialog1.FileName, rtbList.Text)
        End If
    End Sub

    Private Sub OpenListFileToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenListFileToolStripMenuItem.Click
        OpenFileDialog1.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            rtbList.Text = File.ReadAllText(OpenFileDialog1.FileName)
        End If
    End Sub

    ''' <summary>Prints the list; PrintDocument1_PrintPage reads its lines from streamToPrint.</summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        streamToPrint = New StringReader(rtbList.Text)
        Try
            PrintDocument1.Print()
        Catch ex As InvalidPrinterException
            MessageBox.Show(ex.Message)
        Finally
            streamToPrint.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Draws as many lines as fit between the margins; the rest go on the next page. It draws in
    ''' points: in the default unit, Mono's printer graphics takes MarginBounds' hundredths of an inch
    ''' for points, and the lines past about three quarters of a page would fall off it.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        e.Graphics.PageUnit = GraphicsUnit.Point
        Dim margins As New RectangleF(e.MarginBounds.Left * 0.72F, e.MarginBounds.Top * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
        Dim lineHeight As Single = rtbList.Font.GetHeight(e.Graphics)
        Dim linesPerPage As Integer = CInt(Math.Floor(margins.Height / lineHeight))
        Dim count As Integer = 0
        Do While count < linesPerPage AndAlso streamToPrint.Peek() <> -1
            e.Graphics.DrawString(streamToPrint.ReadLine(), rtbList.Font, Brushes.Black, margins.Left, margins.Top + count * lineHeight)
            count += 1
        Loop
        e.HasMorePages = streamToPrint.Peek() <> -1
    End Sub

    ''' <summary>
    ''' The business card that Insert Logo puts into a letter. The image is copied, so its
    ''' file is not kept locked.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        OpenFileDialog2.Filter = "Image Files (*.bmp;*.jpg;*.gif;*.png)|*.bmp;*.jpg;*.gif;*.png|All Files (*.*)|*.*"
        If OpenFileDialog2.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                Using card As Image = Image.FromFile(OpenFileDialog2.FileName)
                    picLogo.BackgroundImage = New Bitmap(card)
                End Using
            Catch ex As OutOfMemoryException
                ' Image.FromFile's answer to a file that is not an image.
                MessageBox.Show("Not an image: " & OpenFileDialog2.FileName)
            End Try
        End If
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        ExcelExport.Main()
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        NewToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        ContactsExcelExport.Main()
    End Sub

    ''' <summary>
    ''' Copies the field of the contact that Loadtree lists which the user chose, replacing the whole
    ''' clipboard content as tsEmail_Click_1 does. Loadtree's Nodes.Clear moves the selection node by
    ''' node (Action Unknown), which must not overwrite what the user copied.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterSelect
        If e.Action = TreeViewAction.Unknown Then Exit Sub
        Dim t = New DataObject()
        t.SetData(e.Node.Text)
        Clipboard.SetDataObject(t)
    End Sub

    ''' <summary>Accept goes on to the composer, where letters are printed, once the box is ticked.</summary>
    Private Sub btnAccept_Click(sender As Object, e As EventArgs) Handles btnAccept.Click
        If Not chkDis.Checked Then
            MessageBox.Show("Tick ""I Agree With Terms and Disclaimer..."" to continue")
            Exit Sub
        End If
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub btnDisagree_Click(sender As Object, e As EventArgs) Handles btnDisagree.Click
        TabControl1.SelectedIndex = 0
    End Sub
End Class
