' Shares one MySQL connection and the server, user, password and database values copied from
' application settings when the module first loads.
Imports MySql.Data.MySqlClient

Module Conexion
    Public Con As New MySqlConnection
    Public Constr As String
    Public server As String = My.Settings.servidor
    Public usuario As String = My.Settings.usuario
    Public password As String = My.Settings.password
    Public basedato As String = My.Settings.basedatos
    Public respuesta As Boolean
    Public Sub conectar()
        Try

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Call after settings change; otherwise the fields keep their first-loaded values.
    ''' </summary>
    Public Sub actualizarVariables()
        server = My.Settings.servidor
        usuario = My.Settings.usuario
        password = My.Settings.password
        basedato = My.Settings.basedatos
    End Sub

End Module
