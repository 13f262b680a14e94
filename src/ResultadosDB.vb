''' <summary>
''' Holds one result record linking lottery, draw, animalitos and sign ids to a date, plus creation
''' and update timestamps.
''' </summary>
Public Class ResultadosDB
    Public Property id As Integer
    Public Property loterias_id As Integer
    Public Property animalitos_id As Integer
    Public Property sorteos_id As Integer
    Public Property signo_id As Integer
    Public Property fecha As Date
    Public Property created_at As Date
    Public Property updated_at As Date

End Class
