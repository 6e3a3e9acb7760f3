Partial Class NEstado
#Region "Código generado por el Diseñador de Windows Forms "
	Inherits System.Windows.Forms.Form

	'Form reemplaza a Dispose para limpiar la lista de componentes.
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer
	Public WithEvents EqtClave As System.Windows.Forms.Label
	Public WithEvents EqtCodigo As System.Windows.Forms.Label
	Public WithEvents DisDato As System.Windows.Forms.GroupBox
	Public WithEvents BtnGuarDat As System.Windows.Forms.Button
	Public WithEvents Imagen1 As System.Windows.Forms.PictureBox
	Public WithEvents EqtNota As System.Windows.Forms.Label
	Public WithEvents EqtEmpleador As System.Windows.Forms.Label
	Public WithEvents EqtPrueba As System.Windows.Forms.Label
	Public WithEvents TexCodigo As System.Windows.Forms.TextBox
	Public WithEvents TexVersion As System.Windows.Forms.TextBox
	Public WithEvents CmbEmpleador As System.Windows.Forms.ComboBox
	Friend WithEvents VnlEmailTelteRix As System.Windows.Forms.LinkLabel
	Public WithEvents BtnCancelar As System.Windows.Forms.Button
	Public WithEvents Imagen2 As System.Windows.Forms.PictureBox
	Public WithEvents TexRaiz As System.Windows.Forms.TextBox
	'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de Windows Forms.
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DisDato = New System.Windows.Forms.GroupBox()
        Me.VnlEmailTelteRix = New System.Windows.Forms.LinkLabel()
        Me.TexRaiz = New System.Windows.Forms.TextBox()
        Me.CmbEmpleador = New System.Windows.Forms.ComboBox()
        Me.TexVersion = New System.Windows.Forms.TextBox()
        Me.TexCodigo = New System.Windows.Forms.TextBox()
        Me.EqtPrueba = New System.Windows.Forms.Label()
        Me.EqtEmpleador = New System.Windows.Forms.Label()
        Me.EqtNota = New System.Windows.Forms.Label()
        Me.EqtClave = New System.Windows.Forms.Label()
        Me.EqtCodigo = New System.Windows.Forms.Label()
        Me.BtnGuarDat = New System.Windows.Forms.Button()
        Me.Imagen1 = New System.Windows.Forms.PictureBox()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.Imagen2 = New System.Windows.Forms.PictureBox()
        Me.DisDato.SuspendLayout()
        CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DisDato
        '
        Me.DisDato.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DisDato.BackColor = System.Drawing.SystemColors.Control
        Me.DisDato.Controls.Add(Me.VnlEmailTelteRix)
        Me.DisDato.Controls.Add(Me.TexRaiz)
        Me.DisDato.Controls.Add(Me.CmbEmpleador)
        Me.DisDato.Controls.Add(Me.TexVersion)
        Me.DisDato.Controls.Add(Me.TexCodigo)
        Me.DisDato.Controls.Add(Me.EqtPrueba)
        Me.DisDato.Controls.Add(Me.EqtEmpleador)
        Me.DisDato.Controls.Add(Me.EqtNota)
        Me.DisDato.Controls.Add(Me.EqtClave)
        Me.DisDato.Controls.Add(Me.EqtCodigo)
        Me.DisDato.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisDato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisDato.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisDato.Location = New System.Drawing.Point(8, 16)
        Me.DisDato.Name = "DisDato"
        Me.DisDato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisDato.Size = New System.Drawing.Size(321, 273)
        Me.DisDato.TabIndex = 2
        Me.DisDato.TabStop = False
        Me.DisDato.Text = "Datos"
        '
        'VnlEmailTelteRix
        '
        Me.VnlEmailTelteRix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VnlEmailTelteRix.BackColor = System.Drawing.Color.Transparent
        Me.VnlEmailTelteRix.Location = New System.Drawing.Point(59, 166)
        Me.VnlEmailTelteRix.Name = "VnlEmailTelteRix"
        Me.VnlEmailTelteRix.Size = New System.Drawing.Size(119, 14)
        Me.VnlEmailTelteRix.TabIndex = 32
        Me.VnlEmailTelteRix.TabStop = True
        Me.VnlEmailTelteRix.Text = "activacion@software.example"
        Me.VnlEmailTelteRix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TexRaiz
        '
        Me.TexRaiz.AcceptsReturn = True
        Me.TexRaiz.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexRaiz.BackColor = System.Drawing.SystemColors.Control
        Me.TexRaiz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexRaiz.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexRaiz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexRaiz.Location = New System.Drawing.Point(208, 48)
        Me.TexRaiz.MaxLength = 0
        Me.TexRaiz.Name = "TexRaiz"
        Me.TexRaiz.ReadOnly = True
        Me.TexRaiz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexRaiz.Size = New System.Drawing.Size(97, 20)
        Me.TexRaiz.TabIndex = 12
        Me.TexRaiz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CmbEmpleador
        '
        Me.CmbEmpleador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbEmpleador.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleador.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleador.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleador.ItemHeight = 14
        Me.CmbEmpleador.Location = New System.Drawing.Point(80, 24)
        Me.CmbEmpleador.Name = "CmbEmpleador"
        Me.CmbEmpleador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleador.Size = New System.Drawing.Size(225, 22)
        Me.CmbEmpleador.TabIndex = 0
        '
        'TexVersion
        '
        Me.TexVersion.AcceptsReturn = True
        Me.TexVersion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexVersion.BackColor = System.Drawing.SystemColors.Window
        Me.TexVersion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexVersion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexVersion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexVersion.Location = New System.Drawing.Point(128, 120)
        Me.TexVersion.MaxLength = 0
        Me.TexVersion.Name = "TexVersion"
        Me.TexVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexVersion.Size = New System.Drawing.Size(177, 20)
        Me.TexVersion.TabIndex = 1
        '
        'TexCodigo
        '
        Me.TexCodigo.AcceptsReturn = True
        Me.TexCodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexCodigo.BackColor = System.Drawing.SystemColors.Control
        Me.TexCodigo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCodigo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCodigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCodigo.Location = New System.Drawing.Point(128, 80)
        Me.TexCodigo.MaxLength = 0
        Me.TexCodigo.Name = "TexCodigo"
        Me.TexCodigo.ReadOnly = True
        Me.TexCodigo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCodigo.Size = New System.Drawing.Size(177, 20)
        Me.TexCodigo.TabIndex = 3
        '
        'EqtPrueba
        '
        Me.EqtPrueba.BackColor = System.Drawing.SystemColors.Control
        Me.EqtPrueba.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtPrueba.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtPrueba.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtPrueba.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtPrueba.Location = New System.Drawing.Point(8, 216)
        Me.EqtPrueba.Name = "EqtPrueba"
        Me.EqtPrueba.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtPrueba.Size = New System.Drawing.Size(305, 41)
        Me.EqtPrueba.TabIndex = 13
        Me.EqtPrueba.Text = "Puede evaluar gratis LanbeRen 2010 con todas las funciones habilitadas en estado" &
    " Profesional modo de prueba por un 1 mes, con la empresa raíz."
        '
        'EqtEmpleador
        '
        Me.EqtEmpleador.AutoSize = True
        Me.EqtEmpleador.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleador.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleador.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleador.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleador.Location = New System.Drawing.Point(16, 24)
        Me.EqtEmpleador.Name = "EqtEmpleador"
        Me.EqtEmpleador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleador.Size = New System.Drawing.Size(63, 14)
        Me.EqtEmpleador.TabIndex = 9
        Me.EqtEmpleador.Text = "Empleador :"
        '
        'EqtNota
        '
        Me.EqtNota.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNota.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNota.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNota.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNota.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNota.Location = New System.Drawing.Point(8, 152)
        Me.EqtNota.Name = "EqtNota"
        Me.EqtNota.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNota.Size = New System.Drawing.Size(305, 56)
        Me.EqtNota.TabIndex = 7
        Me.EqtNota.Text = "Puede adquirir el ""estado Profesional"" del software enviando un e-mail a activac" &
    "ion@software.example con el ""Código de estado""."
        '
        'EqtClave
        '
        Me.EqtClave.AutoSize = True
        Me.EqtClave.BackColor = System.Drawing.SystemColors.Control
        Me.EqtClave.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtClave.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtClave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtClave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtClave.Location = New System.Drawing.Point(16, 120)
        Me.EqtClave.Name = "EqtClave"
        Me.EqtClave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtClave.Size = New System.Drawing.Size(99, 14)
        Me.EqtClave.TabIndex = 6
        Me.EqtClave.Text = """Clave de estado"" :"
        '
        'EqtCodigo
        '
        Me.EqtCodigo.AutoSize = True
        Me.EqtCodigo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCodigo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCodigo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCodigo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCodigo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCodigo.Location = New System.Drawing.Point(16, 80)
        Me.EqtCodigo.Name = "EqtCodigo"
        Me.EqtCodigo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCodigo.Size = New System.Drawing.Size(105, 14)
        Me.EqtCodigo.TabIndex = 4
        Me.EqtCodigo.Text = """Código de estado"" :"
        '
        'BtnGuarDat
        '
        Me.BtnGuarDat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGuarDat.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDat.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDat.Location = New System.Drawing.Point(344, 48)
        Me.BtnGuarDat.Name = "BtnGuarDat"
        Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDat.Size = New System.Drawing.Size(97, 25)
        Me.BtnGuarDat.TabIndex = 2
        Me.BtnGuarDat.Text = "&Aceptar"
        Me.BtnGuarDat.UseVisualStyleBackColor = False
        '
        'Imagen1
        '
        Me.Imagen1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Imagen1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen1.Location = New System.Drawing.Point(376, 8)
        Me.Imagen1.Name = "Imagen1"
        Me.Imagen1.Size = New System.Drawing.Size(32, 32)
        Me.Imagen1.TabIndex = 12
        Me.Imagen1.TabStop = False
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancelar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancelar.Location = New System.Drawing.Point(344, 131)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancelar.Size = New System.Drawing.Size(97, 25)
        Me.BtnCancelar.TabIndex = 13
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'Imagen2
        '
        Me.Imagen2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Imagen2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen2.Location = New System.Drawing.Point(376, 91)
        Me.Imagen2.Name = "Imagen2"
        Me.Imagen2.Size = New System.Drawing.Size(32, 32)
        Me.Imagen2.TabIndex = 14
        Me.Imagen2.TabStop = False
        '
        'NEstado
        '
        Me.AcceptButton = Me.BtnGuarDat
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(450, 303)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.Imagen2)
        Me.Controls.Add(Me.DisDato)
        Me.Controls.Add(Me.BtnGuarDat)
        Me.Controls.Add(Me.Imagen1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "NEstado"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Activación software LanbeRen 2010"
        Me.DisDato.ResumeLayout(False)
        Me.DisDato.PerformLayout()
        CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
