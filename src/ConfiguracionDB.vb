''' <summary>
''' Stores msg and imagen as Integer values rather than text, beside an id.
''' </summary>
Public Class ConfiguracionDB
    Public Property id As Integer
    Public Property msg As Integer
    Public Property imagen As Integer
End Class
