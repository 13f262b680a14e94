''' <summary>
''' Has properties only: a nombre String, an Integer estatus, Integer signo, triple, tripleta and
''' polla fields, plus created_at and updated_at.
''' </summary>
Public Class LoteriasDB
    Public Property id As Integer
    Public Property nombre As String
    Public Property estatus As Integer
    Public Property signo As Integer
    Public Property triple As Integer
    Public Property tripleta As Integer
    Public Property polla As Integer
    Public Property created_at As Date
    Public Property updated_at As Date
End Class
