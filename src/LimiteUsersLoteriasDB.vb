''' <summary>
''' Keeps two separate Decimal amounts, monto and monto_tripleta, for one users_id and loterias_id
''' pair.
''' </summary>
Public Class LimiteUsersLoteriasDB
    Public Property id As Integer
    Public Property monto As Decimal
    Public Property monto_tripleta As Decimal
    Public Property users_id As Integer
    Public Property loterias_id As Integer
End Class
