<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CCategoria
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New() 
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents BtnListado As System.Windows.Forms.Button
	Public WithEvents TexNombre As System.Windows.Forms.TextBox
	Public WithEvents TexObservacion As System.Windows.Forms.TextBox
	Public WithEvents EqtNombre As System.Windows.Forms.Label
	Public WithEvents EqtObservacion As System.Windows.Forms.Label
	Public WithEvents DiseñoCategoria As System.Windows.Forms.GroupBox
	Public WithEvents CmbCategoria As System.Windows.Forms.ComboBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents EqtCategoria As System.Windows.Forms.Label
	Friend WithEvents PrintDocumento As System.Drawing.Printing.PrintDocument
	Friend WithEvents BtnCImpresion As System.Windows.Forms.Button
	Friend WithEvents ChcPrevisualizar As System.Windows.Forms.CheckBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CCategoria))
        Me.BtnListado = New System.Windows.Forms.Button
        Me.DiseñoCategoria = New System.Windows.Forms.GroupBox
        Me.TexNombre = New System.Windows.Forms.TextBox
        Me.TexObservacion = New System.Windows.Forms.TextBox
        Me.EqtNombre = New System.Windows.Forms.Label
        Me.EqtObservacion = New System.Windows.Forms.Label
        Me.CmbCategoria = New System.Windows.Forms.ComboBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.EqtCategoria = New System.Windows.Forms.Label
        Me.PrintDocumento = New System.Drawing.Printing.PrintDocument
        Me.BtnCImpresion = New System.Windows.Forms.Button
        Me.ChcPrevisualizar = New System.Windows.Forms.CheckBox
        Me.DiseñoCategoria.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnListado
        '
        Me.BtnListado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnListado.BackColor = System.Drawing.SystemColors.Control
        Me.BtnListado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnListado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnListado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnListado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnListado.Location = New System.Drawing.Point(392, 80)
        Me.BtnListado.Name = "BtnListado"
        Me.BtnListado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnListado.Size = New System.Drawing.Size(97, 25)
        Me.BtnListado.TabIndex = 8
        Me.BtnListado.Text = "&Listados"
        Me.BtnListado.UseVisualStyleBackColor = False
        '
        'DiseñoCategoria
        '
        Me.DiseñoCategoria.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DiseñoCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoCategoria.Controls.Add(Me.TexNombre)
        Me.DiseñoCategoria.Controls.Add(Me.TexObservacion)
        Me.DiseñoCategoria.Controls.Add(Me.EqtNombre)
        Me.DiseñoCategoria.Controls.Add(Me.EqtObservacion)
        Me.DiseñoCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoCategoria.Location = New System.Drawing.Point(16, 32)
        Me.DiseñoCategoria.Name = "DiseñoCategoria"
        Me.DiseñoCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoCategoria.Size = New System.Drawing.Size(361, 193)
        Me.DiseñoCategoria.TabIndex = 1
        Me.DiseñoCategoria.TabStop = False
        Me.DiseñoCategoria.Text = "Categoría"
        '
        'TexNombre
        '
        Me.TexNombre.AcceptsReturn = True
        Me.TexNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexNombre.BackColor = System.Drawing.SystemColors.Control
        Me.TexNombre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombre.Location = New System.Drawing.Point(80, 32)
        Me.TexNombre.MaxLength = 20
        Me.TexNombre.Name = "TexNombre"
        Me.TexNombre.ReadOnly = True
        Me.TexNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombre.Size = New System.Drawing.Size(264, 20)
        Me.TexNombre.TabIndex = 3
        '
        'TexObservacion
        '
        Me.TexObservacion.AcceptsReturn = True
        Me.TexObservacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexObservacion.BackColor = System.Drawing.SystemColors.Control
        Me.TexObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacion.Location = New System.Drawing.Point(16, 88)
        Me.TexObservacion.MaxLength = 50
        Me.TexObservacion.Name = "TexObservacion"
        Me.TexObservacion.ReadOnly = True
        Me.TexObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacion.Size = New System.Drawing.Size(329, 20)
        Me.TexObservacion.TabIndex = 2
        '
        'EqtNombre
        '
        Me.EqtNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtNombre.AutoSize = True
        Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombre.Location = New System.Drawing.Point(16, 32)
        Me.EqtNombre.Name = "EqtNombre"
        Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombre.Size = New System.Drawing.Size(50, 14)
        Me.EqtNombre.TabIndex = 5
        Me.EqtNombre.Text = "Nombre :"
        '
        'EqtObservacion
        '
        Me.EqtObservacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtObservacion.AutoSize = True
        Me.EqtObservacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacion.Location = New System.Drawing.Point(16, 72)
        Me.EqtObservacion.Name = "EqtObservacion"
        Me.EqtObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacion.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacion.TabIndex = 4
        Me.EqtObservacion.Text = "Observaciones :"
        '
        'CmbCategoria
        '
        Me.CmbCategoria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbCategoria.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCategoria.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCategoria.Location = New System.Drawing.Point(160, 8)
        Me.CmbCategoria.Name = "CmbCategoria"
        Me.CmbCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCategoria.Size = New System.Drawing.Size(193, 22)
        Me.CmbCategoria.TabIndex = 0
        '
        'Image1
        '
        Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(424, 24)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 10
        Me.Image1.TabStop = False
        '
        'EqtCategoria
        '
        Me.EqtCategoria.AutoSize = True
        Me.EqtCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCategoria.Location = New System.Drawing.Point(16, 8)
        Me.EqtCategoria.Name = "EqtCategoria"
        Me.EqtCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCategoria.Size = New System.Drawing.Size(133, 14)
        Me.EqtCategoria.TabIndex = 7
        Me.EqtCategoria.Text = "Categorías a seleccionar :"
        '
        'BtnCImpresion
        '
        Me.BtnCImpresion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCImpresion.Location = New System.Drawing.Point(392, 64)
        Me.BtnCImpresion.Name = "BtnCImpresion"
        Me.BtnCImpresion.Size = New System.Drawing.Size(97, 16)
        Me.BtnCImpresion.TabIndex = 55
        Me.BtnCImpresion.Text = "Config. Imp."
        '
        'ChcPrevisualizar
        '
        Me.ChcPrevisualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChcPrevisualizar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizar.Location = New System.Drawing.Point(400, 104)
        Me.ChcPrevisualizar.Name = "ChcPrevisualizar"
        Me.ChcPrevisualizar.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizar.TabIndex = 161
        Me.ChcPrevisualizar.Text = "&Previsualizar"
        '
        'CCategoria
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(498, 238)
        Me.Controls.Add(Me.ChcPrevisualizar)
        Me.Controls.Add(Me.BtnCImpresion)
        Me.Controls.Add(Me.BtnListado)
        Me.Controls.Add(Me.DiseñoCategoria)
        Me.Controls.Add(Me.CmbCategoria)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.EqtCategoria)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "CCategoria"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Consultar categorías"
        Me.DiseñoCategoria.ResumeLayout(False)
        Me.DiseñoCategoria.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
