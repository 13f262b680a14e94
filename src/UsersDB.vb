''' <summary>
''' Holds one user record: name, email, password and remember token, profile id, integer status and
''' reportes values, a users_id, a serial string and timestamps.
''' </summary>
Public Class UsersDB
    Public Property id As Integer
    Public Property name As String
    Public Property email As String
    Public Property password As String
    Public Property perfil_id As Integer
    Public Property estatus As Integer
    Public Property reportes As Integer
    Public Property remember_token As String
    Public Property created_at As Date
    Public Property updated_at As Date
    Public Property users_id As Integer
    Public Property serial As String

End Class
