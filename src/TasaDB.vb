''' <summary>
''' Holds one rate record: a decimal amount tied to a user id, with timestamps.
''' </summary>
Public Class TasaDB
    Public Property id As Integer
    Public Property monto As Decimal
    Public Property users_id As Integer
    Public Property created_at As Date
    Public Property updated_at As Date

End Class
