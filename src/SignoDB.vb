''' <summary>
''' Holds a sign record: an integer id and its name.
''' </summary>
Public Class SignoDB
    Public Property id As Integer
    Public Property nombre As String

End Class
