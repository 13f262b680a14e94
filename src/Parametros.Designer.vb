<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parametros
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.BunifuCustomLabel7 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtMensaje3 = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuCustomLabel8 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtMensaje2 = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuCustomLabel5 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtMensaje1 = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuCustomLabel6 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtEncabezado = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuCustomLabel4 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtImpresora = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuCustomLabel3 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtMontoLimite = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuCustomLabel1 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtComision = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuCustomLabel2 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtLimiteGeneral = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.idParametros = New System.Windows.Forms.Label()
        Me.idAgencia = New System.Windows.Forms.Label()
        Me.taquillas = New System.Windows.Forms.ComboBox()
        Me.Cancelar = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.Guardar = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuCustomLabel9 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.BunifuFlatButton1 = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.BunifuCustomLabel10 = New Bunifu.Framework.UI.BunifuCustomLabel()
        Me.txtTasa = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.BunifuFlatButton2 = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BunifuCustomLabel7)
        Me.Panel1.Controls.Add(Me.txtMensaje3)
        Me.Panel1.Controls.Add(Me.BunifuCustomLabel8)
        Me.Panel1.Controls.Add(Me.txtMensaje2)
        Me.Panel1.Controls.Add(Me.BunifuCustomLabel5)
        Me.Panel1.Controls.Add(Me.txtMensaje1)
        Me.Panel1.Controls.Add(Me.BunifuCustomLabel6)
        Me.Panel1.Controls.Add(Me.txtEncabezado)
        Me.Panel1.Controls.Add(Me.BunifuCustomLabel4)
        Me.Panel1.Controls.Add(Me.txtImpresora)
        Me.Panel1.Controls.Add(Me.BunifuCustomLabel3)
        Me.Panel1.Controls.Add(Me.txtMontoLimite)
        Me.Panel1.Controls.Add(Me.BunifuCustomLabel1)
        Me.Panel1.Controls.Add(Me.txtComision)
        Me.Panel1.ForeColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(12, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(789, 336)
        Me.Panel1.TabIndex = 15
        '
        'BunifuCustomLabel7
        '
        Me.BunifuCustomLabel7.AutoSize = True
        Me.BunifuCustomLabel7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel7.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel7.Location = New System.Drawing.Point(401, 229)
        Me.BunifuCustomLabel7.Name = "BunifuCustomLabel7"
        Me.BunifuCustomLabel7.Size = New System.Drawing.Size(86, 20)
        Me.BunifuCustomLabel7.TabIndex = 15
        Me.BunifuCustomLabel7.Text = "Mensaje 3:"
        '
        'txtMensaje3
        '
        Me.txtMensaje3.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtMensaje3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMensaje3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtMensaje3.ForeColor = System.Drawing.Color.White
        Me.txtMensaje3.HintForeColor = System.Drawing.Color.White
        Me.txtMensaje3.HintText = ""
        Me.txtMensaje3.isPassword = False
        Me.txtMensaje3.LineFocusedColor = System.Drawing.Color.White
        Me.txtMensaje3.LineIdleColor = System.Drawing.Color.Gray
        Me.txtMensaje3.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtMensaje3.LineThickness = 3
        Me.txtMensaje3.Location = New System.Drawing.Point(405, 253)
        Me.txtMensaje3.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMensaje3.Name = "txtMensaje3"
        Me.txtMensaje3.Size = New System.Drawing.Size(313, 33)
        Me.txtMensaje3.TabIndex = 14
        Me.txtMensaje3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuCustomLabel8
        '
        Me.BunifuCustomLabel8.AutoSize = True
        Me.BunifuCustomLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel8.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel8.Location = New System.Drawing.Point(59, 229)
        Me.BunifuCustomLabel8.Name = "BunifuCustomLabel8"
        Me.BunifuCustomLabel8.Size = New System.Drawing.Size(86, 20)
        Me.BunifuCustomLabel8.TabIndex = 13
        Me.BunifuCustomLabel8.Text = "Mensaje 2:"
        '
        'txtMensaje2
        '
        Me.txtMensaje2.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtMensaje2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMensaje2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtMensaje2.ForeColor = System.Drawing.Color.White
        Me.txtMensaje2.HintForeColor = System.Drawing.Color.White
        Me.txtMensaje2.HintText = ""
        Me.txtMensaje2.isPassword = False
        Me.txtMensaje2.LineFocusedColor = System.Drawing.Color.White
        Me.txtMensaje2.LineIdleColor = System.Drawing.Color.Gray
        Me.txtMensaje2.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtMensaje2.LineThickness = 3
        Me.txtMensaje2.Location = New System.Drawing.Point(63, 253)
        Me.txtMensaje2.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMensaje2.Name = "txtMensaje2"
        Me.txtMensaje2.Size = New System.Drawing.Size(293, 33)
        Me.txtMensaje2.TabIndex = 12
        Me.txtMensaje2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuCustomLabel5
        '
        Me.BunifuCustomLabel5.AutoSize = True
        Me.BunifuCustomLabel5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel5.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel5.Location = New System.Drawing.Point(401, 136)
        Me.BunifuCustomLabel5.Name = "BunifuCustomLabel5"
        Me.BunifuCustomLabel5.Size = New System.Drawing.Size(86, 20)
        Me.BunifuCustomLabel5.TabIndex = 11
        Me.BunifuCustomLabel5.Text = "Mensaje 1:"
        '
        'txtMensaje1
        '
        Me.txtMensaje1.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtMensaje1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMensaje1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtMensaje1.ForeColor = System.Drawing.Color.White
        Me.txtMensaje1.HintForeColor = System.Drawing.Color.White
        Me.txtMensaje1.HintText = ""
        Me.txtMensaje1.isPassword = False
        Me.txtMensaje1.LineFocusedColor = System.Drawing.Color.White
        Me.txtMensaje1.LineIdleColor = System.Drawing.Color.Gray
        Me.txtMensaje1.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtMensaje1.LineThickness = 3
        Me.txtMensaje1.Location = New System.Drawing.Point(405, 160)
        Me.txtMensaje1.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMensaje1.Name = "txtMensaje1"
        Me.txtMensaje1.Size = New System.Drawing.Size(313, 33)
        Me.txtMensaje1.TabIndex = 10
        Me.txtMensaje1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuCustomLabel6
        '
        Me.BunifuCustomLabel6.AutoSize = True
        Me.BunifuCustomLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel6.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel6.Location = New System.Drawing.Point(59, 136)
        Me.BunifuCustomLabel6.Name = "BunifuCustomLabel6"
        Me.BunifuCustomLabel6.Size = New System.Drawing.Size(103, 20)
        Me.BunifuCustomLabel6.TabIndex = 9
        Me.BunifuCustomLabel6.Text = "Encabezado:"
        '
        'txtEncabezado
        '
        Me.txtEncabezado.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtEncabezado.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEncabezado.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtEncabezado.ForeColor = System.Drawing.Color.White
        Me.txtEncabezado.HintForeColor = System.Drawing.Color.White
        Me.txtEncabezado.HintText = ""
        Me.txtEncabezado.isPassword = False
        Me.txtEncabezado.LineFocusedColor = System.Drawing.Color.White
        Me.txtEncabezado.LineIdleColor = System.Drawing.Color.Gray
        Me.txtEncabezado.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtEncabezado.LineThickness = 3
        Me.txtEncabezado.Location = New System.Drawing.Point(63, 160)
        Me.txtEncabezado.Margin = New System.Windows.Forms.Padding(4)
        Me.txtEncabezado.Name = "txtEncabezado"
        Me.txtEncabezado.Size = New System.Drawing.Size(292, 33)
        Me.txtEncabezado.TabIndex = 8
        Me.txtEncabezado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuCustomLabel4
        '
        Me.BunifuCustomLabel4.AutoSize = True
        Me.BunifuCustomLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel4.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel4.Location = New System.Drawing.Point(412, 35)
        Me.BunifuCustomLabel4.Name = "BunifuCustomLabel4"
        Me.BunifuCustomLabel4.Size = New System.Drawing.Size(145, 20)
        Me.BunifuCustomLabel4.TabIndex = 7
        Me.BunifuCustomLabel4.Text = "Nombre Impresora:"
        Me.BunifuCustomLabel4.Visible = False
        '
        'txtImpresora
        '
        Me.txtImpresora.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtImpresora.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtImpresora.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtImpresora.ForeColor = System.Drawing.Color.White
        Me.txtImpresora.HintForeColor = System.Drawing.Color.White
        Me.txtImpresora.HintText = ""
        Me.txtImpresora.isPassword = False
        Me.txtImpresora.LineFocusedColor = System.Drawing.Color.White
        Me.txtImpresora.LineIdleColor = System.Drawing.Color.Gray
        Me.txtImpresora.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtImpresora.LineThickness = 3
        Me.txtImpresora.Location = New System.Drawing.Point(416, 59)
        Me.txtImpresora.Margin = New System.Windows.Forms.Padding(4)
        Me.txtImpresora.Name = "txtImpresora"
        Me.txtImpresora.Size = New System.Drawing.Size(141, 33)
        Me.txtImpresora.TabIndex = 6
        Me.txtImpresora.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtImpresora.Visible = False
        '
        'BunifuCustomLabel3
        '
        Me.BunifuCustomLabel3.AutoSize = True
        Me.BunifuCustomLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel3.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel3.Location = New System.Drawing.Point(229, 35)
        Me.BunifuCustomLabel3.Name = "BunifuCustomLabel3"
        Me.BunifuCustomLabel3.Size = New System.Drawing.Size(104, 20)
        Me.BunifuCustomLabel3.TabIndex = 5
        Me.BunifuCustomLabel3.Text = "Monto Limite:"
        '
        'txtMontoLimite
        '
        Me.txtMontoLimite.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtMontoLimite.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMontoLimite.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtMontoLimite.ForeColor = System.Drawing.Color.White
        Me.txtMontoLimite.HintForeColor = System.Drawing.Color.White
        Me.txtMontoLimite.HintText = ""
        Me.txtMontoLimite.isPassword = False
        Me.txtMontoLimite.LineFocusedColor = System.Drawing.Color.White
        Me.txtMontoLimite.LineIdleColor = System.Drawing.Color.Gray
        Me.txtMontoLimite.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtMontoLimite.LineThickness = 3
        Me.txtMontoLimite.Location = New System.Drawing.Point(233, 59)
        Me.txtMontoLimite.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMontoLimite.Name = "txtMontoLimite"
        Me.txtMontoLimite.Size = New System.Drawing.Size(125, 33)
        Me.txtMontoLimite.TabIndex = 4
        Me.txtMontoLimite.Text = "0"
        Me.txtMontoLimite.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuCustomLabel1
        '
        Me.BunifuCustomLabel1.AutoSize = True
        Me.BunifuCustomLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel1.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel1.Location = New System.Drawing.Point(59, 35)
        Me.BunifuCustomLabel1.Name = "BunifuCustomLabel1"
        Me.BunifuCustomLabel1.Size = New System.Drawing.Size(78, 20)
        Me.BunifuCustomLabel1.TabIndex = 1
        Me.BunifuCustomLabel1.Text = "Comisión:"
        '
        'txtComision
        '
        Me.txtComision.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtComision.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtComision.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtComision.ForeColor = System.Drawing.Color.White
        Me.txtComision.HintForeColor = System.Drawing.Color.White
        Me.txtComision.HintText = ""
        Me.txtComision.isPassword = False
        Me.txtComision.LineFocusedColor = System.Drawing.Color.White
        Me.txtComision.LineIdleColor = System.Drawing.Color.Gray
        Me.txtComision.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtComision.LineThickness = 3
        Me.txtComision.Location = New System.Drawing.Point(63, 59)
        Me.txtComision.Margin = New System.Windows.Forms.Padding(4)
        Me.txtComision.Name = "txtComision"
        Me.txtComision.Size = New System.Drawing.Size(127, 33)
        Me.txtComision.TabIndex = 0
        Me.txtComision.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuCustomLabel2
        '
        Me.BunifuCustomLabel2.AutoSize = True
        Me.BunifuCustomLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel2.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel2.Location = New System.Drawing.Point(202, 419)
        Me.BunifuCustomLabel2.Name = "BunifuCustomLabel2"
        Me.BunifuCustomLabel2.Size = New System.Drawing.Size(116, 20)
        Me.BunifuCustomLabel2.TabIndex = 3
        Me.BunifuCustomLabel2.Text = "Limite General:"
        Me.BunifuCustomLabel2.Visible = False
        '
        'txtLimiteGeneral
        '
        Me.txtLimiteGeneral.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtLimiteGeneral.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLimiteGeneral.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtLimiteGeneral.ForeColor = System.Drawing.Color.White
        Me.txtLimiteGeneral.HintForeColor = System.Drawing.Color.White
        Me.txtLimiteGeneral.HintText = ""
        Me.txtLimiteGeneral.isPassword = False
        Me.txtLimiteGeneral.LineFocusedColor = System.Drawing.Color.White
        Me.txtLimiteGeneral.LineIdleColor = System.Drawing.Color.Gray
        Me.txtLimiteGeneral.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtLimiteGeneral.LineThickness = 3
        Me.txtLimiteGeneral.Location = New System.Drawing.Point(206, 442)
        Me.txtLimiteGeneral.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLimiteGeneral.Name = "txtLimiteGeneral"
        Me.txtLimiteGeneral.Size = New System.Drawing.Size(113, 33)
        Me.txtLimiteGeneral.TabIndex = 2
        Me.txtLimiteGeneral.Text = "0"
        Me.txtLimiteGeneral.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtLimiteGeneral.Visible = False
        '
        'idParametros
        '
        Me.idParametros.AutoSize = True
        Me.idParametros.Location = New System.Drawing.Point(613, 11)
        Me.idParametros.Name = "idParametros"
        Me.idParametros.Size = New System.Drawing.Size(13, 13)
        Me.idParametros.TabIndex = 23
        Me.idParametros.Text = "0"
        Me.idParametros.Visible = False
        '
        'idAgencia
        '
        Me.idAgencia.AutoSize = True
        Me.idAgencia.Location = New System.Drawing.Point(632, 11)
        Me.idAgencia.Name = "idAgencia"
        Me.idAgencia.Size = New System.Drawing.Size(13, 13)
        Me.idAgencia.TabIndex = 24
        Me.idAgencia.Text = "0"
        Me.idAgencia.Visible = False
        '
        'taquillas
        '
        Me.taquillas.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.taquillas.FormattingEnabled = True
        Me.taquillas.Location = New System.Drawing.Point(12, 26)
        Me.taquillas.Name = "taquillas"
        Me.taquillas.Size = New System.Drawing.Size(269, 33)
        Me.taquillas.TabIndex = 37
        '
        'Cancelar
        '
        Me.Cancelar.Activecolor = System.Drawing.Color.Firebrick
        Me.Cancelar.BackColor = System.Drawing.Color.Firebrick
        Me.Cancelar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Cancelar.BorderRadius = 0
        Me.Cancelar.ButtonText = "Cancelar"
        Me.Cancelar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cancelar.DisabledColor = System.Drawing.Color.Gray
        Me.Cancelar.Iconcolor = System.Drawing.Color.Transparent
        Me.Cancelar.Iconimage = My.Resources.Resources.Cancel_96px
        Me.Cancelar.Iconimage_right = Nothing
        Me.Cancelar.Iconimage_right_Selected = Nothing
        Me.Cancelar.Iconimage_Selected = Nothing
        Me.Cancelar.IconMarginLeft = 0
        Me.Cancelar.IconMarginRight = 0
        Me.Cancelar.IconRightVisible = True
        Me.Cancelar.IconRightZoom = 0.0R
        Me.Cancelar.IconVisible = True
        Me.Cancelar.IconZoom = 90.0R
        Me.Cancelar.IsTab = False
        Me.Cancelar.Location = New System.Drawing.Point(651, 427)
        Me.Cancelar.Name = "Cancelar"
        Me.Cancelar.Normalcolor = System.Drawing.Color.Firebrick
        Me.Cancelar.OnHovercolor = System.Drawing.Color.Brown
        Me.Cancelar.OnHoverTextColor = System.Drawing.Color.White
        Me.Cancelar.selected = False
        Me.Cancelar.Size = New System.Drawing.Size(119, 48)
        Me.Cancelar.TabIndex = 20
        Me.Cancelar.Text = "Cancelar"
        Me.Cancelar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cancelar.Textcolor = System.Drawing.Color.White
        Me.Cancelar.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Guardar
        '
        Me.Guardar.Activecolor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guardar.BackColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guardar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Guardar.BorderRadius = 0
        Me.Guardar.ButtonText = "Guardar"
        Me.Guardar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guardar.DisabledColor = System.Drawing.Color.Gray
        Me.Guardar.Iconcolor = System.Drawing.Color.Transparent
        Me.Guardar.Iconimage = My.Resources.Resources.Save_96px
        Me.Guardar.Iconimage_right = Nothing
        Me.Guardar.Iconimage_right_Selected = Nothing
        Me.Guardar.Iconimage_Selected = Nothing
        Me.Guardar.IconMarginLeft = 0
        Me.Guardar.IconMarginRight = 0
        Me.Guardar.IconRightVisible = True
        Me.Guardar.IconRightZoom = 0.0R
        Me.Guardar.IconVisible = True
        Me.Guardar.IconZoom = 90.0R
        Me.Guardar.IsTab = False
        Me.Guardar.Location = New System.Drawing.Point(529, 427)
        Me.Guardar.Name = "Guardar"
        Me.Guardar.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(139, Byte), Integer), CType(CType(87, Byte), Integer))
        Me.Guardar.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(129, Byte), Integer), CType(CType(77, Byte), Integer))
        Me.Guardar.OnHoverTextColor = System.Drawing.Color.White
        Me.Guardar.selected = False
        Me.Guardar.Size = New System.Drawing.Size(116, 48)
        Me.Guardar.TabIndex = 19
        Me.Guardar.Text = "Guardar"
        Me.Guardar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Guardar.Textcolor = System.Drawing.Color.White
        Me.Guardar.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BunifuCustomLabel9
        '
        Me.BunifuCustomLabel9.AutoSize = True
        Me.BunifuCustomLabel9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel9.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel9.Location = New System.Drawing.Point(12, 3)
        Me.BunifuCustomLabel9.Name = "BunifuCustomLabel9"
        Me.BunifuCustomLabel9.Size = New System.Drawing.Size(180, 20)
        Me.BunifuCustomLabel9.TabIndex = 16
        Me.BunifuCustomLabel9.Text = "Seleccione una Taquilla:"
        '
        'BunifuFlatButton1
        '
        Me.BunifuFlatButton1.Activecolor = System.Drawing.Color.Gainsboro
        Me.BunifuFlatButton1.BackColor = System.Drawing.Color.Silver
        Me.BunifuFlatButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuFlatButton1.BorderRadius = 0
        Me.BunifuFlatButton1.ButtonText = "Asignar Premios"
        Me.BunifuFlatButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuFlatButton1.DisabledColor = System.Drawing.Color.WhiteSmoke
        Me.BunifuFlatButton1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.BunifuFlatButton1.Iconcolor = System.Drawing.Color.Transparent
        Me.BunifuFlatButton1.Iconimage = My.Resources.Resources.Cash_in_Hand_96px
        Me.BunifuFlatButton1.Iconimage_right = Nothing
        Me.BunifuFlatButton1.Iconimage_right_Selected = Nothing
        Me.BunifuFlatButton1.Iconimage_Selected = Nothing
        Me.BunifuFlatButton1.IconMarginLeft = 0
        Me.BunifuFlatButton1.IconMarginRight = 0
        Me.BunifuFlatButton1.IconRightVisible = True
        Me.BunifuFlatButton1.IconRightZoom = 0.0R
        Me.BunifuFlatButton1.IconVisible = True
        Me.BunifuFlatButton1.IconZoom = 90.0R
        Me.BunifuFlatButton1.IsTab = False
        Me.BunifuFlatButton1.Location = New System.Drawing.Point(654, 11)
        Me.BunifuFlatButton1.Name = "BunifuFlatButton1"
        Me.BunifuFlatButton1.Normalcolor = System.Drawing.Color.Silver
        Me.BunifuFlatButton1.OnHovercolor = System.Drawing.Color.DarkGray
        Me.BunifuFlatButton1.OnHoverTextColor = System.Drawing.Color.White
        Me.BunifuFlatButton1.selected = False
        Me.BunifuFlatButton1.Size = New System.Drawing.Size(116, 48)
        Me.BunifuFlatButton1.TabIndex = 38
        Me.BunifuFlatButton1.Text = "Asignar Premios"
        Me.BunifuFlatButton1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BunifuFlatButton1.Textcolor = System.Drawing.Color.Black
        Me.BunifuFlatButton1.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'BunifuCustomLabel10
        '
        Me.BunifuCustomLabel10.AutoSize = True
        Me.BunifuCustomLabel10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BunifuCustomLabel10.ForeColor = System.Drawing.Color.White
        Me.BunifuCustomLabel10.Location = New System.Drawing.Point(44, 419)
        Me.BunifuCustomLabel10.Name = "BunifuCustomLabel10"
        Me.BunifuCustomLabel10.Size = New System.Drawing.Size(97, 20)
        Me.BunifuCustomLabel10.TabIndex = 40
        Me.BunifuCustomLabel10.Text = "Tasa Actual:"
        '
        'txtTasa
        '
        Me.txtTasa.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.txtTasa.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTasa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.txtTasa.ForeColor = System.Drawing.Color.White
        Me.txtTasa.HintForeColor = System.Drawing.Color.White
        Me.txtTasa.HintText = ""
        Me.txtTasa.isPassword = False
        Me.txtTasa.LineFocusedColor = System.Drawing.Color.White
        Me.txtTasa.LineIdleColor = System.Drawing.Color.Gray
        Me.txtTasa.LineMouseHoverColor = System.Drawing.Color.White
        Me.txtTasa.LineThickness = 3
        Me.txtTasa.Location = New System.Drawing.Point(48, 443)
        Me.txtTasa.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTasa.Name = "txtTasa"
        Me.txtTasa.Size = New System.Drawing.Size(125, 33)
        Me.txtTasa.TabIndex = 39
        Me.txtTasa.Text = "0"
        Me.txtTasa.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'BunifuFlatButton2
        '
        Me.BunifuFlatButton2.Activecolor = System.Drawing.Color.SeaGreen
        Me.BunifuFlatButton2.BackColor = System.Drawing.Color.SeaGreen
        Me.BunifuFlatButton2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BunifuFlatButton2.BorderRadius = 0
        Me.BunifuFlatButton2.ButtonText = ""
        Me.BunifuFlatButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BunifuFlatButton2.DisabledColor = System.Drawing.Color.LightGray
        Me.BunifuFlatButton2.Iconcolor = System.Drawing.Color.Transparent
        Me.BunifuFlatButton2.Iconimage = My.Resources.Resources.Save_96px
        Me.BunifuFlatButton2.Iconimage_right = Nothing
        Me.BunifuFlatButton2.Iconimage_right_Selected = Nothing
        Me.BunifuFlatButton2.Iconimage_Selected = Nothing
        Me.BunifuFlatButton2.IconMarginLeft = 0
        Me.BunifuFlatButton2.IconMarginRight = 0
        Me.BunifuFlatButton2.IconRightVisible = True
        Me.BunifuFlatButton2.IconRightZoom = 0.0R
        Me.BunifuFlatButton2.IconVisible = True
        Me.BunifuFlatButton2.IconZoom = 90.0R
        Me.BunifuFlatButton2.IsTab = False
        Me.BunifuFlatButton2.Location = New System.Drawing.Point(326, 428)
        Me.BunifuFlatButton2.Name = "BunifuFlatButton2"
        Me.BunifuFlatButton2.Normalcolor = System.Drawing.Color.SeaGreen
        Me.BunifuFlatButton2.OnHovercolor = System.Drawing.Color.LimeGreen
        Me.BunifuFlatButton2.OnHoverTextColor = System.Drawing.Color.White
        Me.BunifuFlatButton2.selected = False
        Me.BunifuFlatButton2.Size = New System.Drawing.Size(49, 48)
        Me.BunifuFlatButton2.TabIndex = 41
        Me.BunifuFlatButton2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BunifuFlatButton2.Textcolor = System.Drawing.Color.White
        Me.BunifuFlatButton2.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'Parametros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(38, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(808, 499)
        Me.Controls.Add(Me.BunifuFlatButton2)
        Me.Controls.Add(Me.BunifuCustomLabel10)
        Me.Controls.Add(Me.txtTasa)
        Me.Controls.Add(Me.BunifuFlatButton1)
        Me.Controls.Add(Me.BunifuCustomLabel9)
        Me.Controls.Add(Me.taquillas)
        Me.Controls.Add(Me.idAgencia)
        Me.Controls.Add(Me.idParametros)
        Me.Controls.Add(Me.Cancelar)
        Me.Controls.Add(Me.Guardar)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtLimiteGeneral)
        Me.Controls.Add(Me.BunifuCustomLabel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Parametros"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parametros"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Cancelar As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents Guardar As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BunifuCustomLabel4 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtImpresora As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel3 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtMontoLimite As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel2 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtLimiteGeneral As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel1 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtComision As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents idParametros As Label
    Friend WithEvents idAgencia As Label
    Friend WithEvents taquillas As ComboBox
    Friend WithEvents BunifuCustomLabel7 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtMensaje3 As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel8 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtMensaje2 As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel5 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtMensaje1 As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel6 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtEncabezado As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents BunifuCustomLabel9 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents BunifuFlatButton1 As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BunifuFlatButton2 As Bunifu.Framework.UI.BunifuFlatButton
    Friend WithEvents BunifuCustomLabel10 As Bunifu.Framework.UI.BunifuCustomLabel
    Friend WithEvents txtTasa As Bunifu.Framework.UI.BunifuMaterialTextbox
End Class
