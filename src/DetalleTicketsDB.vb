''' <summary>
''' Has properties only: a tickets_id link plus loterias_id, animalitos_id, sorteos_id and signo_id,
''' Integer estatus, aproximacion and terminal values, a Decimal monto, and created_at and
''' updated_at stamps.
''' </summary>
Public Class DetalleTicketsDB
    Public Property id As Integer
    Public Property loterias_id As Integer
    Public Property animalitos_id As Integer
    Public Property tickets_id As Integer
    Public Property sorteos_id As Integer
    Public Property estatus As Integer
    Public Property monto As Decimal
    Public Property aproximacion As Integer
    Public Property terminal As Integer
    Public Property signo_id As Integer
    Public Property created_at As Date
    Public Property updated_at As Date

End Class
