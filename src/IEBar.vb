' A window that opens the typed host in the browser on Form1, resolves the host's addresses into
' ListBox1 and pings one of them to show whether it answers. Button1 drives the chain: navigate,
' clear the outputs, resolve, select the first address, then ping. txtIP is the shared state: list
' selection writes it, the ping reads it, and Button3 replaces it with the reverse-looked-up host
' name.
Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports System.Net.NetworkInformation
Public Class IEBar

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Resume Next lets the lookup and ping still run if navigation fails.
        On Error Resume Next
        Form1.WebBrowser1.Navigate("HTTP://" + ComboBox1.Text)
        ' LookUpHost appends to ListBox1, so the list must be cleared first.
        ClearAll()
        LookUpHost()
    End Sub

    Sub ClearAll()
        ListBox1.Items.Clear()
        txtIP.Text = ""
        Label3.Text = ""
    End Sub
    Sub LookUpHost()

        Try
            ' On a SocketException, the stack trace is listed instead and txtIP stays empty, so
            ' PingAttempt returns without sending.
            Dim myInfo As System.Net.IPHostEntry = Dns.GetHostEntry(ComboBox1.Text)
            Dim myIPAddresses As IPAddress() = myInfo.AddressList
            Dim i As Integer
            For i = 0 To myIPAddresses.Length - 1
                ListBox1.Items.Add(myIPAddresses(i).ToString())
            Next i
            ' Setting SelectedIndex also raises SelectedIndexChanged, which copies the same item
            ' into txtIP.
            ListBox1.SelectedIndex = 0
            txtIP.Text = ListBox1.SelectedItem
        Catch ex As SocketException
            ListBox1.Items.Add(ex.StackTrace.ToString())
        End Try

        Call PingAttempt()
    End Sub
    Private Sub PingAttempt()
        On Error Resume Next

        Dim sMyPing As Ping
        Dim mypingreply As PingReply
        Dim iTimeOut As Int16

        '============================================
        'Initialize Variables
        '============================================
        iTimeOut = 5000


        sMyPing = New Ping
        ' An empty txtIP means resolution failed, so there is nothing to ping.
        If txtIP.Text = "" Then Exit Sub
        ' The timeout is in milliseconds, so 5000 means 5 seconds. Any status other than Success or
        ' TimedOut leaves Label3 blank, as ClearAll set it.
        mypingreply = sMyPing.Send(txtIP.Text, iTimeOut)
        sMyPing.Dispose()

        '============================================
        'Check Return Status and write result to screen
        '============================================
        If mypingreply.Status = IPStatus.Success Then
            Label3.Text = "OnLine"
        End If

        If mypingreply.Status = IPStatus.TimedOut Then
            Label3.Text = "OffLine"
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
    End Sub

    ''' <summary>
    ''' Choosing another address only updates txtIP; it is pinged on the next Button1 click.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        txtIP.Text = ListBox1.SelectedItem
    End Sub

    Public Sub ResolveFQDN()
        Dim addr1 As IPAddress = IPAddress.Parse(txtIP.Text)
        Try
            Dim hostName As String = ComboBox1.Text
            ' Only the first resolved address is kept; lookup errors go to a message box.
            Dim hostEntry As IPHostEntry = Dns.GetHostEntry(hostName)
            Dim ipText As String = hostEntry.AddressList(0).ToString()
            txtIP.Text = ipText

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub LookUpHostName()
        On Error Resume Next
        ' On failure, entry stays Nothing, the next line's error is resumed past, and txtIP keeps
        ' its address.
        Dim entry As IPHostEntry = Dns.GetHostEntry(txtIP.Text)
        txtIP.Text = entry.HostName

    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Call LookUpHostName()
    End Sub
End Class
