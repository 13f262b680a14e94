Imports System.Data.OleDb
Imports System.Data.SqlClient

''' <summary>
''' Form that shows a per-lottery summary for a date range in two parallel sets of figures: the
''' plain fields go to grid 1 and labels prefixed "Bs.", and the fields ending in D go to grid 2 and
''' labels prefixed "$.".
''' </summary>
Public Class Resumen
    Private Sub Resumen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the date part is kept, so both pickers start at midnight today.
        BunifuDatepicker1.Value = Now.Date
        BunifuDatepicker2.Value = Now.Date
    End Sub
    Private Sub BunifuFlatButton1_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton1.Click
        ' This stops live mode before a manual search. seg and acumulado are not reset here, so a
        ' later En Vivo resumes the earlier count.
        Timer1.Stop()
        ' Only the date part of each picker is sent, as a yyyy-MM-dd string, so any time of day on
        ' the pickers has no effect on the query.
        actualizar(BunifuDatepicker1.Value.ToString("yyyy-MM-dd"), BunifuDatepicker2.Value.ToString("yyyy-MM-dd"))
    End Sub

    ''' <summary>
    ''' Counts ticks since the last live refresh and goes back to 0 after each refresh, so it only
    ''' ever runs from 0 to 5.
    ''' </summary>
    Dim seg As Integer = 0
    ''' <summary>
    ''' Total seconds of live mode so far, grown in steps of 5 by Timer1_Tick and cleared only when
    ''' it reaches 60.
    ''' </summary>
    Dim acumulado As Decimal = 0
    Dim sw As Boolean = False
    Private Sub BunifuFlatButton2_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton2.Click
        ' The counters are not reset here, so if a run was interrupted, the first refresh comes
        ' after the remaining ticks, not a full 5.
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        seg = seg + 1
        ' With a 1000 ms interval, this refreshes every 5 ticks. Each refresh adds 5 to acumulado,
        ' so live mode stops after 12 refreshes, about 60 seconds.
        If seg = 5 Then
            ' Live refreshes always query today as both start and end date and ignore the pickers.
            actualizar(Now.ToString("yyyy-MM-dd"), Now.ToString("yyyy-MM-dd"))
            ' seg is always 5 at this point, so this adds exactly 5 per refresh.
            acumulado = acumulado + seg
            seg = 0
        End If
        ' The check runs after the refresh on the same tick, so the twelfth refresh still happens
        ' before the timer stops.
        If acumulado >= 60 Then
            Timer1.Stop()
            acumulado = 0
        End If
    End Sub
    ''' <summary>
    ''' Fetches the summary for the given date strings and the current user, fills both grids one
    ''' row per lottery, sums every column into the total labels, and then loads the ticket counts
    ''' with a second call.
    ''' </summary>
    Sub actualizar(fecha_ini As String, fecha_fin As String)
        Try
            Dim comision As Decimal
            Dim premio As Decimal
            Dim venta As Decimal
            Dim anulado As Decimal
            Dim ventatotal As Decimal

            Dim comisionD As Decimal
            Dim premioD As Decimal
            Dim ventaD As Decimal
            Dim anuladoD As Decimal
            Dim ventatotalD As Decimal

            Dim pendiente As Decimal
            Dim pendienteD As Decimal

            Dim venta_av As Decimal = 0
            Dim comision_av As Decimal = 0
            Dim anulado_av As Decimal = 0
            Dim premio_av As Decimal = 0
            Dim ventatotal_av As Decimal = 0

            Dim pendiente_av As Decimal = 0

            Dim venta_avD As Decimal = 0
            Dim comision_avD As Decimal = 0
            Dim anulado_avD As Decimal = 0
            Dim premio_avD As Decimal = 0
            Dim ventatotal_avD As Decimal = 0

            Dim pendiente_avD As Decimal = 0

            ' The grids are cleared before the call, so an API error or an exception leaves them
            ' empty.
            BunifuCustomDataGrid1.Rows.Clear()
            BunifuCustomDataGrid2.Rows.Clear()


            ' The result is read by key: "msg" holds an error text and "data" holds the rows. If
            ' the result is Nothing, no message is shown, the grids stay cleared and the labels
            ' keep their old values.
            Dim obj = ApiService.cuadreCajaUser(fecha_ini, fecha_fin, Principal.user.ToString)
            If obj IsNot Nothing Then
                ' An empty message means success; any other text is shown to the user and the
                ' labels are left untouched.
                If obj("msg") = "" Then 'no hubo error
                    For Each Dr As Object In obj("data")
                        ' Each field is converted implicitly to Decimal, so a missing or
                        ' non-numeric value throws and ends in the Catch message, with any rows
                        ' already added left in the grids.
                        comision = Dr("comision")
                        premio = Dr("premio")
                        venta = Dr("venta")
                        anulado = Dr("anulado")
                        pendiente = Dr("pendiente")

                        comisionD = Dr("comisionD")
                        premioD = Dr("premioD")
                        ventaD = Dr("ventaD")
                        anuladoD = Dr("anuladoD")
                        pendienteD = Dr("pendienteD")

                        ' Net result per lottery is sales minus prizes, commission and voids. For
                        ' example, 1000 - 300 - 100 - 50 = 550.
                        ventatotal = venta - premio - comision - anulado
                        ventatotalD = ventaD - premioD - comisionD - anuladoD
                        ' N2 gives two decimals with the current culture's group separators. For
                        ' example, 1234.5 becomes 1,234.50 under a culture that uses commas.
                        BunifuCustomDataGrid1.Rows.Add(Dr("loteria"), venta.ToString("N2"), premio.ToString("N2"), anulado.ToString("N2"), comision.ToString("N2"), ventatotal.ToString("N2"))
                        BunifuCustomDataGrid2.Rows.Add(Dr("loteria"), ventaD.ToString("N2"), premioD.ToString("N2"), anuladoD.ToString("N2"), comisionD.ToString("N2"), ventatotalD.ToString("N2"))

                        venta_av += venta
                        comision_av += comision
                        anulado_av += anulado
                        premio_av += premio
                        ' The pending amount is not shown in either grid; it only appears in the
                        ' totals labels.
                        pendiente_av += pendiente

                        ventatotal_av += ventatotal

                        venta_avD += ventaD
                        comision_avD += comisionD
                        anulado_avD += anuladoD
                        premio_avD += premioD
                        pendiente_avD += pendienteD

                        ventatotal_avD += ventatotalD
                    Next
                    Label1.Text = "Bs. " & venta_av.ToString("N2")
                    Label2.Text = "Bs. " & premio_av.ToString("N2")
                    Label3.Text = "Bs. " & comision_av.ToString("N2")
                    Label6.Text = "Bs. " & anulado_av.ToString("N2")
                    Label11.Text = "Bs. " & ventatotal_av.ToString("N2")
                    Label12.Text = "Bs. " & pendiente_av.ToString("N2")
                    Label13.Text = "$. " & venta_avD.ToString("N2")
                    Label14.Text = "$. " & premio_avD.ToString("N2")
                    Label15.Text = "$. " & comision_avD.ToString("N2")
                    Label16.Text = "$. " & anulado_avD.ToString("N2")
                    Label17.Text = "$. " & ventatotal_avD.ToString("N2")
                    Label10.Text = "$. " & pendiente_avD.ToString("N2")

                    ' Ticket counts are requested only after a successful summary, using the same
                    ' dates and user.
                    Dim objT = ApiService.totalTickets(fecha_ini, fecha_fin, Principal.user.ToString)
                    ' Each row overwrites the labels, so if several rows come back, only the last
                    ' one stays on screen.
                    For Each Dr As Object In objT
                        Label4.Text = Dr("totalTickets").ToString
                        Label7.Text = Dr("totalAnulados").ToString
                        Label8.Text = Dr("totalGanadores").ToString
                        Label9.Text = Dr("totalPagados").ToString
                        Label5.Text = Dr("totalPendientes").ToString
                        Label18.Text = Dr("totalTicketsD").ToString
                    Next

                    ' Each net label is coloured by the sign of its own currency's total.
                    If ventatotal_av >= 0 Then
                        ' Non-negative values use Black here but DarkGreen on the "$." label, so
                        ' the two currencies show positive results in different colours.
                        Label11.ForeColor = Color.Black
                    Else
                        Label11.ForeColor = Color.DarkRed
                    End If
                    Label17.ForeColor = If(ventatotal_avD >= 0, Color.DarkGreen, Color.DarkRed)
                Else
                    MsgBox(obj("msg"), MsgBoxStyle.Exclamation, "Mensaje del Sistema")
                End If
            End If
            ' The shared connection is closed on the normal path after both API calls.
            Conexion.Con.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            ' The connection state is checked before closing, because the exception may have come
            ' before any connection was opened.
            If Conexion.Con.State = ConnectionState.Open Then
                Conexion.Con.Close()
            End If
        End Try
    End Sub
End Class
