''' <summary>
''' Holds one link row pairing a user id with a lottery id.
''' </summary>
Public Class UsersLoteriasDB
    Public Property id As Integer
    Public Property users_id As Integer
    Public Property loterias_id As Integer

End Class
