Partial Class IMFConcepto
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents TexOrden As System.Windows.Forms.TextBox
	Public WithEvents TexValor As System.Windows.Forms.TextBox
	Public WithEvents TexMulti As System.Windows.Forms.TextBox
	Public WithEvents BtnFormula1 As System.Windows.Forms.Button
	Public WithEvents BtnFormula0 As System.Windows.Forms.Button
	Public WithEvents BtnAceptar As System.Windows.Forms.Button
	Public WithEvents BtnCancelar As System.Windows.Forms.Button
	Public WithEvents EqtOrden As System.Windows.Forms.Label
	Public WithEvents EqtValor As System.Windows.Forms.Label
	Public WithEvents EqtMultiplicador As System.Windows.Forms.Label
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IMFConcepto))
		Me.TexOrden = New System.Windows.Forms.TextBox
		Me.TexValor = New System.Windows.Forms.TextBox
		Me.TexMulti = New System.Windows.Forms.TextBox
		Me.BtnFormula1 = New System.Windows.Forms.Button
		Me.BtnFormula0 = New System.Windows.Forms.Button
		Me.BtnAceptar = New System.Windows.Forms.Button
		Me.BtnCancelar = New System.Windows.Forms.Button
		Me.EqtOrden = New System.Windows.Forms.Label
		Me.EqtValor = New System.Windows.Forms.Label
		Me.EqtMultiplicador = New System.Windows.Forms.Label
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.Image2 = New System.Windows.Forms.PictureBox
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'TexOrden
		'
		Me.TexOrden.AcceptsReturn = True
		Me.TexOrden.BackColor = System.Drawing.SystemColors.Window
		Me.TexOrden.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexOrden.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexOrden.Location = New System.Drawing.Point(81, 128)
		Me.TexOrden.MaxLength = 0
		Me.TexOrden.Name = "TexOrden"
		Me.TexOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexOrden.Size = New System.Drawing.Size(81, 20)
		Me.TexOrden.TabIndex = 9
		'
		'TexValor
		'
		Me.TexValor.AcceptsReturn = True
		Me.TexValor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexValor.BackColor = System.Drawing.SystemColors.Window
		Me.TexValor.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexValor.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexValor.Location = New System.Drawing.Point(16, 88)
		Me.TexValor.MaxLength = 200
		Me.TexValor.Name = "TexValor"
		Me.TexValor.ReadOnly = True
		Me.TexValor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexValor.Size = New System.Drawing.Size(457, 20)
		Me.TexValor.TabIndex = 5
		'
		'TexMulti
		'
		Me.TexMulti.AcceptsReturn = True
		Me.TexMulti.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexMulti.BackColor = System.Drawing.SystemColors.Window
		Me.TexMulti.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexMulti.Enabled = False
		Me.TexMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexMulti.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexMulti.Location = New System.Drawing.Point(16, 32)
		Me.TexMulti.MaxLength = 200
		Me.TexMulti.Name = "TexMulti"
		Me.TexMulti.ReadOnly = True
		Me.TexMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexMulti.Size = New System.Drawing.Size(457, 20)
		Me.TexMulti.TabIndex = 4
		'
		'BtnFormula1
		'
		Me.BtnFormula1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnFormula1.BackColor = System.Drawing.SystemColors.Control
		Me.BtnFormula1.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnFormula1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnFormula1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnFormula1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnFormula1.Location = New System.Drawing.Point(480, 80)
		Me.BtnFormula1.Name = "BtnFormula1"
		Me.BtnFormula1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnFormula1.Size = New System.Drawing.Size(129, 25)
		Me.BtnFormula1.TabIndex = 3
		Me.BtnFormula1.Text = "Editar fórmula &Valor"
		Me.BtnFormula1.UseVisualStyleBackColor = False
		'
		'BtnFormula0
		'
		Me.BtnFormula0.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnFormula0.BackColor = System.Drawing.SystemColors.Control
		Me.BtnFormula0.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnFormula0.Enabled = False
		Me.BtnFormula0.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnFormula0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnFormula0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnFormula0.Location = New System.Drawing.Point(480, 24)
		Me.BtnFormula0.Name = "BtnFormula0"
		Me.BtnFormula0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnFormula0.Size = New System.Drawing.Size(129, 25)
		Me.BtnFormula0.TabIndex = 2
		Me.BtnFormula0.Text = "Editar Fórmula &Multi."
		Me.BtnFormula0.UseVisualStyleBackColor = False
		'
		'BtnAceptar
		'
		Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnAceptar.BackColor = System.Drawing.SystemColors.Control
		Me.BtnAceptar.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnAceptar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnAceptar.Location = New System.Drawing.Point(632, 48)
		Me.BtnAceptar.Name = "BtnAceptar"
		Me.BtnAceptar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnAceptar.Size = New System.Drawing.Size(89, 25)
		Me.BtnAceptar.TabIndex = 1
		Me.BtnAceptar.Text = "&Aceptar"
		Me.BtnAceptar.UseVisualStyleBackColor = False
		'
		'BtnCancelar
		'
		Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnCancelar.BackColor = System.Drawing.SystemColors.Control
		Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnCancelar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnCancelar.Location = New System.Drawing.Point(632, 128)
		Me.BtnCancelar.Name = "BtnCancelar"
		Me.BtnCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnCancelar.Size = New System.Drawing.Size(89, 25)
		Me.BtnCancelar.TabIndex = 0
		Me.BtnCancelar.Text = "&Cancelar"
		Me.BtnCancelar.UseVisualStyleBackColor = False
		'
		'EqtOrden
		'
		Me.EqtOrden.AutoSize = True
		Me.EqtOrden.BackColor = System.Drawing.SystemColors.Control
		Me.EqtOrden.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtOrden.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtOrden.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtOrden.Location = New System.Drawing.Point(17, 128)
		Me.EqtOrden.Name = "EqtOrden"
		Me.EqtOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtOrden.Size = New System.Drawing.Size(43, 14)
		Me.EqtOrden.TabIndex = 10
		Me.EqtOrden.Text = "Orden :"
		'
		'EqtValor
		'
		Me.EqtValor.AutoSize = True
		Me.EqtValor.BackColor = System.Drawing.SystemColors.Control
		Me.EqtValor.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtValor.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtValor.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtValor.Location = New System.Drawing.Point(16, 72)
		Me.EqtValor.Name = "EqtValor"
		Me.EqtValor.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtValor.Size = New System.Drawing.Size(94, 14)
		Me.EqtValor.TabIndex = 7
		Me.EqtValor.Text = "Valor a modificar :"
		'
		'EqtMultiplicador
		'
		Me.EqtMultiplicador.AutoSize = True
		Me.EqtMultiplicador.BackColor = System.Drawing.SystemColors.Control
		Me.EqtMultiplicador.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtMultiplicador.Enabled = False
		Me.EqtMultiplicador.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtMultiplicador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtMultiplicador.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtMultiplicador.Location = New System.Drawing.Point(16, 16)
		Me.EqtMultiplicador.Name = "EqtMultiplicador"
		Me.EqtMultiplicador.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtMultiplicador.Size = New System.Drawing.Size(128, 14)
		Me.EqtMultiplicador.TabIndex = 6
		Me.EqtMultiplicador.Text = "Multiplicador a modificar :"
		'
		'Image1
		'
		Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Location = New System.Drawing.Point(664, 8)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(32, 32)
		Me.Image1.TabIndex = 11
		Me.Image1.TabStop = False
		'
		'Image2
		'
		Me.Image2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Location = New System.Drawing.Point(664, 88)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(32, 32)
		Me.Image2.TabIndex = 12
		Me.Image2.TabStop = False
		'
		'IMFConcepto
		'
		Me.AcceptButton = Me.BtnAceptar
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.BtnCancelar
		Me.ClientSize = New System.Drawing.Size(734, 213)
		Me.Controls.Add(Me.TexOrden)
		Me.Controls.Add(Me.TexValor)
		Me.Controls.Add(Me.TexMulti)
		Me.Controls.Add(Me.EqtOrden)
		Me.Controls.Add(Me.EqtValor)
		Me.Controls.Add(Me.EqtMultiplicador)
		Me.Controls.Add(Me.BtnFormula1)
		Me.Controls.Add(Me.BtnFormula0)
		Me.Controls.Add(Me.BtnAceptar)
		Me.Controls.Add(Me.BtnCancelar)
		Me.Controls.Add(Me.Image1)
		Me.Controls.Add(Me.Image2)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(3, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "IMFConcepto"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Modificar concepto"
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
