''' <summary>
''' Edits the ticket settings of each booth and the rate of the logged-in user, all through
''' ApiService. On load, the taquillas combo is filled with the users listed for the logged-in user,
''' and the current rate is shown with its id kept in idTasa. Choosing a booth runs cargar, which
''' copies that booth's settings into the text boxes and keeps their record id in the idParametros
''' field. limpiar resets that field to "0". Guardar reads it to choose between a "save" and an
''' "update" request, then reloads through cargar.
''' </summary>
Public Class Parametros
    ''' <summary>
    ''' Set in Parametros_Load from the rate reply and sent back as the record id by
    ''' BunifuFlatButton2_Click.
    ''' </summary>
    Public idTasa As Integer
    Public idLimiteGeneral As Integer
    Private Sub BunifuFlatButton1_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub BunifuFlatButton1_Click_1(sender As Object, e As EventArgs)
        ' ShowDialog opens the form modally and returns only when it is closed.
        Configuracion.ShowDialog()
    End Sub
    ''' <summary>
    ''' Assigning DataSource in Parametros_Load selects the first booth and raises this event, so
    ''' that booth's settings load at once. ValueMember is set before that, so SelectedValue is
    ''' already the id.
    ''' </summary>
    Private Sub taquillas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles taquillas.SelectedIndexChanged
        cargar()
    End Sub

    Private Sub cargar()
        Try
            ' The reply is read by string key, and SelectedValue is the booth's user id taken from
            ' ValueMember.
            Dim datos = ApiService.getParametros(taquillas.SelectedValue)

            If datos IsNot Nothing Then
                txtComision.Text = datos("comision").ToString()
                txtMontoLimite.Text = datos("monto_limite").ToString()
                txtImpresora.Text = datos("impresora").ToString()
                ' Guardar treats any value other than "0" here as an existing record to update.
                idParametros.Text = datos("id").ToString()
                txtEncabezado.Text = datos("encabezado").ToString()
                txtMensaje1.Text = datos("mensaje1").ToString()
                txtMensaje2.Text = datos("mensaje2").ToString()
                txtMensaje3.Text = datos("mensaje3").ToString()
            Else
                ' A Nothing reply means the booth has none: the fields and idParametros are cleared,
                ' so that Guardar creates them rather than updating the previous booth's.
                limpiar()
                MsgBox("Parametros no configurados", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
            End If

        Catch ex As Exception
            ' Any failure, such as a missing key in the reply, is shown, and clears the fields
            ' and resets idParametros through limpiar.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            limpiar()
        End Try

    End Sub

    Private Sub Cancelar_Click(sender As Object, e As EventArgs) Handles Cancelar.Click
        ' Hiding keeps the form instance and its field values for the next time it is shown.
        Me.Hide()
    End Sub

    Private Sub Parametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Each user entry must provide "id" and "name". They are copied into UsersDB objects
            ' so the combo can bind to those property names.
            Dim allUsuarios = ApiService.listUsuarios(login.idUsuario)
            If allUsuarios IsNot Nothing Then
                Dim listaUsuarios As New List(Of UsersDB)
                For Each user In allUsuarios
                    Dim usuario = New UsersDB()
                    usuario.id = CType(user("id"), Integer)
                    usuario.name = user("name")
                    listaUsuarios.Add(usuario)
                Next

                taquillas.DisplayMember = "name"
                taquillas.ValueMember = "id"
                taquillas.DataSource = listaUsuarios
            End If

            ' The rate's "monto" is shown for editing, and its "id" is kept for the save button.
            Dim Tasa = ApiService.getTasa(login.idUsuario)
            txtTasa.Text = Tasa("monto")
            idTasa = Tasa("id")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
            ' A failure here also clears the booth fields and resets idParametros.
            limpiar()
        End Try

    End Sub

    Private Sub limpiar()
        txtComision.Text = ""
        txtImpresora.Text = ""
        txtMontoLimite.Text = ""
        txtEncabezado.Text = ""
        txtMensaje1.Text = ""
        txtMensaje2.Text = ""
        txtMensaje3.Text = ""
        ' "0" is the value Guardar reads as meaning no stored record exists.
        idParametros.Text = "0"

    End Sub

    Private Sub Guardar_Click(sender As Object, e As EventArgs) Handles Guardar.Click
        Try
            Dim nuevoParametro = New ParametrosDB()
            ' CType throws on empty or non-numeric text. For example, "10" becomes 10, while "abc"
            ' raises an error that the Catch below shows, and nothing is sent.
            nuevoParametro.comision = CType(txtComision.Text, Integer)
            nuevoParametro.users_id = taquillas.SelectedValue
            nuevoParametro.monto_limite = CType(txtMontoLimite.Text, Decimal)
            nuevoParametro.impresora = txtImpresora.Text
            nuevoParametro.encabezado = txtEncabezado.Text
            nuevoParametro.mensaje1 = txtMensaje1.Text
            nuevoParametro.mensaje2 = txtMensaje2.Text
            nuevoParametro.mensaje3 = txtMensaje3.Text
            ' Both timestamps use the same 24-hour year-month-day format that is sent in the JSON
            ' body.
            nuevoParametro.created_at = Now.ToString("yyyy-MM-dd HH:mm:ss")
            nuevoParametro.updated_at = Now.ToString("yyyy-MM-dd HH:mm:ss")

            ' The field holds "0" after limpiar has run, so the record is created with "save".
            ' Otherwise the same body is sent with its id through "update".
            If idParametros.Text = "0" Then
                ' SelectedValue is an Object, compared late-bound against 0, so a booth must be
                ' selected before anything is sent.
                If taquillas.SelectedValue > 0 Then
                    Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(nuevoParametro)
                    Dim buffer = System.Text.Encoding.UTF8.GetBytes(json)

                    Dim response = ApiService.SendRequest("parametros", buffer, "application/json", "POST", "save", Nothing)
                    ' Only the exact reply "true" counts as success, and any other text is shown
                    ' as the error. cargar then reloads the booth, which brings back the stored
                    ' id, so the next click updates instead of creating.
                    If response = "true" Then
                        MsgBox("Parametros Guardados Correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                        cargar()
                    Else
                        MsgBox(response, MsgBoxStyle.Critical, "Mensaje del Sistema")

                    End If
                Else
                    MsgBox("No ha seleccionado una Taquilla", MsgBoxStyle.Critical, "Mensaje del Sistema")
                End If
            Else
                If taquillas.SelectedValue > 0 Then
                    ' The id is assigned from the text field and converted implicitly.
                    nuevoParametro.id = idParametros.Text
                    Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(nuevoParametro)
                    Dim buffer = System.Text.Encoding.UTF8.GetBytes(json)


                    Dim response = ApiService.SendRequest("parametros", buffer, "application/json", "POST", "update", Nothing)
                    If response = "true" Then
                        MsgBox("Parametros Actualizados Correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                        cargar()
                    Else
                        MsgBox(response, MsgBoxStyle.Critical, "Mensaje del Sistema")

                    End If
                Else
                    MsgBox("No ha seleccionado una Taquilla", MsgBoxStyle.Critical, "Mensaje del Sistema")
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
    End Sub

    Private Sub BunifuFlatButton1_Click_2(sender As Object, e As EventArgs) Handles BunifuFlatButton1.Click
        ' Only users whose perfil_id is 1 can open AsignarPremios.
        If login.perfil_id = 1 Then
            AsignarPremios.ShowDialog()
        Else
            MsgBox("Permiso Denegado", MsgBoxStyle.Exclamation, "Mensaja del sistema")
        End If

    End Sub

    Private Sub BunifuFlatButton2_Click(sender As Object, e As EventArgs) Handles BunifuFlatButton2.Click
        Try
            Dim nuevaTasa = New TasaDB()
            nuevaTasa.id = idTasa
            ' The rate is taken straight from the text box. A value that cannot convert raises an
            ' error handled by the Catch.
            nuevaTasa.monto = txtTasa.Text
            nuevaTasa.users_id = login.idUsuario
            nuevaTasa.created_at = Now.ToString("yyyy-MM-dd HH:mm:ss")
            nuevaTasa.updated_at = Now.ToString("yyyy-MM-dd HH:mm:ss")

            Dim json = Newtonsoft.Json.JsonConvert.SerializeObject(nuevaTasa)
            Dim buffer = System.Text.Encoding.UTF8.GetBytes(json)

            ' This always uses the "save" action, and the body carries idTasa as the id.
            Dim response = ApiService.SendRequest("tasa", buffer, "application/json", "POST", "save", Nothing)

            ' The rate service is judged successful only on the exact reply "success".
            If response = "success" Then
                MsgBox("tasa Actualizada correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
            Else
                MsgBox(response, MsgBoxStyle.Critical, "Mensaje del Sistema")
            End If

        Catch ex As Exception
            MsgBox("Error" + ex.Message, MsgBoxStyle.Critical, "Mensahe del Sistema")
        End Try
    End Sub
End Class
