Partial Public Class edit

    ''' <summary>
    ''' Lays out plistview as one "To Do" column, one line per item, with full row selection off.
    ''' The items are left as they are: LoadData clears and fills them.
    ''' </summary>
    Public Sub DrawListView()
        With Me.plistview
            .BeginUpdate()
            .FullRowSelect = False
            .View = View.Details
            .Columns.Clear()
            .Columns.Add("To Do", .ClientSize.Width - 4)
            .EndUpdate()
        End With
    End Sub

End Class
