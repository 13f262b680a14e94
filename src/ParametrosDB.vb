''' <summary>
''' Is keyed by users_id; comision is an Integer while monto_limite is a Decimal, alongside
''' impresora, encabezado, three mensaje strings and two Date stamps.
''' </summary>
Public Class ParametrosDB
    Public Property id As Integer
    Public Property users_id As Integer
    Public Property comision As Integer
    Public Property monto_limite As Decimal
    Public Property impresora As String
    Public Property encabezado As String
    Public Property mensaje1 As String
    Public Property mensaje2 As String
    Public Property mensaje3 As String
    Public Property created_at As Date
    Public Property updated_at As Date
End Class
