Imports Newtonsoft.Json

Public Class Usuarios
    ''' <summary>
    ''' Id of the user being edited. Zero means no user is loaded, so saving creates a new one.
    ''' </summary>
    Dim idselect As Integer

    Private Sub Usuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Profiles are requested with the logged-in user's id, and the combo is bound before
            ' Limpiar and Recargar run.
            Dim perfiles = ApiService.getPerfiles(login.idUsuario)
            If perfiles IsNot Nothing Then
                Dim listado As New List(Of PerfilDB)
                For Each oj As Object In perfiles
                    Dim perfil As New PerfilDB()
                    perfil.id = oj("id")
                    perfil.nombre = oj("nombre")
                    listado.Add(perfil)
                Next
                ComboBox1.DataSource = listado
                ComboBox1.DisplayMember = "nombre"
                ComboBox1.ValueMember = "id"
            End If
            Limpiar()
            Recargar()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Recargar()
        Dim listado = ApiService.getUsuarios(login.idUsuario)
        If listado IsNot Nothing Then
            ' Rows are cleared only once an answer arrives; when it is Nothing, the previous rows
            ' stay.
            BunifuCustomDataGrid1.Rows.Clear()
            For Each obj As Object In listado
                ' Column 0 holds the id that CellDoubleClick reads back.
                BunifuCustomDataGrid1.Rows.Add(obj("id"), obj("name"))
            Next
        End If
    End Sub

    Private Sub Limpiar()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        ' Only the text boxes and the status combo are reset; ComboBox1 keeps whatever profile was
        ' last selected.
        ComboBox2.Text = ""
        idselect = 0
    End Sub

    Private Sub BunifuCustomDataGrid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellDoubleClick
        Try
            ' Setting idselect makes the next save an "update" of this user instead of a "save".
            idselect = BunifuCustomDataGrid1.CurrentRow.Cells(0).Value
            Dim usuario = ApiService.getUsuario(idselect)
            TextBox1.Text = usuario("name")
            TextBox2.Text = usuario("email")
            TextBox3.Text = usuario("password")
            ComboBox1.SelectedValue = usuario("perfil_id")
            ' Status is compared as text, so 1 or "1" shows Activado and any other value shows
            ' Desactivado.
            If usuario("estatus").ToString = "1" Then
                ComboBox2.Text = "Activado"
            Else
                ComboBox2.Text = "Desactivado"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Try
            ' If any field is empty, nothing is sent, as in Sorteos.
            If TextBox1.Text <> "" And TextBox2.Text <> "" And TextBox3.Text <> "" And ComboBox1.Text <> "" And ComboBox2.Text <> "" Then
                Dim usuario As New UsersDB()
                usuario.id = idselect
                usuario.name = TextBox1.Text
                usuario.email = TextBox2.Text
                usuario.password = TextBox3.Text
                usuario.perfil_id = ComboBox1.SelectedValue
                ' Any status text other than exactly Activado is sent as 0.
                usuario.estatus = If(ComboBox2.Text = "Activado", 1, 0)
                ' users_id records the logged-in user, the same id by which Recargar lists users.
                usuario.users_id = login.idUsuario
                Dim buffer = System.Text.Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(usuario))
                ' Example: after double-clicking the row with id 7, idselect is 7 and the action
                ' is "update"; after Limpiar it is 0 and the action is "save".
                Dim accion = If(idselect <> 0, "update", "save")
                Dim response = ApiService.SendRequest("users", buffer, "application/json", "POST", accion, Nothing)
                ' Only "success" counts as done here; any other answer is shown as the error and
                ' the form keeps its values.
                If response = "success" Then
                    ' Limpiar runs before the message and resets idselect, so the next save
                    ' creates a new user.
                    Limpiar()
                    MsgBox(If(accion = "save", "Usuario Agregado correctamente", "Usuario Actualizado correctamente"), vbInformation, "Mensaje del Sistema")
                    Recargar()
                Else
                    MsgBox(response, vbCritical, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        ' Clears the form, so the next save creates a user instead of updating the one loaded.
        Limpiar()
    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        Me.Close()
    End Sub
End Class
