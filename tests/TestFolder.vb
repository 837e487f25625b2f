<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in its own temporary working folder, where the program finds (or builds) its
''' Journal.mdb, and goes back to the old folder afterwards.
''' </summary>
Public MustInherit Class TestFolder
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "orgx-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly oldFolder As String = Environment.CurrentDirectory
    Protected Const Connection As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb;"

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    ''' <summary>
    ''' The program's own System.Data.OleDb types (the Jet stand-in), reached by name: the test project
    ''' also sees System.Data's, and VB cannot tell the two apart.
    ''' </summary>
    Protected Shared Function OleDb(ByVal typeName As String, ParamArray args() As Object) As Object
        Return Activator.CreateInstance(GetType(StoreDB).Assembly.GetType("System.Data.OleDb." & typeName), args)
    End Function

    Protected Const VarCharType As Integer = 200, IntegerType As Integer = 3, DateType As Integer = 7

    ''' <summary>Runs a saved query with its values, in order, and returns the rows it changed.</summary>
    Protected Shared Function Run(ByVal query As String, ParamArray values() As Object) As Integer
        Dim con As Object = OleDb("OleDbConnection", Connection)
        con.Open()
        Try
            Dim cmd As Object = OleDb("OleDbCommand", query, con)
            cmd.CommandType = CommandType.StoredProcedure
            For Each v As Object In values
                cmd.Parameters.Add("@p", If(TypeOf v Is Integer, IntegerType, VarCharType), 255).Value = v
            Next
            Return cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
    End Function

    Protected Shared Sub AddContact(ByVal first As String, ByVal last As String, ByVal email As String)
        Run("AddPeople", first, last, email, "555-0101", "", "", "1 Main St", "Springfield", "IL", "62701", "")
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = oldFolder
        Try
            Directory.Delete(Folder, True)
        Catch ex As IOException
        End Try
    End Sub
End Class

''' <summary>
''' A test of the program's forms through their default instances, as the forms reach each other.
''' Afterwards every form is disposed, so the next test starts with new ones.
''' </summary>
Public MustInherit Class ProgramTest
    Inherits TestFolder

    Protected Shared ReadOnly Property Main As Form1
        Get
            Return Global.OrganizerX.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>Main shown on the tab of that index, as its menu item opens it.</summary>
    Protected Shared Sub ShowTab(ByVal index As Integer)
        Main.Show()
        Main.TabControl1.SelectedIndex = index
    End Sub

    ''' <summary>A message opened in the edit form by the Messages tab's Edit button.</summary>
    Protected Shared Function MessageInTheEditForm() As edit
        Run("AddMessage", CStr(Today), "Taxes", "File them", "1:00 PM", "Low")
        ShowTab(1)
        Main.btnShowAll.PerformClick()
        Main.lvMessages.Items(0).Selected = True
        Main.Button10.PerformClick()
        Return Global.OrganizerX.My.MyProject.Forms.edit
    End Function

    ''' <summary>Runs an action, answering each message box it shows; returns their texts.</summary>
    Protected Shared Function Answer(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                        If f.GetType().Name = "MessageBoxForm" Then
                                            texts.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                            f.DialogResult = result
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Try
            action()
        Finally
            closer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>What the speech stand-in reports speaking while the action runs.</summary>
    Protected Shared Function Spoken(ByVal action As Action) As String()
        Dim output As New StringWriter
        Dim oldOut As TextWriter = Console.Out
        Console.SetOut(output)
        Try
            action()
        Finally
            Console.SetOut(oldOut)
        End Try
        Return output.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("SpVoice: ")).ToArray()
    End Function

    ''' <summary>
    ''' Runs an action that shows that file dialog, answered with that file: the dialog opens on the
    ''' FileName it is given, and its Open/Save button is pressed on the modal form Mono shows for it.
    ''' </summary>
    Protected Shared Sub ChooseFile(ByVal dialog As FileDialog, ByVal fileName As String, ByVal action As Action)
        dialog.FileName = fileName
        Dim chooser As New Timer With {.Interval = 100}
        AddHandler chooser.Tick, Sub()
                                     For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                         If f.GetType().Name = "DialogForm" AndAlso f.Visible Then
                                             chooser.Stop()
                                             CType(f.AcceptButton, Button).PerformClick()
                                         End If
                                     Next
                                 End Sub
        chooser.Start()
        Try
            action()
        Finally
            chooser.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The text of the PDF that cups-pdf wrote (into $HOME/PDF, or its ANONYMOUS folder) since start
    ''' and that holds text, waiting up to a minute for it; "" if none. The file is deleted. Text to
    ''' look for is best in capitals: pdftotext can't read the printer font's ligatures, such as "ff".
    ''' </summary>
    Protected Shared Function PrintedPdf(ByVal start As Date, ByVal text As String) As String
        Dim folders = {Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF"), "/var/spool/cups-pdf/ANONYMOUS"}
        Dim waiting = Stopwatch.StartNew()
        Do While waiting.Elapsed.TotalSeconds < 60
            For Each pdf In folders.Where(AddressOf Directory.Exists).SelectMany(Function(d) Directory.GetFiles(d, "*.pdf"))
                If File.GetLastWriteTime(pdf) < start.AddSeconds(-2) Then Continue For
                Dim pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim printed As String = pdftotext.StandardOutput.ReadToEnd()
                pdftotext.WaitForExit()
                If printed.Contains(text) Then
                    File.Delete(pdf)
                    Return printed
                End If
            Next
            Threading.Thread.Sleep(250)
        Loop
        Return ""
    End Function

    ''' <summary>Raises a list view's ColumnClick as a click on that header does.</summary>
    Protected Shared Sub ClickColumn(ByVal list As ListView, ByVal column As Integer)
        GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {New ColumnClickEventArgs(column)})
    End Sub

    Public Overrides Sub Dispose()
        For Each p In Global.OrganizerX.My.MyProject.Forms.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(p.PropertyType) Then p.SetValue(Global.OrganizerX.My.MyProject.Forms, Nothing)
        Next
        MyBase.Dispose()
    End Sub
End Class
