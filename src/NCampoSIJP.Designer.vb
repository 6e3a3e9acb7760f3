<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NCampoSIJP
#Region "Windows Form Designer generated code "
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NCampoSIJP))
		Me.BtnFormula = New System.Windows.Forms.Button
		Me.TexValorAlfanumerico = New System.Windows.Forms.TextBox
		Me.TexValorNumerico = New System.Windows.Forms.TextBox
		Me.BtnGuarDat = New System.Windows.Forms.Button
		Me.TexNombre = New System.Windows.Forms.TextBox
		Me.DisExpresion = New System.Windows.Forms.GroupBox
		Me.OpnNumerico = New System.Windows.Forms.RadioButton
		Me.OpnAlfanumerico = New System.Windows.Forms.RadioButton
		Me.EqtValorAlfanumerico = New System.Windows.Forms.Label
		Me.EqtValorNumerico = New System.Windows.Forms.Label
		Me.Image3 = New System.Windows.Forms.PictureBox
		Me.EqtNombre = New System.Windows.Forms.Label
		Me.DisExpresion.SuspendLayout()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BtnFormula
		'
		Me.BtnFormula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnFormula.BackColor = System.Drawing.SystemColors.Control
		Me.BtnFormula.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnFormula.Enabled = False
		Me.BtnFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnFormula.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnFormula.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnFormula.Location = New System.Drawing.Point(448, 160)
		Me.BtnFormula.Name = "BtnFormula"
		Me.BtnFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnFormula.Size = New System.Drawing.Size(97, 25)
		Me.BtnFormula.TabIndex = 5
		Me.BtnFormula.Text = "&Editar fórmula"
		Me.BtnFormula.UseVisualStyleBackColor = False
		'
		'TexValorAlfanumerico
		'
		Me.TexValorAlfanumerico.AcceptsReturn = True
		Me.TexValorAlfanumerico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexValorAlfanumerico.BackColor = System.Drawing.SystemColors.Window
		Me.TexValorAlfanumerico.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexValorAlfanumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexValorAlfanumerico.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexValorAlfanumerico.Location = New System.Drawing.Point(152, 88)
		Me.TexValorAlfanumerico.MaxLength = 200
		Me.TexValorAlfanumerico.Name = "TexValorAlfanumerico"
		Me.TexValorAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexValorAlfanumerico.Size = New System.Drawing.Size(264, 20)
		Me.TexValorAlfanumerico.TabIndex = 3
		'
		'TexValorNumerico
		'
		Me.TexValorNumerico.AcceptsReturn = True
		Me.TexValorNumerico.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexValorNumerico.BackColor = System.Drawing.SystemColors.Window
		Me.TexValorNumerico.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexValorNumerico.Enabled = False
		Me.TexValorNumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexValorNumerico.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexValorNumerico.Location = New System.Drawing.Point(152, 136)
		Me.TexValorNumerico.MaxLength = 200
		Me.TexValorNumerico.Name = "TexValorNumerico"
		Me.TexValorNumerico.ReadOnly = True
		Me.TexValorNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexValorNumerico.Size = New System.Drawing.Size(264, 20)
		Me.TexValorNumerico.TabIndex = 4
		'
		'BtnGuarDat
		'
		Me.BtnGuarDat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnGuarDat.BackColor = System.Drawing.SystemColors.Control
		Me.BtnGuarDat.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnGuarDat.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnGuarDat.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnGuarDat.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnGuarDat.Location = New System.Drawing.Point(560, 56)
		Me.BtnGuarDat.Name = "BtnGuarDat"
		Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnGuarDat.Size = New System.Drawing.Size(97, 25)
		Me.BtnGuarDat.TabIndex = 6
		Me.BtnGuarDat.Text = "&Guardar datos"
		Me.BtnGuarDat.UseVisualStyleBackColor = False
		'
		'TexNombre
		'
		Me.TexNombre.AcceptsReturn = True
		Me.TexNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
			Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexNombre.BackColor = System.Drawing.SystemColors.Window
		Me.TexNombre.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexNombre.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexNombre.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexNombre.Location = New System.Drawing.Point(128, 32)
		Me.TexNombre.MaxLength = 50
		Me.TexNombre.Name = "TexNombre"
		Me.TexNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexNombre.Size = New System.Drawing.Size(417, 20)
		Me.TexNombre.TabIndex = 0
		'
		'DisExpresion
		'
		Me.DisExpresion.BackColor = System.Drawing.SystemColors.Control
		Me.DisExpresion.Controls.Add(Me.OpnNumerico)
		Me.DisExpresion.Controls.Add(Me.OpnAlfanumerico)
		Me.DisExpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.DisExpresion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DisExpresion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DisExpresion.Location = New System.Drawing.Point(16, 72)
		Me.DisExpresion.Name = "DisExpresion"
		Me.DisExpresion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DisExpresion.Size = New System.Drawing.Size(121, 89)
		Me.DisExpresion.TabIndex = 0
		Me.DisExpresion.TabStop = False
		Me.DisExpresion.Text = "Expresión (R)"
		'
		'OpnNumerico
		'
		Me.OpnNumerico.BackColor = System.Drawing.SystemColors.Control
		Me.OpnNumerico.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnNumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnNumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnNumerico.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnNumerico.Location = New System.Drawing.Point(16, 56)
		Me.OpnNumerico.Name = "OpnNumerico"
		Me.OpnNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnNumerico.Size = New System.Drawing.Size(97, 17)
		Me.OpnNumerico.TabIndex = 2
		Me.OpnNumerico.TabStop = True
		Me.OpnNumerico.Text = "Numérico"
		Me.OpnNumerico.UseVisualStyleBackColor = False
		'
		'OpnAlfanumerico
		'
		Me.OpnAlfanumerico.BackColor = System.Drawing.SystemColors.Control
		Me.OpnAlfanumerico.Checked = True
		Me.OpnAlfanumerico.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnAlfanumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnAlfanumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnAlfanumerico.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnAlfanumerico.Location = New System.Drawing.Point(16, 24)
		Me.OpnAlfanumerico.Name = "OpnAlfanumerico"
		Me.OpnAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnAlfanumerico.Size = New System.Drawing.Size(97, 17)
		Me.OpnAlfanumerico.TabIndex = 1
		Me.OpnAlfanumerico.TabStop = True
		Me.OpnAlfanumerico.Text = "&Alfa numérico"
		Me.OpnAlfanumerico.UseVisualStyleBackColor = False
		'
		'EqtValorAlfanumerico
		'
		Me.EqtValorAlfanumerico.AutoSize = True
		Me.EqtValorAlfanumerico.BackColor = System.Drawing.SystemColors.Control
		Me.EqtValorAlfanumerico.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtValorAlfanumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtValorAlfanumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtValorAlfanumerico.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtValorAlfanumerico.Location = New System.Drawing.Point(160, 72)
		Me.EqtValorAlfanumerico.Name = "EqtValorAlfanumerico"
		Me.EqtValorAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtValorAlfanumerico.Size = New System.Drawing.Size(124, 14)
		Me.EqtValorAlfanumerico.TabIndex = 10
		Me.EqtValorAlfanumerico.Text = "Valor alfa numérico (R) :"
		'
		'EqtValorNumerico
		'
		Me.EqtValorNumerico.AutoSize = True
		Me.EqtValorNumerico.BackColor = System.Drawing.SystemColors.Control
		Me.EqtValorNumerico.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtValorNumerico.Enabled = False
		Me.EqtValorNumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtValorNumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtValorNumerico.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtValorNumerico.Location = New System.Drawing.Point(160, 120)
		Me.EqtValorNumerico.Name = "EqtValorNumerico"
		Me.EqtValorNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtValorNumerico.Size = New System.Drawing.Size(103, 14)
		Me.EqtValorNumerico.TabIndex = 7
		Me.EqtValorNumerico.Text = "Valor numérico (R) :"
		'
		'Image3
		'
		Me.Image3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image3.Location = New System.Drawing.Point(592, 16)
		Me.Image3.Name = "Image3"
		Me.Image3.Size = New System.Drawing.Size(32, 32)
		Me.Image3.TabIndex = 13
		Me.Image3.TabStop = False
		'
		'EqtNombre
		'
		Me.EqtNombre.AutoSize = True
		Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
		Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtNombre.Location = New System.Drawing.Point(16, 32)
		Me.EqtNombre.Name = "EqtNombre"
		Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtNombre.Size = New System.Drawing.Size(103, 14)
		Me.EqtNombre.TabIndex = 5
		Me.EqtNombre.Text = "Nombre campo (R) :"
		'
		'NCampoSIJP
		'
		Me.AcceptButton = Me.BtnGuarDat
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(674, 204)
		Me.Controls.Add(Me.BtnFormula)
		Me.Controls.Add(Me.TexValorAlfanumerico)
		Me.Controls.Add(Me.TexValorNumerico)
		Me.Controls.Add(Me.TexNombre)
		Me.Controls.Add(Me.EqtValorAlfanumerico)
		Me.Controls.Add(Me.EqtValorNumerico)
		Me.Controls.Add(Me.EqtNombre)
		Me.Controls.Add(Me.BtnGuarDat)
		Me.Controls.Add(Me.DisExpresion)
		Me.Controls.Add(Me.Image3)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 30)
		Me.MaximizeBox = False
		Me.Name = "NCampoSIJP"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Nuevo campo de exportación SICOSS"
		Me.DisExpresion.ResumeLayout(False)
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public WithEvents BtnFormula As System.Windows.Forms.Button
	Public WithEvents TexValorAlfanumerico As System.Windows.Forms.TextBox
	Public WithEvents TexValorNumerico As System.Windows.Forms.TextBox
	Public WithEvents BtnGuarDat As System.Windows.Forms.Button
	Public WithEvents TexNombre As System.Windows.Forms.TextBox
	Public WithEvents OpnNumerico As System.Windows.Forms.RadioButton
	Public WithEvents OpnAlfanumerico As System.Windows.Forms.RadioButton
	Public WithEvents DisExpresion As System.Windows.Forms.GroupBox
	Public WithEvents EqtValorAlfanumerico As System.Windows.Forms.Label
	Public WithEvents EqtValorNumerico As System.Windows.Forms.Label
	Public WithEvents Image3 As System.Windows.Forms.PictureBox
	Public WithEvents EqtNombre As System.Windows.Forms.Label
#End Region 
End Class
