' Stand-in for the REST service that SyvoLia's ApiService calls, which cannot be had here.
' It listens on localhost at the port given as its first argument, loads datos.json from its own
' folder and keeps every write in memory. Each path answers as its callers in SyvoLia read it; where
' they read null it sends an empty body, which JavaScriptSerializer reads as Nothing.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json.Linq

Public Module Servidor
    Private ReadOnly cerrojo As New Object
    Private datos As JObject
    Private escucha As HttpListener

    Sub Main(args As String())
        Iniciar(CInt(args(0)))
        Console.WriteLine("Servidor en http://localhost:" & args(0) & "/")
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Loads datos.json anew, dropping what was written, and listens on the port if not already.
    ''' </summary>
    Public Sub Iniciar(puerto As Integer)
        SyncLock cerrojo
            datos = JObject.Parse(File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(Servidor).Assembly.Location), "datos.json")))
        End SyncLock
        If escucha IsNot Nothing Then Exit Sub
        escucha = New HttpListener()
        escucha.Prefixes.Add("http://localhost:" & puerto & "/")
        escucha.Start()
        Dim hilo As New Thread(AddressOf Atender) With {.IsBackground = True}
        hilo.Start()
    End Sub

    Private Sub Atender()
        Do
            Dim ctx = escucha.GetContext()
            Dim respuesta As String
            Try
                Dim cuerpo = New StreamReader(ctx.Request.InputStream).ReadToEnd()
                ' Url.AbsolutePath would decode an escaped slash into a path separator: the raw path
                ' keeps each part whole.
                Dim partes = ctx.Request.RawUrl.Split("?"c)(0).Trim("/"c).Split("/"c).Select(AddressOf Uri.UnescapeDataString).ToArray()
                SyncLock cerrojo
                    respuesta = Responder(partes, cuerpo)
                End SyncLock
                If respuesta Is Nothing Then
                    ctx.Response.StatusCode = 404
                    respuesta = "Ruta desconocida: " & ctx.Request.Url.AbsolutePath
                End If
            Catch ex As Exception
                ctx.Response.StatusCode = 500
                respuesta = ex.Message
            End Try
            Dim bytes = Encoding.UTF8.GetBytes(respuesta)
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.KeepAlive = False
            ctx.Response.ContentType = "application/json; charset=utf-8"
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        Loop
    End Sub

    ''' <summary>
    ''' The answer to one request, Nothing when no route matches.
    ''' </summary>
    Private Function Responder(p As String(), cuerpo As String) As String
        If p.Length < 2 Then Return Nothing
        Select Case p(0) & "/" & p(1)
            Case "login/entrar"
                Dim usuario = Tabla("users").FirstOrDefault(Function(u) u("name").ToString() = p(2) AndAlso u("password").ToString() = p(3) AndAlso CInt(u("estatus")) = 1)
                If usuario Is Nothing Then Return ""
                Return Campos(usuario, "id", "name", "perfil_id").ToString()
            Case "loterias/getActivas"
                Return Lista(Tabla("loterias").Where(Function(l) CInt(l("estatus")) = 1), "id", "nombre")
            Case "loterias/getActivasByUser"
                Return Lista(LoteriasDe(CInt(p(2))).Where(Function(l) CInt(l("estatus")) = 1), "id", "nombre")
            Case "sorteos/getActivos"
                Dim loteria = CInt(p(2))
                Return Lista(Tabla("sorteos").Where(Function(x) CInt(x("estatus")) = 1 AndAlso (loteria = 0 OrElse CInt(x("loterias_id")) = loteria)), "id", "mostrar")
            Case "tickets/detalleTicket"
                Dim ticket = Fila("tickets", CInt(p(2)))
                If ticket Is Nothing Then Return ""
                Dim filas As New JArray
                For Each d In Tabla("detalle_tickets").Where(Function(x) CInt(x("tickets_id")) = CInt(ticket("id")))
                    Dim animal = Fila("animalitos", CInt(d("animalitos_id")))
                    filas.Add(New JObject From {{"loteria", Fila("loterias", CInt(d("loterias_id")))("nombre")},
                        {"nAnimalito", If(animal Is Nothing, New JValue(""), animal("numero"))}, {"numeros", d("numeros")},
                        {"animalito", If(animal Is Nothing, New JValue(""), animal("nombre"))}, {"mostrar", Fila("sorteos", CInt(d("sorteos_id")))("mostrar")},
                        {"monto", d("monto")}, {"tasa", ticket("tasa")}, {"estatusDetalle", d("estatus")}})
                Next
                Return filas.ToString()
            Case "reportes/cuadreCajaGeneral"
                Return Cuadre(Lineas(CInt(p(4)), p(2), p(3)).GroupBy(Function(l) l.Taquilla("name").ToString()), "user")
            Case "reportes/cuadreCajaUser"
                Return Cuadre(Lineas(CInt(p(4)), p(2), p(3)).GroupBy(Function(l) Fila("loterias", CInt(l.Detalle("loterias_id")))("nombre").ToString()), "loteria")
            Case "reportes/totalTicketsGeneral", "reportes/totalTickets"
                Dim tickets = Lineas(CInt(p(4)), p(2), p(3)).Select(Function(l) l.Ticket).Distinct().ToList()
                Dim cuenta = Function(estatus As Integer()) tickets.Where(Function(t) estatus.Contains(CInt(t("estatus")))).Count()
                Return New JArray(New JObject From {{"totalTickets", tickets.Count}, {"totalAnulados", cuenta({0})}, {"totalGanadores", cuenta({2, 3})},
                    {"totalPagados", cuenta({3})}, {"totalPendientes", cuenta({2})}, {"totalTicketsD", tickets.Where(Function(t) CInt(t("dolar")) = 1).Count()}}).ToString()
            Case "reportes/ticketsAnuladosGeneral"
                Return ListaTickets(p, 0, False)
            Case "reportes/ticketsPagadosGeneral"
                Return ListaTickets(p, 3, True)
            Case "users/getAll", "users/getList"
                Return Lista(Tabla("users").Where(Function(u) CInt(u("users_id")) = CInt(p(2))), "id", "name")
            Case "users/getUser"
                Dim usuario = Fila("users", CInt(p(2)))
                If usuario Is Nothing Then Return ""
                Return Campos(usuario, "id", "name", "email", "password", "perfil_id", "estatus").ToString()
            Case "perfil/getAll"
                ' Only profile 3 may hand out profile 3.
                Dim propio = CInt(Fila("users", CInt(p(2)))("perfil_id"))
                Return Lista(Tabla("perfil").Where(Function(x) propio = 3 OrElse CInt(x("id")) <> 3), "id", "nombre")
            Case "users/save"
                Return Guardar("users", cuerpo, "success", "name", "email", "password", "perfil_id", "estatus", "users_id")
            Case "users/update"
                Return Actualizar("users", cuerpo, "success", "name", "email", "password", "perfil_id", "estatus")
            Case "users/getLoterias"
                Return New JArray(Tabla("users_loterias").Where(Function(x) CInt(x("users_id")) = CInt(p(2))).Select(
                    Function(x) New JObject From {{"id", x("loterias_id")}, {"nombre", Fila("loterias", CInt(x("loterias_id")))("nombre")}, {"users_loterias_id", x("id")}})).ToString()
            Case "users/asignarLoteria"
                Return Guardar("users_loterias", cuerpo, "OK", "users_id", "loterias_id")
            Case "users/removerLoteria"
                Return Quitar("users_loterias", CInt(p(2)))
            Case "loterias/getAll"
                Return Lista(Tabla("loterias"), "id", "nombre", "estatus", "signo", "triple", "tripleta", "polla")
            Case "loterias/getLoteria"
                Dim loteria = Fila("loterias", CInt(p(2)))
                Return If(loteria Is Nothing, "", loteria.ToString())
            Case "loterias/save"
                Return Guardar("loterias", cuerpo, "success", "nombre", "estatus", "signo", "triple", "tripleta", "polla")
            Case "loterias/update"
                Return Actualizar("loterias", cuerpo, "success", "nombre", "estatus", "signo", "triple", "tripleta", "polla")
            Case "sorteos/getAll"
                Return Lista(Tabla("sorteos").Where(Function(x) CInt(x("loterias_id")) = CInt(p(2))), "id", "sorteo", "mostrar", "estatus")
            Case "sorteos/getSorteo"
                Dim sorteo = Fila("sorteos", CInt(p(2)))
                Return If(sorteo Is Nothing, "", sorteo.ToString())
            Case "sorteos/save"
                Return Guardar("sorteos", cuerpo, "success", "loterias_id", "sorteo", "mostrar", "estatus")
            Case "sorteos/update"
                Return Actualizar("sorteos", cuerpo, "success", "loterias_id", "sorteo", "mostrar", "estatus")
            Case "animalitos/getAll"
                Dim filas As New JArray
                For Each a In Tabla("animalitos").Where(Function(x) CInt(x("loterias_id")) = CInt(p(2)))
                    Dim fila = Campos(a, "id", "numero", "nombre", "color")
                    fila("monto") = LimiteDe(CInt(p(3)), CInt(a("id")))
                    filas.Add(fila)
                Next
                Return filas.ToString()
            Case "animalitos/getAnimalito"
                Dim animal = Fila("animalitos", CInt(p(2)))
                Return If(animal Is Nothing, "", animal.ToString())
            Case "animalitos/getAnimalitoGame"
                Dim animal = Tabla("animalitos").FirstOrDefault(Function(x) CInt(x("loterias_id")) = CInt(p(2)) AndAlso x("numero").ToString() = p(3))
                Return If(animal Is Nothing, "", animal.ToString())
            Case "animalitos/save"
                Return Guardar("animalitos", cuerpo, "success", "loterias_id", "numero", "nombre", "color")
            Case "animalitos/update"
                Return Actualizar("animalitos", cuerpo, "success", "loterias_id", "numero", "nombre", "color")
            Case "animalitos_limite/save"
                Return Asignar("animalitos_limite", cuerpo, "success", {"users_id", "animalitos_id"}, "monto")
            Case "animalitos_limite/getLimite"
                Return LimiteDe(CInt(p(2)), CInt(p(3))).ToString()
            Case "animalitos/generarNumeros", "animalitos/borrarNumeros"
                ' Only a triple lottery has generated numbers: 000 to 999.
                Dim loteria = CInt(p(2))
                If CInt(Fila("loterias", loteria)("triple")) <> 1 Then Return "La loteria no es de triples"
                For Each a In Tabla("animalitos").Where(Function(x) CInt(x("loterias_id")) = loteria).ToList()
                    a.Remove()
                Next
                If p(1) = "generarNumeros" Then
                    For n = 0 To 999
                        Guardar("animalitos", New JObject From {{"loterias_id", loteria}, {"numero", n.ToString("000")}, {"nombre", n.ToString("000")}, {"color", "3"}}.ToString(), "", "loterias_id", "numero", "nombre", "color")
                    Next
                End If
                Return "success"
            Case "users/getLimiteGeneral"
                Dim limite = Tabla("limite_general").FirstOrDefault(Function(x) CInt(x("users_id")) = CInt(p(2)))
                Return If(limite Is Nothing, "", Campos(limite, "monto").ToString())
            Case "users/saveLimiteGeneral"
                Return Asignar("limite_general", cuerpo, "OK", {"users_id"}, "monto")
            Case "loterias/getLimiteLoteriaGeneral"
                Return New JArray(Tabla("limite_loterias").Where(Function(x) CInt(x("users_id")) = CInt(p(2))).Select(
                    Function(x) New JObject From {{"id", x("id")}, {"nombre", Fila("loterias", CInt(x("loterias_id")))("nombre")}, {"monto", x("monto")}, {"monto_tripleta", x("monto_tripleta")}})).ToString()
            Case "loterias/asignarLimiteLoteria"
                Return Asignar("limite_loterias", cuerpo, "OK", {"users_id", "loterias_id"}, "monto", "monto_tripleta")
            Case "loterias/removerLimiteLoteriaGeneral"
                Return Quitar("limite_loterias", CInt(p(2)))
            Case "tasa/get", "parametros/get"
                Dim registro = Tabla(p(0)).FirstOrDefault(Function(x) CInt(x("users_id")) = CInt(p(2)))
                Return If(registro Is Nothing, "", registro.ToString())
            Case "tasa/save"
                Return Asignar("tasa", cuerpo, "success", {"users_id"}, "monto")
            Case "parametros/save"
                Return Guardar("parametros", cuerpo, "true", "users_id", "comision", "monto_limite", "impresora", "encabezado", "mensaje1", "mensaje2", "mensaje3")
            Case "parametros/update"
                Return Actualizar("parametros", cuerpo, "true", "users_id", "comision", "monto_limite", "impresora", "encabezado", "mensaje1", "mensaje2", "mensaje3")
            Case "premios/getByUsers"
                Dim premios As New JArray
                For Each premio In Tabla("premios").Where(Function(x) CInt(x("users_id")) = CInt(p(2)))
                    Dim copia = CType(premio.DeepClone(), JObject)
                    copia("nombre") = Fila("loterias", CInt(premio("loterias_id")))("nombre")
                    premios.Add(copia)
                Next
                Return premios.ToString()
            Case "premios/save"
                Return Asignar("premios", cuerpo, "success", {"users_id", "loterias_id"}, "monto", "premio_terminal", "monto_terminal", "premio_aproximacion", "monto_aproximacion",
                               "monto_limite", "numero_especial", "premio_numero_especial", "premio_tripleta")
            Case "premios/del"
                Return Quitar("premios", CInt(p(2)))
        End Select
        Return Nothing
    End Function

    ''' <summary>
    ''' One line of a ticket sold by a booth, with the prize it won: its amount times the booth's
    ''' prize multiplier for that lottery, when the line won (2) or was paid (3) on a ticket that
    ''' was not voided.
    ''' </summary>
    Private Class Linea
        Public ReadOnly Ticket, Detalle, Taquilla As JToken
        Public ReadOnly Premio As Decimal
        Public Sub New(ticket As JToken, detalle As JToken, taquilla As JToken)
            Me.Ticket = ticket
            Me.Detalle = detalle
            Me.Taquilla = taquilla
            If Not Anulada AndAlso {2, 3}.Contains(CInt(detalle("estatus"))) Then
                Dim premio = Tabla("premios").FirstOrDefault(Function(x) CInt(x("users_id")) = CInt(taquilla("id")) AndAlso CInt(x("loterias_id")) = CInt(detalle("loterias_id")))
                If premio IsNot Nothing Then Me.Premio = Monto * CDec(premio("monto"))
            End If
        End Sub
        Public ReadOnly Property Monto As Decimal
            Get
                Return CDec(Detalle("monto"))
            End Get
        End Property
        Public ReadOnly Property Anulada As Boolean
            Get
                Return CInt(Ticket("estatus")) = 0
            End Get
        End Property
        ''' <summary>The booth's commission on this line: none on a voided ticket.</summary>
        Public ReadOnly Property Comision As Decimal
            Get
                Dim parametros = Tabla("parametros").FirstOrDefault(Function(x) CInt(x("users_id")) = CInt(Taquilla("id")))
                If Anulada OrElse parametros Is Nothing Then Return 0
                Return Monto * CDec(parametros("comision")) / 100
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The lines of every ticket that the booths of a user sold between two dates (yyyy-MM-dd).
    ''' </summary>
    Private Function Lineas(usuario As Integer, desde As String, hasta As String) As List(Of Linea)
        Dim res As New List(Of Linea)
        For Each taquilla In Taquillas(usuario)
            For Each t In Tabla("tickets").Where(Function(x) CInt(x("users_id")) = CInt(taquilla("id")) AndAlso
                                                     String.CompareOrdinal(x("fecha").ToString(), desde) >= 0 AndAlso String.CompareOrdinal(x("fecha").ToString(), hasta) <= 0)
                res.AddRange(Tabla("detalle_tickets").Where(Function(x) CInt(x("tickets_id")) = CInt(t("id"))).Select(Function(d) New Linea(t, d, taquilla)))
            Next
        Next
        Return res
    End Function

    ''' <summary>
    ''' The booths (profile 2) of a user: itself when it is one, and every one below it.
    ''' </summary>
    Private Function Taquillas(usuario As Integer) As List(Of JToken)
        Dim res As New List(Of JToken)
        For Each u In Tabla("users")
            If CInt(u("id")) = usuario AndAlso CInt(u("perfil_id")) = 2 Then res.Add(u)
            If CInt(u("users_id")) = usuario AndAlso CInt(u("id")) <> usuario Then res.AddRange(Taquillas(CInt(u("id"))))
        Next
        Return res
    End Function

    ''' <summary>
    ''' The cash summary of each group of lines: sales (voided tickets included), the voided part,
    ''' prizes, prizes still owed and commission, in bolívares and in dollars at each ticket's rate.
    ''' </summary>
    Private Function Cuadre(grupos As IEnumerable(Of IGrouping(Of String, Linea)), clave As String) As String
        Dim filas As New JArray
        For Each g In grupos
            Dim fila As New JObject From {{clave, g.Key}}
            Sumar(fila, "venta", g, Function(l) l.Monto)
            Sumar(fila, "anulado", g.Where(Function(l) l.Anulada), Function(l) l.Monto)
            Sumar(fila, "premio", g, Function(l) l.Premio)
            Sumar(fila, "pendiente", g.Where(Function(l) CInt(l.Detalle("estatus")) = 2), Function(l) l.Premio)
            Sumar(fila, "comision", g, Function(l) l.Comision)
            filas.Add(fila)
        Next
        Return Respuesta(filas)
    End Function

    ''' <summary>
    ''' The tickets of one status sold on a date by the booths of a user, with the amount (and the
    ''' prize) of their lines in the lottery and draw asked for (0: all).
    ''' </summary>
    Private Function ListaTickets(p As String(), estatus As Integer, conPremio As Boolean) As String
        Dim loteria = CInt(p(2)), sorteo = CInt(p(3))
        Dim filas As New JArray
        For Each g In Lineas(CInt(p(5)), p(4), p(4)).Where(Function(l) CInt(l.Ticket("estatus")) = estatus AndAlso
                                                               (loteria = 0 OrElse CInt(l.Detalle("loterias_id")) = loteria) AndAlso
                                                               (sorteo = 0 OrElse CInt(l.Detalle("sorteos_id")) = sorteo)).GroupBy(Function(l) l.Ticket)
            Dim fila As New JObject From {{"id", g.Key("id")}, {"name", g.First().Taquilla("name")}, {"numero", g.Key("numero")}, {"estatus", g.Key("estatus")}}
            Sumar(fila, "monto", g, Function(l) l.Monto)
            If conPremio Then Sumar(fila, "total_premio", g, Function(l) l.Premio)
            filas.Add(fila)
        Next
        Return Respuesta(filas)
    End Function

    ''' <summary>
    ''' Puts the sum of an amount over the lines under clave, and the same in dollars under clave D.
    ''' </summary>
    Private Sub Sumar(fila As JObject, clave As String, lineas As IEnumerable(Of Linea), monto As Func(Of Linea, Decimal))
        fila(clave) = lineas.Sum(monto)
        fila(clave & "D") = lineas.Sum(Function(l) monto(l) / CDec(l.Ticket("tasa")))
    End Sub

    ''' <summary>
    ''' {msg,data}: the rows with an empty msg, or a message when there are none.
    ''' </summary>
    Private Function Respuesta(filas As JArray) As String
        Return New JObject From {{"msg", If(filas.Count = 0, "No se encontraron resultados", "")}, {"data", filas}}.ToString()
    End Function

    ''' <summary>
    ''' The lotteries assigned to a user.
    ''' </summary>
    Private Function LoteriasDe(usuario As Integer) As IEnumerable(Of JToken)
        Return Tabla("users_loterias").Where(Function(x) CInt(x("users_id")) = usuario).Select(Function(x) Fila("loterias", CInt(x("loterias_id"))))
    End Function

    Private Function Fila(nombre As String, id As Integer) As JToken
        Return Tabla(nombre).FirstOrDefault(Function(x) CInt(x("id")) = id)
    End Function

    Private Function Lista(filas As IEnumerable(Of JToken), ParamArray nombres As String()) As String
        Return New JArray(filas.Select(Function(f) Campos(f, nombres))).ToString()
    End Function

    ''' <summary>
    ''' Adds the posted fields as a new row of a table, with the next id, and answers exito.
    ''' </summary>
    Private Function Guardar(nombre As String, cuerpo As String, exito As String, ParamArray claves As String()) As String
        Dim fila = Campos(JObject.Parse(cuerpo), claves)
        fila.AddFirst(New JProperty("id", Tabla(nombre).Select(Function(x) CInt(x("id"))).DefaultIfEmpty(0).Max() + 1))
        Tabla(nombre).Add(fila)
        Return exito
    End Function

    ''' <summary>
    ''' Replaces the posted fields of the row with the posted id, and answers exito.
    ''' </summary>
    Private Function Actualizar(nombre As String, cuerpo As String, exito As String, ParamArray claves As String()) As String
        Dim enviado = JObject.Parse(cuerpo)
        Dim actual = Fila(nombre, CInt(enviado("id")))
        If actual Is Nothing Then Return "No existe el registro " & enviado("id").ToString()
        For Each clave In claves
            actual(clave) = Valor(enviado(clave))
        Next
        Return exito
    End Function

    ''' <summary>
    ''' Removes the row with that id from a table.
    ''' </summary>
    Private Function Quitar(nombre As String, id As Integer) As String
        Dim actual = Fila(nombre, id)
        If actual Is Nothing Then Return "No existe el registro " & id
        actual.Remove()
        Return "OK"
    End Function

    ''' <summary>
    ''' Stores the posted fields in the row whose key fields hold the posted values, or in a new
    ''' row when there is none, and answers exito.
    ''' </summary>
    Private Function Asignar(nombre As String, cuerpo As String, exito As String, llaves As String(), ParamArray claves As String()) As String
        Dim enviado = JObject.Parse(cuerpo)
        Dim actual = Tabla(nombre).FirstOrDefault(Function(x) llaves.All(Function(l) x(l).ToString() = enviado(l).ToString()))
        If actual Is Nothing Then Return Guardar(nombre, cuerpo, exito, llaves.Concat(claves).ToArray())
        For Each clave In claves
            actual(clave) = Valor(enviado(clave))
        Next
        Return exito
    End Function

    ''' <summary>
    ''' A user's limit for a symbol, 0 when it has none.
    ''' </summary>
    Private Function LimiteDe(usuario As Integer, animalito As Integer) As JToken
        Dim limite = Tabla("animalitos_limite").FirstOrDefault(Function(x) CInt(x("users_id")) = usuario AndAlso CInt(x("animalitos_id")) = animalito)
        Return If(limite Is Nothing, New JValue(0), limite("monto"))
    End Function

    Private Function Tabla(nombre As String) As JArray
        Return CType(datos(nombre), JArray)
    End Function

    Private Function Campos(fila As JToken, ParamArray nombres As String()) As JObject
        Return New JObject(nombres.Select(Function(n) New JProperty(n, Valor(fila(n)))))
    End Function

    ''' <summary>
    ''' A posted whole amount such as 700.0 is kept as 700, as the shipped data holds amounts.
    ''' </summary>
    Private Function Valor(dato As JToken) As JToken
        If dato IsNot Nothing AndAlso dato.Type = JTokenType.Float AndAlso CDec(dato) = Decimal.Truncate(CDec(dato)) Then Return New JValue(CLng(dato))
        Return dato
    End Function
End Module
