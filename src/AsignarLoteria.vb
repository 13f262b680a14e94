Imports Newtonsoft.Json

''' <summary>
''' Declares the lottery-assignment screen: Load fills both combos, choosing a user loads that
''' user's lotteries into the grid, and the grid's action column removes one assignment.
''' </summary>
Public Class AsignarLoteria
    Private Sub AsignarLoteria_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The wait cursor is restored after the Try block, so it returns to the default
            ' whether the loads succeed or an exception was shown.
            Cursor.Current = Cursors.WaitCursor
            ' Profile 3 may assign any lottery; any other profile only its own.
            Dim lotes = Nothing
            If login.perfil_id = 3 Then
                lotes = ApiService.getLoterias()
            Else
                lotes = ApiService.getLoteriasByUser(login.idUsuario)
            End If
            ' When the lottery list is Nothing, ComboBox2 stays unbound and the users are still
            ' loaded below; the assign button then finds no numeric lottery id and sends nothing.
            If lotes IsNot Nothing Then
                Dim listado As New List(Of LoteriasDB)
                ' Each returned item is read by field name, and only id and nombre are copied into
                ' LoteriasDB objects, whose property names the combo binds to.
                For Each oj As Object In lotes
                    Dim lot As New LoteriasDB()
                    lot.id = oj("id")
                    lot.nombre = oj("nombre")
                    listado.Add(lot)
                Next
                ' No handler in this class reacts to ComboBox2's selection, so here, unlike
                ' ComboBox1, the DataSource may be set before the members.
                ComboBox2.DataSource = listado
                ComboBox2.DisplayMember = "nombre"
                ComboBox2.ValueMember = "id"
            End If
            ' The same call with the logged-in user's id fills the grid in Usuarios, so both
            ' screens offer the same users.
            Dim usuarios = ApiService.getUsuarios(login.idUsuario)
            If usuarios IsNot Nothing Then
                Dim listaUsuarios As New List(Of UsersDB)()
                For Each user In usuarios
                    Dim usuario As New UsersDB()
                    usuario.id = user("id")
                    usuario.name = user("name")
                    listaUsuarios.Add(usuario)
                Next
                ' The members go first, so that binding already hands the first user's id to
                ' SelectedValueChanged and the grid fills.
                ComboBox1.DisplayMember = "name"
                ComboBox1.ValueMember = "id"
                ComboBox1.DataSource = listaUsuarios
            End If
        Catch ex As Exception
            ' An exception while loading lotteries also skips the user list, leaving ComboBox1
            ' empty and the grid unfilled.
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Lists the lotteries of the chosen user; the hidden id is that of the assignment.
    ''' </summary>
    Private Sub cargarLoterias()
        ' Rows are cleared before the request, so a Nothing answer or an exception leaves the grid
        ' empty rather than showing the previous user's lotteries; exceptions are not caught here
        ' and reach the calling handler.
        BunifuCustomDataGrid1.Rows.Clear()
        Dim lista = ApiService.getLoteriasByUser(ComboBox1.SelectedValue)
        If lista IsNot Nothing Then
            For Each asignada In lista
                ' Column 0 holds the assignment id (users_loterias_id), not the lottery id, and
                ' CellContentClick sends it to removerLoteria.
                BunifuCustomDataGrid1.Rows.Add(asignada("users_loterias_id"), asignada("nombre"))
            Next
        End If
    End Sub

    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        ' While the combo is being bound, SelectedValue can be Nothing or not yet an id; only a
        ' numeric value such as 5 starts a load.
        If IsNumeric(ComboBox1.SelectedValue) Then cargarLoterias()
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Try
            ' Both combos need numeric ids, otherwise the click does nothing and shows no message.
            If IsNumeric(ComboBox1.SelectedValue) And IsNumeric(ComboBox2.SelectedValue) Then
                Dim asignacion As New UsersLoteriasDB()
                asignacion.users_id = ComboBox1.SelectedValue
                asignacion.loterias_id = ComboBox2.SelectedValue
                Dim buffer = System.Text.Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(asignacion))
                Dim respuesta = ApiService.SendRequest("users", buffer, "application/json", "POST", "asignarLoteria", Nothing)
                ' This call reports success as "OK", unlike the "success" that the saves in
                ' Usuarios and loterias expect; any other text is shown as the error.
                If respuesta = "OK" Then
                    MsgBox("Loteria asignada correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                    ' Reloading shows the new assignment in the grid of the user still selected in
                    ' ComboBox1.
                    cargarLoterias()
                Else
                    MsgBox(respuesta, MsgBoxStyle.Critical, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
    End Sub

    Private Sub BunifuCustomDataGrid1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellContentClick
        ' Index 2 is the Accion image column (id, Loteria, Accion).
        If e.ColumnIndex = 2 Then
            If MsgBox("Esta seguro de quitar la loteria al usuario?", MsgBoxStyle.YesNo, "Mensaje del Sistema") = MsgBoxResult.Yes Then
                Try
                    ' Reads cell 0 of the current row, the one the click has made current, which
                    ' holds the assignment id written by cargarLoterias.
                    Dim respuesta = ApiService.removerLoteria(BunifuCustomDataGrid1.CurrentRow.Cells(0).Value)
                    If respuesta = "OK" Then
                        MsgBox("Loteria removida correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                    Else
                        MsgBox("No se pudo remover la loteria seleccionada", MsgBoxStyle.Critical, "Mensaje del Sistema")
                    End If
                    ' The grid is reloaded whether the removal succeeded or not, so it shows what
                    ' the service now returns.
                    cargarLoterias()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                End Try
            End If
        End If
    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        Me.Close()
    End Sub
End Class
