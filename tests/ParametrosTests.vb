Imports SyvoLia

''' <summary>
''' Parametros is opened from Principal inside Mensajes, so its modal dialog is closed with OK once
''' the work in it ends.
''' </summary>
Public Class ParametrosTests
    ''' <summary>
    ''' Opens Parametros from Principal and works in it.
    ''' </summary>
    Private Sub EnParametros(trabajo As Action(Of Parametros))
        ' The trabajo callback runs while the dialog is still shown, and any failure in it is
        ' rethrown by Mensajes after the click returns.
        Mensajes(Sub() Clic(Forms.Principal.BunifuFlatButton6), alAbrir:=Sub(f) trabajo(DirectCast(f, Parametros)))
    End Sub

    Private Function Campos(p As Parametros) As String()
        ' The order is id, commission, limit, printer and header. A taquilla with nothing stored
        ' shows "0" and four empty boxes.
        Return {p.idParametros.Text, p.txtComision.Text, p.txtMontoLimite.Text, p.txtImpresora.Text, p.txtEncabezado.Text}
    End Function

    <Fact>
    Public Sub ParametrosCargaYActualizaLosDeUnaTaquilla()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnParametros(Sub(p)
                                      ' The taquillas list holds exactly the three users seen in
                                      ' the Usuarios grid.
                                      Assert.Equal({"taquilla1", "taquilla2", "cerrada"}, p.taquillas.Items.Cast(Of UsersDB)().Select(Function(u) u.name))
                                      ' The form opens on the first taquilla's parameters.
                                      Assert.Equal({"1", "10", "5000", "POS-58", "Agencia Centro"}, Campos(p))
                                      ' Setting SelectedValue reloads all the fields at once,
                                      ' without any click.
                                      p.taquillas.SelectedValue = 4
                                      Assert.Equal({"2", "12", "3000", "POS-80", "Agencia Norte"}, Campos(p))
                                      p.txtComision.Text = "15"
                                      p.txtEncabezado.Text = "Agencia Norte 2"
                                      Assert.Equal({"Parametros Actualizados Correctamente"}, Mensajes(Sub() Clic(p.Guardar)))
                                      ' The id stays "2" after saving, so the record was updated
                                      ' in place.
                                      Assert.Equal({"2", "15", "3000", "POS-80", "Agencia Norte 2"}, Campos(p))
                                      p.taquillas.SelectedValue = 3
                                      ' Value 3 still shows its original fields, so the update
                                      ' touched only the selected taquilla.
                                      Assert.Equal({"1", "10", "5000", "POS-58", "Agencia Centro"}, Campos(p))
                                  End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnaTaquillaSinParametrosLimpiaLosCamposYGuardarLosCrea()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnParametros(Sub(p)
                                      p.taquillas.SelectedValue = 4
                                      ' The notice comes from the selection change itself, so the
                                      ' assignment is wrapped in Mensajes to answer the box.
                                      Assert.Equal({"Parametros no configurados"}, Mensajes(Sub() p.taquillas.SelectedValue = 5))
                                      Assert.Equal({"0", "", "", "", ""}, Campos(p))
                                      p.txtComision.Text = "8"
                                      p.txtMontoLimite.Text = "1000"
                                      p.txtImpresora.Text = "POS-58"
                                      ' Saving from the cleared state reports "Guardados" rather
                                      ' than "Actualizados", and the record then shows id "3".
                                      Assert.Equal({"Parametros Guardados Correctamente"}, Mensajes(Sub() Clic(p.Guardar)))
                                      ' The header left empty stays empty after the save.
                                      Assert.Equal({"3", "8", "1000", "POS-58", ""}, Campos(p))
                                      p.taquillas.SelectedValue = 4
                                      ' Returning to value 4 shows its record untouched by the new
                                      ' one.
                                      Assert.Equal({"2", "12", "3000", "POS-80", "Agencia Norte"}, Campos(p))
                                  End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnaComisionQueNoEsNumeroSeRechazaSinEnviarNada()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnParametros(Sub(p)
                                      p.taquillas.SelectedValue = 4
                                      p.txtComision.Text = "doce"
                                      Dim vistos = Mensajes(Sub() Clic(p.Guardar))
                                      ' Exactly one box appears and it contains the rejected text.
                                      ' Its other wording is not checked.
                                      Assert.Contains("doce", vistos.Single())
                                      ' Switching away and back reloads the fields, and "12"
                                      ' returning proves that nothing was saved.
                                      p.taquillas.SelectedValue = 3
                                      p.taquillas.SelectedValue = 4
                                      Assert.Equal("12", p.txtComision.Text)
                                  End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub LaTasaSeGuardaYSeCargaDeNuevo()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnParametros(Sub(p)
                                      Assert.Equal("40", p.txtTasa.Text)
                                      ' Ejecutar sets en-US culture on the UI thread, so the '.'
                                      ' in "45.5" is the decimal separator.
                                      p.txtTasa.Text = "45.5"
                                      Assert.Equal({"tasa Actualizada correctamente"}, Mensajes(Sub() Clic(p.BunifuFlatButton2)))
                                  End Sub)
                     ' Disposing the default instance makes the next access to Forms.Parametros
                     ' build a new form, so the rate below is read on a fresh load.
                     Forms.Parametros.Dispose()
                     EnParametros(Sub(p) Assert.Equal("45.5", p.txtTasa.Text))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AsignarPremiosAbreSoloParaElPerfil1()
        Ejecutar(Sub()
                     Entrar("master", "master123")
                     ' master gets one refusal text and no dialog, since any dialog would make
                     ' alAbrir's Assert.Fail be rethrown.
                     EnParametros(Sub(p) Assert.Equal({"Permiso Denegado"}, Mensajes(Sub() Clic(p.BunifuFlatButton1), alAbrir:=Sub(f) Assert.Fail("Se abrió " & f.Name))))
                 End Sub)
    End Sub

    <Fact>
    Public Sub AsignarPremiosListaGuardaYQuitaLosPremiosDeUnUsuario()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnParametros(Sub(p)
                                      Mensajes(Sub() Clic(p.BunifuFlatButton1),
                                               alAbrir:=Sub(f)
                                                            Dim a = DirectCast(f, AsignarPremios)
                                                            ' Column 1 of the grid holds the lottery name.
                                                            Assert.Equal({"Lotto Activo", "Triple Zulia"}, Filas(a.BunifuCustomDataGrid1).Select(Function(r) r(1)))
                                                            a.ComboBox1.SelectedValue = 4
                                                            ' ComboBox2 offers the lotteries of the user chosen
                                                            ' in ComboBox1.
                                                            Assert.Equal({"Lotto Activo", "La Granjita"}, a.ComboBox2.Items.Cast(Of LoteriasDB)().Select(Function(l) l.nombre))
                                                            ' Only the first three cells of each row are
                                                            ' compared, and later columns are checked after the
                                                            ' new prize is added.
                                                            Assert.Equal({({"3", "Lotto Activo", "32"}), ({"4", "La Granjita", "30"})}, Filas(a.BunifuCustomDataGrid1).Select(Function(r) r.Take(3).ToArray()))
                                                            ' Column 11 of the second row holds the remove
                                                            ' action. DialogResult.Yes answers both the
                                                            ' confirmation and the success box.
                                                            Assert.Equal({"esta seguro de Remover el Premio del usuario y la loteria seleccionada?", "configuracion Removida Correctamente del Usuario Seleccionado"},
                                                                         Mensajes(Sub() ClicCelda(a.BunifuCustomDataGrid1, 1, 11), DialogResult.Yes))
                                                            Assert.Equal(1, a.BunifuCustomDataGrid1.Rows.Count)
                                                            ' Value 2 turns out to be "La Granjita", which comes
                                                            ' back as the second row.
                                                            a.ComboBox2.SelectedValue = 2
                                                            a.txtMonto.Text = "28"
                                                            ' With premiaTerminal checked, the new row shows
                                                            ' "SI" and montoTerminal's 5 in columns 3 and 4.
                                                            a.premiaTerminal.Checked = True
                                                            a.montoTerminal.Text = "5"
                                                            Assert.Equal({"Loteria y Premio Agregado correctamente"}, Mensajes(Sub() Clic(a.BunifuImageButton1)))
                                                            Assert.Equal({"4", "La Granjita", "28", "SI", "5"}, Filas(a.BunifuCustomDataGrid1)(1).Take(5))
                                                        End Sub)
                                  End Sub)
                 End Sub)
    End Sub
End Class
