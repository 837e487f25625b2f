' Stand-in for Microsoft.Office.Interop.Word (Word is not installed here, and there is no COM).
' A Document keeps its paragraphs (text and font) in memory. PrintOut prints them on the default
' printer through System.Drawing.Printing; with no printer that throws InvalidPrinterException, as
' printing from Word would fail. Spelling checks are handed on to hunspell with the en_US dictionary
' (Debian's hunspell and hunspell-en-us).
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text
Imports GdiFont = System.Drawing.Font

Namespace Global.Microsoft.Office.Interop.Word

    Public Interface _Application
        Sub Quit()
    End Interface

    Public Class Application
        Implements _Application

        Public Property Visible As Boolean
        Public ReadOnly Property Documents As New Documents

        ' Nothing to bring to the front: the stand-in has no window.
        Public Sub Activate()
        End Sub

        ' Nothing runs in another process, so there is nothing to close.
        Public Sub Quit() Implements _Application.Quit
        End Sub

        ''' <summary>Hunspell's suggestions for one word; empty when the word is spelled right.</summary>
        Public Function GetSpellingSuggestions(ByVal Word As String) As SpellingSuggestions
            Dim found As New List(Of SpellingSuggestion)
            For Each suggestion As String In Hunspell.Suggestions(Word)
                found.Add(New SpellingSuggestion(suggestion))
            Next
            Return New SpellingSuggestions(found)
        End Function
    End Class

    Public Class Documents
        Public Function Add() As Document
            Return New Document
        End Function
    End Class

    Public Class Document
        Private ReadOnly _paragraphs As New List(Of Paragraph)

        ''' <summary>A new document holds one empty paragraph.</summary>
        Public Sub New()
            _paragraphs.Add(New Paragraph(New Font))
        End Sub

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Return New Paragraphs(_paragraphs)
            End Get
        End Property

        ''' <summary>The whole document; text inserted through it goes at the end.</summary>
        Public ReadOnly Property Range As Range
            Get
                Return New Range(Me, Nothing, Nothing)
            End Get
        End Property

        ''' <summary>Each misspelled word of the document's text, in order, checked when read.</summary>
        Public ReadOnly Property SpellingErrors As ProofreadingErrors
            Get
                Dim found As New List(Of Range)
                For Each word As String In Hunspell.Misspelled(Text.Replace(vbCr, vbLf))
                    found.Add(New Range(Nothing, Nothing, word))
                Next
                Return New ProofreadingErrors(found)
            End Get
        End Property

        ''' <summary>
        ''' Prints the paragraphs on the default printer, each in its own font. Printing is done before
        ''' returning whatever Background says, so a failure reaches the caller; Append only matters to
        ''' Word when printing to a file, which the stand-in does not do.
        ''' </summary>
        Public Sub PrintOut(Optional ByVal Background As Object = Nothing, Optional ByVal Append As Object = Nothing)
            Using pd As New PrintDocument
                Dim nextParagraph As Integer = 0
                AddHandler pd.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                             ' Drawn in points; the margins come in hundredths of an inch.
                                             e.Graphics.PageUnit = GraphicsUnit.Point
                                             Dim m As Rectangle = e.MarginBounds
                                             Dim area As New RectangleF(m.X * 0.72F, m.Y * 0.72F, m.Width * 0.72F, m.Height * 0.72F)
                                             nextParagraph = DrawPage(e.Graphics, area, nextParagraph)
                                             e.HasMorePages = nextParagraph < _paragraphs.Count
                                         End Sub
                pd.Print()
            End Using
        End Sub

        ''' <summary>Draws paragraphs from first on while they fit; returns the next one to draw.</summary>
        Private Function DrawPage(ByVal g As Graphics, ByVal area As RectangleF, ByVal first As Integer) As Integer
            Dim y As Single = area.Top
            Dim i As Integer = first
            Do While i < _paragraphs.Count
                Using f As GdiFont = _paragraphs(i).Font.ToGdiFont()
                    Dim lines As List(Of String) = WrapLines(g, _paragraphs(i).Text, f, area.Width)
                    Dim lineHeight As Single = g.MeasureString("Ag", f).Height
                    ' A paragraph that does not fit goes to the next page, unless it is the page's first.
                    If y + lines.Count * lineHeight > area.Bottom AndAlso i > first Then Exit Do
                    For Each line As String In lines
                        g.DrawString(line, f, Brushes.Black, area.Left, y)
                        y += lineHeight
                    Next
                End Using
                i += 1
            Loop
            Return i
        End Function

        ''' <summary>
        ''' Breaks a paragraph into lines at spaces. Mono's printer Graphics does not lay text out in a
        ''' rectangle reliably, so lines are broken here and each is drawn at a point.
        ''' </summary>
        Private Shared Function WrapLines(ByVal g As Graphics, ByVal text As String, ByVal f As GdiFont, ByVal width As Single) As List(Of String)
            Dim lines As New List(Of String)
            Dim line As String = ""
            For Each word As String In text.Split(" "c)
                Dim longer As String = If(line = "", word, line & " " & word)
                If line <> "" AndAlso g.MeasureString(longer, f).Width > width Then
                    lines.Add(line)
                    line = word
                Else
                    line = longer
                End If
            Next
            lines.Add(line)
            Return lines
        End Function

        Friend ReadOnly Property Text As String
            Get
                Dim all As New StringBuilder
                For Each p As Paragraph In _paragraphs
                    all.Append(p.Text).Append(vbCr)
                Next
                Return all.ToString()
            End Get
        End Property

        ''' <summary>Adds text to the last paragraph; each line break in it starts a new paragraph.</summary>
        Friend Sub AppendText(ByVal text As String)
            Dim parts() As String = Split(If(text, "").Replace(vbCrLf, vbCr).Replace(vbLf, vbCr), vbCr)
            _paragraphs(_paragraphs.Count - 1).Text &= parts(0)
            For i As Integer = 1 To parts.Length - 1
                AddParagraph()
                _paragraphs(_paragraphs.Count - 1).Text = parts(i)
            Next
        End Sub

        ''' <summary>A new empty paragraph at the end, with the last one's font.</summary>
        Friend Sub AddParagraph()
            _paragraphs.Add(New Paragraph(_paragraphs(_paragraphs.Count - 1).Font.Copy()))
        End Sub
    End Class

    ''' <summary>A document's paragraphs.</summary>
    Public Class Paragraphs
        Inherits WordCollection(Of Paragraph)

        Friend Sub New(ByVal items As List(Of Paragraph))
            MyBase.New(items)
        End Sub
    End Class

    Public Class Paragraph
        Friend Text As String = ""
        Friend ReadOnly Font As Font

        Friend Sub New(ByVal font As Font)
            Me.Font = font
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return New Range(Nothing, Me, Nothing)
            End Get
        End Property
    End Class

    ''' <summary>The whole document, one paragraph, or one misspelled word.</summary>
    Public Class Range
        Private ReadOnly _document As Document
        Private ReadOnly _paragraph As Paragraph
        Private ReadOnly _word As String

        Friend Sub New(ByVal document As Document, ByVal paragraph As Paragraph, ByVal word As String)
            _document = document
            _paragraph = paragraph
            _word = word
        End Sub

        Public ReadOnly Property Font As Font
            Get
                If _paragraph Is Nothing Then Throw New NotSupportedException("Word stand-in: fonts are kept per paragraph; use Paragraphs(n).Range.Font.")
                Return _paragraph.Font
            End Get
        End Property

        ''' <summary>As in Word, a paragraph's text ends with its paragraph mark (vbCr).</summary>
        Public ReadOnly Property Text As String
            Get
                If _document IsNot Nothing Then Return _document.Text
                If _paragraph IsNot Nothing Then Return _paragraph.Text & vbCr
                Return _word
            End Get
        End Property

        Public Sub InsertAfter(ByVal Text As String)
            WholeDocument().AppendText(Text)
        End Sub

        Public Sub InsertParagraphAfter()
            WholeDocument().AddParagraph()
        End Sub

        Private Function WholeDocument() As Document
            If _document Is Nothing Then Throw New NotSupportedException("Word stand-in: text is only added at the end of a document, through Document.Range.")
            Return _document
        End Function
    End Class

    Public Class Font
        Public Property Bold As Boolean
        Public Property Name As String = "Times New Roman"
        Public Property Size As Single = 12

        Friend Function Copy() As Font
            Return New Font With {.Bold = Bold, .Name = Name, .Size = Size}
        End Function

        Friend Function ToGdiFont() As GdiFont
            Return New GdiFont(Name, If(Size > 0, Size, 12), If(Bold, FontStyle.Bold, FontStyle.Regular))
        End Function
    End Class

    ''' <summary>A Word collection: indexed from 1, and a missing index fails as in Word.</summary>
    Public Class WordCollection(Of T)
        Implements IEnumerable

        Private ReadOnly _items As List(Of T)

        Friend Sub New(ByVal items As List(Of T))
            _items = items
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Integer) As T
            Get
                If Index < 1 OrElse Index > _items.Count Then Throw New COMException("The requested member of the collection does not exist.")
                Return _items(Index - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    ''' <summary>Misspelled words as ranges.</summary>
    Public Class ProofreadingErrors
        Inherits WordCollection(Of Range)

        Friend Sub New(ByVal items As List(Of Range))
            MyBase.New(items)
        End Sub
    End Class

    ''' <summary>Suggested spellings.</summary>
    Public Class SpellingSuggestions
        Inherits WordCollection(Of SpellingSuggestion)

        Friend Sub New(ByVal items As List(Of SpellingSuggestion))
            MyBase.New(items)
        End Sub
    End Class

    Public Class SpellingSuggestion
        Private ReadOnly _name As String

        Friend Sub New(ByVal name As String)
            _name = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return _name
            End Get
        End Property
    End Class

    ''' <summary>Runs hunspell with the en_US dictionary over some text.</summary>
    Friend NotInheritable Class Hunspell
        ''' <summary>Each misspelled word of the text, in order ("hunspell -l" lists them).</summary>
        Friend Shared Function Misspelled(ByVal text As String) As String()
            Return Run("-l", text).Split(New Char() {ChrW(10), ChrW(13)}, StringSplitOptions.RemoveEmptyEntries)
        End Function

        ''' <summary>Hunspell's suggestions for a word, none when it is spelled right.</summary>
        Friend Shared Function Suggestions(ByVal word As String) As String()
            ' Pipe mode; "^" makes hunspell read the line as text, never as a command. It answers
            ' "*" (right), "& word count offset: s1, s2" (suggestions) or "# word offset" (none).
            For Each line As String In Split(Run("-a", "^" & Replace(Replace(If(word, ""), vbCr, " "), vbLf, " ")), vbLf)
                If line.StartsWith("& ") Then
                    Return line.Substring(line.IndexOf(": ") + 2).TrimEnd(ChrW(13)).Split(New String() {", "}, StringSplitOptions.RemoveEmptyEntries)
                End If
            Next
            Return New String() {}
        End Function

        Private Shared Function Run(ByVal mode As String, ByVal text As String) As String
            Dim info As New ProcessStartInfo("hunspell", mode & " -d en_US -i utf-8")
            info.UseShellExecute = False
            info.RedirectStandardInput = True
            info.RedirectStandardOutput = True
            info.StandardOutputEncoding = New UTF8Encoding(False)
            info.CreateNoWindow = True
            Using proc As Process = Process.Start(info)
                ' Written from another thread, so neither pipe can fill up while the other waits.
                Dim writer As New Threading.Thread(Sub()
                                                        Using stream As Stream = proc.StandardInput.BaseStream
                                                            Dim bytes() As Byte = New UTF8Encoding(False).GetBytes(text & vbLf)
                                                            stream.Write(bytes, 0, bytes.Length)
                                                        End Using
                                                    End Sub)
                writer.Start()
                Dim output As String = proc.StandardOutput.ReadToEnd()
                writer.Join()
                proc.WaitForExit()
                Return output
            End Using
        End Function
    End Class

End Namespace
