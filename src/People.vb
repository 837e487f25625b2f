Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' The contact card. The fields are bound to SelectListPeopleBindingSource, so whatever table is
''' put in its DataSource is shown, one contact at a time, and BindingNavigator1 moves through it.
''' </summary>
Public Class People

    ''' <summary>
    ''' Every contact (the SelectAllPeople query), navigable with BindingNavigator1.
    ''' </summary>
    Public Sub LoadData()
        ShowFound(AddressOf Program.StoreDB.GetPeople)
    End Sub

    ''' <summary>
    ''' The contact whose ID the caller put in txtIDD (the ID query).
    ''' </summary>
    Public Sub DataBindID()
        Program.StoreDB.SearchValue = txtIDD.Text
        ShowFound(AddressOf Program.StoreDB.GetSelectID)
    End Sub

    ''' <summary>
    ''' The contact of the e-mail address chosen in Form1's cmbBrowser (the EmailX query).
    ''' </summary>
    Public Sub DataBindEmail()
        Program.StoreDB.SearchValue = Form1.cmbBrowser.Text
        ShowFound(AddressOf Program.StoreDB.GetEmailX)
    End Sub

    ''' <summary>Shows the contacts a StoreDB query finds, navigable; a failed query is reported.</summary>
    Private Sub ShowFound(ByVal query As Func(Of DataTable))
        Try
            ShowList(query())
        Catch ex As OleDbException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        BindingNavigator1.Enabled = True
        picLogo.Visible = True
    End Sub

    ''' <summary>
    ''' An empty card for a new contact. The binding source gets an empty list, so nothing typed
    ''' here is written into a loaded contact, and txtID stays empty to mark the card as new. Form1's
    ''' Timer3 (started by its View menu) is stopped: it would copy the grid's selected ID into the
    ''' empty txtID, and the new card would be saved over that contact.
    ''' </summary>
    Public Sub ClearFields()
        Form1.Timer3.Enabled = False
        ShowList(GetType(SelectListPeople))
        BindingNavigator1.Enabled = False
    End Sub

    ''' <summary>
    ''' Puts a list of contacts behind the fields. Mono's CurrencyManager keeps the old position while
    ''' it rebinds and fails when the new list is shorter, so the first row is made current before.
    ''' </summary>
    Private Sub ShowList(ByVal list As Object)
        If SelectListPeopleBindingSource.Count > 0 Then SelectListPeopleBindingSource.Position = 0
        SelectListPeopleBindingSource.DataSource = list
        ' An empty list pushes nothing into the fields, so the last contact's values are cleared here.
        If SelectListPeopleBindingSource.Count = 0 Then
            txtID.Text = ""
            txtFirst.Text = ""
            txtLast.Text = ""
            txtEmail.Text = ""
            txtMobile.Text = ""
            txtWork.Text = ""
            txtHome.Text = ""
            txtAddress.Text = ""
            txtCity.Text = ""
            cmbState.Text = ""
            txtZip.Text = ""
            txtNotes.Text = ""
            SetPicture(Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Saves the card: with txtID empty as a new contact (AddPeople), otherwise over the contact of
    ''' that ID (UpdatePeople). Form1's contacts tree, grid and e-mail lists are then reloaded.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If txtLast.Text = "" Then
            MessageBox.Show("Enter a Last Name")
            Exit Sub
        End If
        Dim objConnection As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=Journal.mdb;")
        Dim objCommand As OleDbCommand
        Try
            objConnection.Open()
            objCommand = New OleDbCommand(If(txtID.Text = "", "AddPeople", "UpdatePeople"), objConnection)
            objCommand.CommandType = CommandType.StoredProcedure
            ' Parameters bind by position, in the order the saved queries take them, the ID last.
            objCommand.Parameters.Add("@Firstname", OleDbType.VarChar, 255).Value = txtFirst.Text
            objCommand.Parameters.Add("@Lastname", OleDbType.VarChar, 255).Value = txtLast.Text
            objCommand.Parameters.Add("@Email", OleDbType.VarChar, 255).Value = txtEmail.Text
            objCommand.Parameters.Add("@Mobilephone", OleDbType.VarChar, 255).Value = txtMobile.Text
            objCommand.Parameters.Add("@Homephone", OleDbType.VarChar, 255).Value = txtHome.Text
            objCommand.Parameters.Add("@Workphone", OleDbType.VarChar, 255).Value = txtWork.Text
            objCommand.Parameters.Add("@Address", OleDbType.VarChar, 255).Value = txtAddress.Text
            objCommand.Parameters.Add("@City", OleDbType.VarChar, 255).Value = txtCity.Text
            objCommand.Parameters.Add("@State", OleDbType.VarChar, 255).Value = cmbState.Text
            objCommand.Parameters.Add("@Zip", OleDbType.VarChar, 255).Value = txtZip.Text
            objCommand.Parameters.Add("@Notes", OleDbType.VarChar, 255).Value = txtNotes.Text
            If txtID.Text <> "" Then objCommand.Parameters.Add("@ID", OleDbType.Integer, 32).Value = CInt(txtID.Text)
            objCommand.ExecuteNonQuery()
        Catch ex As OleDbException
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            objConnection.Close()
        End Try
        Form1.LoadPeopleTree()
        Form1.LoadContactsGrid()
        Form1.GetContacts()
        Me.Hide()
    End Sub

    Private Sub SelectListPeopleBindingSource_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectListPeopleBindingSource.CurrentChanged
        ShowPicture()
    End Sub

    ''' <summary>
    ''' Shows the picture stored in the Images table for the current contact's e-mail, or none.
    ''' </summary>
    Private Sub ShowPicture()
        Dim email As String = ""
        Dim row As DataRowView = TryCast(SelectListPeopleBindingSource.Current, DataRowView)
        If row IsNot Nothing AndAlso row.DataView.Table.Columns.Contains(StoreDB.PeopleField.Email) Then
            If Not IsDBNull(row(StoreDB.PeopleField.Email)) Then email = CStr(row(StoreDB.PeopleField.Email))
        End If
        If email = "" Then
            SetPicture(Nothing)
            Exit Sub
        End If

        Program.StoreDB.SearchValue = email
        ' GetEmailImage returns Nothing when the query fails.
        Dim images As DataTable = Program.StoreDB.GetEmailImage
        Dim picture As Image = Nothing
        If images IsNot Nothing AndAlso images.Rows.Count > 0 AndAlso images.Columns.Contains(StoreDB.ImageField.Image) Then
            Dim bytes As Byte() = TryCast(images.Rows(0)(StoreDB.ImageField.Image), Byte())
            If bytes IsNot Nothing AndAlso bytes.Length > 0 Then
                Try
                    ' A copy is kept, so the stream can be closed.
                    Using ms As New MemoryStream(bytes)
                        Using img As Image = Image.FromStream(ms)
                            picture = New Bitmap(img)
                        End Using
                    End Using
                Catch ex As ArgumentException
                    ' The bytes are not an image.
                    picture = Nothing
                End Try
            End If
        End If
        SetPicture(picture)
    End Sub

    Private Sub SetPicture(ByVal picture As Image)
        Dim old As Image = picLogo.Image
        picLogo.Image = picture
        If old IsNot Nothing Then old.Dispose()
    End Sub

End Class
