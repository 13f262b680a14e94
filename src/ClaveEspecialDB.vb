''' <summary>
''' Holds an id and an Integer clave, so the clave can't keep leading zeros.
''' </summary>
Public Class ClaveEspecialDB
    Public Property id As Integer
    Public Property clave As Integer
End Class
