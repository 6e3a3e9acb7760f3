<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class NHijoS
#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NHijoS))
		Me.BtnGuarDatHijo = New System.Windows.Forms.Button
		Me.DiseñoHijo = New System.Windows.Forms.GroupBox
		Me.DiseñoDocumentoHijo = New System.Windows.Forms.GroupBox
		Me.OpnDNIHijo = New System.Windows.Forms.RadioButton
		Me.OpnCIHijo = New System.Windows.Forms.RadioButton
		Me.OpnLEHijo = New System.Windows.Forms.RadioButton
		Me.TexNumeroHijo = New System.Windows.Forms.TextBox
		Me.OpnLCHijo = New System.Windows.Forms.RadioButton
		Me.EqtNumeroHijo = New System.Windows.Forms.Label
		Me.EqtTipoDocumentoHijo = New System.Windows.Forms.Label
		Me.TexNombreHijo = New System.Windows.Forms.TextBox
		Me.TexNacimientoHijo = New System.Windows.Forms.TextBox
		Me.EqtFormatoNacimientoHijo = New System.Windows.Forms.Label
		Me.EqtNombreHijo = New System.Windows.Forms.Label
		Me.EqtNacimientoHijo = New System.Windows.Forms.Label
		Me.EqtEmpleado = New System.Windows.Forms.Label
		Me.Imagen1 = New System.Windows.Forms.PictureBox
		Me.BotonSalir = New System.Windows.Forms.Button
		Me.Imagen2 = New System.Windows.Forms.PictureBox
		Me.DiseñoHijo.SuspendLayout()
		Me.DiseñoDocumentoHijo.SuspendLayout()
		CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		Me.BtnGuarDatHijo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
		Me.BtnGuarDatHijo.BackColor = System.Drawing.SystemColors.Control
		Me.BtnGuarDatHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnGuarDatHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnGuarDatHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnGuarDatHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnGuarDatHijo.Location = New System.Drawing.Point(552, 48)
		Me.BtnGuarDatHijo.Name = "BtnGuarDatHijo"
		Me.BtnGuarDatHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnGuarDatHijo.Size = New System.Drawing.Size(97, 25)
		Me.BtnGuarDatHijo.TabIndex = 7
		Me.BtnGuarDatHijo.Text = "&Guardar datos"
		Me.BtnGuarDatHijo.UseVisualStyleBackColor = False
		Me.DiseñoHijo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
		Me.DiseñoHijo.BackColor = System.Drawing.SystemColors.Control
		Me.DiseñoHijo.Controls.Add(DiseñoDocumentoHijo)
		Me.DiseñoHijo.Controls.Add(TexNombreHijo)
		Me.DiseñoHijo.Controls.Add(TexNacimientoHijo)
		Me.DiseñoHijo.Controls.Add(EqtFormatoNacimientoHijo)
		Me.DiseñoHijo.Controls.Add(EqtNombreHijo)
		Me.DiseñoHijo.Controls.Add(EqtNacimientoHijo)
		Me.DiseñoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.DiseñoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DiseñoHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DiseñoHijo.Location = New System.Drawing.Point(8, 48)
		Me.DiseñoHijo.Name = "DiseñoHijo"
		Me.DiseñoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DiseñoHijo.Size = New System.Drawing.Size(529, 169)
		Me.DiseñoHijo.TabIndex = 4
		Me.DiseñoHijo.TabStop = False
		Me.DiseñoHijo.Text = "Hijos"
		Me.DiseñoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
		Me.DiseñoDocumentoHijo.Controls.Add(OpnDNIHijo)
		Me.DiseñoDocumentoHijo.Controls.Add(OpnCIHijo)
		Me.DiseñoDocumentoHijo.Controls.Add(OpnLEHijo)
		Me.DiseñoDocumentoHijo.Controls.Add(TexNumeroHijo)
		Me.DiseñoDocumentoHijo.Controls.Add(OpnLCHijo)
		Me.DiseñoDocumentoHijo.Controls.Add(EqtNumeroHijo)
		Me.DiseñoDocumentoHijo.Controls.Add(EqtTipoDocumentoHijo)
		Me.DiseñoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.DiseñoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DiseñoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DiseñoDocumentoHijo.Location = New System.Drawing.Point(11, 19)
		Me.DiseñoDocumentoHijo.Name = "DiseñoDocumentoHijo"
		Me.DiseñoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DiseñoDocumentoHijo.Size = New System.Drawing.Size(137, 129)
		Me.DiseñoDocumentoHijo.TabIndex = 11
		Me.DiseñoDocumentoHijo.TabStop = False
		Me.DiseñoDocumentoHijo.Text = "Documento"
		Me.OpnDNIHijo.BackColor = System.Drawing.SystemColors.Control
		Me.OpnDNIHijo.Checked = True
		Me.OpnDNIHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnDNIHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnDNIHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnDNIHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnDNIHijo.Location = New System.Drawing.Point(8, 40)
		Me.OpnDNIHijo.Name = "OpnDNIHijo"
		Me.OpnDNIHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnDNIHijo.Size = New System.Drawing.Size(57, 17)
		Me.OpnDNIHijo.TabIndex = 2
		Me.OpnDNIHijo.TabStop = True
		Me.OpnDNIHijo.UseVisualStyleBackColor = False
		Me.OpnCIHijo.BackColor = System.Drawing.SystemColors.Control
		Me.OpnCIHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnCIHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnCIHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnCIHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnCIHijo.Location = New System.Drawing.Point(8, 56)
		Me.OpnCIHijo.Name = "OpnCIHijo"
		Me.OpnCIHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnCIHijo.Size = New System.Drawing.Size(57, 17)
		Me.OpnCIHijo.TabIndex = 3
		Me.OpnCIHijo.TabStop = True
		Me.OpnCIHijo.UseVisualStyleBackColor = False
		Me.OpnLEHijo.BackColor = System.Drawing.SystemColors.Control
		Me.OpnLEHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnLEHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnLEHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnLEHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnLEHijo.Location = New System.Drawing.Point(80, 56)
		Me.OpnLEHijo.Name = "OpnLEHijo"
		Me.OpnLEHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnLEHijo.Size = New System.Drawing.Size(49, 17)
		Me.OpnLEHijo.TabIndex = 5
		Me.OpnLEHijo.TabStop = True
		Me.OpnLEHijo.UseVisualStyleBackColor = False
		Me.TexNumeroHijo.AcceptsReturn = True
		Me.TexNumeroHijo.BackColor = System.Drawing.SystemColors.Window
		Me.TexNumeroHijo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexNumeroHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexNumeroHijo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexNumeroHijo.Location = New System.Drawing.Point(8, 96)
		Me.TexNumeroHijo.MaxLength = 12
		Me.TexNumeroHijo.Name = "TexNumeroHijo"
		Me.TexNumeroHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexNumeroHijo.Size = New System.Drawing.Size(113, 20)
		Me.TexNumeroHijo.TabIndex = 6
		Me.OpnLCHijo.BackColor = System.Drawing.SystemColors.Control
		Me.OpnLCHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnLCHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnLCHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnLCHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnLCHijo.Location = New System.Drawing.Point(80, 40)
		Me.OpnLCHijo.Name = "OpnLCHijo"
		Me.OpnLCHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnLCHijo.Size = New System.Drawing.Size(49, 17)
		Me.OpnLCHijo.TabIndex = 4
		Me.OpnLCHijo.TabStop = True
		Me.OpnLCHijo.UseVisualStyleBackColor = False
		Me.EqtNumeroHijo.AutoSize = True
		Me.EqtNumeroHijo.BackColor = System.Drawing.SystemColors.Control
		Me.EqtNumeroHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtNumeroHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtNumeroHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtNumeroHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtNumeroHijo.Location = New System.Drawing.Point(16, 80)
		Me.EqtNumeroHijo.Name = "EqtNumeroHijo"
		Me.EqtNumeroHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtNumeroHijo.Size = New System.Drawing.Size(68, 14)
		Me.EqtNumeroHijo.TabIndex = 17
		Me.EqtNumeroHijo.Text = "Número (R) :"
		Me.EqtTipoDocumentoHijo.AutoSize = True
		Me.EqtTipoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
		Me.EqtTipoDocumentoHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtTipoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtTipoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtTipoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtTipoDocumentoHijo.Location = New System.Drawing.Point(16, 24)
		Me.EqtTipoDocumentoHijo.Name = "EqtTipoDocumentoHijo"
		Me.EqtTipoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtTipoDocumentoHijo.Size = New System.Drawing.Size(33, 14)
		Me.EqtTipoDocumentoHijo.TabIndex = 16
		Me.EqtTipoDocumentoHijo.Text = "Tipo :"
		Me.TexNombreHijo.AcceptsReturn = True
		Me.TexNombreHijo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
		Me.TexNombreHijo.BackColor = System.Drawing.SystemColors.Window
		Me.TexNombreHijo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexNombreHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexNombreHijo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexNombreHijo.Location = New System.Drawing.Point(280, 48)
		Me.TexNombreHijo.MaxLength = 35
		Me.TexNombreHijo.Name = "TexNombreHijo"
		Me.TexNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexNombreHijo.Size = New System.Drawing.Size(233, 20)
		Me.TexNombreHijo.TabIndex = 0
		Me.TexNacimientoHijo.AcceptsReturn = True
		Me.TexNacimientoHijo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
		Me.TexNacimientoHijo.BackColor = System.Drawing.SystemColors.Window
		Me.TexNacimientoHijo.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexNacimientoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexNacimientoHijo.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexNacimientoHijo.Location = New System.Drawing.Point(280, 96)
		Me.TexNacimientoHijo.MaxLength = 10
		Me.TexNacimientoHijo.Name = "TexNacimientoHijo"
		Me.TexNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexNacimientoHijo.Size = New System.Drawing.Size(65, 20)
		Me.TexNacimientoHijo.TabIndex = 1
		Me.EqtFormatoNacimientoHijo.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
		Me.EqtFormatoNacimientoHijo.AutoSize = True
		Me.EqtFormatoNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
		Me.EqtFormatoNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtFormatoNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtFormatoNacimientoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtFormatoNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtFormatoNacimientoHijo.Location = New System.Drawing.Point(352, 96)
		Me.EqtFormatoNacimientoHijo.Name = "EqtFormatoNacimientoHijo"
		Me.EqtFormatoNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtFormatoNacimientoHijo.Size = New System.Drawing.Size(162, 14)
		Me.EqtFormatoNacimientoHijo.TabIndex = 7
		Me.EqtFormatoNacimientoHijo.Text = "Formato requerido : dd/mm/aaaa"
		Me.EqtNombreHijo.AutoSize = True
		Me.EqtNombreHijo.BackColor = System.Drawing.SystemColors.Control
		Me.EqtNombreHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtNombreHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtNombreHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtNombreHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtNombreHijo.Location = New System.Drawing.Point(160, 48)
		Me.EqtNombreHijo.Name = "EqtNombreHijo"
		Me.EqtNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtNombreHijo.Size = New System.Drawing.Size(104, 14)
		Me.EqtNombreHijo.TabIndex = 6
		Me.EqtNombreHijo.Text = "Nombre del hijo (R) :"
		Me.EqtNacimientoHijo.AutoSize = True
		Me.EqtNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
		Me.EqtNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtNacimientoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtNacimientoHijo.Location = New System.Drawing.Point(160, 96)
		Me.EqtNacimientoHijo.Name = "EqtNacimientoHijo"
		Me.EqtNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtNacimientoHijo.Size = New System.Drawing.Size(97, 14)
		Me.EqtNacimientoHijo.TabIndex = 5
		Me.EqtNacimientoHijo.Text = "Fecha nacimiento :"
		Me.EqtEmpleado.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
		Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
		Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtEmpleado.Location = New System.Drawing.Point(16, 16)
		Me.EqtEmpleado.Name = "EqtEmpleado"
		Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtEmpleado.Size = New System.Drawing.Size(521, 17)
		Me.EqtEmpleado.TabIndex = 8
		Me.EqtEmpleado.Text = "Empleado seleccionado (R) :"
		Me.Imagen1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
		Me.Imagen1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Imagen1.Location = New System.Drawing.Point(584, 8)
		Me.Imagen1.Name = "Imagen1"
		Me.Imagen1.Size = New System.Drawing.Size(32, 32)
		Me.Imagen1.TabIndex = 10
		Me.Imagen1.TabStop = False
		Me.BotonSalir.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
		Me.BotonSalir.BackColor = System.Drawing.SystemColors.Control
		Me.BotonSalir.Cursor = System.Windows.Forms.Cursors.Default
		Me.BotonSalir.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BotonSalir.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BotonSalir.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BotonSalir.Location = New System.Drawing.Point(552, 120)
		Me.BotonSalir.Name = "BotonSalir"
		Me.BotonSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BotonSalir.Size = New System.Drawing.Size(97, 25)
		Me.BotonSalir.TabIndex = 29
		Me.BotonSalir.Text = "&Cerrar formulario"
		Me.BotonSalir.UseVisualStyleBackColor = False
		Me.Imagen2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
		Me.Imagen2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Imagen2.Location = New System.Drawing.Point(584, 82)
		Me.Imagen2.Name = "Imagen2"
		Me.Imagen2.Size = New System.Drawing.Size(32, 32)
		Me.Imagen2.TabIndex = 30
		Me.Imagen2.TabStop = False
		Me.AcceptButton = Me.BtnGuarDatHijo
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(660, 229)
		Me.Controls.Add(BotonSalir)
		Me.Controls.Add(Imagen2)
		Me.Controls.Add(BtnGuarDatHijo)
		Me.Controls.Add(DiseñoHijo)
		Me.Controls.Add(EqtEmpleado)
		Me.Controls.Add(Imagen1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "NHijoS"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.DiseñoHijo.ResumeLayout(False)
		Me.DiseñoHijo.PerformLayout()
		Me.DiseñoDocumentoHijo.ResumeLayout(False)
		Me.DiseñoDocumentoHijo.PerformLayout()
		CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
    Public WithEvents BtnGuarDatHijo As System.Windows.Forms.Button
    Public WithEvents TexNombreHijo As System.Windows.Forms.TextBox
    Public WithEvents TexNacimientoHijo As System.Windows.Forms.TextBox
    Public WithEvents EqtFormatoNacimientoHijo As System.Windows.Forms.Label
    Public WithEvents EqtNombreHijo As System.Windows.Forms.Label
    Public WithEvents EqtNacimientoHijo As System.Windows.Forms.Label
    Public WithEvents DiseñoHijo As System.Windows.Forms.GroupBox
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Public WithEvents BotonSalir As System.Windows.Forms.Button
    Public WithEvents Imagen2 As System.Windows.Forms.PictureBox
	Public WithEvents DiseñoDocumentoHijo As System.Windows.Forms.GroupBox
	Public WithEvents OpnDNIHijo As System.Windows.Forms.RadioButton
	Public WithEvents OpnCIHijo As System.Windows.Forms.RadioButton
	Public WithEvents OpnLEHijo As System.Windows.Forms.RadioButton
	Public WithEvents TexNumeroHijo As System.Windows.Forms.TextBox
	Public WithEvents OpnLCHijo As System.Windows.Forms.RadioButton
	Public WithEvents EqtNumeroHijo As System.Windows.Forms.Label
	Public WithEvents EqtTipoDocumentoHijo As System.Windows.Forms.Label
	Public WithEvents Imagen1 As System.Windows.Forms.PictureBox
#End Region 
End Class
