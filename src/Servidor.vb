''' <summary>
''' Edits the connection settings servidor, usuario, password and basedatos: Load copies them from
''' My.Settings into the text boxes, and Guardar writes them back, saves, and only then calls
''' Conexion.actualizarVariables.
''' </summary>
Public Class Servidor
    Private Sub Servidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtServidor.Text = My.Settings.servidor
        txtUsuario.Text = My.Settings.usuario
        txtPassword.Text = My.Settings.password
        txtBaseDatos.Text = My.Settings.basedatos
    End Sub

    Private Sub Guardar_Click(sender As Object, e As EventArgs) Handles Guardar.Click
        My.Settings.servidor = txtServidor.Text
        My.Settings.usuario = txtUsuario.Text
        My.Settings.password = txtPassword.Text
        My.Settings.basedatos = txtBaseDatos.Text
        My.Settings.Save()
        ' Conexion reads the settings once; this hands it the new values.
        Conexion.actualizarVariables()
        MsgBox("Datos guardados correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub
End Class
