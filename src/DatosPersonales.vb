''' <summary>
''' Edits four business details kept in My.Settings: Load copies razon_social, rif, direccion and
''' telefono into the text boxes, Guardar writes the boxes back and calls Save so they persist, and
''' the image button closes the form.
''' </summary>
Public Class DatosPersonales
    Private Sub DatosPersonales_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtRazonSocial.Text = My.Settings.razon_social
        txtRif.Text = My.Settings.rif
        txtDireccion.Text = My.Settings.direccion
        txtTelefono.Text = My.Settings.telefono
    End Sub

    Private Sub Guardar_Click(sender As Object, e As EventArgs) Handles Guardar.Click
        My.Settings.razon_social = txtRazonSocial.Text
        My.Settings.rif = txtRif.Text
        My.Settings.direccion = txtDireccion.Text
        My.Settings.telefono = txtTelefono.Text
        My.Settings.Save()
        MsgBox("Datos guardados correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub
End Class
