' Stand-in for SpeechLib, the SAPI 5 speech library (there is no SAPI and no COM here).
' SpVoice hands the text on to espeak-ng (Debian's espeak-ng). The voices are espeak-ng's own
' (espeak-ng --voices). This machine has no sound device, so each Speak writes a WAV file,
' speech-<n>.wav in the temp folder, and writes "SpVoice: <text>" to standard output.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text

Namespace Global.SpeechLib

    Public Enum SpeechVoiceSpeakFlags
        SVSFDefault = 0
        SVSFlagsAsync = 1
        SVSFPurgeBeforeSpeak = 2
    End Enum

    Public Interface ISpeechObjectToken
        Function GetDescription(Optional ByVal Locale As Integer = 0) As String
    End Interface

    ''' <summary>Voice tokens, 0-based, as in SAPI.</summary>
    Public Interface ISpeechObjectTokens
        Inherits IEnumerable
        ReadOnly Property Count As Integer
        Default ReadOnly Property Item(ByVal Index As Integer) As ISpeechObjectToken
    End Interface

    <ProgId("SAPI.SpVoice")>
    Public Class SpVoice
        Private Shared _voices As List(Of ISpeechObjectToken)
        Private Shared _lastWaveFile As String
        Private Shared _waveNumber As Integer
        Private ReadOnly _speaking As New List(Of Process)
        Private _voice As ISpeechObjectToken
        Private _streams As Integer

        ''' <summary>SAPI's -10 (slowest) to 10 (fastest); values beyond are taken as the nearest end.</summary>
        Public Property Rate As Integer

        ''' <summary>The voice to speak with; at first the default one, which GetVoices lists first.</summary>
        Public Property Voice As ISpeechObjectToken
            Get
                If _voice Is Nothing AndAlso Voices().Count > 0 Then _voice = Voices()(0)
                Return _voice
            End Get
            Set(ByVal value As ISpeechObjectToken)
                _voice = value
            End Set
        End Property

        ''' <summary>All of espeak-ng's voices, its en-us voice first as the default; the attribute filters are not applied.</summary>
        Public Function GetVoices(Optional ByVal RequiredAttributes As String = "", Optional ByVal OptionalAttributes As String = "") As ISpeechObjectTokens
            Return New VoiceTokens(Voices())
        End Function

        ''' <summary>
        ''' Speaks Text to a new WAV file and returns a stream number. Without SVSFlagsAsync it waits
        ''' until espeak-ng is done. SVSFPurgeBeforeSpeak first stops what this voice is still speaking,
        ''' so Speak("", SVSFPurgeBeforeSpeak) stops reading.
        ''' </summary>
        Public Function Speak(ByVal Text As String, Optional ByVal Flags As SpeechVoiceSpeakFlags = SpeechVoiceSpeakFlags.SVSFDefault) As Integer
            If (Flags And SpeechVoiceSpeakFlags.SVSFPurgeBeforeSpeak) <> 0 Then
                SyncLock _speaking
                    For Each running As Process In _speaking
                        Try
                            If Not running.HasExited Then running.Kill()
                        Catch ex As InvalidOperationException
                            ' It ended meanwhile.
                        End Try
                    Next
                    _speaking.Clear()
                End SyncLock
            End If
            _streams += 1
            If String.IsNullOrEmpty(Text) Then Return _streams

            Dim waveFile As String = NewWaveFile()
            Dim speed As Integer = Math.Max(80, 175 + Math.Max(-10, Math.Min(10, Rate)) * 15)
            Dim args As String = "-s " & speed & " -w """ & waveFile & """ --stdin"
            Dim token As EspeakVoice = TryCast(Voice, EspeakVoice)
            If token IsNot Nothing Then args = "-v " & token.Name & " " & args
            Console.WriteLine("SpVoice: " & Text)

            Dim info As New ProcessStartInfo("espeak-ng", args)
            info.UseShellExecute = False
            info.RedirectStandardInput = True
            info.CreateNoWindow = True
            Dim speaking As Process = Process.Start(info)
            _lastWaveFile = waveFile
            ' Fed from another thread, so a long text does not hold up an asynchronous Speak.
            Dim feeding As New Threading.Thread(Sub()
                                                     Try
                                                         Using input As New StreamWriter(speaking.StandardInput.BaseStream, New UTF8Encoding(False))
                                                             input.Write(Text)
                                                         End Using
                                                     Catch ex As IOException
                                                         ' Stopped by SVSFPurgeBeforeSpeak before it had read everything.
                                                     End Try
                                                 End Sub)
            feeding.IsBackground = True
            feeding.Start()
            If (Flags And SpeechVoiceSpeakFlags.SVSFlagsAsync) <> 0 Then
                SyncLock _speaking
                    _speaking.RemoveAll(Function(p) p.HasExited)
                    _speaking.Add(speaking)
                End SyncLock
            Else
                feeding.Join()
                speaking.WaitForExit()
                speaking.Dispose()
            End If
            Return _streams
        End Function

        ''' <summary>Full path of the WAV file the last Speak in this process writes to, or Nothing.</summary>
        Public Shared ReadOnly Property LastWaveFile As String
            Get
                Return _lastWaveFile
            End Get
        End Property

        ''' <summary>The next speech-n.wav that is not there yet and not handed out before.</summary>
        Private Shared Function NewWaveFile() As String
            SyncLock GetType(SpVoice)
                Do
                    _waveNumber += 1
                Loop While File.Exists(Path.Combine(Path.GetTempPath(), "speech-" & _waveNumber & ".wav"))
                Return Path.Combine(Path.GetTempPath(), "speech-" & _waveNumber & ".wav")
            End SyncLock
        End Function

        ''' <summary>espeak-ng --voices, read once: language, age/gender, name, file, other languages.</summary>
        Private Shared Function Voices() As List(Of ISpeechObjectToken)
            SyncLock GetType(SpVoice)
                If _voices Is Nothing Then
                    Dim info As New ProcessStartInfo("espeak-ng", "--voices")
                    info.UseShellExecute = False
                    info.RedirectStandardOutput = True
                    info.StandardOutputEncoding = New UTF8Encoding(False)
                    info.CreateNoWindow = True
                    Dim output As String
                    Using listing As Process = Process.Start(info)
                        output = listing.StandardOutput.ReadToEnd()
                        listing.WaitForExit()
                    End Using
                    Dim found As New List(Of ISpeechObjectToken)
                    For Each line As String In Split(output, vbLf)
                        Dim fields() As String = line.Split(New Char() {" "c, ChrW(9), ChrW(13)}, StringSplitOptions.RemoveEmptyEntries)
                        If fields.Length >= 5 AndAlso fields(0) <> "Pty" Then
                            found.Add(New EspeakVoice(fields(1), fields(3).Replace("_", " ").Trim()))
                        End If
                    Next
                    Dim english As ISpeechObjectToken = found.Find(Function(v) CType(v, EspeakVoice).Name = "en-us")
                    If english IsNot Nothing Then
                        found.Remove(english)
                        found.Insert(0, english)
                    End If
                    _voices = found
                End If
                Return _voices
            End SyncLock
        End Function
    End Class

    Friend Class EspeakVoice
        Implements ISpeechObjectToken

        ''' <summary>What espeak-ng's -v takes, such as en-us.</summary>
        Friend ReadOnly Name As String
        Private ReadOnly _description As String

        Friend Sub New(ByVal name As String, ByVal description As String)
            Me.Name = name
            _description = description
        End Sub

        Public Function GetDescription(Optional ByVal Locale As Integer = 0) As String Implements ISpeechObjectToken.GetDescription
            Return _description
        End Function
    End Class

    Friend Class VoiceTokens
        Implements ISpeechObjectTokens

        Private ReadOnly _items As List(Of ISpeechObjectToken)

        Friend Sub New(ByVal items As List(Of ISpeechObjectToken))
            _items = items
        End Sub

        Public ReadOnly Property Count As Integer Implements ISpeechObjectTokens.Count
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Integer) As ISpeechObjectToken Implements ISpeechObjectTokens.Item
            Get
                Return _items(Index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

End Namespace
