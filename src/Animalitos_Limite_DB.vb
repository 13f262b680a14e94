''' <summary>
''' Holds a Decimal monto for one users_id and animalitos_id pair, with properties only and no
''' validation.
''' </summary>
Public Class AnimalitosLimite
    Public Property id As Integer
    Public Property users_id As Integer
    Public Property animalitos_id As Integer
    Public Property monto As Decimal
End Class
''' <summary>
''' This has the same four properties as AnimalitosLimite, yet the two types can't be assigned to
''' each other despite their matching shape.
''' </summary>
Public Class AnimalitosLimiteDB
    Public Property id As Integer
    Public Property users_id As Integer
    Public Property animalitos_id As Integer
    Public Property monto As Decimal
End Class
