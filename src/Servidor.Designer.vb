<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Servidor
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
        Me.txtServidor = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.txtUsuario = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.txtPassword = New Bunifu.Framework.UI.BunifuMaterialTextbox()
        Me.txtBaseDatos = New Bunifu.Framework.UI.BunifuMaterialTextbox()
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
        Me.Label1.Text = "Servidor"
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
        'txtServidor
        '
        Me.txtServidor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtServidor.Font = New System.Drawing.Font("Century Gothic", 11.25!)
        Me.txtServidor.ForeColor = System.Drawing.Color.DimGray
        Me.txtServidor.HintForeColor = System.Drawing.Color.Gray
        Me.txtServidor.HintText = "Servidor"
        Me.txtServidor.isPassword = False
        Me.txtServidor.LineFocusedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtServidor.LineIdleColor = System.Drawing.Color.Gray
        Me.txtServidor.LineMouseHoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtServidor.LineThickness = 3
        Me.txtServidor.Location = New System.Drawing.Point(40, 56)
        Me.txtServidor.Margin = New System.Windows.Forms.Padding(4)
        Me.txtServidor.Name = "txtServidor"
        Me.txtServidor.Size = New System.Drawing.Size(260, 40)
        Me.txtServidor.TabIndex = 0
        Me.txtServidor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtUsuario
        '
        Me.txtUsuario.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUsuario.Font = New System.Drawing.Font("Century Gothic", 11.25!)
        Me.txtUsuario.ForeColor = System.Drawing.Color.DimGray
        Me.txtUsuario.HintForeColor = System.Drawing.Color.Gray
        Me.txtUsuario.HintText = "Usuario"
        Me.txtUsuario.isPassword = False
        Me.txtUsuario.LineFocusedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtUsuario.LineIdleColor = System.Drawing.Color.Gray
        Me.txtUsuario.LineMouseHoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtUsuario.LineThickness = 3
        Me.txtUsuario.Location = New System.Drawing.Point(40, 111)
        Me.txtUsuario.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUsuario.Name = "txtUsuario"
        Me.txtUsuario.Size = New System.Drawing.Size(260, 40)
        Me.txtUsuario.TabIndex = 1
        Me.txtUsuario.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtPassword
        '
        Me.txtPassword.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPassword.Font = New System.Drawing.Font("Century Gothic", 11.25!)
        Me.txtPassword.ForeColor = System.Drawing.Color.DimGray
        Me.txtPassword.HintForeColor = System.Drawing.Color.Gray
        Me.txtPassword.HintText = "Contraseña"
        Me.txtPassword.isPassword = True
        Me.txtPassword.LineFocusedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtPassword.LineIdleColor = System.Drawing.Color.Gray
        Me.txtPassword.LineMouseHoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtPassword.LineThickness = 3
        Me.txtPassword.Location = New System.Drawing.Point(40, 166)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(260, 40)
        Me.txtPassword.TabIndex = 2
        Me.txtPassword.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        '
        'txtBaseDatos
        '
        Me.txtBaseDatos.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBaseDatos.Font = New System.Drawing.Font("Century Gothic", 11.25!)
        Me.txtBaseDatos.ForeColor = System.Drawing.Color.DimGray
        Me.txtBaseDatos.HintForeColor = System.Drawing.Color.Gray
        Me.txtBaseDatos.HintText = "Base de Datos"
        Me.txtBaseDatos.isPassword = False
        Me.txtBaseDatos.LineFocusedColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtBaseDatos.LineIdleColor = System.Drawing.Color.Gray
        Me.txtBaseDatos.LineMouseHoverColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(102, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtBaseDatos.LineThickness = 3
        Me.txtBaseDatos.Location = New System.Drawing.Point(40, 221)
        Me.txtBaseDatos.Margin = New System.Windows.Forms.Padding(4)
        Me.txtBaseDatos.Name = "txtBaseDatos"
        Me.txtBaseDatos.Size = New System.Drawing.Size(260, 40)
        Me.txtBaseDatos.TabIndex = 3
        Me.txtBaseDatos.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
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
        'Servidor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(340, 346)
        Me.Controls.Add(Me.Guardar)
        Me.Controls.Add(Me.txtBaseDatos)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUsuario)
        Me.Controls.Add(Me.txtServidor)
        Me.Controls.Add(Me.header)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Servidor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Servidor"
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
    Friend WithEvents txtServidor As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents txtUsuario As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents txtPassword As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents txtBaseDatos As Bunifu.Framework.UI.BunifuMaterialTextbox
    Friend WithEvents Guardar As Bunifu.Framework.UI.BunifuFlatButton
End Class
