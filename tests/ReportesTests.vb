Imports System.Drawing
Imports System.Drawing.Printing
Imports SyvoLia

Public Class ReportesTests
    ''' <summary>
    ''' The day every expected figure below belongs to; the test that leaves the date pickers
    ''' untouched finds no tickets at all.
    ''' </summary>
    Private ReadOnly dia As New Date(2026, 8, 1)

    <Fact>
    Public Sub DashboardCuadraLasTaquillasDelUsuarioEnElRango()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     Dim d = Forms.Dashboard
                     d.BunifuDatepicker1.Value = dia
                     d.BunifuDatepicker2.Value = dia
                     ' Searching the day must raise no message box, since any text Mensajes
                     ' collects makes this assertion fail.
                     Assert.Empty(Mensajes(Sub() Clic(d.BunifuFlatButton1)))
                     ' Each row's last column is the first amount minus the next three: for
                     ' taquilla1, 530 − 3,000 − 200 − 33 = −2,703, and for taquilla2, 80 − 2,400 −
                     ' 0 − 9.60 = −2,329.60.
                     Assert.Equal({({"taquilla1", "530.00", "3,000.00", "200.00", "33.00", "-2,703.00"}),
                                   ({"taquilla2", "80.00", "2,400.00", "0.00", "9.60", "-2,329.60"})}, Filas(d.BunifuCustomDataGrid1))
                     ' The second grid keeps the same column rule on smaller figures: 2 − 60 − 0 −
                     ' 0.24 = −58.24 for taquilla2.
                     Assert.Equal({"taquilla2", "2.00", "60.00", "0.00", "0.24", "-58.24"}, Filas(d.BunifuCustomDataGrid2)(1))
                     ' The bolívar labels are column sums over both rows: 530 + 80 = 610, 3,000 +
                     ' 2,400 = 5,400, 33 + 9.60 = 42.60, and −2,703 − 2,329.60 = −5,032.60.
                     Assert.Equal({"Bs. 610.00", "Bs. 5,400.00", "Bs. 42.60", "Bs. 200.00", "Bs. -5,032.60", "Bs. 3,000.00", "$. 15.25", "$. 75.00"},
                                  {d.Label1.Text, d.Label2.Text, d.Label3.Text, d.Label6.Text, d.Label11.Text, d.Label12.Text, d.Label5.Text, d.Label17.Text})
                     Assert.Equal({"5", "1", "2", "1", "1", "1"}, {d.Label4.Text, d.Label7.Text, d.Label8.Text, d.Label9.Text, d.Label10.Text, d.Label18.Text})
                     ' The net total is negative here, and a negative net is expected to be shown
                     ' in dark red.
                     Assert.Equal(Color.DarkRed, d.Label11.ForeColor)
                 End Sub)
    End Sub

    <Fact>
    Public Sub EnVivoRefrescaElDiaDeHoyHastaQueSeDetiene()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     Dim d = Forms.Dashboard
                     d.BunifuDatepicker1.Value = dia
                     d.BunifuDatepicker2.Value = dia
                     ' A first search fills the grid with the chosen day, so the later empty grid
                     ' shows that the live refresh replaced those rows.
                     Clic(d.BunifuFlatButton1)
                     ' Today has no tickets: a refresh clears the grid and says so.
                     Dim vistos = Mensajes(Sub()
                                               ' The first click starts the live refresh and the
                                               ' second one stops it, after Durante lets 900 ms of
                                               ' timer ticks run.
                                               Clic(d.BunifuFlatButton2)
                                               Durante(900)
                                               Clic(d.BunifuFlatButton2)
                                           End Sub)
                     Assert.Contains("No se encontraron resultados", vistos)
                     Assert.Empty(Filas(d.BunifuCustomDataGrid1))
                     ' After the second click the timer must be off, so no further refresh can
                     ' repaint the grid.
                     Assert.False(d.Timer1.Enabled)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ResumenCuadraElUsuarioPorLoteria()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     Clic(Forms.Principal.BunifuFlatButton2)
                     Dim r = Forms.Resumen
                     r.BunifuDatepicker1.Value = dia
                     r.BunifuDatepicker2.Value = dia
                     Assert.Empty(Mensajes(Sub() Clic(r.BunifuFlatButton1)))
                     ' Grouped by lottery instead of by user, the rows still sum to the Dashboard
                     ' totals: 510 + 20 + 80 = 610 and 31 + 2 + 9.60 = 42.60; Triple Zulia nets 20
                     ' − 2 = 18.
                     Assert.Equal({({"Lotto Activo", "510.00", "3,000.00", "200.00", "31.00", "-2,721.00"}),
                                   ({"Triple Zulia", "20.00", "0.00", "0.00", "2.00", "18.00"}),
                                   ({"La Granjita", "80.00", "2,400.00", "0.00", "9.60", "-2,329.60"})}, Filas(r.BunifuCustomDataGrid1))
                     Assert.Equal({"Bs. 610.00", "Bs. 5,400.00", "Bs. 42.60", "Bs. 200.00", "Bs. -5,032.60", "Bs. 3,000.00", "$. 75.00"},
                                  {r.Label1.Text, r.Label2.Text, r.Label3.Text, r.Label6.Text, r.Label11.Text, r.Label12.Text, r.Label10.Text})
                     Assert.Equal({"5", "1", "2", "1", "1", "1"}, {r.Label4.Text, r.Label7.Text, r.Label8.Text, r.Label9.Text, r.Label5.Text, r.Label18.Text})
                     ' En Vivo refreshes today, which has no tickets, whatever range the pickers hold.
                     Assert.Equal({"No se encontraron resultados"}, Mensajes(Sub()
                                                                                Clic(r.BunifuFlatButton2)
                                                                                Durante(5500)
                                                                            End Sub))
                     Assert.Empty(Filas(r.BunifuCustomDataGrid1))
                 End Sub)
    End Sub

    <Fact>
    Public Sub TicketsAnuladosListaLosDelDiaYAbreSuDetalle()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     Dim detalle As List(Of String()) = Nothing
                     ' The list window is checked inside alAbrir, since it is open there, and it
                     ' is presumably modal.
                     Mensajes(Sub() Clic(Forms.Principal.BunifuFlatButton3),
                              alAbrir:=Sub(f)
                                           Dim t = DirectCast(f, TicketsAnulados)
                                           t.ListLoterias.SelectedValue = 1
                                           t.BunifuDatepicker1.Value = dia
                                           ' Lottery 1 is selected before the search, so only that
                                           ' lottery's annulled tickets are listed.
                                           Assert.Empty(Mensajes(Sub() Clic(t.BunifuImageButton1)))
                                           Assert.Equal({({"2", "taquilla1", "2", "200.00", "5.00", "ANULADO"})}, Filas(t.BunifuCustomDataGrid1))
                                           ' The two footer labels equal the amount columns of the
                                           ' single row, 200.00 and 5.00.
                                           Assert.Equal({"200.00", "5.00"}, {t.BunifuCustomLabel2.Text, t.BunifuCustomLabel4.Text})
                                           ' Double-clicking row 0 opens the ticket's detail
                                           ' window; its rows are copied out while it is open and
                                           ' checked after the outer call returns.
                                           Mensajes(Sub() DobleClic(t.BunifuCustomDataGrid1, 0), alAbrir:=Sub(d) detalle = Filas(DirectCast(d, DetalleTicket).BunifuCustomDataGrid1))
                                       End Sub)
                     ' The detail line carries the same 200.00 and 5.00 as the list row, now split
                     ' out with its lottery, number, animal and draw.
                     Assert.Equal({({"Lotto Activo", "3", "Ciempies", "9 AM", "200.00", "5.00", "ANULADO"})}, detalle)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TicketsPagadosListaLosDelDiaConSusPremios()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     Mensajes(Sub() Clic(Forms.Principal.BunifuFlatButton4),
                              alAbrir:=Sub(f)
                                           Dim t = DirectCast(f, TicketsPagados)
                                           ' The paid ticket is searched on the day after the
                                           ' reference day.
                                           t.BunifuDatepicker1.Value = dia.AddDays(1)
                                           Assert.Empty(Mensajes(Sub() Clic(t.BunifuImageButton1)))
                                           Assert.Equal({({"6", "taquilla1", "5", "10.00", "0.20", "Pagado", "6,000.00", "120.00"})}, Filas(t.BunifuCustomDataGrid1))
                                           ' The footers repeat the prize columns of the one paid
                                           ' row, 6,000.00 and 120.00.
                                           Assert.Equal({"6,000.00", "120.00"}, {t.BunifuCustomLabel2.Text, t.BunifuCustomLabel4.Text})
                                       End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DetalleMuestraElEstatusDeCadaLineaYLosNumerosDelTriple()
        Ejecutar(Sub()
                     Entrar("taquilla1", "taq123")
                     Dim lineas As New List(Of String())
                     For Each numero In {3, 5}
                         ' The ticket number is set on the form before ShowDialog, and the rows of
                         ' tickets 3 and 5 are appended in that order.
                         Forms.DetalleTicket.ticket = numero
                         Mensajes(Sub() Forms.DetalleTicket.ShowDialog(), alAbrir:=Sub(d) lineas.AddRange(Filas(DirectCast(d, DetalleTicket).BunifuCustomDataGrid1)))
                     Next
                     ' A triple number such as 123 has an empty third column, unlike an animal
                     ' number, and each line carries its own status.
                     Assert.Equal({({"Lotto Activo", "1", "Carnero", "9 AM", "100.00", "2.50", "Ganador"}),
                                   ({"Lotto Activo", "2", "Toro", "9 AM", "60.00", "1.50", "Activo"}),
                                   ({"Triple Zulia", "123", "", "1 PM", "20.00", "0.50", "Activo"})}, lineas)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnDiaSinTicketsLoDiceYDejaTodoEnCero()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     Dim d = Forms.Dashboard
                     ' With the pickers at their initial values, the search finds nothing, so the
                     ' grid stays empty and the totals read zero.
                     Assert.Equal({"No se encontraron resultados"}, Mensajes(Sub() Clic(d.BunifuFlatButton1)))
                     Assert.Empty(Filas(d.BunifuCustomDataGrid1))
                     Assert.Equal("Bs. 0.00", d.Label1.Text)
                     Mensajes(Sub() Clic(Forms.Principal.BunifuFlatButton3),
                              alAbrir:=Sub(f)
                                           Dim t = DirectCast(f, TicketsAnulados)
                                           Assert.Equal({"No se encontraron resultados"}, Mensajes(Sub() Clic(t.BunifuImageButton1)))
                                           ' An empty search writes "0", not "0.00", into the
                                           ' annulled-ticket footers.
                                           Assert.Equal({"0", "0"}, {t.BunifuCustomLabel2.Text, t.BunifuCustomLabel4.Text})
                                       End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LasLoteriasSonTodasParaElPerfil3YLasPropiasParaLosDemas()
        Dim listas As New List(Of String())
        Dim usuarios As String()() = {New String() {"master", "master123"}, New String() {"taquilla1", "taq123"}}
        For Each credenciales In usuarios
            ' A local copy binds the lambda to this iteration's pair of credentials.
            Dim par = credenciales
            Ejecutar(Sub()
                         Entrar(par(0), par(1))
                         Mensajes(Sub() Clic(Forms.Principal.BunifuFlatButton4),
                                  alAbrir:=Sub(f)
                                               Dim t = DirectCast(f, TicketsPagados)
                                               listas.Add(t.ListLoterias.Items.Cast(Of LoteriasDB)().Select(Function(l) l.nombre).ToArray())
                                               ' Selecting lottery 3 reloads the draw list, and
                                               ' both users get the same draws.
                                               t.ListLoterias.SelectedValue = 3
                                               listas.Add(t.ListSorteos.Items.Cast(Of SorteosDB)().Select(Function(s) s.mostrar).ToArray())
                                           End Sub)
                     End Sub)
        Next
        Assert.Equal({({"Todos", "Lotto Activo", "La Granjita", "Triple Zulia"}), ({"Todos", "1 PM", "5 PM"}),
                      ({"Todos", "Lotto Activo", "Triple Zulia"}), ({"Todos", "1 PM", "5 PM"})}, listas)
    End Sub

    <Fact>
    Public Sub ImprimirDibujaTituloFilasYTotales()
        Dim renglones As New List(Of Integer)
        ' The reference day has one annulled ticket, while the day before has none.
        For Each buscada In {dia, dia.AddDays(-1)}
            Dim fecha = buscada
            Ejecutar(Sub()
                         Entrar("admin", "admin123")
                         Mensajes(Sub() Clic(Forms.Principal.BunifuFlatButton3),
                                  alAbrir:=Sub(f)
                                               Dim t = DirectCast(f, TicketsAnulados)
                                               t.BunifuDatepicker1.Value = fecha
                                               Mensajes(Sub() Clic(t.BunifuImageButton1))
                                               ' PreviewPrintController renders each printed page
                                               ' to an image instead of sending it to a printer, so
                                               ' the output can be measured.
                                               Dim vista As New PreviewPrintController()
                                               t.PrintDocument1.PrintController = vista
                                               Clic(t.BunifuImageButton3)
                                               ' Single requires the printout to be exactly one
                                               ' page.
                                               renglones.Add(Bandas(vista.GetPreviewPageInfo().Single().Image))
                                           End Sub)
                     End Sub)
        Next
        ' Title and totals, with one row of tickets on the first day and none the day before.
        Assert.Equal({3, 2}, renglones)
    End Sub

    ''' <summary>
    ''' The number of bands of text on a printed page.
    ''' </summary>
    Private Function Bandas(pagina As Image) As Integer
        ' The page is redrawn at a fixed 850 × 1100 size over white, so transparent areas count as
        ' blank and both runs are measured alike.
        Using imagen As New Bitmap(850, 1100)
            Using g = Graphics.FromImage(imagen)
                g.Clear(Color.White)
                g.DrawImage(pagina, 0, 0, 850, 1100)
            End Using
            ' A band is a run of rows with ink, apart from the next by at least four blank rows.
            Dim cuenta = 0, blancas = 4
            For y = 0 To imagen.Height - 1
                Dim fila = y
                ' Only dark pixels, with a red value under 200, count as ink, so faint gray pixels
                ' leave a row blank.
                If Enumerable.Range(0, imagen.Width).Any(Function(x) imagen.GetPixel(x, fila).R < 200) Then
                    ' An inked row opens a new band only after four or more blank rows. A shorter
                    ' gap is treated as spacing inside the same band, such as between lines of the
                    ' title.
                    If blancas >= 4 Then cuenta += 1
                    blancas = 0
                Else
                    blancas += 1
                End If
            Next
            Return cuenta
        End Using
    End Function
End Class
