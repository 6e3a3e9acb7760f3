Partial Class Clave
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
	Public WithEvents TexConfirmar As System.Windows.Forms.TextBox
	Public WithEvents TexClaveActual As System.Windows.Forms.TextBox
	Public WithEvents TexClaveAnterior As System.Windows.Forms.TextBox
	Public WithEvents BtnCancelar As System.Windows.Forms.Button
	Public WithEvents BtnAceptar As System.Windows.Forms.Button
	Public WithEvents EqtClaveDefecto As System.Windows.Forms.Label
	Public WithEvents EqtConfirmación As System.Windows.Forms.Label
	Public WithEvents EqtClaveActual As System.Windows.Forms.Label
	Public WithEvents EqtClaveAnterior As System.Windows.Forms.Label
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Clave))
		Me.TexConfirmar = New System.Windows.Forms.TextBox
		Me.TexClaveActual = New System.Windows.Forms.TextBox
		Me.TexClaveAnterior = New System.Windows.Forms.TextBox
		Me.BtnCancelar = New System.Windows.Forms.Button
		Me.BtnAceptar = New System.Windows.Forms.Button
		Me.EqtClaveDefecto = New System.Windows.Forms.Label
		Me.EqtConfirmación = New System.Windows.Forms.Label
		Me.EqtClaveActual = New System.Windows.Forms.Label
		Me.EqtClaveAnterior = New System.Windows.Forms.Label
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.Image1 = New System.Windows.Forms.PictureBox
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'TexConfirmar
		'
		Me.TexConfirmar.AcceptsReturn = True
		Me.TexConfirmar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexConfirmar.BackColor = System.Drawing.SystemColors.Window
		Me.TexConfirmar.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexConfirmar.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexConfirmar.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexConfirmar.Location = New System.Drawing.Point(148, 120)
		Me.TexConfirmar.MaxLength = 4
		Me.TexConfirmar.Name = "TexConfirmar"
		Me.TexConfirmar.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
		Me.TexConfirmar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexConfirmar.Size = New System.Drawing.Size(98, 20)
		Me.TexConfirmar.TabIndex = 2
		'
		'TexClaveActual
		'
		Me.TexClaveActual.AcceptsReturn = True
		Me.TexClaveActual.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexClaveActual.BackColor = System.Drawing.SystemColors.Window
		Me.TexClaveActual.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexClaveActual.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexClaveActual.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexClaveActual.Location = New System.Drawing.Point(148, 80)
		Me.TexClaveActual.MaxLength = 4
		Me.TexClaveActual.Name = "TexClaveActual"
		Me.TexClaveActual.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
		Me.TexClaveActual.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexClaveActual.Size = New System.Drawing.Size(98, 20)
		Me.TexClaveActual.TabIndex = 1
		'
		'TexClaveAnterior
		'
		Me.TexClaveAnterior.AcceptsReturn = True
		Me.TexClaveAnterior.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexClaveAnterior.BackColor = System.Drawing.SystemColors.Window
		Me.TexClaveAnterior.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexClaveAnterior.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexClaveAnterior.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexClaveAnterior.Location = New System.Drawing.Point(148, 32)
		Me.TexClaveAnterior.MaxLength = 4
		Me.TexClaveAnterior.Name = "TexClaveAnterior"
		Me.TexClaveAnterior.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
		Me.TexClaveAnterior.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexClaveAnterior.Size = New System.Drawing.Size(98, 20)
		Me.TexClaveAnterior.TabIndex = 0
		'
		'BtnCancelar
		'
		Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnCancelar.BackColor = System.Drawing.SystemColors.Control
		Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnCancelar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnCancelar.Location = New System.Drawing.Point(269, 120)
		Me.BtnCancelar.Name = "BtnCancelar"
		Me.BtnCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnCancelar.Size = New System.Drawing.Size(89, 25)
		Me.BtnCancelar.TabIndex = 4
		Me.BtnCancelar.Text = "&Cancelar"
		Me.BtnCancelar.UseVisualStyleBackColor = False
		'
		'BtnAceptar
		'
		Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnAceptar.BackColor = System.Drawing.SystemColors.Control
		Me.BtnAceptar.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnAceptar.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnAceptar.Location = New System.Drawing.Point(269, 48)
		Me.BtnAceptar.Name = "BtnAceptar"
		Me.BtnAceptar.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnAceptar.Size = New System.Drawing.Size(89, 25)
		Me.BtnAceptar.TabIndex = 3
		Me.BtnAceptar.Text = "&Aceptar"
		Me.BtnAceptar.UseVisualStyleBackColor = False
		'
		'EqtClaveDefecto
		'
		Me.EqtClaveDefecto.AutoSize = True
		Me.EqtClaveDefecto.BackColor = System.Drawing.SystemColors.Control
		Me.EqtClaveDefecto.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtClaveDefecto.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtClaveDefecto.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtClaveDefecto.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtClaveDefecto.Location = New System.Drawing.Point(8, 160)
		Me.EqtClaveDefecto.Name = "EqtClaveDefecto"
		Me.EqtClaveDefecto.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtClaveDefecto.Size = New System.Drawing.Size(153, 14)
		Me.EqtClaveDefecto.TabIndex = 8
		Me.EqtClaveDefecto.Text = "Clave predeterminada : ""2222"""
		'
		'EqtConfirmación
		'
		Me.EqtConfirmación.AutoSize = True
		Me.EqtConfirmación.BackColor = System.Drawing.SystemColors.Control
		Me.EqtConfirmación.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtConfirmación.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtConfirmación.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtConfirmación.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtConfirmación.Location = New System.Drawing.Point(8, 120)
		Me.EqtConfirmación.Name = "EqtConfirmación"
		Me.EqtConfirmación.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtConfirmación.Size = New System.Drawing.Size(134, 14)
		Me.EqtConfirmación.TabIndex = 7
		Me.EqtConfirmación.Text = "Confirmación contraseña :"
		'
		'EqtClaveActual
		'
		Me.EqtClaveActual.AutoSize = True
		Me.EqtClaveActual.BackColor = System.Drawing.SystemColors.Control
		Me.EqtClaveActual.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtClaveActual.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtClaveActual.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtClaveActual.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtClaveActual.Location = New System.Drawing.Point(8, 80)
		Me.EqtClaveActual.Name = "EqtClaveActual"
		Me.EqtClaveActual.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtClaveActual.Size = New System.Drawing.Size(102, 14)
		Me.EqtClaveActual.TabIndex = 6
		Me.EqtClaveActual.Text = "Nueva contraseña :"
		'
		'EqtClaveAnterior
		'
		Me.EqtClaveAnterior.AutoSize = True
		Me.EqtClaveAnterior.BackColor = System.Drawing.SystemColors.Control
		Me.EqtClaveAnterior.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtClaveAnterior.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtClaveAnterior.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtClaveAnterior.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtClaveAnterior.Location = New System.Drawing.Point(8, 32)
		Me.EqtClaveAnterior.Name = "EqtClaveAnterior"
		Me.EqtClaveAnterior.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtClaveAnterior.Size = New System.Drawing.Size(109, 14)
		Me.EqtClaveAnterior.TabIndex = 5
		Me.EqtClaveAnterior.Text = "Contraseña anterior :"
		'
		'Image2
		'
		Me.Image2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Location = New System.Drawing.Point(301, 80)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(32, 32)
		Me.Image2.TabIndex = 10
		Me.Image2.TabStop = False
		'
		'Image1
		'
		Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Location = New System.Drawing.Point(301, 8)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(32, 32)
		Me.Image1.TabIndex = 11
		Me.Image1.TabStop = False
		'
		'Clave
		'
		Me.AcceptButton = Me.BtnAceptar
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.CancelButton = Me.BtnCancelar
		Me.ClientSize = New System.Drawing.Size(383, 189)
		Me.Controls.Add(Me.TexConfirmar)
		Me.Controls.Add(Me.TexClaveActual)
		Me.Controls.Add(Me.TexClaveAnterior)
		Me.Controls.Add(Me.BtnCancelar)
		Me.Controls.Add(Me.BtnAceptar)
		Me.Controls.Add(Me.EqtClaveDefecto)
		Me.Controls.Add(Me.EqtConfirmación)
		Me.Controls.Add(Me.EqtClaveActual)
		Me.Controls.Add(Me.EqtClaveAnterior)
		Me.Controls.Add(Me.Image2)
		Me.Controls.Add(Me.Image1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MaximizeBox = False
		Me.Name = "Clave"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Cambiar contraseña de acceso"
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
