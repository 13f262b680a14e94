Public Class TicketsPagados
    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub
    Private Sub ListLoterias_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListLoterias.SelectedIndexChanged
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Binding a DataSource before ValueMember is set raises this event while SelectedValue
            ' is still a whole item rather than an id, so non-numeric values are skipped until
            ' binding finishes.
            If IsNumeric(ListLoterias.SelectedValue) Then
                Dim sor = ApiService.getSorteosActivos(ListLoterias.SelectedValue)
                If sor IsNot Nothing Then
                    Dim lista_sor = New List(Of SorteosDB)

                    Dim obj As New SorteosDB
                    obj.id = 0
                    obj.mostrar = "Todos"
                    lista_sor.Add(obj)

                    For Each row In sor
                        Dim obj_sor = New SorteosDB
                        obj_sor.id = row("id")
                        obj_sor.mostrar = row("mostrar")
                        lista_sor.Add(obj_sor)
                    Next
                    ListSorteos.DataSource = lista_sor
                    ListSorteos.DisplayMember = "mostrar"
                    ListSorteos.ValueMember = "id"
                Else
                    MsgBox("No hubo comunicacion con el servidor, por favor intente de nuevo", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub TicketsPagados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim loterias = Nothing
            ' Profile 3 sees every active lottery; any other profile only sees the lotteries
            ' returned for its own user id.
            If login.perfil_id = 3 Then
                loterias = ApiService.getLoteriasActivas()
            Else
                loterias = ApiService.getLoteriasActivasByUser(login.idUsuario)
            End If
            If loterias IsNot Nothing Then
                Dim lista_loterias = New List(Of LoteriasDB)

                Dim obj As New LoteriasDB
                obj.id = 0
                obj.nombre = "Todos"
                lista_loterias.Add(obj)

                For Each row In loterias
                    Dim obj_loteria = New LoteriasDB
                    obj_loteria.id = row("id")
                    obj_loteria.nombre = row("nombre")
                    lista_loterias.Add(obj_loteria)
                Next
                ListLoterias.DataSource = lista_loterias
                ListLoterias.DisplayMember = "nombre"
                ListLoterias.ValueMember = "id"
            End If
            ' The date filter starts at today.
            Me.BunifuDatepicker1.Value = Now()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Rows are cleared first, so a failed or empty search leaves the grid blank instead of
            ' showing the previous results.
            Me.BunifuCustomDataGrid1.Rows.Clear()

            Dim tickets = ApiService.rptTicketsPagados(ListLoterias.SelectedValue, ListSorteos.SelectedValue, Me.BunifuDatepicker1.Value.ToString("yyyy-MM-dd"))

            If tickets IsNot Nothing Then
                ' An empty "msg" means success; any text there is treated as "no results" and the
                ' totals are reset to 0.
                If tickets("msg") = "" Then

                    Dim contador_premio As Decimal = 0
                    Dim contador_premioD As Decimal = 0

                    ' Holds the id of the previous row, so a run of consecutive rows for the same
                    ' ticket adds only one grid line; rows with the same id that are not next to
                    ' each other each get their own line.
                    Dim validador = ""
                    For Each row In tickets("data")
                        Dim estatus_text = ""

                        If validador <> row("id").ToString() Then
                            Select Case CInt(row("estatus"))
                                Case 1
                                    estatus_text = "Activo"
                                Case 2
                                    estatus_text = "Ganador"
                                Case 3
                                    estatus_text = "Pagado"
                                Case Else
                                    estatus_text = "No Definido"
                            End Select

                            Me.BunifuCustomDataGrid1.Rows.Add(row("id"), row("name"), row("numero"), CDec(row("monto")).ToString("N2"), CDec(row("montoD")).ToString("N2"), estatus_text, CDec(row("total_premio")).ToString("N2"), CDec(row("total_premioD")).ToString("N2"))
                        End If

                        validador = row("id").ToString()

                        ' The totals add every row, duplicates included. Two consecutive rows for
                        ' one ticket, each with total_premio 50, add 100 while the grid shows a
                        ' single line. Each value is rounded to two decimals through its "N2"
                        ' string before it is added.
                        contador_premio = contador_premio + CDec(row("total_premio")).ToString("N2")
                        contador_premioD = contador_premioD + CDec(row("total_premioD")).ToString("N2")
                    Next
                    Me.BunifuCustomLabel2.Text = contador_premio.ToString("N2")
                    Me.BunifuCustomLabel4.Text = contador_premioD.ToString("N2")
                Else
                    MsgBox("No se encontraron resultados", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
                    Me.BunifuCustomLabel2.Text = "0"
                    Me.BunifuCustomLabel4.Text = "0"
                End If
            Else
                MsgBox("No se encontraron resultados", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
                Me.BunifuCustomLabel2.Text = "0"
                Me.BunifuCustomLabel4.Text = "0"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Me.BunifuCustomLabel2.Text = "0"
            Me.BunifuCustomLabel4.Text = "0"
        End Try

        Cursor.Current = Cursors.Default
    End Sub

    Private Sub BunifuCustomDataGrid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellDoubleClick
        If Me.BunifuCustomDataGrid1.CurrentRow Is Nothing Then Exit Sub
        ' Column 0 holds the ticket id. It is set on DetalleTicket's default instance before that
        ' instance is shown modally.
        DetalleTicket.ticket = Me.BunifuCustomDataGrid1.CurrentRow.Cells(0).Value
        DetalleTicket.ShowDialog()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' The footer joins each total's caption label with its amount, with three spaces
            ' between the two pairs.
            Impresion.DibujarListado(e, BunifuCustomLabel3.Text, BunifuDatepicker1.Value, BunifuCustomDataGrid1, BunifuCustomLabel1.Text & BunifuCustomLabel2.Text & "   " & BunifuCustomLabel5.Text & BunifuCustomLabel4.Text)
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            ' After a MySQL error the shared connection is closed if it was left open, so the next
            ' use does not find it busy.
            If Conexion.Con.State = ConnectionState.Open Then
                Conexion.Con.Close()
            End If
        End Try
    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        ' Print raises the PrintPage handler above, which draws the current grid and totals.
        Me.PrintDocument1.Print()
    End Sub
End Class
