''' <summary>
''' Serves as a configuration hub: each tile button opens another settings form with ShowDialog, so
''' the opened form is modal and this window waits until it closes. The image buttons minimize or
''' close this window itself. Only the lottery tile is gated, by the profile id held on the login
''' form.
''' </summary>
Public Class Configuracion
    Private Sub BunifuImageButton6_Click(sender As Object, e As EventArgs) Handles BunifuImageButton6.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BunifuImageButton4_Click(sender As Object, e As EventArgs)
        Me.MinimizeBox = True
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub

    Private Sub BunifuTileButton2_Click(sender As Object, e As EventArgs) Handles BunifuTileButton2.Click
        ' Calling the form by its class name uses its Visual Basic default instance, so each
        ' opening reuses one form object and whatever state it kept.
        DatosPersonales.ShowDialog()
    End Sub

    Private Sub BunifuTileButton1_Click(sender As Object, e As EventArgs) Handles BunifuTileButton1.Click
        Servidor.ShowDialog()
    End Sub

    Private Sub BunifuTileButton3_Click(sender As Object, e As EventArgs) Handles BunifuTileButton3.Click
        Usuarios.ShowDialog()
    End Sub

    Private Sub BunifuTileButton4_Click(sender As Object, e As EventArgs) Handles BunifuTileButton4.Click
        AsignarLoteria.ShowDialog()
    End Sub

    Private Sub BunifuTileButton5_Click(sender As Object, e As EventArgs) Handles BunifuTileButton5.Click
        ' Only profile id 3 opens the lottery form. Any other value shows the exclamation message
        ' instead, and nothing opens.
        If login.perfil_id = 3 Then
            loterias.ShowDialog()
        Else
            MsgBox("Permiso Denegado!!", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
        End If
    End Sub

    Private Sub BunifuTileButton6_Click(sender As Object, e As EventArgs) Handles BunifuTileButton6.Click
        Sorteos.ShowDialog()
    End Sub

    Private Sub BunifuTileButton7_Click(sender As Object, e As EventArgs) Handles BunifuTileButton7.Click
        Animalitos.ShowDialog()
    End Sub

    Private Sub BunifuTileButton8_Click(sender As Object, e As EventArgs) Handles BunifuTileButton8.Click
        ParametrosGenerales.ShowDialog()
    End Sub
End Class
