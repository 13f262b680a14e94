''' <summary>
''' Links an animalitos_id and a sorteos_id with a Decimal monto, using properties only.
''' </summary>
Public Class BloqueadosDB
    Public Property id As Integer
    Public Property animalitos_id As Integer
    Public Property sorteos_id As Integer
    Public Property monto As Decimal
End Class
