' Counts timer ticks into TextBox1. On reaching ten it writes the text of txtDelEXE to
' DeleteEXE.vbs, launches that script hidden without waiting for it, and exits the application.
Imports System.IO

Public Class Expire
    Inherits System.Windows.Forms.Form


    Public Sub DeleteFile()
        Dim TextString As String
        Dim objWriter As New System.IO.StreamWriter("DeleteEXE.vbs")

        TextString = txtDelEXE.Text

        objWriter.Write(TextString)
        objWriter.Close()
        ShellandWait("DeleteEXE.vbs")

    End Sub
    Private counter As Integer
    Public Sub ShellandWait(ByVal ProcessPath As String)
        Try
            ' Setting up the Process.
            Dim myProcess As New Process
            myProcess.StartInfo.FileName = ProcessPath
            myProcess.StartInfo.CreateNoWindow = True
            myProcess.StartInfo.WindowStyle = ProcessWindowStyle.Hidden

            myProcess.Start()
            ' Close only frees this Process object's resources, and the started script keeps
            ' running on its own.
            myProcess.Close()
        Catch
            MessageBox.Show("Error VB Script Deletion!" & ProcessPath, "Error")
        End Try
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' counter starts at 0 and rises by one on each tick, so this branch runs on the eleventh
        ' tick.
        If counter >= 10 Then
            On Error Resume Next
            DeleteFile()

            System.Windows.Forms.Application.Exit()
            Form1.Close()


            Timer1.Enabled = False

        Else
            counter += 1
            TextBox1.Text = counter

        End If
    End Sub

    Private Sub Expire_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Enabled = True

    End Sub
End Class
