''' <summary>
''' Holds a decimal amount keyed by user, lottery, draw and animalitos ids and a date.
''' </summary>
Public Class TrancaDB
    Public Property id As Integer
    Public Property users_id As Integer
    Public Property loterias_id As Integer
    Public Property sorteos_id As Integer
    Public Property animalitos_id As Integer
    Public Property monto As Decimal
    Public Property fecha As Date

End Class
