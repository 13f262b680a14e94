Imports SyvoLia

''' <summary>
''' Login tests check both the message boxes of the login form and the state left in the default
''' login and Principal instances.
''' </summary>
Public Class InicioTests
    <Fact>
    Public Sub UnParValidoAbrePrincipalConElUsuarioYSuPerfil()
        Ejecutar(Sub()
                     ' An empty list means the click opened no message box.
                     Assert.Empty(Entrar("admin", "admin123"))
                     ' idUsuario is kept as a string and handed unchanged to Principal.user.
                     Assert.Equal("2", Forms.login.idUsuario)
                     Assert.Equal(1, Forms.login.perfil_id)
                     Assert.Equal("2", Forms.Principal.user)
                     Assert.True(Forms.Principal.Visible)
                     Assert.False(Forms.login.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnParErradoOUnCampoVacioSeRechazan()
        Ejecutar(Sub()
                     ' A wrong password and the "cerrada" account get the same text. After all
                     ' three attempts, idUsuario is still Nothing.
                     Assert.Equal({"Usuario o contraseña incorrectos"}, Entrar("admin", "otra"))
                     Assert.Equal({"Usuario o contraseña incorrectos"}, Entrar("cerrada", "taq123"))
                     ' An empty password is caught with its own message.
                     Assert.Equal({"Ingrese usuario y contraseña"}, Entrar("admin", ""))
                     Assert.Null(Forms.login.idUsuario)
                     Assert.True(Forms.login.Visible)
                     ' None of the failed attempts opened a Principal form.
                     Assert.Equal(0, Application.OpenForms.OfType(Of Principal)().Count())
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnaClaveConBarraYNumeralEntraEntera()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnMosaico(Function(c) c.BunifuTileButton3,
                               Sub(f)
                                   Dim u = DirectCast(f, Usuarios)
                                   ' Row 0 is the user who, after the save, logs in as "taquilla1"
                                   ' with id "3".
                                   DobleClic(u.BunifuCustomDataGrid1, 0)
                                   ' The '/', '#' and '?' would be lost if any step cut the value
                                   ' short, so the later login with the full text proves that it
                                   ' was saved whole.
                                   u.TextBox3.Text = "taq/1#?"
                                   Assert.Equal({"Usuario Actualizado correctamente"}, Mensajes(Sub() Clic(u.BunifuImageButton1)))
                               End Sub)
                     Assert.Empty(Entrar("taquilla1", "taq/1#?"))
                     Assert.Equal("3", Forms.login.idUsuario)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CadaImagenQueLasPantallasPidenEstaEnLosRecursos()
        ' Each non-public static property of the generated Resources class loads one named
        ' resource, so any Bitmap property returning Nothing names a missing image.
        Dim recursos = GetType(Global.SyvoLia.My.Resources.Resources).GetProperties(Reflection.BindingFlags.Static Or Reflection.BindingFlags.NonPublic)
        Dim faltan = recursos.Where(Function(r) r.PropertyType Is GetType(Drawing.Bitmap) AndAlso r.GetValue(Nothing) Is Nothing).Select(Function(r) r.Name)
        Assert.Empty(faltan)
    End Sub

    <Fact>
    Public Sub PrincipalMuestraLasPantallasYAlCerrarTerminaElPrograma()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     Dim principal = Forms.Principal
                     ' Single throws unless the contenido panel holds exactly one control, so each
                     ' screen must replace the previous one rather than stack on it.
                     Assert.Same(Forms.Dashboard, principal.contenido.Controls.Cast(Of Control)().Single())
                     Clic(principal.BunifuFlatButton2)
                     Assert.Same(Forms.Resumen, principal.contenido.Controls.Cast(Of Control)().Single())
                     Dim dialogos As New List(Of String)
                     ' These buttons open modal dialogs. alAbrir records each dialog's Name, and
                     ' Mensajes closes it with OK.
                     Mensajes(Sub() Clic(principal.BunifuFlatButton3), alAbrir:=Sub(f) dialogos.Add(f.Name))
                     Mensajes(Sub() Clic(principal.BunifuFlatButton4), alAbrir:=Sub(f) dialogos.Add(f.Name))
                     Assert.Equal({"TicketsAnulados", "TicketsPagados"}, dialogos)
                     ' The login form is captured first because reading Forms.login after the
                     ' program closes would create a new default instance.
                     Dim inicio = Forms.login
                     Clic(principal.BunifuImageButton2)
                     Assert.True(inicio.IsDisposed)
                 End Sub)
    End Sub
End Class
