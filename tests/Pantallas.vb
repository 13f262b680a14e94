Imports System.Globalization
Imports System.Reflection
Imports System.Threading
Imports SyvoLia

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test's steps on one UI thread, where the program's default forms live, against the
''' replacement server loaded afresh; answers the message boxes and dialogs that a step opens.
''' </summary>
Friend Module Pantallas
    Private ancla As Form

    Public ReadOnly Property Forms As Global.SyvoLia.My.MyProject.MyForms
        Get
            Return Global.SyvoLia.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Reloads the server's data, runs the steps, then disposes every form they opened, so that
    ''' the next test starts from new default instances.
    ''' </summary>
    Public Sub Ejecutar(pasos As Action)
        If ancla Is Nothing Then
            Dim listo As New ManualResetEvent(False)
            Dim hilo As New Thread(Sub()
                                       Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
                                       ancla = New Form With {.ShowInTaskbar = False}
                                       Dim h = ancla.Handle
                                       listo.Set()
                                       Application.Run()
                                   End Sub)
            hilo.SetApartmentState(ApartmentState.STA)
            hilo.IsBackground = True
            hilo.Start()
            listo.WaitOne()
        End If
        ApiServer.Servidor.Iniciar(CInt(Global.SyvoLia.My.MySettings.Default.servidor.Split(":"c).Last()))
        Dim fallo As Exception = Nothing
        ancla.Invoke(Sub()
                         Try
                             pasos()
                         Catch ex As Exception
                             fallo = ex
                         Finally
                             Cerrar()
                         End Try
                     End Sub)
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
    End Sub

    Private Sub Cerrar()
        For Each campo In GetType(Global.SyvoLia.My.MyProject.MyForms).GetFields()
            Dim pantalla = TryCast(campo.GetValue(Forms), Form)
            If pantalla IsNot Nothing Then pantalla.Dispose()
            campo.SetValue(Forms, Nothing)
        Next
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot ancla).ToList()
            f.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Runs a step while a timer answers each modal message box or dialog that it opens: it records
    ''' the text, lets alAbrir work in a dialog of the program (its failure is thrown once the step
    ''' is over), and closes it with respuesta.
    ''' </summary>
    Public Function Mensajes(paso As Action, Optional respuesta As DialogResult = DialogResult.OK,
                             Optional alAbrir As Action(Of Form) = Nothing) As List(Of String)
        Dim vistos As New List(Of String)
        Dim atendidos As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal))
        Dim fallo As Exception = Nothing
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler reloj.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                       If f.Modal AndAlso f.Visible AndAlso atendidos.Add(f) Then
                                           Dim texto = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                           If texto Is Nothing Then
                                                   vistos.Add(f.Name)
                                               reloj.Stop()
                                               Try
                                                   If alAbrir IsNot Nothing Then alAbrir(f)
                                               Catch ex As Exception
                                                   If fallo Is Nothing Then fallo = ex
                                               End Try
                                               reloj.Start()
                                           Else
                                               vistos.Add(CStr(texto.GetValue(f)))
                                           End If
                                           f.DialogResult = respuesta
                                       End If
                                   Next
                               End Sub
        reloj.Start()
        Try
            paso()
        Finally
            reloj.Dispose()
        End Try
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
        Return vistos
    End Function

    ''' <summary>
    ''' Logs in through the login form as the user would.
    ''' </summary>
    Public Function Entrar(usuario As String, clave As String) As List(Of String)
        Forms.login.Show()
        Forms.login.txtUsuario.Text = usuario
        Forms.login.txtPassword.Text = clave
        Return Mensajes(Sub() Clic(Forms.login.Entrar))
    End Function

    ''' <summary>
    ''' Lets the UI thread run its timers and messages for a while.
    ''' </summary>
    Public Sub Durante(milisegundos As Integer)
        Dim fin = Date.Now.AddMilliseconds(milisegundos)
        While Date.Now < fin
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>
    ''' Double-clicks a row of a grid as the user would.
    ''' </summary>
    Public Sub DobleClic(grid As DataGridView, fila As Integer)
        grid.CurrentCell = grid.Rows(fila).Cells.Cast(Of DataGridViewCell)().First(Function(c) c.Visible)
        EnCelda(grid, "OnCellDoubleClick", grid.CurrentCell.ColumnIndex, fila)
    End Sub

    ''' <summary>
    ''' Clicks the content of a cell, such as the image of an action column, as the user would.
    ''' </summary>
    Public Sub ClicCelda(grid As DataGridView, fila As Integer, columna As Integer)
        grid.CurrentCell = grid.Rows(fila).Cells(columna)
        EnCelda(grid, "OnCellContentClick", columna, fila)
    End Sub

    Private Sub EnCelda(grid As DataGridView, evento As String, columna As Integer, fila As Integer)
        Dim metodo = GetType(DataGridView).GetMethod(evento, BindingFlags.NonPublic Or BindingFlags.Instance)
        metodo.Invoke(grid, {New DataGridViewCellEventArgs(columna, fila)})
    End Sub

    ''' <summary>
    ''' Opens Configuracion from Principal, clicks one of its tiles and works in the dialog it opens.
    ''' </summary>
    Public Function EnMosaico(mosaico As Func(Of Configuracion, Control), trabajo As Action(Of Form)) As List(Of String)
        Dim vistos As List(Of String) = Nothing
        Mensajes(Sub() Clic(Forms.Principal.BunifuFlatButton5),
                 alAbrir:=Sub(c) vistos = Mensajes(Sub() Clic(mosaico(DirectCast(c, Configuracion))), alAbrir:=trabajo))
        Return vistos
    End Function

    ''' <summary>
    ''' The texts a grid shows in each row.
    ''' </summary>
    Public Function Filas(grid As DataGridView) As List(Of String())
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.FormattedValue)).ToArray()).ToList()
    End Function

    ''' <summary>
    ''' Clicks a control as the user would: its Click event runs the form's handler.
    ''' </summary>
    Public Sub Clic(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
