''' <summary>
''' Holds one ticket record: number, serial, decimal total, integer status, pagado, dolar and tasa
''' fields, a user id and timestamps.
''' </summary>
Public Class TicketsDB
    Public Property id As Integer
    Public Property numero As Integer
    Public Property estatus As Integer
    Public Property users_id As Integer
    Public Property total As Decimal
    Public Property pagado As Integer
    Public Property serial As Integer
    Public Property dolar As Integer
    Public Property tasa As Integer
    Public Property created_at As Date
    Public Property updated_at As Date

End Class
