' Stand-in for Microsoft.VisualBasic's CreateObject, which under Mono cannot create anything (there
' is no COM). The program's unqualified CreateObject calls bind to this module's function before the
' imported one. It makes the program's own class whose ProgId attribute or full name is the name
' asked for (case does not matter), such as the SpeechLib.SpVoice stand-in for "SAPI.SpVoice".
' Any other name goes on to Microsoft.VisualBasic's CreateObject, so it fails just as it would
' without the stand-in (under Mono: System.Exception "Cannot create ActiveX component.").
Imports System.Reflection
Imports System.Runtime.InteropServices

Module ComObjects

    Public Function CreateObject(ByVal ProgId As String, Optional ByVal ServerName As String = "") As Object
        For Each candidate As Type In Assembly.GetExecutingAssembly().GetTypes()
            If candidate.IsClass AndAlso Not candidate.IsAbstract AndAlso candidate.GetConstructor(Type.EmptyTypes) IsNot Nothing Then
                Dim declared As ProgIdAttribute = CType(Attribute.GetCustomAttribute(candidate, GetType(ProgIdAttribute)), ProgIdAttribute)
                If String.Equals(candidate.FullName, ProgId, StringComparison.OrdinalIgnoreCase) OrElse
                   (declared IsNot Nothing AndAlso String.Equals(declared.Value, ProgId, StringComparison.OrdinalIgnoreCase)) Then
                    Return Activator.CreateInstance(candidate)
                End If
            End If
        Next
        Return Global.Microsoft.VisualBasic.Interaction.CreateObject(ProgId, ServerName)
    End Function

End Module
