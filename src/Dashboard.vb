Public Class Dashboard
    ''' <summary>
    ''' seg counts timer ticks since the last automatic refresh. It goes back to 0 on every fifth
    ''' tick.
    ''' </summary>
    Dim seg As Integer = 0
    ''' <summary>
    ''' acumulado grows by 5 on each automatic refresh. When it reaches 120 (24 refreshes, or 120
    ''' ticks), the tick handler stops the timer and resets it.
    ''' </summary>
    Dim acumulado As Decimal = 0
    Dim sw As Boolean = False
    Private Sub Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Both pickers start at today, so a first manual refresh covers only the current day.
        BunifuDatepicker1.Value = Now.Date
        BunifuDatepicker2.Value = Now.Date

    End Sub

    Private Sub BunifuFlatButton1_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton1.Click
        ' Stops automatic refreshing and clears act, so the toggle button's next click starts it
        ' again. It then loads the chosen range, with both dates sent as yyyy-MM-dd strings.
        Timer1.Stop()
        act = False
        actualizar(BunifuDatepicker1.Value.ToString("yyyy-MM-dd"), BunifuDatepicker2.Value.ToString("yyyy-MM-dd"))
    End Sub

    Private Sub BunifuFlatButton2_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton2.Click
        ' act tells this toggle whether Timer1 is running. Stopping here keeps seg and acumulado
        ' as they are, so a later start carries on the same count.
        If act = False Then
            Timer1.Start()
            act = True
        Else
            Timer1.Stop()
            act = False
        End If
    End Sub

    ''' <summary>
    ''' Shared by both buttons and the tick handler. Visual Basic allows a field to be declared
    ''' below the code that uses it.
    ''' </summary>
    Dim act As Boolean = False
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        seg = seg + 1
        If seg = 5 Then
            ' Automatic refreshes ignore the pickers and always load today's figures.
            actualizar(Now.ToString("yyyy-MM-dd"), Now.ToString("yyyy-MM-dd"))
            acumulado = acumulado + seg
            seg = 0
        End If
        ' Checked on every tick. acumulado only changes right after seg is reset, so seg is
        ' already 0 when the timer stops here.
        If acumulado >= 120 Then
            Timer1.Stop()
            act = False
            acumulado = 0
        End If
    End Sub

    ''' <summary>
    ''' Fills both grids and all summary labels for the date range. Fields ending in D go to the
    ''' second grid and the "$." labels; the others go to the first grid and the "Bs." labels. All
    ''' totals start at Decimal's default of 0.
    ''' </summary>
    Sub actualizar(fecha_ini As String, fecha_fin As String)
        Dim venta, premio, comision, anulado, ventas_totales, pendientes As Decimal
        Dim ventas_total, premio_total, comision_total, anulado_total, resultados_banca, ventas_totalD, resultados_bancaD, pendientesD As Decimal
        Dim ventaD, premioD, comisionD, anuladoD, ventas_totalesD As Decimal
        Dim pendientes_total, comision_totalD, anulado_totalD, premio_totalD, pendientes_totalD As Decimal
        Try
            ' The grids are cleared before the call, so an empty, refused or failed response
            ' leaves them empty. The labels keep their earlier values in that case.
            BunifuCustomDataGrid1.Rows.Clear()
            BunifuCustomDataGrid2.Rows.Clear()
            Dim datos = ApiService.cuadreCajaGeneral(fecha_ini, fecha_fin, login.idUsuario)
            If datos IsNot Nothing Then
                If datos("msg") = "" Then

                    ' Each entry in data is one user's row, and its user value is the first column
                    ' in both grids.
                    For Each i As Object In datos("data")
                        comision = i("comision")
                        premio = i("premio")
                        venta = i("venta")
                        anulado = i("anulado")
                        pendientes = i("pendiente")


                        comisionD = i("comisionD")
                        premioD = i("premioD")
                        ventaD = i("ventaD")
                        anuladoD = i("anuladoD")
                        pendientesD = i("pendienteD")

                        ' The net result for a row is sales minus prizes, commission and voided
                        ' amounts. For example, 100 − 30 − 10 − 5 gives 55. Pending amounts take
                        ' no part in this result.
                        ventas_totales = venta - premio - comision - anulado
                        ventas_totalesD = ventaD - premioD - comisionD - anuladoD

                        BunifuCustomDataGrid1.Rows.Add(i("user"), venta.ToString("N2"), premio.ToString("N2"), anulado.ToString("N2"), comision.ToString("N2"), ventas_totales.ToString("N2"))
                        BunifuCustomDataGrid2.Rows.Add(i("user"), ventaD.ToString("N2"), premioD.ToString("N2"), anuladoD.ToString("N2"), comisionD.ToString("N2"), ventas_totalesD.ToString("N2"))
                        ventas_total = ventas_total + venta
                        comision_total = comision_total + comision
                        anulado_total = anulado_total + anulado
                        premio_total = premio_total + premio
                        ' Pending amounts appear only in the totals, never in the grid rows.
                        pendientes_total = pendientes_total + pendientes
                        resultados_banca = resultados_banca + ventas_totales
                        ventas_totalD = ventas_totalD + ventaD
                        comision_totalD = comision_totalD + comisionD
                        anulado_totalD = anulado_totalD + anuladoD
                        premio_totalD = premio_totalD + premioD
                        pendientes_totalD = pendientes_totalD + pendientesD
                        resultados_bancaD = resultados_bancaD + ventas_totalesD


                    Next
                    Label1.Text = "Bs. " + ventas_total.ToString("N2")
                    Label2.Text = "Bs. " + premio_total.ToString("N2")
                    Label3.Text = "Bs. " + comision_total.ToString("N2")
                    Label6.Text = "Bs. " + anulado_total.ToString("N2")
                    Label11.Text = "Bs. " + resultados_banca.ToString("N2")
                    Label12.Text = "Bs. " + pendientes_total.ToString("N2")

                    Label5.Text = "$. " + ventas_totalD.ToString("N2")
                    Label13.Text = "$. " + premio_totalD.ToString("N2")
                    Label14.Text = "$. " + comision_totalD.ToString("N2")
                    Label15.Text = "$. " + anulado_totalD.ToString("N2")
                    Label16.Text = "$. " + resultados_bancaD.ToString("N2")
                    Label17.Text = "$. " + pendientes_totalD.ToString("N2")

                    ' Ticket counts are fetched only after the sales call succeeds. If more than
                    ' one row comes back, the last row's values stay on the labels.
                    Dim totalTicket = ApiService.totalTicketsGeneral(fecha_ini, fecha_fin, login.idUsuario)
                    For Each fila In totalTicket
                        Label4.Text = fila("totalTickets").ToString
                        Label7.Text = fila("totalAnulados").ToString
                        Label8.Text = fila("totalGanadores").ToString
                        Label9.Text = fila("totalPagados").ToString
                        Label10.Text = fila("totalPendientes").ToString
                        Label18.Text = fila("totalTicketsD").ToString
                    Next

                    ' Each label takes its colour from the result in its own currency.
                    If resultados_banca >= 0 Then
                        Label11.ForeColor = Color.Black
                    Else
                        Label11.ForeColor = Color.DarkRed
                    End If
                    Label16.ForeColor = If(resultados_bancaD >= 0, Color.DarkGreen, Color.DarkRed)

                Else
                    ' A non-empty msg from the server is shown as a warning, and nothing else is
                    ' updated.
                    MsgBox(datos("msg"), MsgBoxStyle.Exclamation, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            ' On any exception, the shared connection is closed if it is still open.
            If Conexion.Con.State = ConnectionState.Open Then Conexion.Con.Close()
        End Try
    End Sub


    Private Sub BunifuCustomLabel14_Click(sender As Object, e As EventArgs) Handles BunifuCustomLabel14.Click

    End Sub

    Private Sub BunifuCustomLabel14_MouseHover(sender As Object, e As EventArgs) Handles BunifuCustomLabel14.MouseHover
        ' The hand cursor is set on both hover and mouse move, so it shows while the pointer is
        ' over this label.
        Cursor.Current = Cursors.Hand
    End Sub

    Private Sub BunifuCustomLabel14_MouseMove(sender As Object, e As MouseEventArgs) Handles BunifuCustomLabel14.MouseMove
        Cursor.Current = Cursors.Hand
    End Sub
End Class
