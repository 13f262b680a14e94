''' <summary>
''' The printed page of a ticket list (TicketsAnulados, TicketsPagados): the title and date, a line
''' for each grid row without its hidden id, and the totals.
''' </summary>
Module Impresion
    Sub DibujarListado(e As Drawing.Printing.PrintPageEventArgs, titulo As String, fecha As Date, grid As DataGridView, totales As String)
        Dim fuente As New Font("Courier New", 9)
        Dim y = e.MarginBounds.Top
        e.Graphics.DrawString(titulo & "  " & fecha.ToString("dd/MM/yyyy"), fuente, Brushes.Black, e.MarginBounds.Left, y)
        For Each fila As DataGridViewRow In grid.Rows
            y += 20
            e.Graphics.DrawString(String.Join("  ", fila.Cells.Cast(Of DataGridViewCell)().Skip(1).Select(Function(c) c.FormattedValue)), fuente, Brushes.Black, e.MarginBounds.Left, y)
        Next
        e.Graphics.DrawString(totales, fuente, Brushes.Black, e.MarginBounds.Left, y + 40)
    End Sub
End Module
