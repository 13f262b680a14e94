Imports System.Net
Imports System.IO
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Web.Script.Serialization

''' <summary>
''' Wraps a remote HTTP service for the desktop client. Each function builds a URL from the base
''' address in servidor plus a route and path segments, sends the request with HttpWebRequest, and
''' returns either the raw response text or the JSON body parsed by JavaScriptSerializer into
''' loosely typed objects. Most read functions issue a GET through the shared Request and Response
''' fields, catch any failure, show its message in a critical message box and return Nothing (a few
''' return the string "error"), so callers must check the result before using it. SendRequest,
''' ticket, addResultados, addResultadosSignos, anularTicket and anularDetalleTicket have no
''' handler, so their exceptions reach the caller. Because every GET helper overwrites the shared
''' fields, calls must run one at a time, and several report and listing routes also read
''' login.idUsuario when the URL is built.
''' </summary>
Module ApiService
    ''' <summary>
    ''' Shared by the GET helpers below: each call assigns a new request here before using it, so
    ''' the field only ever holds the most recent call's request. Two calls running at once on
    ''' different threads would overwrite each other's request, so calls must not overlap.
    ''' </summary>
    Dim Request As HttpWebRequest
    ''' <summary>
    ''' Holds the response of the most recent GET helper, which closes it once the body has been
    ''' read. The POST helpers declare a local String with the same name, which hides this field
    ''' inside those functions.
    ''' </summary>
    Dim Response As HttpWebResponse

    ''' <summary>
    ''' Read from the application settings once, when the module's fields are initialised. Changing
    ''' the setting later at run time does not change servidor, which was already built from this
    ''' value.
    ''' </summary>
    Dim server As String = My.Settings.servidor
    Dim carpeta As String = ""

    Dim servidor As String = "http://" + server + carpeta

    ''' <summary>
    ''' Fetches /tasa/get/{user} and returns the parsed JSON, or Nothing on failure. The user text
    ''' is appended unescaped, so it must be a single plain path segment; a "/" inside it would add
    ''' a segment and change the route.
    ''' </summary>
    Function getTasa(user As String)
        Dim url As String = servidor + "/tasa/get/" + user
        ' The Uri is built outside the Try, so a malformed address raises UriFormatException
        ' straight to the caller, without the message box. A bad server setting or a segment the
        ' parser rejects causes this. The same layout is repeated in every GET helper below.
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            ' GetResponse blocks until the server answers. A non-success HTTP status, a timeout or
            ' a connection failure is raised as a WebException, which the Catch below handles.
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            ' The response is closed only after ReadToEnd has consumed the whole body. Closing it
            ' earlier would cut the stream short, and closing it at all frees the connection for
            ' the next call.
            Response.Close()
            ' Deserialize(Of Object) turns a JSON object into a Dictionary(Of String, Object) and
            ' a JSON array into an Object array, so callers index the result by key or position. A
            ' body that is not valid JSON throws here, still inside the Try.
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            ' Any failure in the Try, whether network, HTTP status or JSON parsing, ends here: the
            ' message is shown and Nothing is returned. Callers must therefore test for Nothing
            ' before indexing the result.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sends the two credentials as path segments of /login/entrar/{user}/{pass} and returns the
    ''' parsed JSON reply. This function escapes its segments with EscapeDataString, so "a b"
    ''' becomes "a%20b" and a "/" becomes "%2F", and each value stays exactly one segment whatever
    ''' it contains.
    ''' </summary>
    Function userIn(user As String, pass As String)
        Dim url As String = servidor + "/login/entrar/" + System.Uri.EscapeDataString(user) + "/" + System.Uri.EscapeDataString(pass)
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Takes no parameters and fetches /loterias/getAll, parsed as JSON, or Nothing on failure.
    ''' </summary>
    Function getLoterias()
        Dim url As String = servidor + "/loterias/getAll"
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same request and error handling as getLoterias; only the route differs, here
    ''' /loterias/getActivas.
    ''' </summary>
    Function getLoteriasActivas()
        Dim url As String = servidor + "/loterias/getActivas"
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches /loterias/getActivasByUser/{user}. As in getTasa, user is appended as is and must
    ''' not contain "/" or characters the Uri parser rejects.
    ''' </summary>
    Function getLoteriasActivasByUser(user As String)
        Dim url As String = servidor + "/loterias/getActivasByUser/" + user
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches /users/getLimiteGeneral/{user} and returns the parsed JSON. Despite the route's
    ''' resource name, the user is passed as text, not as an Integer.
    ''' </summary>
    Function getLimiteGeneral(user As String)
        Dim url As String = servidor + "/users/getLimiteGeneral/" + user
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches /loterias/getActivasByUserTripletas/{user}. Besides the route, it follows the same
    ''' steps as getLoteriasActivasByUser.
    ''' </summary>
    Function getLoteriasActivasByUserTripletas(user As String)
        Dim url As String = servidor + "/loterias/getActivasByUserTripletas/" + user
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Integer ids are converted with ToString, so they never need escaping: id 7 gives
    ''' /loterias/getLoteria/7. The result is the parsed JSON, or Nothing on failure.
    ''' </summary>
    Function getLoteria(id As Integer)
        Dim url As String = servidor + "/loterias/getLoteria/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Fetches one record by numeric id from /sorteos/getSorteo/{id}, for example
    ''' /sorteos/getSorteo/12 for id 12.
    ''' </summary>
    Function getSorteo(id As Integer)
        Dim url As String = servidor + "/sorteos/getSorteo/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Appends idlot and then user, in that order: getSorteos(5, "abc") requests
    ''' /sorteos/getAll/5/abc. Swapping the arguments would still build a valid URL, but for a
    ''' different record.
    ''' </summary>
    Function getSorteos(idlot As Integer, user As String)
        Dim url As String = servidor + "/sorteos/getAll/" + idlot.ToString + "/" + user
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Overload of the parameterless getSignos further down; Visual Basic picks one by argument
    ''' count. This one requests /signo/getAll/{idlot}, for example /signo/getAll/3.
    ''' </summary>
    Function getSignos(idlot As Integer)
        Dim url As String = servidor + "/signo/getAll/" + idlot.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' The route ends with a trailing "/", which is kept as written in the request. The reply is
    ''' parsed as JSON.
    ''' </summary>
    Function getConfiguracion()
        Dim url As String = servidor + "/configuracion/getConfig/"
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches a single record by id from /animalitos/getAnimalito/{id}.
    ''' </summary>
    Function getAnimalito(id As Integer)
        Dim url As String = servidor + "/animalitos/getAnimalito/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The second segment is not a parameter: it is login.idUsuario, read when the URL is built.
    ''' That value must be set before the call, and idlot 4 gives /animalitos/getAll/4/{that value}.
    ''' </summary>
    Function getAnimalitos(idlot As Integer)
        Dim url As String = servidor + "/animalitos/getAll/" + idlot.ToString + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' accion becomes the route segment under /animalitos/, so the caller chooses the endpoint:
    ''' accion "x" with idlot 3 requests /animalitos/x/3. The body is returned as raw text without
    ''' JSON parsing. On failure this returns the literal string "error", not Nothing, so callers
    ''' must compare against that string.
    ''' </summary>
    Function generarAutomatico(idlot As Integer, accion As String) As String
        Dim url As String = servidor + "/animalitos/" + accion + "/" + idlot.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Return readIt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")

            Return "error"
        End Try
    End Function


    ''' <summary>
    ''' Fetches /perfil/getAll/{user} and returns the parsed JSON. user is appended unescaped.
    ''' </summary>
    Function getPerfiles(user As String)
        Dim url As String = servidor + "/perfil/getAll/" + user
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' id is declared ByRef but is only read, so the caller's variable is never changed. The route
    ''' is /users/getAll/{id}.
    ''' </summary>
    Function getUsuarios(ByRef id As String)
        Dim url As String = servidor + "/users/getAll/" + id
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same as getUsuarios except for the route, /users/getList/{id}. id is ByRef but only read.
    ''' </summary>
    Function listUsuarios(ByRef id As String)
        Dim url As String = servidor + "/users/getList/" + id
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Takes a numeric id, unlike getUsuarios, and requests /users/getUser/{id}, for example
    ''' /users/getUser/9.
    ''' </summary>
    Function getUsuario(id As Integer)
        Dim url As String = servidor + "/users/getUser/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Generic sender that writes jsonDataBytes as the request body with the given method and
    ''' content type, and returns the raw response text without parsing it. It has no Try, so
    ''' network and HTTP status errors reach the caller as exceptions, and no message box is shown.
    ''' It uses a local request object rather than the shared Request field.
    ''' </summary>
    Function SendRequest(tabla As String, jsonDataBytes As Byte(), contentType As String,
        method As String, accion As String, Optional usuario As String = Nothing) As String
        Dim Response As String
        Dim url As String = ""

        ' Only an omitted or Nothing usuario gives the two-segment route: tabla "users" with
        ' accion "add" becomes /users/add. Any other value adds a third segment, as in
        ' /users/add/5.
        If usuario Is Nothing Then

            url = servidor + "/" + tabla + "/" + accion

        Else
            url = servidor + "/" + tabla + "/" + accion + "/" + usuario
        End If

        Dim uri = New Uri(url)
        Dim httpRequest As HttpWebRequest = HttpWebRequest.Create(uri)
        ' ContentLength must be set before GetRequestStream opens the body, and it must equal the
        ' number of bytes written below; otherwise the request fails when it is sent.
        httpRequest.ContentLength = jsonDataBytes.Length
        httpRequest.ContentType = contentType
        ' The method string is used verbatim. A method that cannot carry a body, such as GET,
        ' makes GetRequestStream throw a ProtocolViolationException.
        httpRequest.Method = method
        ' The body is written and the stream closed before GetResponse is called, because the
        ' request is not fully sent until its body is complete. The explicit Close followed by the
        ' Using's Dispose only closes the stream twice, which is harmless.
        Using stream = httpRequest.GetRequestStream()
            stream.Write(jsonDataBytes, 0, jsonDataBytes.Length)
            stream.Close()

            ' The nested Using blocks dispose the reader first and the response stream last, once
            ' the whole body has been read into the local Response string.
            Using responseStream = httpRequest.GetResponse().GetResponseStream()

                Using reader = New StreamReader(responseStream)
                    Response = reader.ReadToEnd()
                End Using
            End Using
        End Using
        ' Returns the raw body, which the caller must deserialize itself if it holds JSON.
        Return Response
    End Function
    ''' <summary>
    ''' Returns the raw text of /configuracion/hora/ without JSON parsing. Like generarAutomatico,
    ''' it returns the literal "error" on failure rather than Nothing.
    ''' </summary>
    Function getHora() As String
        Dim url As String = servidor + "/configuracion/hora/"
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Return readIt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return "error"
        End Try
    End Function
    ''' <summary>
    ''' Builds the URL with &amp;, which converts the two Integers to text: idUser 4 and idAnimalito
    ''' 12 give /animalitos_limite/getLimite/4/12. The body is returned as raw text rather than
    ''' parsed JSON, and Nothing is returned on failure.
    ''' </summary>
    Function getAnimalitosLimite(idUser As Integer, idAnimalito As Integer)
        Dim url As String = servidor & "/animalitos_limite/getLimite/" & idUser & "/" & idAnimalito
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Return readIt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Takes no parameters and fetches /loterias/getLoteriasAnimalitos, parsed as JSON.
    ''' </summary>
    Function getLoteriasAnimalitos()
        Dim url As String = servidor + "/loterias/getLoteriasAnimalitos"
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same as getLoteriasAnimalitos except for the route, /loterias/getLoteriasTriples.
    ''' </summary>
    Function getLoteriasTriples()
        Dim url As String = servidor + "/loterias/getLoteriasTriples"
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Fetches /sorteos/getActivos/{idlot}. Unlike getSorteos, no user segment is appended.
    ''' </summary>
    Function getSorteosActivos(idlot As Integer)
        Dim url As String = servidor + "/sorteos/getActivos/" + idlot.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Requests /tickets/ultimoTicket/{id} and returns the parsed JSON, or Nothing after showing
    ''' the error message.
    ''' </summary>
    Function getUltimoTicket(id As Integer)
        Dim url As String = servidor + "/tickets/ultimoTicket/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Fetches /parametros/get/{id}, for example /parametros/get/1 for id 1.
    ''' </summary>
    Function getParametros(id As Integer)
        Dim url As String = servidor + "/parametros/get/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Parameterless overload of getSignos. It requests /signo/getAll/ with a trailing "/" and no
    ''' idlot segment.
    ''' </summary>
    Function getSignos()
        Dim url As String = servidor + "/signo/getAll/"
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' numero is text appended unescaped after idlot: idlot 2 with numero "05" gives
    ''' /animalitos/getAnimalitoGame/2/05. Passing the value as a String keeps any leading zeros
    ''' that an Integer would drop.
    ''' </summary>
    Function getAnimalitoGame(idlot As Integer, numero As String)
        Dim url As String = servidor + "/animalitos/getAnimalitoGame/" + idlot.ToString + "/" + numero
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Chooses between two routes depending on signo, then runs the usual GET, JSON parse and error
    ''' handling. fecha is inserted as a raw segment, so it must not contain "/".
    ''' </summary>
    Function cupos(animalito As Integer, fecha As String, sorteo As Integer, signo As Integer, loteria As Integer)
        Dim url As String = ""
        ' A non-zero signo selects cuposSigno and inserts signo before loteria: (10, f, 3, 2, 1)
        ' gives /detalle_tickets/cuposSigno/10/f/3/2/1. A signo of 0 gives
        ' /detalle_tickets/cupos/10/f/3/1, with the signo segment left out.
        If signo <> 0 Then
            url = servidor + "/detalle_tickets/cuposSigno/" + animalito.ToString + "/" + fecha + "/" + sorteo.ToString + "/" + signo.ToString + "/" + loteria.ToString
        Else
            url = servidor + "/detalle_tickets/cupos/" + animalito.ToString + "/" + fecha + "/" + sorteo.ToString + "/" + loteria.ToString
        End If

        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Returns the raw text of /tickets/maxTicket/. On failure it returns Nothing, unlike getHora,
    ''' which returns "error".
    ''' </summary>
    Function maxTicket() As String
        Dim url As String = servidor + "/tickets/maxTicket/"
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"

            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Return readIt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Sends a fixed POST of jsonDataBytes to the server root, servidor followed by "/", and
    ''' returns the raw reply text. As in SendRequest, there is no Try, so exceptions reach the
    ''' caller.
    ''' </summary>
    Function ticket(jsonDataBytes As Byte(), contentType As String) As String
        Dim Response As String

        Dim url As String = servidor + "/"
        Dim uri = New Uri(url)
        Dim httpRequest As HttpWebRequest = HttpWebRequest.Create(uri)
        ' Set type to POST
        httpRequest.ContentLength = jsonDataBytes.Length
        httpRequest.ContentType = contentType
        httpRequest.Method = "POST"
        ' The body must be fully written and closed before GetResponse sends the request;
        ' ContentLength, set above, must match the number of bytes written.
        Using stream = httpRequest.GetRequestStream()
            stream.Write(jsonDataBytes, 0, jsonDataBytes.Length)
            stream.Close()

            Using responseStream = httpRequest.GetResponse().GetResponseStream()

                Using reader = New StreamReader(responseStream)
                    Response = reader.ReadToEnd()
                End Using
            End Using
        End Using
        Return Response
    End Function

    ''' <summary>
    ''' Fetches /tickets/imprimir/{id} and returns the parsed JSON, or Nothing on failure.
    ''' </summary>
    Function getTicket(id As Integer)
        Dim url As String = servidor + "/tickets/imprimir/" + id.ToString()
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Looks a ticket up by num at /tickets/getTicket/{num}, for example /tickets/getTicket/150 for
    ''' num 150.
    ''' </summary>
    Function getTicketTraer(num As Integer)
        Dim url As String = servidor + "/tickets/getTicket/" + num.ToString()
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Despite the similar name, this uses a different route from getTicketTraer:
    ''' /tickets/traerTicket/{id}.
    ''' </summary>
    Function getTicketTraerDetalle(id As Integer)
        Dim url As String = servidor + "/tickets/traerTicket/" + id.ToString()
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches /tickets/detalleTicket/{id}, parsed as JSON.
    ''' </summary>
    Function getDetalleTicket(id As Integer)
        Dim url As String = servidor + "/tickets/detalleTicket/" + id.ToString()
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' serial is an Integer, so it is sent in plain decimal form, for example
    ''' /tickets/getTicketSerial/98765.
    ''' </summary>
    Function getTicketSerial(serial As Integer)
        Dim url As String = servidor + "/tickets/getTicketSerial/" + serial.ToString()
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Appends id and then idlot: (40, 2) requests /tickets/copiaTicket/40/2.
    ''' </summary>
    Function getCopiaTicket(id As Integer, idlot As Integer)
        Dim url As String = servidor + "/tickets/copiaTicket/" + id.ToString + "/" + idlot.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' fecha is already a String, so its ToString returns the same text. It is inserted as one raw
    ''' segment and must not contain "/".
    ''' </summary>
    Function getTicketAnular(num As Integer, fecha As String)
        Dim url As String = servidor + "/tickets/getTicketAnular/" + num.ToString + "/" + fecha.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Three segments in the order num, fecha, sorteo, with sorteo passed as text: (8, f, "3")
    ''' gives /tickets/getTicketAnularDetalle/8/f/3.
    ''' </summary>
    Function getTicketAnularDetalle(num As Integer, fecha As String, sorteo As String)
        Dim url As String = servidor + "/tickets/getTicketAnularDetalle/" + num.ToString + "/" + fecha.ToString + "/" + sorteo
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Returns the raw text of /tickets/anularTicket/{id}. There is no Try here, so a WebException
    ''' or any other failure reaches the caller with no message box, which the caller must handle.
    ''' It still uses the shared Request and Response fields.
    ''' </summary>
    Function anularTicket(id As Integer) As String
        Dim url As String = servidor + "/tickets/anularTicket/" + id.ToString
        Dim uri = New Uri(url)

        Request = HttpWebRequest.Create(uri)
        Request.Method = "GET"
        Response = Request.GetResponse
        Dim ReadStream As New StreamReader(Response.GetResponseStream)
        Dim readIt As String = ReadStream.ReadToEnd
        Response.Close()
        Return readIt

    End Function

    ''' <summary>
    ''' Appends id and then sorteo, for example /tickets/anularDetalleTicket/8/3. Like anularTicket,
    ''' it has no handler, so exceptions propagate to the caller.
    ''' </summary>
    Function anularDetalleTicket(id As Integer, sorteo As Integer) As String
        Dim url As String = servidor + "/tickets/anularDetalleTicket/" + id.ToString + "/" + sorteo.ToString
        Dim uri = New Uri(url)

        Request = HttpWebRequest.Create(uri)
        Request.Method = "GET"
        Response = Request.GetResponse
        Dim ReadStream As New StreamReader(Response.GetResponseStream)
        Dim readIt As String = ReadStream.ReadToEnd
        Response.Close()
        Return readIt

    End Function

    ''' <summary>
    ''' Fetches /tickets/getAnularDetalle/{id} and parses the reply as JSON. Unlike the two
    ''' functions above, it catches failures and returns Nothing.
    ''' </summary>
    Function getAnularDetalle(id As Integer)
        Dim url As String = servidor + "/tickets/getAnularDetalle/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Appends idlot and then fecha: idlot 2 requests /resultados/getResultados/2/{fecha}. fecha
    ''' must be a single path segment.
    ''' </summary>
    Function getResultados(idlot As Integer, fecha As String)
        Dim url As String = servidor + "/resultados/getResultados/" + idlot.ToString + "/" + fecha
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches one result by id from /resultados/getResultado/{id}.
    ''' </summary>
    Function getResultado(id As Integer)
        Dim url As String = servidor + "/resultados/getResultado/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Issues a GET to /resultados/eliminar/{id} and returns the body as raw text, not parsed JSON.
    ''' Because the function has no declared type, the text comes back as an Object, which is
    ''' Nothing on failure.
    ''' </summary>
    Function reversarResultado(id As Integer)
        Dim url As String = servidor + "/resultados/eliminar/" + id.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Return readIt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Three segments, idlot, fecha and sorteo, for example
    ''' /resultados/verificarResultado/2/{fecha}/5. The reply is returned as raw text, not parsed.
    ''' </summary>
    Function verificarResultado(idlot As Integer, fecha As String, sorteo As Integer)
        Dim url As String = servidor + "/resultados/verificarResultado/" + idlot.ToString + "/" + fecha + "/" + sorteo.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Return readIt
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' POSTs jsonDataBytes to /resultados/addResultado and returns the raw reply text. There is no
    ''' Try, so errors reach the caller.
    ''' </summary>
    Function addResultados(jsonDataBytes As Byte(), contentType As String) As String
        Dim Response As String
        Dim url As String = servidor + "/resultados/addResultado"
        Dim uri = New Uri(url)
        Dim httpRequest As HttpWebRequest = HttpWebRequest.Create(uri)
        ' Set type to POST
        httpRequest.ContentLength = jsonDataBytes.Length
        httpRequest.ContentType = contentType
        httpRequest.Method = "POST"
        Using stream = httpRequest.GetRequestStream()
            stream.Write(jsonDataBytes, 0, jsonDataBytes.Length)
            stream.Close()

            Using responseStream = httpRequest.GetResponse().GetResponseStream()

                Using reader = New StreamReader(responseStream)
                    Response = reader.ReadToEnd()
                End Using
            End Using
        End Using
        Return Response
    End Function

    ''' <summary>
    ''' Uses the same route and the same body handling as addResultados, so the two behave
    ''' identically; a change to that route must be made in both.
    ''' </summary>
    Function addResultadosSignos(jsonDataBytes As Byte(), contentType As String) As String
        Dim Response As String
        Dim url As String = servidor + "/resultados/addResultado"
        Dim uri = New Uri(url)
        Dim httpRequest As HttpWebRequest = HttpWebRequest.Create(uri)
        ' Set type to POST
        httpRequest.ContentLength = jsonDataBytes.Length
        httpRequest.ContentType = contentType
        httpRequest.Method = "POST"
        Using stream = httpRequest.GetRequestStream()
            stream.Write(jsonDataBytes, 0, jsonDataBytes.Length)
            stream.Close()

            Using responseStream = httpRequest.GetResponse().GetResponseStream()

                Using reader = New StreamReader(responseStream)
                    Response = reader.ReadToEnd()
                End Using
            End Using
        End Using
        Return Response
    End Function

    ''' <summary>
    ''' Report query laid out as
    ''' /reportes/ticketsVendidosGeneral/{loteria}/{sorteo}/{fecha}/{login.idUsuario}: (2, 5, f)
    ''' becomes /reportes/ticketsVendidosGeneral/2/5/f/ followed by the current user id. The rpt
    ''' functions below follow the same layout and differ only in the report route.
    ''' </summary>
    Function rptTicketsVendidos(loteria As Integer, sorteo As Integer, fecha As String)
        Dim url As String = servidor + "/reportes/ticketsVendidosGeneral/" + loteria.ToString + "/" + sorteo.ToString + "/" + fecha.ToString + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same layout as rptTicketsVendidos, with the route /reportes/ventasAnimalitosGeneral.
    ''' login.idUsuario is read when the URL is built.
    ''' </summary>
    Function rptVentasAnimalitos(loteria As Integer, sorteo As Integer, fecha As String)
        Dim url As String = servidor + "/reportes/ventasAnimalitosGeneral/" + loteria.ToString + "/" + sorteo.ToString + "/" + fecha.ToString + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Same four-segment report layout, with the route ticketsAnuladosGeneral.
    ''' </summary>
    Function rptTicketsAnulados(loteria As Integer, sorteo As Integer, fecha As String)
        Dim url As String = servidor + "/reportes/ticketsAnuladosGeneral/" + loteria.ToString + "/" + sorteo.ToString + "/" + fecha.ToString + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Same four-segment report layout, with the route ticketsGanadoresGeneral.
    ''' </summary>
    Function rptTicketsGanadores(loteria As Integer, sorteo As Integer, fecha As String)
        Dim url As String = servidor + "/reportes/ticketsGanadoresGeneral/" + loteria.ToString + "/" + sorteo.ToString + "/" + fecha.ToString + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same four-segment report layout, with the route ticketsPagadosGeneral.
    ''' </summary>
    Function rptTicketsPagados(loteria As Integer, sorteo As Integer, fecha As String)
        Dim url As String = servidor + "/reportes/ticketsPagadosGeneral/" + loteria.ToString + "/" + sorteo.ToString + "/" + fecha.ToString + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same four-segment report layout, with the route ticketsPendientesGeneral.
    ''' </summary>
    Function rptTicketsPendientes(loteria As Integer, sorteo As Integer, fecha As String)
        Dim url As String = servidor + "/reportes/ticketsPendientesGeneral/" + loteria.ToString + "/" + sorteo.ToString + "/" + fecha.ToString + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Uses a GET to /tickets/pagar/{ticket} and parses the reply as JSON. Inside this function the
    ''' parameter named ticket hides the module's ticket function, so that function cannot be called
    ''' from here by its plain name.
    ''' </summary>
    Function pagarTicket(ticket As Integer)
        Dim url As String = servidor + "/tickets/pagar/" + ticket.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends the date range as two segments, start then end, followed by user_id. user_id is ByRef
    ''' but only read, so the caller's variable is not changed.
    ''' </summary>
    Function cuadreCajaUser(fecha_ini As String, fecha_fin As String, ByRef user_id As String)
        Dim url As String = servidor + "/reportes/cuadreCajaUser/" + fecha_ini + "/" + fecha_fin + "/" + user_id
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same route layout as cuadreCajaUser under cuadreCajaGeneral, but it takes the user as an
    ''' ordinary ByVal parameter.
    ''' </summary>
    Function cuadreCajaGeneral(fecha_ini As String, fecha_fin As String, user As String)
        Dim url As String = servidor + "/reportes/cuadreCajaGeneral/" + fecha_ini + "/" + fecha_fin + "/" + user
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Adds a loteria segment and then login.idUsuario, read at call time: (a, b, "3") gives
    ''' /reportes/cuadreCajaGeneral2/a/b/3/ followed by the user id. Both dates must be single
    ''' segments with no "/".
    ''' </summary>
    Function cuadreCajaGeneral2(fecha_ini As String, fecha_fin As String, loteria As String)
        Dim url As String = servidor + "/reportes/cuadreCajaGeneral2/" + fecha_ini + "/" + fecha_fin + "/" + loteria + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Same start, end and user layout as cuadreCajaUser, on the totalTickets report. user_id is
    ''' ByRef but only read.
    ''' </summary>
    Function totalTickets(fecha_ini As String, fecha_fin As String, ByRef user_id As String)
        Dim url As String = servidor + "/reportes/totalTickets/" + fecha_ini + "/" + fecha_fin + "/" + user_id
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Like totalTickets but on the totalTicketsGeneral route, with the user passed ByVal.
    ''' </summary>
    Function totalTicketsGeneral(fecha_ini As String, fecha_fin As String, user As String)
        Dim url As String = servidor + "/reportes/totalTicketsGeneral/" + fecha_ini + "/" + fecha_fin + "/" + user
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fetches /premios/getByUsers/{idUser}, parsed as JSON.
    ''' </summary>
    Function getPremios(idUser As Integer)
        Dim url As String = servidor + "/premios/getByUsers/" + idUser.ToString
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Deletes through a GET to /premios/del/{id} and returns the raw reply text.
    ''' </summary>
    Function removePremio(id As Integer)
        ' Only positive ids are sent. An id of 0 or below returns Nothing at once, with no request
        ' and no message box, so a Nothing result may mean either that nothing was sent or that
        ' the call failed.
        If (id > 0) Then
            Dim url As String = servidor + "/premios/del/" + id.ToString
            Dim uri = New Uri(url)
            Try
                Request = HttpWebRequest.Create(uri)
                Request.Method = "GET"
                Response = Request.GetResponse
                Dim ReadStream As New StreamReader(Response.GetResponseStream)
                Dim readIt As String = ReadStream.ReadToEnd
                Response.Close()
                Return readIt
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                Return Nothing
            End Try
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Guards with &lt;&gt; 0 rather than &gt; 0, so an id of 0 returns Nothing without a request,
    ''' while negative ids are still sent. A successful call returns the parsed JSON from
    ''' /users/getLoterias/{idUser}.
    ''' </summary>
    Function getLoteriasByUser(idUser As Integer)
        If (idUser <> 0) Then
            Dim url As String = servidor + "/users/getLoterias/" + idUser.ToString
            Dim uri = New Uri(url)
            Try
                Request = HttpWebRequest.Create(uri)
                Request.Method = "GET"
                Response = Request.GetResponse
                Dim ReadStream As New StreamReader(Response.GetResponseStream)
                Dim readIt As String = ReadStream.ReadToEnd
                Response.Close()
                Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
                Return jsonResponse
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                Return Nothing
            End Try
        Else
            Return Nothing
        End If

    End Function
    ''' <summary>
    ''' An idUser of 0 returns Nothing without contacting the server. Otherwise it fetches
    ''' /loterias/getLimiteLoteriaGeneral/{idUser}, parsed as JSON.
    ''' </summary>
    Function getLimiteLoterias(idUser As Integer)
        If (idUser <> 0) Then
            Dim url As String = servidor + "/loterias/getLimiteLoteriaGeneral/" + idUser.ToString
            Dim uri = New Uri(url)
            Try
                Request = HttpWebRequest.Create(uri)
                Request.Method = "GET"
                Response = Request.GetResponse
                Dim ReadStream As New StreamReader(Response.GetResponseStream)
                Dim readIt As String = ReadStream.ReadToEnd
                Response.Close()
                Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
                Return jsonResponse
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                Return Nothing
            End Try
        Else
            Return Nothing
        End If

    End Function
    ''' <summary>
    ''' An id of 0 is skipped and returns Nothing. Any other id triggers a GET to
    ''' /loterias/removerLimiteLoteriaGeneral/{id}, and the raw reply text is returned.
    ''' </summary>
    Function removerLimiteLoteria(id As Integer)
        If (id <> 0) Then
            Dim url As String = servidor + "/loterias/removerLimiteLoteriaGeneral/" + id.ToString
            Dim uri = New Uri(url)
            Try
                Request = HttpWebRequest.Create(uri)
                Request.Method = "GET"
                Response = Request.GetResponse
                Dim ReadStream As New StreamReader(Response.GetResponseStream)
                Dim readIt As String = ReadStream.ReadToEnd
                Response.Close()
                Return readIt
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                Return Nothing
            End Try
        Else
            Return Nothing
        End If

    End Function
    ''' <summary>
    ''' An id of 0 returns Nothing with no request. Otherwise it sends a GET to
    ''' /users/removerLoteria/{id} and returns the raw reply text, or Nothing after the error
    ''' message.
    ''' </summary>
    Function removerLoteria(id As Integer)
        If (id <> 0) Then
            Dim url As String = servidor + "/users/removerLoteria/" + id.ToString
            Dim uri = New Uri(url)
            Try
                Request = HttpWebRequest.Create(uri)
                Request.Method = "GET"
                Response = Request.GetResponse
                Dim ReadStream As New StreamReader(Response.GetResponseStream)
                Dim readIt As String = ReadStream.ReadToEnd
                Response.Close()
                Return readIt
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                Return Nothing
            End Try
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' The same zero-id guard as removerLoteria, on /tranca/del/{id}. The reply is returned
    ''' unparsed.
    ''' </summary>
    Function removerTranca(id As Integer)
        If (id <> 0) Then
            Dim url As String = servidor + "/tranca/del/" + id.ToString
            Dim uri = New Uri(url)
            Try
                Request = HttpWebRequest.Create(uri)
                Request.Method = "GET"
                Response = Request.GetResponse
                Dim ReadStream As New StreamReader(Response.GetResponseStream)
                Dim readIt As String = ReadStream.ReadToEnd
                Response.Close()
                Return readIt
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                Return Nothing
            End Try
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Fetches /tranca/lista/{fecha}, parsed as JSON.
    ''' </summary>
    Function getTranca(fecha As String)
        ' An empty fecha, or Nothing, which Visual Basic compares equal to an empty string,
        ' returns Nothing without a request. A non-empty fecha is inserted as a raw segment.
        If (fecha <> "") Then
            Dim url As String = servidor + "/tranca/lista/" + fecha
            Dim uri = New Uri(url)
            Try
                Request = HttpWebRequest.Create(uri)
                Request.Method = "GET"
                Response = Request.GetResponse
                Dim ReadStream As New StreamReader(Response.GetResponseStream)
                Dim readIt As String = ReadStream.ReadToEnd
                Response.Close()
                Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
                Return jsonResponse
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
                Return Nothing
            End Try
        Else
            Return Nothing
        End If

    End Function

    ''' <summary>
    ''' Same four-segment report layout as rptTicketsVendidos, with the route
    ''' /reportes/listTicketsTripletas and login.idUsuario appended last.
    ''' </summary>
    Function rptTicketsTripletas(loteria As Integer, sorteo As Integer, fecha As String)
        Dim url As String = servidor + "/reportes/listTicketsTripletas/" + loteria.ToString + "/" + sorteo.ToString + "/" + fecha.ToString + "/" + login.idUsuario
        Dim uri = New Uri(url)
        Try
            Request = HttpWebRequest.Create(uri)
            Request.Method = "GET"
            Response = Request.GetResponse
            Dim ReadStream As New StreamReader(Response.GetResponseStream)
            Dim readIt As String = ReadStream.ReadToEnd
            Response.Close()
            Dim jsonResponse = (New JavaScriptSerializer).Deserialize(Of Object)(readIt)
            Return jsonResponse
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            Return Nothing
        End Try
    End Function


End Module
