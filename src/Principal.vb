Public Class Principal
    ''' <summary>
    ''' The id of the user whose summary Resumen shows; login sets it.
    ''' </summary>
    Public user As String

    Private Sub Principal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        mostrar(Dashboard)
    End Sub

    ''' <summary>
    ''' Shows a borderless screen inside the content area, in place of the one shown before.
    ''' </summary>
    Private Sub mostrar(pantalla As Form)
        contenido.Controls.Clear()
        pantalla.TopLevel = False
        pantalla.Dock = DockStyle.Fill
        contenido.Controls.Add(pantalla)
        pantalla.Show()
    End Sub

    Private Sub BunifuFlatButton1_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton1.Click
        mostrar(Dashboard)
    End Sub

    Private Sub BunifuFlatButton2_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton2.Click
        mostrar(Resumen)
    End Sub

    Private Sub BunifuFlatButton3_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton3.Click
        TicketsAnulados.ShowDialog()
    End Sub

    Private Sub BunifuFlatButton4_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton4.Click
        TicketsPagados.ShowDialog()
    End Sub

    Private Sub BunifuFlatButton5_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton5.Click
        Configuracion.ShowDialog()
    End Sub

    Private Sub BunifuFlatButton6_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton6.Click
        Parametros.ShowDialog()
    End Sub

    Private Sub BunifuImageButton6_Click(sender As Object, e As EventArgs) Handles BunifuImageButton6.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' login, hidden since the user entered, is the main form: closing it ends the program.
    ''' </summary>
    Private Sub Principal_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        login.Close()
    End Sub
End Class
