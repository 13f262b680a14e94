Public Class login
    ''' <summary>
    ''' The id and profile of the user who logged in; every screen reads them.
    ''' </summary>
    Public idUsuario As String
    Public perfil_id As Integer

    Private Sub Entrar_Click(sender As Object, e As EventArgs) Handles Entrar.Click
        If txtUsuario.Text = "" Or txtPassword.Text = "" Then
            MsgBox("Ingrese usuario y contraseña", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
            Exit Sub
        End If
        ' The service answers null when the pair does not match an active user.
        Dim usuario = ApiService.userIn(txtUsuario.Text, txtPassword.Text)
        If usuario Is Nothing Then
            MsgBox("Usuario o contraseña incorrectos", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
            Exit Sub
        End If
        idUsuario = usuario("id").ToString
        perfil_id = CInt(usuario("perfil_id"))
        Principal.user = idUsuario
        Principal.Show()
        Me.Hide()
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub
End Class
