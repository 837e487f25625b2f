Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the e-mail settings of the provider named in cmbSmtp; txtSmtpID keeps the row's ID for
    ''' UpdateSmtp.
    ''' </summary>
    Public Sub LoadData()
        ' Only the first row that SelectSmtp returns is read. If no row matches, every box keeps
        ' its previous text, including txtSmtpID.
        OpenConnection()
        Try
            objCommand = New OleDbCommand("SelectSmtp", objConnection)
            objCommand.CommandType = CommandType.StoredProcedure
            ' The provider is matched by the text shown in cmbSmtp, such as "Gmail", which
            ' GmailToolStripMenuItem_Click sets before its own LoadData call.
            objCommand.Parameters.Add("@Provider", OleDbType.VarChar, 255).Value = cmbSmtp.Text
            objDataReader = objCommand.ExecuteReader
            If objDataReader.HasRows Then
                objDataReader.Read()
                ' ToString turns a DBNull column into an empty string. A null field therefore
                ' clears its box instead of raising the cast error seen in LoadDataFilter.
                txtSmtpID.Text = objDataReader("ID").ToString
                txtSMTP.Text = objDataReader("Server").ToString
                txtPort.Text = objDataReader("Port").ToString
                txtEmailUser.Text = objDataReader("Username").ToString
                txtEmailAddress.Text = objDataReader("EmailAddress").ToString
                txtEmailPass.Text = objDataReader("Password").ToString
                txtPOP3.Text = objDataReader("POP3").ToString
                txtPOP3Server.Text = objDataReader("POP3Server").ToString
            End If
            objDataReader.Close()
            CloseConnection()
        Catch ex As OleDbException
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>Stops the flashing of txtResponse that Timer4 and Timer5 keep up.</summary>
    Public Sub Timeroff()
        ' Both timers are turned off here, since stopping only one would leave the other still
        ' firing.
        Timer4.Enabled = False
        Timer5.Enabled = False
    End Sub

    ''' <summary>Puts the business card that picLogo shows into the letter, at the cursor.</summary>
    Public Sub InsertLogo()
        ' SetDataObject replaces the whole clipboard content. If no card was chosen through
        ' Button40, BackgroundImage is Nothing and this call throws.
        Clipboard.SetDataObject(picLogo.BackgroundImage)
        ' Select gives rtbBody the focus. Paste then inserts at its caret, replacing any selected
        ' text.
        rtbBody.Select()
        rtbBody.Paste()
    End Sub

    ''' <summary>The last step of Form1_Load. Nothing in the program says what it is to do.</summary>
    Public Sub GetRounds()
    End Sub
    ''' <summary>
    ''' Picking another provider reloads its settings at once, so the boxes show the row that
    ''' UpdateSmtp will write to through txtSmtpID.
    ''' </summary>
    Private Sub cmbSmtp_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbSmtp.SelectedIndexChanged
        LoadData()
    End Sub

    Private Sub ToolStripButton11_Click(sender As Object, e As EventArgs) Handles ToolStripButton11.Click
        Future.Show()
    End Sub

    Private Sub CalculatorToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CalculatorToolStripMenuItem.Click
        ' Each launcher hands a program name to ShellandWait, the same helper OpenJukeboxPage uses
        ' for Jukebox.html.
        ShellandWait("calc.exe")
    End Sub

    Private Sub MSWordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MSWordToolStripMenuItem.Click
        ShellandWait("winword.exe")
    End Sub

    Private Sub MSExcelToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MSExcelToolStripMenuItem.Click
        ShellandWait("excel.exe")
    End Sub

    Private Sub PowerpointToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PowerpointToolStripMenuItem.Click
        ShellandWait("powerpnt.exe")
    End Sub

    Private Sub RemoteDesktopToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoteDesktopToolStripMenuItem.Click
        ShellandWait("mstsc.exe")
    End Sub

    Private Sub VolumeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VolumeToolStripMenuItem.Click
        ShellandWait("sndvol.exe")
    End Sub
End Class
