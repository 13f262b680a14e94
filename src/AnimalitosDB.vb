''' <summary>
''' A plain property bag with no behaviour: an id, a loterias_id link, text fields, a Decimal
''' monto_limite and two Date stamps.
''' </summary>
Public Class AnimalitosDB
    Public Property id As Integer
    Public Property loterias_id As Integer
    Public Property numero As String
    Public Property nombre As String
    Public Property imagen As String
    Public Property color As String
    Public Property monto_limite As Decimal
    Public Property created_at As Date
    Public Property updated_at As Date
End Class
