' Lists the draws of the lottery picked in ComboBox1 in a grid, loads one into the edit fields on
' double-click, and saves it back through ApiService as UTF-8 JSON. Load fills the lottery combo,
' which fires the selection handler and so Recargar. idselect is the id of the draw being edited;
' zero means the next save creates a draw, and Limpiar, a lottery change and every successful save
' reset it. Profile 3 may create draws and set the display value; other profiles can only update a
' loaded draw, keeping its display value from the server.
Imports Newtonsoft.Json

Public Class Sorteos

    ''' <summary>
    ''' Zero sends a "save" request on the next save; any other value sends an "update" for that id.
    ''' </summary>
    Dim idselect As Integer
    ''' <summary>
    ''' The mostrar value as fetched on double-click, so users without profile 3 send it unchanged
    ''' whatever TextBox2 holds.
    ''' </summary>
    Dim sorteoSeleccionado As String
    Private Sub Recargar()
        Dim estado As String
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Filtered by the selected lottery id and the current user; Nothing is treated as a
            ' failed server call, while a missing key in a returned item throws into the Catch.
            Dim listado = ApiService.getSorteos(ComboBox1.SelectedValue, login.idUsuario)
            If listado IsNot Nothing Then
                ' Rows are cleared only when a list came back, so a failed call leaves the
                ' previous rows visible.
                BunifuCustomDataGrid1.Rows.Clear()
                For Each obj As Object In listado
                    ' estatus "1" shows "Activado" and any other value "Desactivado"; the
                    ' double-click handler uses the same mapping.
                    If obj("estatus").ToString = "1" Then
                        estado = "Activado"
                    Else
                        estado = "Desactivado"
                    End If
                    ' Column 0 keeps the id that the double-click handler reads back.
                    BunifuCustomDataGrid1.Rows.Add(obj("id"), obj("sorteo").ToString, obj("mostrar").ToString, estado)
                Next
            Else
                MsgBox("No hubo comunicacion con el servidor, por favor intente de nuevo", vbExclamation, "Mensaje del Sistema")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
        ' Placed after the Try block so the cursor is restored after the error box as well.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Also runs when Load assigns the lottery list as DataSource, so the grid fills without a
    ''' manual pick. A draw loaded from another lottery is let go, so the next save does not move it.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        idselect = 0
        Recargar()
    End Sub
    Private Sub Sorteos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim lotesL = Nothing
            'Loterias
            If login.perfil_id = 3 Then
                lotesL = ApiService.getLoterias
            Else
                lotesL = ApiService.getLoteriasByUser(login.idUsuario)
            End If

            If lotesL IsNot Nothing Then
                Dim listado As New List(Of LoteriasDB)
                For Each oj As Object In lotesL
                    Dim lot As New LoteriasDB()
                    lot.id = oj("id")
                    lot.nombre = oj("nombre")
                    listado.Add(lot)
                Next
                ' DisplayMember and ValueMember are set before DataSource so SelectedValue is
                ' already the id when the change event runs Recargar.
                ComboBox1.DisplayMember = "nombre"
                ComboBox1.ValueMember = "id"
                ComboBox1.DataSource = listado
                ' Only profile 3 can change the status; for others it stays whatever the
                ' double-click loaded.
                If login.perfil_id <> 3 Then
                    ComboBox2.Enabled = False
                Else
                    ComboBox2.Enabled = True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        ' Hidden rather than closed, so the form keeps its fields and idselect if shown again.
        Me.Hide()
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Limpiar()
    End Sub
    Private Sub Limpiar()
        TextBox1.Text = ""
        TextBox2.Text = ""
        ' An empty status text makes the save handler's check fail, so a cleared form cannot be
        ' saved.
        ComboBox2.Text = ""
        idselect = 0
    End Sub
    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim _estatus = 0, response = ""

            ' All four fields must be filled; otherwise the click does nothing and shows no
            ' message.
            If TextBox1.Text <> "" And TextBox2.Text <> "" And ComboBox2.Text <> "" And ComboBox1.Text <> "" Then
                ' Any text other than "Activado" sends estatus 0.
                If ComboBox2.Text = "Activado" Then _estatus = 1
                If idselect <> 0 Then
                    Dim SorteoUpEdit As New SorteosDB
                    SorteoUpEdit.id = idselect
                    SorteoUpEdit.sorteo = TextBox1.Text
                    If login.perfil_id = 3 Then
                        SorteoUpEdit.mostrar = TextBox2.Text
                    Else
                        SorteoUpEdit.mostrar = sorteoSeleccionado
                    End If
                    SorteoUpEdit.loterias_id = ComboBox1.SelectedValue
                    SorteoUpEdit.estatus = _estatus
                    ' The local time stamp is sent on updates too, not only on creation.
                    SorteoUpEdit.created_at = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    SorteoUpEdit.users_id = login.idUsuario
                    Dim myContent2 = JsonConvert.SerializeObject(SorteoUpEdit)
                    Dim buffer2 = System.Text.Encoding.UTF8.GetBytes(myContent2)
                    response = ApiService.SendRequest("sorteos", buffer2, "application/json", "POST", "update", Nothing)
                    ' Only the exact text "success" counts; any other response text is shown as
                    ' the error.
                    If response = "success" Then
                        ' Limpiar runs before Recargar, so idselect is zero again and the next
                        ' save is treated as a new draw.
                        Limpiar()
                        MsgBox("Sorteo Actualizado correctamente", vbInformation, "Mensaje del Sistema")
                        Recargar()
                    Else
                        MsgBox(response, vbCritical, "Mensaje del Sistema")
                    End If
                Else
                    If login.perfil_id = 3 Then
                        Dim nuevoSorteo As New SorteosDB
                        nuevoSorteo.sorteo = TextBox1.Text
                        nuevoSorteo.mostrar = TextBox2.Text
                        nuevoSorteo.loterias_id = ComboBox1.SelectedValue
                        nuevoSorteo.estatus = _estatus
                        nuevoSorteo.created_at = Now.ToString("yyyy-MM-dd HH:mm:ss")
                        Dim myContent = JsonConvert.SerializeObject(nuevoSorteo)
                        Dim buffer = System.Text.Encoding.UTF8.GetBytes(myContent)
                        response = ApiService.SendRequest("sorteos", buffer, "application/json", "POST", "save", Nothing)
                        If response = "success" Then
                            Limpiar()
                            MsgBox("Sorteo Agregado correctamente", vbInformation, "Mensaje del Sistema")
                            Recargar()
                        Else
                            MsgBox(response, vbCritical, "Mensaje del Sistema")
                        End If
                    Else
                        ' Users without profile 3 get this message whenever no draw is loaded.
                        MsgBox("No crear sorteos nuevos, contacta con el administrador del sistema", vbInformation, "Mensaje del Sistema")
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub BunifuCustomDataGrid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellDoubleClick
        Try
            ' The id comes from the current row's first cell and is stored before the fetch, so it
            ' stays set even if getSorteo throws.
            idselect = BunifuCustomDataGrid1.CurrentRow.Cells(0).Value
            Cursor.Current = Cursors.WaitCursor
            Dim sorteo = ApiService.getSorteo(idselect)
            TextBox1.Text = sorteo("sorteo")
            TextBox2.Text = sorteo("mostrar")
            ' Kept for the update path of users without profile 3.
            sorteoSeleccionado = sorteo("mostrar")
            If sorteo("estatus").ToString = "1" Then
                ComboBox2.Text = "Activado"
            Else
                ComboBox2.Text = "Desactivado"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub
End Class
