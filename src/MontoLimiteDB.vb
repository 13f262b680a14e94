''' <summary>
''' Holds a single Decimal monto for a users_id, with no loterias_id beside it.
''' </summary>
Public Class MontoLimiteDB
    Public Property id As Integer
    Public Property monto As Decimal
    Public Property users_id As Integer
End Class
