Partial Class edit
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        InitializeTodoList()
    End Sub

    ' Adds the to-do list in a strip below the note's fields; the form grows by the strip's
    ' height, and nothing else moves.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeTodoList()
        Me.pnlTodo = New System.Windows.Forms.Panel()
        Me.TNewProfile = New System.Windows.Forms.ToolBar()
        Me.TNewProfileButton = New System.Windows.Forms.ToolBarButton()
        Me.TDeleteProfile = New System.Windows.Forms.ToolBar()
        Me.TDeleteProfileButton = New System.Windows.Forms.ToolBarButton()
        Me.cboProfiles = New System.Windows.Forms.ComboBox()
        Me.TRefresh = New System.Windows.Forms.Button()
        Me.plistview = New System.Windows.Forms.ListView()
        Me.fgList = New FlexGrid()
        Me.pnlTodo.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTodo
        '
        Me.pnlTodo.Controls.Add(Me.fgList)
        Me.pnlTodo.Controls.Add(Me.plistview)
        Me.pnlTodo.Controls.Add(Me.TRefresh)
        Me.pnlTodo.Controls.Add(Me.cboProfiles)
        Me.pnlTodo.Controls.Add(Me.TDeleteProfile)
        Me.pnlTodo.Controls.Add(Me.TNewProfile)
        Me.pnlTodo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlTodo.Name = "pnlTodo"
        Me.pnlTodo.Size = New System.Drawing.Size(841, 180)
        Me.pnlTodo.TabIndex = 50
        '
        'TNewProfile
        '
        Me.TNewProfile.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.TNewProfile.AutoSize = False
        Me.TNewProfile.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.TNewProfileButton})
        Me.TNewProfile.Divider = False
        Me.TNewProfile.Dock = System.Windows.Forms.DockStyle.None
        Me.TNewProfile.Location = New System.Drawing.Point(84, 6)
        Me.TNewProfile.Name = "TNewProfile"
        Me.TNewProfile.ShowToolTips = True
        Me.TNewProfile.Size = New System.Drawing.Size(110, 28)
        Me.TNewProfile.TabIndex = 0
        Me.TNewProfile.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'TNewProfileButton
        '
        Me.TNewProfileButton.Name = "TNewProfileButton"
        Me.TNewProfileButton.Text = "New Profile"
        '
        'TDeleteProfile
        '
        Me.TDeleteProfile.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.TDeleteProfile.AutoSize = False
        Me.TDeleteProfile.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.TDeleteProfileButton})
        Me.TDeleteProfile.Divider = False
        Me.TDeleteProfile.Dock = System.Windows.Forms.DockStyle.None
        Me.TDeleteProfile.Location = New System.Drawing.Point(200, 6)
        Me.TDeleteProfile.Name = "TDeleteProfile"
        Me.TDeleteProfile.ShowToolTips = True
        Me.TDeleteProfile.Size = New System.Drawing.Size(125, 28)
        Me.TDeleteProfile.TabIndex = 1
        Me.TDeleteProfile.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        '
        'TDeleteProfileButton
        '
        Me.TDeleteProfileButton.Name = "TDeleteProfileButton"
        Me.TDeleteProfileButton.Text = "Delete Profile"
        '
        'cboProfiles
        '
        Me.cboProfiles.BackColor = System.Drawing.Color.Khaki
        Me.cboProfiles.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProfiles.FormattingEnabled = True
        Me.cboProfiles.Location = New System.Drawing.Point(335, 7)
        Me.cboProfiles.Name = "cboProfiles"
        Me.cboProfiles.Size = New System.Drawing.Size(190, 26)
        Me.cboProfiles.TabIndex = 2
        '
        'TRefresh
        '
        Me.TRefresh.Location = New System.Drawing.Point(535, 6)
        Me.TRefresh.Name = "TRefresh"
        Me.TRefresh.Size = New System.Drawing.Size(80, 28)
        Me.TRefresh.TabIndex = 3
        Me.TRefresh.Text = "Refresh"
        Me.TRefresh.UseVisualStyleBackColor = True
        '
        'plistview
        '
        Me.plistview.HideSelection = False
        Me.plistview.Location = New System.Drawing.Point(84, 40)
        Me.plistview.Name = "plistview"
        Me.plistview.Size = New System.Drawing.Size(441, 132)
        Me.plistview.TabIndex = 4
        Me.plistview.UseCompatibleStateImageBehavior = False
        '
        'fgList
        '
        Me.fgList.Location = New System.Drawing.Point(535, 40)
        Me.fgList.Name = "fgList"
        Me.fgList.Size = New System.Drawing.Size(252, 132)
        Me.fgList.TabIndex = 5
        '
        'edit
        '
        Me.ClientSize = New System.Drawing.Size(Me.ClientSize.Width, Me.ClientSize.Height + Me.pnlTodo.Height)
        Me.Controls.Add(Me.pnlTodo)
        Me.pnlTodo.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlTodo As System.Windows.Forms.Panel
    Friend WithEvents TNewProfile As System.Windows.Forms.ToolBar
    Friend WithEvents TNewProfileButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents TDeleteProfile As System.Windows.Forms.ToolBar
    Friend WithEvents TDeleteProfileButton As System.Windows.Forms.ToolBarButton
    Friend WithEvents cboProfiles As System.Windows.Forms.ComboBox
    Friend WithEvents TRefresh As System.Windows.Forms.Button
    Friend WithEvents plistview As System.Windows.Forms.ListView
    Friend WithEvents fgList As FlexGrid
End Class
