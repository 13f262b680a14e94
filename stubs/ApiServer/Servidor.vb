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
                Dim partes = ctx.Request.Url.AbsolutePath.Trim("/"c).Split("/"c).Select(AddressOf Uri.UnescapeDataString).ToArray()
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
        End Select
        Return Nothing
    End Function

    Private Function Tabla(nombre As String) As JArray
        Return CType(datos(nombre), JArray)
    End Function

    Private Function Campos(fila As JToken, ParamArray nombres As String()) As JObject
        Return New JObject(nombres.Select(Function(n) New JProperty(n, fila(n))))
    End Function
End Module
