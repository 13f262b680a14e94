''' <summary>
''' Holds only an id and a nombre String, with no behaviour.
''' </summary>
Public Class PerfilDB
    Public Property id As Integer
    Public Property nombre As String
End Class
