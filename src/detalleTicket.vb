''' <summary>
''' Form that shows the detail lines of one ticket: on load, when the public ticket field is
''' nonzero, it asks ApiService for that ticket's lines and adds one grid row per line with lottery,
''' number, animal, display text, amount, amount divided by rate, and a status label. The ticket
''' must be set before the form loads. Any exception during loading is shown in a message box
''' instead of being raised.
''' </summary>
Public Class DetalleTicket
    ''' <summary>
    ''' Zero means no ticket was chosen, and the load handler then leaves the grid untouched.
    ''' </summary>
    Public ticket As Integer = 0
    Public agencia As Integer = 0
    Private Sub BunifuImageButton2_Click(sender As Object, e As EventArgs) Handles BunifuImageButton2.Click
        Me.Close()
    End Sub

    Private Sub DetalleTicket_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If ticket <> 0 Then
                BunifuCustomDataGrid1.Rows.Clear()

                Dim result As Object
                Dim statusT As String = ""
                result = ApiService.getDetalleTicket(ticket)

                ' Only a Nothing result shows the message; an empty collection just leaves the
                ' grid empty.
                If result IsNot Nothing Then
                    For Each item In result
                        ' Maps the numeric status code to its label, e.g. "2" gives Ganador; any
                        ' code outside 0 to 3 gives "No Definido", and a non-numeric value throws
                        ' into the Catch.
                        Select Case CInt(item("estatusDetalle").ToString)
                            Case 0
                                statusT = "ANULADO"
                            Case 1
                                statusT = "Activo"
                            Case 2
                                statusT = "Ganador"
                            Case 3
                                statusT = "Pagado"
                            Case Else
                                statusT = "No Definido"
                        End Select
                        ' Lines without an animal number show their plain numbers in that column.
                        If item("nAnimalito") = "" Then
                            item("nAnimalito") = item("numeros")
                        End If
                        ' The second money column is monto divided by tasa, e.g. monto 100 and
                        ' tasa 4 gives "25.00".
                        BunifuCustomDataGrid1.Rows.Add(
                         item("loteria"),
                         item("nAnimalito"),
                         item("animalito"),
                         item("mostrar"),
                         CDec(item("monto")).ToString("N2"),
                         CDec(item("monto") / item("tasa")).ToString("N2"),
                         statusT)
                    Next
                Else
                    MsgBox("No se encontraron resultados", MsgBoxStyle.Exclamation, "Mensaje del Sistema")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Mensaje del Sistema")
        Finally

        End Try
    End Sub
End Class
