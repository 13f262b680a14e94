<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DatosPersonales
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.header = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BunifuImageButton2 = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.txtRazonSocial = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.txtRif = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.txtDireccion = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.txtTelefono = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.Guardar = New Bunifu.Framework.UI.BunifuFlatButton()
        Me.header.SuspendLayout()
        CType(Me.BunifuImageButton2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'header
        '
        Me.header.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.header.Controls.Add(Me.Label1)
        Me.header.Controls.Add(Me.BunifuImageButton2)
        Me.header.Dock = System.Windows.Forms.DockStyle.Top
        Me.header.Location = New System.Drawing.Point(0, 0)
        Me.header.Name = "header"
        Me.header.Size = New System.Drawing.Size(340, 36)
        Me.header.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 20)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Mis Datos"
        '
        'BunifuImageButton2
        '
        Me.BunifuImageButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuImageButton2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.BunifuImageButton2.Image = My.Resources.Resources.Cancel_color_96px
        Me.BunifuImageButton2.ImageActive = Nothing
        Me.BunifuImageButton2.Location = New System.Drawing.Point(310, 5)
        Me.BunifuImageButton2.Name = "BunifuImageButton2"
        Me.BunifuImageButton2.Size = New System.Drawing.Size(24, 25)
        Me.BunifuImageButton2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BunifuImageButton2.TabIndex = 7
        Me.BunifuImageButton2.TabStop = False
        Me.BunifuImageButton2.Zoom = 10
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me.header
        Me.BunifuDragControl1.Vertical = True
        '
        'txtRazonSocial
        '
        Me.txtRazonSocial.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRazonSocial.Font = New System.Drawing.Font("Century Gothic", 11.25!)
        Me.txtRazonSocial.ForeColor = System.Drawing.Color.DimGray
        Me.txtRazonSocial.HintForeColor = System.Drawing.Color.Gray
        Me.txtRazonSocial.HintText = "Razón Social"
        Me.txtRazonSocial.isPassword = False
        Me.txtRazonSocial.LineFocusedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtRazonSocial.LineIdleColor = System.Drawing.Color.Gray
        Me.txtRazonSocial.LineMouseHoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtRazonSocial.LineThickness = 3
        Me.txtRazonSocial.Location = New System.Drawing.Point(40, 56)
        Me.txtRazonSocial.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRazonSocial.Name = "txtRazonSocial"
        Me.txtRazonSocial.Size = New System.Drawing.Size(260, 40)
        Me.txtRazonSocial.TabIndex = 0
        Me.txtRazonSocial.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtRif
        '
        Me.txtRif.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRif.Font = New System.Drawing.Font("Century Gothic", 11.25!)
        Me.txtRif.ForeColor = System.Drawing.Color.DimGray
        Me.txtRif.HintForeColor = System.Drawing.Color.Gray
        Me.txtRif.HintText = "RIF"
        Me.txtRif.isPassword = False
        Me.txtRif.LineFocusedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtRif.LineIdleColor = System.Drawing.Color.Gray
        Me.txtRif.LineMouseHoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtRif.LineThickness = 3
        Me.txtRif.Location = New System.Drawing.Point(40, 111)
        Me.txtRif.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRif.Name = "txtRif"
        Me.txtRif.Size = New System.Drawing.Size(260, 40)
        Me.txtRif.TabIndex = 1
        Me.txtRif.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtDireccion
        '
        Me.txtDireccion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDireccion.Font = New System.Drawing.Font("Century Gothic", 11.25!)
        Me.txtDireccion.ForeColor = System.Drawing.Color.DimGray
        Me.txtDireccion.HintForeColor = System.Drawing.Color.Gray
        Me.txtDireccion.HintText = "Dirección"
        Me.txtDireccion.isPassword = False
        Me.txtDireccion.LineFocusedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtDireccion.LineIdleColor = System.Drawing.Color.Gray
        Me.txtDireccion.LineMouseHoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtDireccion.LineThickness = 3
        Me.txtDireccion.Location = New System.Drawing.Point(40, 166)
        Me.txtDireccion.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDireccion.Name = "txtDireccion"
        Me.txtDireccion.Size = New System.Drawing.Size(260, 40)
        Me.txtDireccion.TabIndex = 2
        Me.txtDireccion.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtTelefono
        '
        Me.txtTelefono.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTelefono.Font = New System.Drawing.Font("Century Gothic", 11.25!)
        Me.txtTelefono.ForeColor = System.Drawing.Color.DimGray
        Me.txtTelefono.HintForeColor = System.Drawing.Color.Gray
        Me.txtTelefono.HintText = "Teléfono"
        Me.txtTelefono.isPassword = False
        Me.txtTelefono.LineFocusedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtTelefono.LineIdleColor = System.Drawing.Color.Gray
        Me.txtTelefono.LineMouseHoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtTelefono.LineThickness = 3
        Me.txtTelefono.Location = New System.Drawing.Point(40, 221)
        Me.txtTelefono.Margin = New System.Windows.Forms.Padding(4)
        Me.txtTelefono.Name = "txtTelefono"
        Me.txtTelefono.Size = New System.Drawing.Size(260, 40)
        Me.txtTelefono.TabIndex = 3
        Me.txtTelefono.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'Guardar
        '
        Me.Guardar.Activecolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Guardar.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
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
        Me.Guardar.IconRightVisible = False
        Me.Guardar.IconRightZoom = 0R
        Me.Guardar.IconVisible = True
        Me.Guardar.IconZoom = 70.0R
        Me.Guardar.IsTab = False
        Me.Guardar.Location = New System.Drawing.Point(40, 281)
        Me.Guardar.Name = "Guardar"
        Me.Guardar.Normalcolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Guardar.OnHovercolor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.Guardar.OnHoverTextColor = System.Drawing.Color.White
        Me.Guardar.selected = False
        Me.Guardar.Size = New System.Drawing.Size(260, 45)
        Me.Guardar.TabIndex = 4
        Me.Guardar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Guardar.Textcolor = System.Drawing.Color.White
        Me.Guardar.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'DatosPersonales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(340, 346)
        Me.Controls.Add(Me.Guardar)
        Me.Controls.Add(Me.txtTelefono)
        Me.Controls.Add(Me.txtDireccion)
        Me.Controls.Add(Me.txtRif)
        Me.Controls.Add(Me.txtRazonSocial)
        Me.Controls.Add(Me.header)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "DatosPersonales"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mis Datos"
        Me.header.ResumeLayout(False)
        Me.header.PerformLayout()
        CType(Me.BunifuImageButton2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents header As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents BunifuImageButton2 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents txtRazonSocial As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents txtRif As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents txtDireccion As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents txtTelefono As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents Guardar As Bunifu.Framework.UI.BunifuFlatButton
End Class
