' Shows a report of voided tickets. On load it fills the lottery list, and each change of lottery
' reloads the draw list for that lottery. The search button sends the chosen lottery, draw and
' date to the report service, then fills the grid and the two amount totals. Double-clicking a row
' opens the ticket detail dialog, and the print button draws the grid and totals through the
' shared printing helper. The search reads the lists' selected values, so the lists must be filled
' first.
Imports MySql.Data.MySqlClient
Public Class TicketsAnulados

    Private Sub TicketsAnulados_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim resultado = Nothing
            ' Profile 3 gets every active lottery; any other profile gets only the lotteries tied
            ' to the logged-in user's id.
            If login.perfil_id = 3 Then
                resultado = ApiService.getLoteriasActivas()
            Else
                resultado = ApiService.getLoteriasActivasByUser(login.idUsuario)
            End If
            If Not resultado Is Nothing Then
                Dim loterias As New List(Of LoteriasDB)
                Dim loteria As New LoteriasDB
                loteria.id = 0
                loteria.nombre = "Todos"
                loterias.Add(loteria)
                For Each registro In resultado
                    Dim aux As New LoteriasDB
                    aux.id = registro("id")
                    aux.nombre = registro("nombre")
                    loterias.Add(aux)
                Next
                ListLoterias.DataSource = loterias
                ListLoterias.DisplayMember = "nombre"
                ListLoterias.ValueMember = "id"
            End If
            ' The date picker starts at the current moment, so a first search covers today.
            BunifuDatepicker1.Value = Now
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
        ' This sits outside the Try, so the wait cursor is reset even after an error message.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Try
            Dim totalAnulados As Decimal
            Dim totalAnuladosD As Decimal
            ' Old rows are cleared first so that repeated searches do not pile up in the grid.
            BunifuCustomDataGrid1.Rows.Clear()
            ' The date is sent as year-month-day text, for example 2024-03-05, whatever the
            ' display culture.
            Dim resultado = ApiService.rptTicketsAnulados(ListLoterias.SelectedValue, ListSorteos.SelectedValue, BunifuDatepicker1.Value.ToString("yyyy-MM-dd"))
            If Not resultado Is Nothing Then
                ' Rows are read only when the reply's msg field is empty; any other message is
                ' handled like no results.
                If resultado("msg") = "" Then
                    Dim aux As String = ""
                    For Each registro As Object In resultado("data")
                        Dim statusDes As String = ""
                        ' aux holds the previous record's id, so consecutive records with the same
                        ' id give one grid row: ids 5, 5, 7 produce two rows.
                        If (aux <> registro("id").ToString()) Then
                            ' Status codes 0 to 3 map to fixed labels, and any other code shows as
                            ' No Definido.
                            Select Case CInt(registro("estatus"))
                                Case 0
                                    statusDes = "ANULADO"
                                Case 1
                                    statusDes = "Activo"
                                Case 2
                                    statusDes = "Ganador"
                                Case 3
                                    statusDes = "Pagado"
                                Case Else
                                    statusDes = "No Definido"
                            End Select
                            BunifuCustomDataGrid1.Rows.Add(registro("id"), registro("name"), registro("numero"), CDec(registro("monto")).ToString("N2"), CDec(registro("montoD")).ToString("N2"), statusDes)
                        End If
                        aux = registro("id").ToString()
                        ' The totals add every record, including repeats of an id that got no new
                        ' grid row, with each amount rounded to two decimals first.
                        totalAnulados += CDec(registro("monto")).ToString("N2")
                        totalAnuladosD += CDec(registro("montoD")).ToString("N2")
                    Next
                    BunifuCustomLabel2.Text = totalAnulados.ToString("N2")
                    BunifuCustomLabel4.Text = totalAnuladosD.ToString("N2")
                Else
                    MsgBox("No se encontraron resultados", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
                    BunifuCustomLabel2.Text = "0"
                    BunifuCustomLabel4.Text = "0"
                End If
            Else
                MsgBox("No se encontraron resultados", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
                BunifuCustomLabel2.Text = "0"
                BunifuCustomLabel4.Text = "0"
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            BunifuCustomLabel2.Text = "0"
            BunifuCustomLabel4.Text = "0"
        End Try

    End Sub

    Private Sub ListLoterias_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListLoterias.SelectedIndexChanged
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Setting DataSource before ValueMember raises this event while SelectedValue is still
            ' the item object, so the numeric check skips that call.
            If IsNumeric(ListLoterias.SelectedValue) Then
                Dim resultado = ApiService.getSorteosActivos(ListLoterias.SelectedValue)
                If Not resultado Is Nothing Then
                    Dim sorteos As New List(Of SorteosDB)
                    Dim sorteo As New SorteosDB
                    sorteo.id = 0
                    sorteo.mostrar = "Todos"
                    sorteos.Add(sorteo)
                    For Each registro In resultado
                        Dim aux As New SorteosDB
                        aux.id = registro("id")
                        aux.mostrar = registro("mostrar")
                        sorteos.Add(aux)
                    Next
                    ListSorteos.DataSource = sorteos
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

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub

    Private Sub BunifuCustomDataGrid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellDoubleClick
        If BunifuCustomDataGrid1.CurrentRow Is Nothing Then Exit Sub
        ' The first column holds the ticket id, which the detail dialog reads before it opens
        ' modally.
        DetalleTicket.ticket = BunifuCustomDataGrid1.CurrentRow.Cells(0).Value
        DetalleTicket.ShowDialog()
    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        PrintDocument1.Print()
    End Sub

    Private Sub PrintDocument1_PrintPage(sender As Object, e As Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Try
            ' The footer joins each caption label with its total, with three spaces between the
            ' two pairs.
            Impresion.DibujarListado(e, BunifuCustomLabel3.Text, BunifuDatepicker1.Value, BunifuCustomDataGrid1, BunifuCustomLabel1.Text & BunifuCustomLabel2.Text & "   " & BunifuCustomLabel5.Text & BunifuCustomLabel4.Text)
        Catch ex As MySqlException
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            ' A database error here also closes the shared connection if it was left open.
            If Conexion.Con.State = ConnectionState.Open Then Conexion.Con.Close()
        End Try
    End Sub
End Class
