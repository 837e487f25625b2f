' Builds the form's shared speech, Word, TCP, file-dialog and database state as fields when the
' form is created, then runs the designer's setup and disposal.
Imports Microsoft.Office.Interop
Imports SpeechLib
Imports System.Net.Sockets
Imports System.Data.OleDb
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Public WithEvents vox As New SpeechLib.SpVoice
    Public RateOfSpeech As Integer = -50
    Dim FileDB As New OpenFileDialog
    Dim objWordApp As New Word.Application
    Dim myTcpClient As New TcpClient
    Dim blnDelete As Boolean = False
    ''' <summary>
    ''' The relative Data Source is resolved against the current working directory.
    ''' </summary>
    Dim strConnectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb;"

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This call sits in Finally so the base form is disposed even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
