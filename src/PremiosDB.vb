''' <summary>
''' Holds one prize configuration record for a user and a lottery: a base amount plus prize and
''' amount fields for approximation, terminal, special-number and tripleta payouts, and a limit.
''' </summary>
Public Class PremiosDB
    Public Property id As Integer
    Public Property users_id As Integer
    Public Property loterias_id As Integer
    Public Property monto As Decimal
    Public Property premio_aproximacion As Integer
    Public Property premio_terminal As Integer
    Public Property monto_aproximacion As Decimal
    Public Property monto_terminal As Decimal
    Public Property monto_limite As Integer
    Public Property numero_especial As String
    Public Property premio_numero_especial As Decimal
    Public Property premio_tripleta As Decimal

End Class
