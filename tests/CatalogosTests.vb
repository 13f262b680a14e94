' Each test logs in through the login form as one of two users, opens a tile of Configuracion from
' Principal and, inside the dialog that opens, fills fields, clicks buttons and double-clicks grid
' rows before checking grid texts and the message-box texts that Mensajes collects. Ejecutar
' reloads the replacement server's data before each test, so the expected rows, ids and counts
' refer to that fresh data and no test depends on another's changes. Within a test the order
' matters: a row must be double-clicked before a save updates it rather than creating a new one.
Imports SyvoLia

Public Class CatalogosTests
    <Fact>
    Public Sub SorteosCreaYActualizaLosSorteosDeUnaLoteria()
        Ejecutar(Sub()
                     Entrar("master", "master123")
                     EnMosaico(Function(c) c.BunifuTileButton6,
                               Sub(f)
                                   Dim s = DirectCast(f, Sorteos)
                                   ' The master login lists four lotteries, while the admin login
                                   ' in the next test lists only three, so the list depends on the
                                   ' user.
                                   Assert.Equal({"Lotto Activo", "La Granjita", "Triple Zulia", "Ruleta Activa"}, s.ComboBox1.Items.Cast(Of LoteriasDB)().Select(Function(l) l.nombre))
                                   s.ComboBox1.SelectedValue = 2
                                   ' Column 2 of the draw grid holds the label, so lottery 2
                                   ' starts with two draws.
                                   Assert.Equal({"9 AM", "12 PM"}, Filas(s.BunifuCustomDataGrid1).Select(Function(r) r(2)))
                                   s.TextBox1.Text = "19:00"
                                   s.TextBox2.Text = "7 PM"
                                   s.ComboBox2.Text = "Activado"
                                   ' With no row loaded, the save button creates a draw, which
                                   ' lands at row 2 after the two existing ones and gets id 8.
                                   Assert.Equal({"Sorteo Agregado correctamente"}, Mensajes(Sub() Clic(s.BunifuImageButton1)))
                                   Assert.Equal({"8", "19:00", "7 PM", "Activado"}, Filas(s.BunifuCustomDataGrid1)(2))
                                   ' The double-click copies hour, label and status of row 2 into
                                   ' the edit fields, and that turns the next click of the same
                                   ' button into an update of draw 8.
                                   DobleClic(s.BunifuCustomDataGrid1, 2)
                                   Assert.Equal({"19:00", "7 PM", "Activado"}, {s.TextBox1.Text, s.TextBox2.Text, s.ComboBox2.Text})
                                   s.TextBox2.Text = "7:00 PM"
                                   s.ComboBox2.Text = "Desactivado"
                                   Assert.Equal({"Sorteo Actualizado correctamente"}, Mensajes(Sub() Clic(s.BunifuImageButton1)))
                                   ' The id and hour stay the same while the label and status take
                                   ' the new values.
                                   Assert.Equal({"8", "19:00", "7:00 PM", "Desactivado"}, Filas(s.BunifuCustomDataGrid1)(2))
                                   ' A draw loaded before another lottery is picked stays in its own.
                                   DobleClic(s.BunifuCustomDataGrid1, 0)
                                   ' Row 0 of lottery 2 is still loaded when lottery 1 is picked,
                                   ' yet the save reports an addition and not an update.
                                   s.ComboBox1.SelectedValue = 1
                                   Assert.Equal({"Sorteo Agregado correctamente"}, Mensajes(Sub() Clic(s.BunifuImageButton1)))
                                   s.ComboBox1.SelectedValue = 2
                                   ' Back on lottery 2, row 0 still shows id 4.
                                   Assert.Equal("4", Filas(s.BunifuCustomDataGrid1)(0)(0))
                               End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub SorteosDebajoDelPerfil3NoCreaNiCambiaEtiquetaNiEstatus()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnMosaico(Function(c) c.BunifuTileButton6,
                               Sub(f)
                                   Dim s = DirectCast(f, Sorteos)
                                   ' This user also finds the status combo disabled and three
                                   ' draws in the grid, which line up with ids 1 to 3 checked at
                                   ' the end.
                                   Assert.Equal({"Lotto Activo", "La Granjita", "Triple Zulia"}, s.ComboBox1.Items.Cast(Of LoteriasDB)().Select(Function(l) l.nombre))
                                   Assert.False(s.ComboBox2.Enabled)
                                   Assert.Equal(3, s.BunifuCustomDataGrid1.Rows.Count)
                                   s.TextBox1.Text = "19:00"
                                   ' With only the hour filled, the click shows no message at all,
                                   ' and the refusal below appears only once label and status are
                                   ' filled too.
                                   Assert.Empty(Mensajes(Sub() Clic(s.BunifuImageButton1)))
                                   s.TextBox2.Text = "7 PM"
                                   ' The combo is disabled, but its Text can still be set from
                                   ' code.
                                   s.ComboBox2.Text = "Activado"
                                   Assert.Equal({"No crear sorteos nuevos, contacta con el administrador del sistema"}, Mensajes(Sub() Clic(s.BunifuImageButton1)))
                                   ' Loading row 0 makes the save an update, which this user is
                                   ' allowed to do.
                                   DobleClic(s.BunifuCustomDataGrid1, 0)
                                   s.TextBox1.Text = "08:55"
                                   s.TextBox2.Text = "Otra etiqueta"
                                   Assert.Equal({"Sorteo Actualizado correctamente"}, Mensajes(Sub() Clic(s.BunifuImageButton1)))
                                   ' Only the hour of row 0 changes: its label stays "9 AM"
                                   ' despite the new text, and the other two rows are untouched.
                                   Assert.Equal({({"1", "08:55", "9 AM", "Activado"}), ({"2", "10:00", "10 AM", "Activado"}), ({"3", "11:00", "11 AM", "Desactivado"})}, Filas(s.BunifuCustomDataGrid1))
                               End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AnimalitosActualizaElSimboloYElLimiteDelUsuarioYCreaUnoNuevo()
        Ejecutar(Sub()
                     Entrar("master", "master123")
                     EnMosaico(Function(c) c.BunifuTileButton7,
                               Sub(f)
                                   Dim a = DirectCast(f, Animalitos)
                                   ' Row 2 has five columns, and the double-click below copies the
                                   ' last four into TextBox1, TextBox2, ComboBox2 and TextBox3.
                                   Assert.Equal({"3", "1", "Carnero", "Rojo", "0"}, Filas(a.BunifuCustomDataGrid1)(2))
                                   DobleClic(a.BunifuCustomDataGrid1, 2)
                                   Assert.Equal({"1", "Carnero", "Rojo", "0"}, {a.TextBox1.Text, a.TextBox2.Text, a.ComboBox2.Text, a.TextBox3.Text})
                                   a.ComboBox2.Text = "Verde"
                                   a.TextBox3.Text = "700"
                                   Assert.Equal({"Registro Actualizado correctamente"}, Mensajes(Sub() Clic(a.BunifuImageButton1)))
                                   ' The row keeps id 3 and the first two values, while colour and
                                   ' the last column change to Verde and 700.
                                   Assert.Equal({"3", "1", "Carnero", "Verde", "700"}, Filas(a.BunifuCustomDataGrid1)(2))
                                   ' A different number and name are typed while row 2 is still
                                   ' loaded.
                                   a.TextBox1.Text = "4"
                                   a.TextBox2.Text = "Alacran"
                                   a.ComboBox2.Text = "Negro"
                                   a.TextBox3.Text = "150"
                                   ' The message is the update one, yet a new last row with id 9
                                   ' appears.
                                   Assert.Equal({"Registro Actualizado correctamente"}, Mensajes(Sub() Clic(a.BunifuImageButton1)))
                                   Assert.Equal({"9", "4", "Alacran", "Negro", "150"}, Filas(a.BunifuCustomDataGrid1).Last())
                                   ' A symbol loaded before another lottery is picked stays in its own.
                                   DobleClic(a.BunifuCustomDataGrid1, 0)
                                   ' Row 0 of lottery 1 is loaded, then lottery 2 is picked before
                                   ' saving.
                                   a.ComboBox1.SelectedValue = 2
                                   Assert.Equal({"Registro Actualizado correctamente"}, Mensajes(Sub() Clic(a.BunifuImageButton1)))
                                   a.ComboBox1.SelectedValue = 1
                                   ' Back on lottery 1, row 0 still shows id 1, number 0 and
                                   ' Delfin; Take(3) leaves out colour and limit.
                                   Assert.Equal({"1", "0", "Delfin"}, Filas(a.BunifuCustomDataGrid1)(0).Take(3))
                               End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AnimalitosMuestraElLimiteDeCadaUsuarioYSoloElPerfil3Crea()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnMosaico(Function(c) c.BunifuTileButton7,
                               Sub(f)
                                   Dim a = DirectCast(f, Animalitos)
                                   ' Skip(2) drops the first two rows, and column 4 of the other
                                   ' three holds the limits 500, 300 and 0.
                                   Assert.Equal({"500", "300", "0"}, Filas(a.BunifuCustomDataGrid1).Skip(2).Select(Function(r) r(4)))
                                   ' The number field is read-only for this user, but setting its
                                   ' Text from code still reaches the save handler.
                                   Assert.True(a.TextBox1.ReadOnly)
                                   a.TextBox1.Text = "4"
                                   a.TextBox2.Text = "Alacran"
                                   Assert.Equal({"No tiene permiso para crear nuevos animalitos, contacte con el administrador del sistema"}, Mensajes(Sub() Clic(a.BunifuImageButton1)))
                                   ' The refusal leaves the grid at five rows.
                                   Assert.Equal(5, a.BunifuCustomDataGrid1.Rows.Count)
                               End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AnimalitosGeneraYBorraLosNumerosSoloDeUnaLoteriaDeTriples()
        Ejecutar(Sub()
                     Entrar("master", "master123")
                     EnMosaico(Function(c) c.BunifuTileButton7,
                               Sub(f)
                                   Dim a = DirectCast(f, Animalitos)
                                   ' The checkbox stays hidden for the default lottery and appears
                                   ' only when lottery 3 is picked.
                                   Assert.False(a.BunifuCheckbox1.Visible)
                                   a.ComboBox1.SelectedValue = 3
                                   Assert.True(a.BunifuCheckbox1.Visible)
                                   a.BunifuCheckbox1.Checked = True
                                   ' Mensajes answers Yes to the confirmation, then records the
                                   ' success message, so both texts come back in order.
                                   Assert.Equal({"Esta seguro de generar los numeros de forma automatica?", "Numeros Generados Correctamente"},
                                                Mensajes(Sub() Clic(a.BunifuImageButton1), DialogResult.Yes))
                                   ' The run fills lottery 3 with 1000 rows, from "000" to "999",
                                   ' each number padded to three digits.
                                   Assert.Equal(1000, a.BunifuCustomDataGrid1.Rows.Count)
                                   Assert.Equal({"000", "999"}, {Filas(a.BunifuCustomDataGrid1).First()(1), Filas(a.BunifuCustomDataGrid1).Last()(1)})
                                   Assert.Equal({"Esta seguro de borrar los numeros generados automaticamente?", "Numeros Borrados Correctamente"},
                                                Mensajes(Sub() Clic(a.BunifuImageButton4), DialogResult.Yes))
                                   Assert.Equal(0, a.BunifuCustomDataGrid1.Rows.Count)
                                   a.ComboBox1.SelectedValue = 1
                                   ' Picking lottery 1 hides the checkbox and also unchecks it.
                                   Assert.False(a.BunifuCheckbox1.Visible Or a.BunifuCheckbox1.Checked)
                                   ' On a lottery that is not of triples, the delete button still
                                   ' asks for confirmation and then refuses, leaving its five rows
                                   ' in place.
                                   Assert.Equal({"Esta seguro de borrar los numeros generados automaticamente?", "La loteria no es de triples"},
                                                Mensajes(Sub() Clic(a.BunifuImageButton4), DialogResult.Yes))
                                   Assert.Equal(5, a.BunifuCustomDataGrid1.Rows.Count)
                               End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ParametrosGeneralesAsignaListaYQuitaLimitesPorLoteria()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnMosaico(Function(c) c.BunifuTileButton8,
                               Sub(f)
                                   Dim p = DirectCast(f, ParametrosGenerales)
                                   ' The general limit starts at 1000, and one lottery limit
                                   ' exists; Take(4) skips column 4, the action cell clicked
                                   ' below.
                                   Assert.Equal("1000", p.TextBox1.Text)
                                   Assert.Equal({({"1", "Lotto Activo", "800", "100"})}, Filas(p.BunifuCustomDataGrid1).Select(Function(r) r.Take(4).ToArray()))
                                   p.ComboBox2.SelectedValue = 2
                                   p.TextBox4.Text = "500"
                                   p.TextBox2.Text = "50"
                                   ' Lottery 2 is assigned a limit of 500 and a second value of
                                   ' 50, which adds it as a second row.
                                   Assert.Equal({"Datos guardados correctamente"}, Mensajes(Sub() Clic(p.BunifuImageButton4)))
                                   Assert.Equal({"Lotto Activo", "La Granjita"}, Filas(p.BunifuCustomDataGrid1).Select(Function(r) r(1)))
                                   ' Clicking column 4 of row 0 and confirming with Yes removes
                                   ' the limit of Lotto Activo, so only La Granjita remains.
                                   Assert.Equal({"Esta seguro de Eliminar el limite asignado a la loteria?", "Limite de la loteria eliminado correctamente"},
                                                Mensajes(Sub() ClicCelda(p.BunifuCustomDataGrid1, 0, 4), DialogResult.Yes))
                                   Assert.Equal({"La Granjita"}, Filas(p.BunifuCustomDataGrid1).Select(Function(r) r(1)))
                                   p.TextBox1.Text = "2000"
                                   ' A separate button saves the general limit, and the field
                                   ' still shows 2000 afterwards.
                                   Assert.Equal({"Limite General Actualizado Correctamente"}, Mensajes(Sub() Clic(p.BunifuImageButton5)))
                                   Assert.Equal("2000", p.TextBox1.Text)
                               End Sub)
                 End Sub)
    End Sub

    <Fact>
    Public Sub UnLimitePorLoteriaMayorQueElGeneralSeRechaza()
        Ejecutar(Sub()
                     Entrar("admin", "admin123")
                     EnMosaico(Function(c) c.BunifuTileButton8,
                               Sub(f)
                                   Dim p = DirectCast(f, ParametrosGenerales)
                                   p.ComboBox2.SelectedValue = 2
                                   ' 1500 is above the general limit of 1000 loaded for this test,
                                   ' so the save is refused.
                                   p.TextBox4.Text = "1500"
                                   Assert.Equal({"El monto limite por loteria no puede ser mayor al limite general"}, Mensajes(Sub() Clic(p.BunifuImageButton4)))
                                   ' Nothing is added, and the grid keeps its single starting row.
                                   Assert.Equal(1, p.BunifuCustomDataGrid1.Rows.Count)
                               End Sub)
                 End Sub)
    End Sub
End Class
