Imports Newtonsoft.Json

Public Class loterias
    ''' <summary>
    ''' Id of the lottery being edited. Zero means none is loaded, so saving creates a new one.
    ''' </summary>
    Dim idselect As Integer

    Private Sub loterias_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Limpiar sets idselect to 0 before the grid is filled, so a save right after opening
        ' creates a lottery.
        Limpiar()
        Recargar()
    End Sub

    Private Sub Recargar()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Lists every lottery, through the same call that AsignarLoteria uses for profile 3.
            Dim listado = ApiService.getLoterias()
            If listado IsNot Nothing Then
                ' The grid is cleared only when an answer arrives; Nothing keeps the previous
                ' rows.
                BunifuCustomDataGrid1.Rows.Clear()
                For Each obj As Object In listado
                    ' A status of "1", as a number or as text, shows Activado; anything else shows
                    ' Desactivado.
                    BunifuCustomDataGrid1.Rows.Add(obj("id"), obj("nombre"), If(obj("estatus").ToString = "1", "Activado", "Desactivado"))
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub Limpiar()
        TextBox1.Text = ""
        ComboBox2.Text = ""
        ' The four checkboxes stand for signo, triple, tripleta and polla, in that order.
        BunifuCheckbox1.Checked = False
        BunifuCheckbox2.Checked = False
        BunifuCheckbox3.Checked = False
        BunifuCheckbox4.Checked = False
        idselect = 0
    End Sub

    Private Sub BunifuCustomDataGrid1_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles BunifuCustomDataGrid1.CellDoubleClick
        Try
            ' Column 0 holds the id; setting idselect makes the next save an update of this
            ' lottery.
            idselect = BunifuCustomDataGrid1.CurrentRow.Cells(0).Value
            Dim loteria = ApiService.getLoteria(idselect)
            TextBox1.Text = loteria("nombre")
            ComboBox2.Text = If(loteria("estatus").ToString = "1", "Activado", "Desactivado")
            ' A flag is checked only when its field reads as "1"; any other value leaves it
            ' unchecked.
            BunifuCheckbox1.Checked = loteria("signo").ToString = "1"
            BunifuCheckbox2.Checked = loteria("triple").ToString = "1"
            BunifuCheckbox3.Checked = loteria("tripleta").ToString = "1"
            BunifuCheckbox4.Checked = loteria("polla").ToString = "1"
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
    End Sub

    Private Sub BunifuImageButton1_Click(sender As Object, e As EventArgs) Handles BunifuImageButton1.Click
        Try
            ' If the name or the status is empty, nothing is sent, as in Sorteos.
            If TextBox1.Text <> "" And ComboBox2.Text <> "" Then
                Dim loteria As New LoteriasDB()
                loteria.id = idselect
                loteria.nombre = TextBox1.Text
                loteria.estatus = If(ComboBox2.Text = "Activado", 1, 0)
                ' Each checkbox becomes 1 when checked and 0 otherwise, just as the status becomes
                ' 1 only for the exact text Activado.
                loteria.signo = If(BunifuCheckbox1.Checked, 1, 0)
                loteria.triple = If(BunifuCheckbox2.Checked, 1, 0)
                loteria.tripleta = If(BunifuCheckbox3.Checked, 1, 0)
                loteria.polla = If(BunifuCheckbox4.Checked, 1, 0)
                Dim buffer = System.Text.Encoding.UTF8.GetBytes(JsonConvert.SerializeObject(loteria))
                ' Example: idselect 4 after a double-click gives "update", and 0 after Limpiar
                ' gives "save".
                Dim accion = If(idselect <> 0, "update", "save")
                Dim response = ApiService.SendRequest("loterias", buffer, "application/json", "POST", accion, Nothing)
                ' Only "success" counts as done; any other answer is shown as the error and the
                ' form keeps its values.
                If response = "success" Then
                    ' Clearing resets idselect, so the next save does not overwrite the lottery
                    ' just saved.
                    Limpiar()
                    MsgBox(If(accion = "save", "Loteria Agregada correctamente", "Loteria Actualizada correctamente"), vbInformation, "Mensaje del Sistema")
                    Recargar()
                Else
                    MsgBox(response, vbCritical, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, "Mensaje del Sistema")
        End Try
    End Sub

    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Limpiar()
    End Sub

    Private Sub BunifuImageButton3_Click(sender As Object, e As EventArgs) Handles BunifuImageButton3.Click
        Me.Close()
    End Sub
End Class
