Imports SyvoLia

''' <summary>
''' Each test runs inside Ejecutar, which reloads the server's data and disposes every form at the
''' end, so the row counts and names asserted here are those of the starting data.
''' </summary>
Public Class ConfiguracionTests
    <Fact>
    Public Sub UsuariosCreaUnUsuarioLoListaLoCargaYLoActualiza()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     ' The loaded field values are copied while the Usuarios dialog is open and
                     ' compared only after EnMosaico returns, once every dialog of the step has
                     ' been answered and closed.
                     Dim cargado As String() = Nothing
                     EnMosaico(Function(c) c.BunifuTileButton3,
                               Sub(f)
                                   Dim u = DirectCast(f, Usuarios)
                                   u.TextBox1.Text = "taquilla3"
                                   u.TextBox2.Text = "taquilla3@syvolia.test"
                                   u.TextBox3.Text = "clave3"
                                   ' SelectedValue 2 is the profile that ComboBox1 later displays
                                   ' as "Taquilla", as the check after EnMosaico shows.
                                   u.ComboBox1.SelectedValue = 2
                                   u.ComboBox2.Text = "Activado"
                                   ' Clic raises OnClick directly, and Mensajes records every
                                   ' message box text, so a single success text means no
                                   ' validation box came first.
                                   Assert.Equal({"Usuario Agregado correctamente"}, Mensajes(Sub() Clic(u.BunifuImageButton1)))
                                   ' Column 1 of each row holds the user name, and the new user is
                                   ' appended after the three starting rows, so the grid is
                                   ' reloaded after the save.
                                   Assert.Equal({"taquilla1", "taquilla2", "cerrada", "taquilla3"}, Filas(u.BunifuCustomDataGrid1).Select(Function(r) r(1)))
                                   ' Row 3 is the new user, and double-clicking loads it into the
                                   ' fields. The next click on the same button then reports an
                                   ' update instead of an add.
                                   DobleClic(u.BunifuCustomDataGrid1, 3)
                                   ' The password box comes back as it was typed, and ComboBox1
                                   ' shows the profile's text rather than its value.
                                   cargado = {u.TextBox1.Text, u.TextBox2.Text, u.TextBox3.Text, u.ComboBox1.Text, u.ComboBox2.Text}
                                   u.TextBox1.Text = "taquilla Sur"
                                   u.ComboBox2.Text = "Desactivado"
                                   Assert.Equal({"Usuario Actualizado correctamente"}, Mensajes(Sub() Clic(u.BunifuImageButton1)))
                                   ' The edited user stays at row 3 and no fifth row appears, so
                                   ' the existing record was changed rather than a copy added.
                                   Assert.Equal("taquilla Sur", Filas(u.BunifuCustomDataGrid1)(3)(1))
                                   ' Loading the row again proves that the new status reached the
                                   ' data, not just the combo box.
                                   DobleClic(u.BunifuCustomDataGrid1, 3)
                                   Assert.Equal("Desactivado", u.ComboBox2.Text)
                               End Sub)
                     Assert.Equal({"taquilla3", "taquilla3@syvolia.test", "clave3", "Taquilla", "Activado"}, cargado)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UsuariosNoEnviaNadaConUnCampoVacio()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnMosaico(Function(c) c.BunifuTileButton3,
                               Sub(f)
                                   Dim u = DirectCast(f, Usuarios)
                                   ' TextBox2 and ComboBox1 are left untouched, and TextBox1,
                                   ' TextBox3 and ComboBox2 are filled.
                                   u.TextBox1.Text = "sin correo"
                                   u.TextBox3.Text = "clave"
                                   u.ComboBox2.Text = "Activado"
                                   ' No box appears at all, neither a success nor an error, and
                                   ' the grid keeps its three starting rows.
                                   Assert.Empty(Mensajes(Sub() Clic(u.BunifuImageButton1)))
                                   Assert.Equal(3, u.BunifuCustomDataGrid1.Rows.Count)
                               End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AsignarLoteriaAgregaYQuitaUnaLoteriaDelUsuario()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnMosaico(Function(c) c.BunifuTileButton4,
                               Sub(f)
                                   Dim a = DirectCast(f, AsignarLoteria)
                                   ' The grid starts on a user holding "Lotto Activo" and "Triple
                                   ' Zulia", with the lottery name in column 1.
                                   Assert.Equal({"Lotto Activo", "Triple Zulia"}, Filas(a.BunifuCustomDataGrid1).Select(Function(r) r(1)))
                                   ' Changing ComboBox1's value reloads the grid for that user
                                   ' without any click.
                                   a.ComboBox1.SelectedValue = 4
                                   Assert.Equal({"Lotto Activo", "La Granjita"}, Filas(a.BunifuCustomDataGrid1).Select(Function(r) r(1)))
                                   ' ComboBox2 picks the lottery to assign. Value 3 appears below
                                   ' as the new last row, "Triple Zulia".
                                   a.ComboBox2.SelectedValue = 3
                                   Assert.Equal({"Loteria asignada correctamente"}, Mensajes(Sub() Clic(a.BunifuImageButton1)))
                                   Assert.Equal({"Lotto Activo", "La Granjita", "Triple Zulia"}, Filas(a.BunifuCustomDataGrid1).Select(Function(r) r(1)))
                                   ' ClicCelda clicks the content of column 2 in the third row.
                                   ' Mensajes answers Yes to every box in the step: first the
                                   ' confirmation, then the removal notice.
                                   Assert.Equal({"Esta seguro de quitar la loteria al usuario?", "Loteria removida correctamente"},
                                                Mensajes(Sub() ClicCelda(a.BunifuCustomDataGrid1, 2, 2), DialogResult.Yes))
                                   ' The grid is back to the two rows it had before the
                                   ' assignment.
                                   Assert.Equal({"Lotto Activo", "La Granjita"}, Filas(a.BunifuCustomDataGrid1).Select(Function(r) r(1)))
                               End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LoteriasGuardaUnaLoteriaConSusMarcasYLaCargaDeNuevo()
        Ejecutar(Sub()
                     ' The test logs in as master because the Loterias tile refuses admin, as the
                     ' next test shows.
                     Entrar("master", "master123")
                     Dim marcas As Boolean() = Nothing
                     EnMosaico(Function(c) c.BunifuTileButton5,
                               Sub(f)
                                   Dim l = DirectCast(f, loterias)
                                   l.TextBox1.Text = "Lotto Rey"
                                   l.ComboBox2.Text = "Activado"
                                   ' Only the second of the four checkboxes is set, so reading
                                   ' them back shows whether each mark is stored in its own place.
                                   l.BunifuCheckbox2.Checked = True
                                   Assert.Equal({"Loteria Agregada correctamente"}, Mensajes(Sub() Clic(l.BunifuImageButton1)))
                                   ' The new lottery becomes the fifth row: its first cell reads
                                   ' "5" and its last shows the status text.
                                   Assert.Equal({"5", "Lotto Rey", "Activado"}, Filas(l.BunifuCustomDataGrid1)(4))
                                   DobleClic(l.BunifuCustomDataGrid1, 4)
                                   marcas = {l.BunifuCheckbox1.Checked, l.BunifuCheckbox2.Checked, l.BunifuCheckbox3.Checked, l.BunifuCheckbox4.Checked}
                               End Sub)
                     ' Reading the marks back in order must give False, True, False, False, so any
                     ' swap between two checkboxes would fail here.
                     Assert.Equal({False, True, False, False}, marcas)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ElMosaicoDeLoteriasEsSoloParaElPerfil3()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     ' EnMosaico returns the texts shown when the tile is clicked. For admin the
                     ' only one is the refusal, and no dialog opens, since any dialog would run
                     ' Assert.Fail through alAbrir and be rethrown.
                     Assert.Equal({"Permiso Denegado!!"}, EnMosaico(Function(c) c.BunifuTileButton5, Sub(f) Assert.Fail("Se abrió " & f.Name)))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ServidorYMisDatosGuardanSusAjustes()
        ' These settings are persisted, so the Finally block restores them even when an assertion
        ' fails.
        Dim ajustes = Global.SyvoLia.My.MySettings.Default
        Try
            Ejecutar(Sub()
                         Entrar("admin", "admin123")
                         EnMosaico(Function(c) c.BunifuTileButton1,
                                   Sub(f)
                                       Dim s = DirectCast(f, Servidor)
                                       ' The server box is filled from the servidor setting, the
                                       ' same value Ejecutar splits at its last colon to get the
                                       ' port.
                                       Assert.Equal(ajustes.servidor, s.txtServidor.Text)
                                       s.txtUsuario.Text = "operador"
                                       s.txtBaseDatos.Text = "loteria"
                                       Assert.Equal({"Datos guardados correctamente"}, Mensajes(Sub() Clic(s.Guardar)))
                                   End Sub)
                         EnMosaico(Function(c) c.BunifuTileButton2,
                                   Sub(f)
                                       Dim d = DirectCast(f, DatosPersonales)
                                       d.txtRazonSocial.Text = "Loterias del Centro"
                                       d.txtRif.Text = "J-12345678-9"
                                       Assert.Equal({"Datos guardados correctamente"}, Mensajes(Sub() Clic(d.Guardar)))
                                   End Sub)
                     End Sub)
            ' Reload rereads the stored settings, so the next assertion checks what was saved
            ' rather than values held in memory.
            ajustes.Reload()
            Assert.Equal({"operador", "loteria", "Loterias del Centro", "J-12345678-9"}, {ajustes.usuario, ajustes.basedatos, ajustes.razon_social, ajustes.rif})
            ' Saving also updates the shared values on Conexion, not only the stored settings.
            Assert.Equal({"operador", "loteria"}, {Global.SyvoLia.Conexion.usuario, Global.SyvoLia.Conexion.basedato})
        Finally
            ' Reset then Save writes the default values back, so later tests, and Ejecutar's port
            ' lookup, see the original servidor.
            ajustes.Reset()
            ajustes.Save()
        End Try
    End Sub
End Class
