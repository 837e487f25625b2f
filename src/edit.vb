Imports System.IO
Partial Public Class edit

#Region "TodoList"
#Region "Variables"

    Public intRowCount As String

#End Region
#Region "Methods"

#Region "Loading"

    ''' <summary>
    ''' Setting SelectedIndex fires cboProfiles_SelectedIndexChanged, which does nothing because
    ''' gstrProfile already matches, so the profile loads once, below.
    ''' </summary>
    Private Sub edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        'Read Theme And Set
        SetTheme(gTheme)
        'load profiles into combo box
        cboProfiles.Items.AddRange(Split(frmProfileControl.GetProfiles, ","))

        'set the current profile in the combo box
        cboProfiles.SelectedIndex = (cboProfiles.FindStringExact(gstrProfile))

        'load new profile and display contents
        LoadProfile()
    End Sub



#End Region

#Region "Profiles"

    Private Sub TNewProfile_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles TNewProfile.ButtonClick
        Dim strInput As String

        'get the profile name
        strInput = InputBox("Input Profile Name")
        'make sure input was given then 
        'make new list and reload the combo box.
        If strInput = vbNullString Then
            ' InputBox returns an empty string on Cancel as well, so both leave the current
            ' profile unchanged.
            Exit Sub
        Else
            gstrProfile = strInput
            LoadProfile()
        End If
    End Sub

    Private Sub TDeleteProfile_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles TDeleteProfile.ButtonClick
        Dim result As DialogResult

        result = MessageBox.Show("Delete Profile '" & gstrProfile & "'?", "Confirm Delete", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
        'delete the profile and reload the combo box
        If result = Windows.Forms.DialogResult.OK Then
            ' File.Delete does not throw when the file is already gone. AppPath must end in a path
            ' separator.
            File.Delete(AppPath & "Profiles\" & gstrProfile & ".xml")
            LoadProfile()
        End If
    End Sub

    Private Sub cboProfiles_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProfiles.SelectedIndexChanged
        ' Captured before the reload so the grid keeps its scroll position across profile
        ' switches.
        Dim pos As Integer = Me.fgList.VertScrollBar.Value
        ' Skipped when the text already names the current profile, so reselecting it does not
        ' reload.
        If gstrProfile <> cboProfiles.Text Then
            If cboProfiles.Text <> String.Empty Then
                gstrProfile = cboProfiles.Text
                LoadProfile()
                Me.fgList.VertScrollBar.Value = pos
            End If
        End If
    End Sub

#End Region

#Region "Loading"

    Private Sub LoadProfile()
        'Turn off full row selection to prevent flickering
        Me.DrawListView()
        'Load the profile data into the listview
        Me.LoadData()


        With cboProfiles
            .Refresh()

        End With
        Me.CenterToScreen()
        Me.plistview.Text = gstrProfile
        RefreshTodoList()

    End Sub


    Private Sub LoadData()
        Dim strInfo() As String
        Dim strSplit As String()
        Dim tags As String()
        Dim tag_sect As String
        Dim info_sect As String

        ' routine to load the Categories into the listview object
        Dim lstCurList As ListView

        'save a reference to the current listview object for speed
        lstCurList = Me.plistview
        'load file lines into memory
        strInfo = Read(gProfileFileLoc)
        'reset sub item and items then repopulate
        lstSubItems.Clear()
        lstCurList.Items.Clear()




        For Each strLine As String In strInfo
            'split file line into parts
            strSplit = strLine.Split(New Char() {","c})
            ' Each line needs at least two comma-separated fields. A second-to-last field of "0"
            ' marks a sub-item line.
            If strSplit(strSplit.Count - 2) = "0" Then
                tags = strSplit(strSplit.Count - 1).Split(New Char() {"|"c})
                tag_sect = tags(0) & ","
                info_sect = ""
                ' For example, a last field of "a|b|c" gives tag_sect "a,|b|c".
                For i = 1 To tags.Count - 1
                    tag_sect += "|" & tags(i)
                Next
                ' Collects every field but the last, each followed by a comma, so "x,y,0,t" gives
                ' "x,y,0,".
                For i = 0 To strSplit.Count - 1
                    If i < strSplit.Count - 1 Then
                        info_sect += strSplit(i) & ","

                    End If
                Next
                If lstSubItems.Contains(CleanStringForRowCount(strLine)) = False Then
                    lstSubItems.Add(CleanStringForNormal(info_sect))

                End If

            Else
                'add a line for each
                If lstCurList.Items.Count <> strInfo.Count Then
                    ' Field 1 holds the item text.
                    lstCurList.Items.Add(CleanStringForNormal(strSplit(1)))
                End If

            End If


        Next


    End Sub


#End Region

#Region "Refresh"

    Private Sub TRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRefresh.Click
        LoadProfile()
        DrawListView()
    End Sub

    'refreshes the todo list -- usually to update settings
    Private Sub RefreshTodoList()
        LoadData()
        DrawListView()

    End Sub

    Private Sub toolbutton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadProfile()
        LoadData()

    End Sub
    ' fgList
    Private Sub FgList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles fgList.DoubleClick
        Dim index As Integer()
        Dim strcaption As [String]
        ' Tag must hold an Integer array of row then column. Anything else leaves index as
        ' Nothing.
        index = TryCast(Me.fgList.Tag, Integer())

        strcaption = Me.fgList(index(0), index(1)).ToString()
        MessageBox.Show("You have double-clicked on cell (Row: " & index(0).ToString() + " Col: " & index(1).ToString() + ")" + vbLf & "The cell contains the value - " + strcaption, "fgList CellDblClick")

    End Sub


#End Region

#End Region

#End Region
    Private Sub edit_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' While the whole program ends, its owner is closing too and is not shown again.
        If e.CloseReason = CloseReason.ApplicationExitCall Then Exit Sub

        ' Needs an Owner, because the owning form is shown again as this one closes.
        Me.Owner.Show()

    End Sub

    Private Sub edit_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles MyBase.MouseMove
    End Sub

End Class
