' Maintains the symbols of a chosen lottery, and the current user's amount limit for each one,
' through ApiService calls. Load fills the lottery list, and that selection handler shows or hides
' the auto-generate option and fills the grid through Recargar. Double-clicking a grid row loads
' one symbol into the editors and sets idSelect. The save button then updates that symbol, or
' creates a new one and its limit if idSelect is 0. Limpiar and any lottery change reset idSelect
' to 0, so the update and create paths share that one field.
Imports Newtonsoft
Imports Newtonsoft.Json
Public Class Animalitos
    ''' <summary>
    ''' Id of the symbol loaded from the grid. Zero means none is loaded, which sends the save
    ''' button to its create path.
    ''' </summary>
    Dim idSelect As Integer = 0
    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        ' Hiding rather than closing keeps this instance, with its field values and idSelect, for
        ' the next time it is shown.
        Me.Hide()
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Limpiar()
    End Sub
    ''' <summary>
    ''' Resets the editors to a blank state: empty number and name, a limit of "0.00", no color, and
    ''' no loaded symbol. It leaves the lottery selection and the auto-generate check as they are.
    ''' </summary>
    Private Sub Limpiar()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = "0.00"
        idSelect = 0
        ComboBox2.Text = ""
    End Sub
    ''' <summary>
    ''' Also runs when Load assigns the DataSource. A symbol loaded from another lottery is let
    ''' go, so the next save creates one rather than moving it. Errors from the lottery lookup are
    ''' swallowed, and the grid is reloaded anyway.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedValueChanged
        idSelect = 0
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim lot = ApiService.getLoteria(ComboBox1.SelectedValue)
            ' AndAlso stops Item from being read on a missing lottery. The "triple" value is then
            ' used directly as the Boolean test.
            If Not lot Is Nothing AndAlso lot.Item("triple") Then
                BunifuCheckbox1.Visible = True
                BunifuCustomLabel6.Visible = True
            Else
                BunifuCheckbox1.Visible = False
                ' Clearing the check when hiding it keeps a non-triple lottery, or one whose
                ' lookup failed, from ever reaching the generate branch of the save button.
                BunifuCheckbox1.Checked = False
                BunifuCustomLabel6.Visible = False
            End If
        Catch ex As Exception
        End Try
        ' Sits outside the Try, so the cursor is restored even when the lookup throws.
        Cursor.Current = Cursors.Default
        Recargar()
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Try
            ' Turns the color name into the stored code: Negro 0, Rojo 1, Verde 2, anything else
            ' 3. A blank selection, as Limpiar leaves it, is saved as 3, and Recargar then shows
            ' it as "Otro".
            Dim colored = 0
            Select Case ComboBox2.Text
                Case "Negro"
                    colored = 0
                Case "Rojo"
                    colored = 1
                Case "Verde"
                    colored = 2
                Case Else
                    colored = 3
            End Select
            ' When checked and confirmed, numbers are generated for the whole lottery and the
            ' method returns without saving the editors. Answering No falls through to the normal
            ' save below.
            If (BunifuCheckbox1.Checked = True) Then
                If (MsgBox("Esta seguro de generar los numeros de forma automatica?", MsgBoxStyle.YesNo, "Mensaje del Sistema") = MsgBoxResult.Yes) Then
                    Cursor.Current = Cursors.WaitCursor
                    Dim result = ApiService.generarAutomatico(ComboBox1.SelectedValue, "generarNumeros")

                    If (result = "success") Then
                        Cursor.Current = Cursors.Default
                        MsgBox("Numeros Generados Correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                        Limpiar()
                        Recargar()
                    Else
                        MsgBox(result, MsgBoxStyle.Critical, "Mensaje del Sistema")
                    End If
                    Return
                End If
            End If

            ' Updating needs a number, a lottery and a loaded symbol. If any of them is missing,
            ' for example the number box is emptied after a double-click, the create path runs
            ' instead.
            If TextBox1.Text <> "" And ComboBox1.Text <> "" And idSelect <> 0 Then
                'preparar objeto
                Dim animalito As New AnimalitosDB()
                animalito.id = idSelect
                animalito.loterias_id = ComboBox1.SelectedValue
                animalito.numero = TextBox1.Text
                animalito.nombre = TextBox2.Text
                animalito.color = colored.ToString()
                ' Local time in 24-hour form, for example a quarter past two in the afternoon
                ' becomes "…14:15:00".
                animalito.updated_at = Now.ToString("yyyy-MM-dd HH:mm:ss")

                Dim json As String
                json = JsonConvert.SerializeObject(animalito)
                ' A limit belongs to one user and one symbol. The amount is sent as the raw text
                ' of TextBox3.
                Dim animalitoLimite As New AnimalitosLimiteDB()
                animalitoLimite.users_id = login.idUsuario
                animalitoLimite.animalitos_id = animalito.id
                animalitoLimite.monto = TextBox3.Text
                Dim jsonLimite As String
                jsonLimite = JsonConvert.SerializeObject(animalitoLimite)

                Dim request = System.Text.Encoding.UTF8.GetBytes(json)
                ' The symbol update is sent first and the limit save right after, whatever the
                ' update returned. Only the update's result decides which message is shown.
                Dim result = ApiService.SendRequest("animalitos", request, "application/json", "POST", "update", Nothing)

                Dim requestLimite = System.Text.Encoding.UTF8.GetBytes(jsonLimite)
                Dim resultL = ApiService.SendRequest("animalitos_limite", requestLimite, "application/json", "POST", "save", Nothing)
                If result = "success" Then
                    Limpiar()
                    MsgBox("Registro Actualizado correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                    Recargar()
                Else
                    MsgBox(result, MsgBoxStyle.Critical, "Mensaje del Sistema")
                End If
            Else

                ' Profile 3 is also the only profile whose number and name boxes are editable at
                ' Load.
                If login.perfil_id = 3 Then
                    'preparar objeto
                    Dim animalito As New AnimalitosDB()
                    animalito.loterias_id = ComboBox1.SelectedValue
                    animalito.numero = TextBox1.Text
                    animalito.nombre = TextBox2.Text
                    animalito.color = colored.ToString()
                    animalito.updated_at = Now.ToString("yyyy-MM-dd HH:mm:ss")
                    animalito.created_at = Now.ToString("yyyy-MM-dd HH:mm:ss")

                    Dim json As String
                    json = JsonConvert.SerializeObject(animalito)
                    Dim request = System.Text.Encoding.UTF8.GetBytes(json)
                    Dim result = ApiService.SendRequest("animalitos", request, "application/json", "POST", "save", Nothing)

                    ' A save that failed leaves the limit alone: the symbol found by that number
                    ' would be another one.
                    If result = "success" Then
                        ' The new symbol's id is found by looking it up again by lottery and
                        ' number. That id is then used as the key of the limit.
                        Dim lim = ApiService.getAnimalitoGame(animalito.loterias_id, animalito.numero)

                        Dim animalitoLimite As New AnimalitosLimiteDB()
                        animalitoLimite.users_id = login.idUsuario
                        animalitoLimite.animalitos_id = lim("id")
                        animalitoLimite.monto = TextBox3.Text
                        Dim jsonLimite As String
                        jsonLimite = JsonConvert.SerializeObject(animalitoLimite)
                        Dim requestLimite = System.Text.Encoding.UTF8.GetBytes(jsonLimite)
                        Dim resultL = ApiService.SendRequest("animalitos_limite", requestLimite, "application/json", "POST", "save", Nothing)
                        Limpiar()
                        MsgBox("Registro Actualizado correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                        Recargar()
                    Else
                        MsgBox(result, MsgBoxStyle.Critical, "Mensaje del Sistema")
                    End If
                Else
                    MsgBox("No tiene permiso para crear nuevos animalitos, contacte con el administrador del sistema", MsgBoxStyle.Information, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the grid from the server list for the selected lottery. The rows are cleared only
    ''' once the list has arrived, so a failed fetch leaves the old rows in place.
    ''' </summary>
    Private Sub Recargar()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim animalitos = ApiService.getAnimalitos(ComboBox1.SelectedValue)
            If Not animalitos Is Nothing Then
                BunifuCustomDataGrid1.Rows.Clear()
                For Each item In animalitos
                    Dim colored = ""
                    If Not IsDBNull(item("color")) Then
                        ' The code is made a string and matched against numeric cases. For example
                        ' "1" matches Case 1 and becomes "Rojo", while a null color leaves the
                        ' column empty.
                        Select Case CStr(item("color"))
                            Case 0
                                colored = "Negro"
                            Case 1
                                colored = "Rojo"
                            Case 2
                                colored = "Verde"
                            Case Else
                                colored = "Otro"
                        End Select
                    End If
                    ' Column 0 holds the symbol id, which the double-click handler reads back. The
                    ' last column shows the monto value from the server list, not the current
                    ' user's limit.
                    BunifuCustomDataGrid1.Rows.Add(item("id").ToString(), item("numero").ToString(), item("nombre"), colored, item("monto"))
                Next
            Else
                MsgBox("No hubo comunicacion con el servidor, por favor intente de nuevo", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
    End Sub
    ''' <summary>
    ''' Sets idSelect, so the next save updates this symbol.
    ''' </summary>
    Private Sub BunifuCustomDataGrid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellDoubleClick
        Try
            ' Set before the fetch, so idSelect stays on this row even if the symbol can't be
            ' loaded.
            idSelect = BunifuCustomDataGrid1.CurrentRow.Cells(0).Value
            Dim animalito = ApiService.getAnimalito(idSelect)
            If Not animalito Is Nothing Then
                TextBox1.Text = animalito("numero").ToString()
                TextBox2.Text = animalito("nombre").ToString()
                ' The limit shown is the one for the logged-in user, fetched separately rather
                ' than taken from the grid's monto column.
                TextBox3.Text = ApiService.getAnimalitosLimite(login.idUsuario, animalito("id"))
                ' Cleared first so that a null color leaves the selection blank instead of keeping
                ' the previous symbol's color.
                ComboBox2.Text = ""
                If Not IsDBNull(animalito("color")) Then
                    Select Case CStr(animalito("color"))
                        Case 0
                            ComboBox2.Text = "Negro"
                        Case 1
                            ComboBox2.Text = "Rojo"
                        Case 2
                            ComboBox2.Text = "Verde"
                        Case Else
                            ComboBox2.Text = "Otro"
                    End Select
                End If
            Else
                MsgBox("No se pudo conectar al servidor, por favor vuelva a intentarlo", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
    End Sub

    ''' <summary>
    ''' Fills the lottery list and sets which boxes can be edited for the user's profile. The grid
    ''' is filled indirectly, through the selection event fired when the list is bound.
    ''' </summary>
    Private Sub Animalitos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim loterias = ApiService.getLoterias()
            Dim listaLoterias As List(Of LoteriasDB)
            If Not loterias Is Nothing Then
                listaLoterias = New List(Of LoteriasDB)
                For Each item In loterias
                    Dim loteria As New LoteriasDB()
                    loteria.id = item("id")
                    loteria.nombre = item("nombre")
                    listaLoterias.Add(loteria)
                Next
                ' DisplayMember and ValueMember are set before DataSource. Binding then raises
                ' SelectedValueChanged with SelectedValue already holding the lottery id rather
                ' than the whole object.
                ComboBox1.DisplayMember = "nombre"
                ComboBox1.ValueMember = "id"
                ComboBox1.DataSource = listaLoterias
            End If

            ' Other profiles can still change a loaded symbol's color and limit, but not its
            ' number or name.
            If login.perfil_id = 3 Then
                TextBox1.ReadOnly = False
                TextBox2.ReadOnly = False
            Else
                TextBox1.ReadOnly = True
                TextBox2.ReadOnly = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Removes the generated numbers of the selected lottery after a Yes/No confirmation, then
    ''' clears the editors and reloads the grid.
    ''' </summary>
    Private Sub BunifuImageButton4_Click(sender As Object, e As EventArgs) Handles BunifuImageButton4.Click
        Try
            If (MsgBox("Esta seguro de borrar los numeros generados automaticamente?", MsgBoxStyle.YesNo, "Mensaje del Sistema") = MsgBoxResult.Yes) Then
                Cursor.Current = Cursors.WaitCursor
                ' Acts on every generated number of the selected lottery.
                Dim result = ApiService.generarAutomatico(ComboBox1.SelectedValue, "borrarNumeros")

                If (result = "success") Then
                    Cursor.Current = Cursors.Default
                    MsgBox("Numeros Borrados Correctamente", MsgBoxStyle.Information, "Mensaje del Sistema")
                    Limpiar()
                    Recargar()
                Else
                    MsgBox(result, MsgBoxStyle.Critical, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        End Try
        ' Restores the cursor on every path, including a No answer, a failed call or an exception.
        Cursor.Current = Cursors.Default
    End Sub
End Class
