' Lets the logged-in user (login.idUsuario) view and edit betting limits through ApiService: a
' general limit shown in TextBox1 and per-lottery limits listed in the grid. On load, the user's
' active lotteries are bound to ComboBox2, then the general limit is read, then the grid is
' filled. A per-lottery limit is sent only when its amount does not exceed the general limit in
' TextBox1, so the general limit has to be loaded first. Saves and deletes reload the grid or the
' general limit afterwards so the form shows what the server holds.
Imports System.Text
Imports Newtonsoft.Json

Public Class ParametrosGenerales
    Private Sub BunifuImageButton6_Click(sender As Object, e As EventArgs) Handles BunifuImageButton6.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BunifuImageButton4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The combo has to be bound before cargarLoterias, because that method skips the grid unless
    ''' SelectedValue is numeric. Binding with ValueMember "id" gives it the first lottery's id.
    ''' </summary>
    Private Sub ParametrosGenerales_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        Try
            Cursor.Current = Cursors.WaitCursor
            Dim Api = ApiService.getLoteriasActivasByUser(login.idUsuario)

            Dim listaLoterias = New List(Of LoteriasDB)()
            ' Each returned item is read by the keys "id" and "nombre" into a LoteriasDB, so the
            ' combo can display nombre and use id as its value.
            For Each iterar In Api
                Dim loteria = New LoteriasDB()
                loteria.id = iterar("id")
                loteria.nombre = iterar("nombre")
                listaLoterias.Add(loteria)
            Next

            ComboBox2.DataSource = listaLoterias
            ComboBox2.DisplayMember = "nombre"
            ComboBox2.ValueMember = "id"

            actualizarLimiteGeneral()

            cargarLoterias()
            Cursor.Current = Cursors.Default

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")

        End Try


    End Sub

    ''' <summary>
    ''' When the service returns Nothing, the box shows "0.00", which caps every per-lottery limit
    ''' at zero in BunifuImageButton4_Click_1.
    ''' </summary>
    Private Sub actualizarLimiteGeneral()

        Dim Api = ApiService.getLimiteGeneral(login.idUsuario)

        If Api IsNot Nothing Then
            For Each iterar In Api
                TextBox1.Text = Api("monto")
            Next
        Else
            TextBox1.Text = "0.00"
        End If
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        cargarLoterias()
        TextBox4.Text = "0.00"
    End Sub

    Private Sub BunifuGradientPanel2_Paint(sender As Object, e As PaintEventArgs) Handles BunifuGradientPanel2.Paint

    End Sub

    Private Sub cargarLoterias()

        Try
            Cursor.Current = Cursors.WaitCursor

            ' An empty lottery list leaves SelectedValue as Nothing, so the grid is neither
            ' cleared nor refilled. The selected lottery only gates the reload: the rows come from
            ' every limit returned for the user.
            If IsNumeric(ComboBox2.SelectedValue) Then
                BunifuCustomDataGrid1.Rows.Clear()

                Dim Api = ApiService.getLimiteLoterias(login.idUsuario)
                If Api IsNot Nothing Then
                    For Each iterar In Api
                        ' Column order id, nombre, monto, monto_tripleta matters, because the
                        ' delete handler reads the limit id from cell 0.
                        BunifuCustomDataGrid1.Rows.Add(iterar("id"), iterar("nombre"), iterar("monto"), iterar("monto_tripleta"))

                    Next
                End If

            End If
            Cursor.Current = Cursors.Default

        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Cursor.Current = Cursors.Default
        End Try


    End Sub

    ''' <summary>
    ''' Does nothing when TextBox4 is empty. For example, with a general limit of 500.00, entering
    ''' 600 shows the warning while 500 is sent. Non-numeric text makes CDec throw, which the catch
    ''' reports. The grid is reloaded after the Try block whatever the outcome.
    ''' </summary>
    Private Sub BunifuImageButton4_Click_1(sender As Object, e As EventArgs) Handles BunifuImageButton4.Click
        Try
            If TextBox4.Text <> "" Then
                If CDec(TextBox4.Text) <= CDec(TextBox1.Text) Then
                    Dim objeto As LimiteUsersLoteriasDB = New LimiteUsersLoteriasDB()
                    objeto.loterias_id = ComboBox2.SelectedValue
                    objeto.users_id = login.idUsuario
                    objeto.monto = TextBox4.Text
                    objeto.monto_tripleta = TextBox2.Text

                    Dim json As String = JsonConvert.SerializeObject(objeto)
                    Dim byteArray As Byte() = Encoding.UTF8.GetBytes(json)

                    ' The service signals success with the literal "OK", and any other returned
                    ' text is shown to the user as the error.
                    Dim Respuesta As String = ApiService.SendRequest("loterias", byteArray, "application/json", "POST", "asignarLimiteLoteria", Nothing)

                    If Respuesta = "OK" Then

                        MsgBox("Datos guardados correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                        TextBox4.Text = "0.00"
                        TextBox2.Text = "0.00"

                    Else
                        MsgBox(Respuesta, MsgBoxStyle.Critical, "Mensaje del Sistema")
                    End If
                Else
                    MsgBox("El monto limite por loteria no puede ser mayor al limite general", MsgBoxStyle.Exclamation, "Mensaje del Sistema")

                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            ' Con is a connection held outside this form, and it is closed here only if it is
            ' still open.
            If Con.State = ConnectionState.Open Then

                Con.Close()
            End If
        End Try
        cargarLoterias()

    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub

    Private Sub BunifuCustomDataGrid1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellContentClick
        ' Column 4 sits after the four data columns added in cargarLoterias, and clicking it
        ' starts a removal. The id sent is cell 0 of the current row.
        If (e.ColumnIndex = 4) Then

            Dim Confirmacion = MsgBox("Esta seguro de Eliminar el limite asignado a la loteria?", MsgBoxStyle.YesNo, "Mensaje del Sistema")

            If Confirmacion = MsgBoxResult.Yes Then
                Try
                    Cursor.Current = Cursors.WaitCursor
                    Dim Respuesta = ApiService.removerLimiteLoteria(BunifuCustomDataGrid1.CurrentRow.Cells.Item(0).Value)

                    If Respuesta = "OK" Then
                        MsgBox("Limite de la loteria eliminado correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                    Else
                        MsgBox("No se pudo eliminar el limite de la loteria seleccionada", MsgBoxStyle.Critical, "Mensaje del Sistema")

                    End If

                    cargarLoterias()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sends the current TextBox1 text as the new general limit, then rereads it so the box shows
    ''' the stored value.
    ''' </summary>
    Private Sub BunifuImageButton5_Click(sender As Object, e As EventArgs) Handles BunifuImageButton5.Click

        Try

            Dim objeto As MontoLimiteDB = New MontoLimiteDB()
            objeto.users_id = login.idUsuario
            objeto.monto = TextBox1.Text

            Dim json As String = JsonConvert.SerializeObject(objeto)
            Dim byteArray As Byte() = Encoding.UTF8.GetBytes(json)

            Dim Respuesta As String = ApiService.SendRequest("users", byteArray, "application/json", "POST", "saveLimiteGeneral", Nothing)

            If Respuesta = "OK" Then

                MsgBox("Limite General Actualizado Correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")

            Else
                MsgBox(Respuesta, MsgBoxStyle.Critical, "Mensaje del Sistema")
            End If


            actualizarLimiteGeneral()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            If Con.State = ConnectionState.Open Then

                Con.Close()
            End If
        End Try
    End Sub
End Class
