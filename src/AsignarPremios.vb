' Form for assigning prize settings per user and lottery. On load, it binds the users returned by
' ApiService to ComboBox1 and then lets cargarLoterias fill the lottery combo and the prize grid
' for the selected user. A selection change in ComboBox1 reloads both lists. Saving builds a
' PremiosDB from the inputs and posts it as JSON, then resets the inputs with limpiar and reloads
' the grid. Deleting from grid column 11 removes the row's prize by id and reloads.
Imports MySql.Data.MySqlClient
Imports Newtonsoft.Json
Public Class AsignarPremios
    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        Me.Close()
    End Sub

    Private Sub AsignarPremios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Users are requested with the logged-in user's id. Each item is copied by its "id"
            ' and "name" keys into a UsersDB so the combo can bind to those properties.
            Dim usuarios = ApiService.getUsuarios(login.idUsuario)
            If usuarios IsNot Nothing Then
                Dim listaUsuarios As New List(Of UsersDB)()
                For Each user In usuarios
                    Dim usuario As New UsersDB()
                    usuario.id = user("id")
                    usuario.name = user("name")
                    listaUsuarios.Add(usuario)
                Next
                ComboBox1.DataSource = listaUsuarios
                ComboBox1.DisplayMember = "name"
                ComboBox1.ValueMember = "id"
                ' The handler is attached only after DataSource, DisplayMember and ValueMember are
                ' set, so the SelectedValueChanged events raised while binding do not call
                ' cargarLoterias with a value that is not yet a user id. The user selected while
                ' binding is loaded here instead.
                AddHandler ComboBox1.SelectedValueChanged, AddressOf ComboBox1_SelectedValueChanged
                ' With an empty user list SelectedValue is Nothing, and CInt turns that into 0, so
                ' cargarLoterias is called for user 0.
                cargarLoterias(CInt(ComboBox1.SelectedValue))
            End If
            ' This runs even when the user list is Nothing, so the input fields always start at
            ' their default values.
            limpiar()
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
            If Conexion.Con.State = ConnectionState.Open Then
                Conexion.Con.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Every user change, successful save and removal goes through this method to refresh both the
    ''' lottery combo and the prize grid. The parameter is ByRef but never assigned, so the caller's
    ''' variable keeps its value.
    ''' </summary>
    Private Sub cargarLoterias(ByRef selectedUser As Integer)
        Try
            Dim list = ApiService.getLoteriasByUser(selectedUser)
            ' When the lottery list is Nothing, only the combo's text is blanked and its previous
            ' DataSource stays bound.
            ComboBox2.Text = ""
            If (list IsNot Nothing) Then
                Dim listaLoterias As New List(Of LoteriasDB)()
                For Each item In list
                    Dim loteria As New LoteriasDB()
                    loteria.id = item("id")
                    loteria.nombre = item("nombre")
                    listaLoterias.Add(loteria)
                Next
                ComboBox2.DataSource = listaLoterias
                ComboBox2.DisplayMember = "nombre"
                ComboBox2.ValueMember = "id"
            End If

            ' The grid is cleared only when prizes arrive. A Nothing reply keeps the previous rows
            ' and shows the message instead.
            Dim premios = ApiService.getPremios(selectedUser)
            Dim textoTerminal As String = ""
            Dim textoAproximacion As String = ""
            If (premios IsNot Nothing) Then
                BunifuCustomDataGrid1.Rows.Clear()
                For Each premio In premios
                    ' A flag of "1" shows "SI"; "0" or any other value shows "NO".
                    If premio("premio_aproximacion") = "1" Then
                        textoAproximacion = "SI"
                    Else
                        textoAproximacion = "NO"
                    End If

                    If premio("premio_terminal") = "1" Then
                        textoTerminal = "SI"
                    Else
                        textoTerminal = "NO"
                    End If
                    ' These eleven values fill columns 0 to 10 in this order. Column 0 holds the
                    ' prize id that the removal handler reads back.
                    BunifuCustomDataGrid1.Rows.Add(premio("id").ToString, premio("nombre").ToString, premio("monto").ToString, textoTerminal, premio("monto_terminal").ToString, textoAproximacion, premio("monto_aproximacion"), premio("monto_limite"), premio("numero_especial"), premio("premio_numero_especial"), premio("premio_tripleta"))
                Next
            Else
                MsgBox("No hubo comunicacion con el servidor, por favor intente de nuevo", vbExclamation, "Mensaje del Sistema")
            End If

        Catch ex As MySqlException
            ' Only MySqlException is caught here. Other exceptions reach the caller's own Try
            ' block.
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
            If Conexion.Con.State = ConnectionState.Open Then
                Conexion.Con.Close()
            End If
        End Try
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Try
            ' Saving needs a non-empty amount other than "0.00", both secondary amounts filled,
            ' and a lottery id above 0. After limpiar the amount is "0.00", so a new amount must
            ' be typed first; otherwise nothing happens and no message appears.
            If txtMonto.Text <> "" And txtMonto.Text <> "0.00" And montoAproximacion.Text <> "" And montoTerminal.Text <> "" And CInt(ComboBox2.SelectedValue) > 0 Then
                Dim premio As New PremiosDB()
                premio.loterias_id = ComboBox2.SelectedValue
                premio.users_id = ComboBox1.SelectedValue
                premio.monto = txtMonto.Text
                premio.monto_limite = TextBox1.Text
                premio.numero_especial = TextBox2.Text
                premio.premio_numero_especial = TextBox3.Text
                premio.premio_tripleta = TextBox4.Text
                ' An unchecked box sends the flag and amount as "0" whatever was typed. For
                ' example, montoAproximacion "50.00" left unchecked goes out as "0".
                If premiaAproximacion.Checked Then
                    premio.premio_aproximacion = 1
                    premio.monto_aproximacion = montoAproximacion.Text
                Else
                    premio.premio_aproximacion = "0"
                    premio.monto_aproximacion = "0"
                End If

                If premiaTerminal.Checked Then
                    premio.premio_terminal = 1
                    premio.monto_terminal = montoTerminal.Text
                Else
                    premio.premio_terminal = "0"
                    premio.monto_terminal = "0"
                End If

                ' The JSON is sent as UTF-8 bytes in a POST to "premios" with action "save". Only
                ' the reply "success" counts as saved; any other reply is shown as the error text.
                Dim jsonPremio = JsonConvert.SerializeObject(premio)
                Dim premioBytes = System.Text.Encoding.UTF8.GetBytes(jsonPremio)
                Dim resp = ApiService.SendRequest("premios", premioBytes, "application/json", "POST", "save", Nothing)
                If (resp = "success") Then
                    limpiar()
                    MsgBox("Loteria y Premio Agregado correctamente", vbInformation, "Mensaje del Sistema")
                    ' The grid is reloaded so the newly saved prize appears.
                    Dim usuario As Integer = ComboBox1.SelectedValue
                    cargarLoterias(usuario)
                Else
                    MsgBox(resp, vbCritical, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox("Error:" & ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
    End Sub

    ''' <summary>
    ''' This handler is attached with AddHandler in the Load handler rather than through Handles.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs)
        Try
            Dim usuario As Integer = ComboBox1.SelectedValue
            cargarLoterias(usuario)
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try

    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        ' Only the main amount is cleared. Left empty, it blocks saving through the check in the
        ' add handler.
        txtMonto.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the inputs to their defaults after load and after a successful save. TextBox2 starts
    ''' empty and the other amounts start at "0.00".
    ''' </summary>
    Public Sub limpiar()
        txtMonto.Text = "0.00"
        premiaAproximacion.Checked = False
        premiaTerminal.Checked = False
        montoAproximacion.Text = "0.00"
        montoTerminal.Text = "0.00"
        TextBox1.Text = "0.00"
        TextBox2.Text = ""
        TextBox3.Text = "0.00"
        TextBox4.Text = "0.00"
    End Sub

    Private Sub BunifuCustomDataGrid1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellContentClick
        ' Column 11 comes after the eleven data columns. Clicks on any other cell are ignored.
        If e.ColumnIndex = 11 Then
            If MsgBox("esta seguro de Remover el Premio del usuario y la loteria seleccionada?", vbYesNo, "Mensaje del Sistema") = vbYes Then
                Try
                    ' The prize id comes from column 0 of the current row. Only the reply "OK"
                    ' counts as removed.
                    Dim respuesta = ApiService.removePremio(CInt(BunifuCustomDataGrid1.CurrentRow.Cells(0).Value))
                    If respuesta = "OK" Then
                        MsgBox("configuracion Removida Correctamente del Usuario Seleccionado", vbInformation, "Mensaje del Sistema")
                    Else
                        MsgBox(respuesta, vbCritical, "Mensaje del Sistema")
                    End If
                    ' The grid is reloaded whether or not the removal succeeded.
                    Dim usuario As Integer = ComboBox1.SelectedValue
                    cargarLoterias(usuario)
                Catch ex As Exception
                    MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
                    If Conexion.Con.State = ConnectionState.Open Then
                        Conexion.Con.Close()
                    End If
                End Try
            End If
        End If
    End Sub
End Class
