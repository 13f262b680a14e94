''' <summary>
''' Holds one draw record: text and display values, lottery and user ids, numeric status and
''' timestamps.
''' </summary>
Public Class SorteosDB
    Public Property id As Integer
    Public Property sorteo As String
    Public Property mostrar As String
    Public Property loterias_id As Integer
    Public Property users_id As Integer
    Public Property estatus As Integer
    Public Property created_at As Date
    Public Property updated_at As Date

End Class
