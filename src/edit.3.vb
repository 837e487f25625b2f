Partial Public Class edit

    ''' <summary>
    ''' Lays out plistview as one "To Do" column, one line per item, with full row selection off.
    ''' LoadProfile sets plistview.Text to the profile shown; when that is not gstrProfile, the
    ''' items of the earlier profile are cleared so the next LoadData starts afresh. Otherwise the
    ''' items are left as they are, as RefreshTodoList calls this after LoadData.
    ''' </summary>
    Public Sub DrawListView()
        With Me.plistview
            .BeginUpdate()
            If .Text <> gstrProfile Then
                .Items.Clear()
            End If
            .FullRowSelect = False
            .View = View.Details
            .Columns.Clear()
            .Columns.Add("To Do", .ClientSize.Width - 4)
            .EndUpdate()
        End With
    End Sub

End Class
