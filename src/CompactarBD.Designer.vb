<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CompactarBD
#Region "Código generado por el Diseñador de Windows Forms "
	Public Sub New()
		MyBase.New()
		'El Diseñador de Windows Forms requiere esta llamada.
		InitializeComponent()
	End Sub
	'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
	'Requerido por el Diseñador de Windows Forms
	Private components As System.ComponentModel.IContainer
    Public WithEvents ChcEmpresa As System.Windows.Forms.CheckBox
    Public WithEvents ListaEmpresa As System.Windows.Forms.ListBox
    Public WithEvents BtnCompactar As System.Windows.Forms.Button
    Public WithEvents EqtEmpresa As System.Windows.Forms.Label
    Friend WithEvents TexContrasenaActual As System.Windows.Forms.TextBox
    Friend WithEvents EtqCotraseñaActual As System.Windows.Forms.Label
    Friend WithEvents EtqContrasenaNueva2 As System.Windows.Forms.Label
    Friend WithEvents EtqContrasenaNueva As System.Windows.Forms.Label
    Friend WithEvents TexContrasenaNueva2 As System.Windows.Forms.TextBox
    Friend WithEvents TexContrasenaNueva As System.Windows.Forms.TextBox
    Friend WithEvents DisenoContrasena As System.Windows.Forms.GroupBox
    Friend WithEvents OpnBDGeneral As System.Windows.Forms.RadioButton
    Friend WithEvents OpnBDSueldos As System.Windows.Forms.RadioButton
    Friend WithEvents EtqComentario As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChcContrasen As System.Windows.Forms.CheckBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CompactarBD))
        Me.ChcEmpresa = New System.Windows.Forms.CheckBox
        Me.ListaEmpresa = New System.Windows.Forms.ListBox
        Me.BtnCompactar = New System.Windows.Forms.Button
        Me.EqtEmpresa = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.TexContrasenaActual = New System.Windows.Forms.TextBox
        Me.EtqCotraseñaActual = New System.Windows.Forms.Label
        Me.EtqContrasenaNueva2 = New System.Windows.Forms.Label
        Me.EtqContrasenaNueva = New System.Windows.Forms.Label
        Me.TexContrasenaNueva2 = New System.Windows.Forms.TextBox
        Me.TexContrasenaNueva = New System.Windows.Forms.TextBox
        Me.DisenoContrasena = New System.Windows.Forms.GroupBox
        Me.ChcContrasen = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.OpnBDSueldos = New System.Windows.Forms.RadioButton
        Me.OpnBDGeneral = New System.Windows.Forms.RadioButton
        Me.EtqComentario = New System.Windows.Forms.Label
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisenoContrasena.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChcEmpresa
        '
        Me.ChcEmpresa.BackColor = System.Drawing.SystemColors.Control
        Me.ChcEmpresa.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcEmpresa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcEmpresa.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcEmpresa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcEmpresa.Location = New System.Drawing.Point(19, 211)
        Me.ChcEmpresa.Name = "ChcEmpresa"
        Me.ChcEmpresa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcEmpresa.Size = New System.Drawing.Size(225, 17)
        Me.ChcEmpresa.TabIndex = 1
        Me.ChcEmpresa.Text = "&Todas las bases de datos de empresas"
        Me.ChcEmpresa.UseVisualStyleBackColor = False
        '
        'ListaEmpresa
        '
        Me.ListaEmpresa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListaEmpresa.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEmpresa.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaEmpresa.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaEmpresa.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaEmpresa.ItemHeight = 14
        Me.ListaEmpresa.Location = New System.Drawing.Point(16, 32)
        Me.ListaEmpresa.Name = "ListaEmpresa"
        Me.ListaEmpresa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaEmpresa.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListaEmpresa.Size = New System.Drawing.Size(270, 172)
        Me.ListaEmpresa.TabIndex = 0
        '
        'BtnCompactar
        '
        Me.BtnCompactar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCompactar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCompactar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCompactar.Enabled = False
        Me.BtnCompactar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCompactar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCompactar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCompactar.Location = New System.Drawing.Point(296, 54)
        Me.BtnCompactar.Name = "BtnCompactar"
        Me.BtnCompactar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCompactar.Size = New System.Drawing.Size(106, 40)
        Me.BtnCompactar.TabIndex = 2
        Me.BtnCompactar.Text = "&Compactar/Cambio contraseña BDs"
        Me.BtnCompactar.UseVisualStyleBackColor = False
        '
        'EqtEmpresa
        '
        Me.EqtEmpresa.AutoSize = True
        Me.EqtEmpresa.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpresa.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpresa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpresa.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpresa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpresa.Location = New System.Drawing.Point(16, 16)
        Me.EqtEmpresa.Name = "EqtEmpresa"
        Me.EqtEmpresa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpresa.Size = New System.Drawing.Size(214, 14)
        Me.EqtEmpresa.TabIndex = 4
        Me.EqtEmpresa.Text = "Seleccionar bases de datos de empresas :"
        '
        'Image1
        '
        Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(333, 16)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 11
        Me.Image1.TabStop = False
        '
        'TexContrasenaActual
        '
        Me.TexContrasenaActual.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexContrasenaActual.Enabled = False
        Me.TexContrasenaActual.Location = New System.Drawing.Point(150, 72)
        Me.TexContrasenaActual.MaxLength = 4
        Me.TexContrasenaActual.Name = "TexContrasenaActual"
        Me.TexContrasenaActual.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TexContrasenaActual.Size = New System.Drawing.Size(93, 20)
        Me.TexContrasenaActual.TabIndex = 14
        '
        'EtqCotraseñaActual
        '
        Me.EtqCotraseñaActual.AutoSize = True
        Me.EtqCotraseñaActual.Location = New System.Drawing.Point(7, 75)
        Me.EtqCotraseñaActual.Name = "EtqCotraseñaActual"
        Me.EtqCotraseñaActual.Size = New System.Drawing.Size(101, 14)
        Me.EtqCotraseñaActual.TabIndex = 15
        Me.EtqCotraseñaActual.Text = "Contraseña actual :"
        '
        'EtqContrasenaNueva2
        '
        Me.EtqContrasenaNueva2.AutoSize = True
        Me.EtqContrasenaNueva2.Location = New System.Drawing.Point(6, 131)
        Me.EtqContrasenaNueva2.Name = "EtqContrasenaNueva2"
        Me.EtqContrasenaNueva2.Size = New System.Drawing.Size(138, 14)
        Me.EtqContrasenaNueva2.TabIndex = 16
        Me.EtqContrasenaNueva2.Text = "Repetir contraseña nueva :"
        '
        'EtqContrasenaNueva
        '
        Me.EtqContrasenaNueva.AutoSize = True
        Me.EtqContrasenaNueva.Location = New System.Drawing.Point(6, 105)
        Me.EtqContrasenaNueva.Name = "EtqContrasenaNueva"
        Me.EtqContrasenaNueva.Size = New System.Drawing.Size(102, 14)
        Me.EtqContrasenaNueva.TabIndex = 17
        Me.EtqContrasenaNueva.Text = "Contraseña nueva :"
        '
        'TexContrasenaNueva2
        '
        Me.TexContrasenaNueva2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexContrasenaNueva2.Enabled = False
        Me.TexContrasenaNueva2.Location = New System.Drawing.Point(150, 128)
        Me.TexContrasenaNueva2.MaxLength = 4
        Me.TexContrasenaNueva2.Name = "TexContrasenaNueva2"
        Me.TexContrasenaNueva2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TexContrasenaNueva2.Size = New System.Drawing.Size(93, 20)
        Me.TexContrasenaNueva2.TabIndex = 16
        '
        'TexContrasenaNueva
        '
        Me.TexContrasenaNueva.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexContrasenaNueva.Enabled = False
        Me.TexContrasenaNueva.Location = New System.Drawing.Point(150, 102)
        Me.TexContrasenaNueva.MaxLength = 4
        Me.TexContrasenaNueva.Name = "TexContrasenaNueva"
        Me.TexContrasenaNueva.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TexContrasenaNueva.Size = New System.Drawing.Size(93, 20)
        Me.TexContrasenaNueva.TabIndex = 15
        '
        'DisenoContrasena
        '
        Me.DisenoContrasena.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisenoContrasena.Controls.Add(Me.ChcContrasen)
        Me.DisenoContrasena.Controls.Add(Me.Label1)
        Me.DisenoContrasena.Controls.Add(Me.OpnBDSueldos)
        Me.DisenoContrasena.Controls.Add(Me.OpnBDGeneral)
        Me.DisenoContrasena.Controls.Add(Me.TexContrasenaNueva)
        Me.DisenoContrasena.Controls.Add(Me.TexContrasenaNueva2)
        Me.DisenoContrasena.Controls.Add(Me.EtqContrasenaNueva)
        Me.DisenoContrasena.Controls.Add(Me.EtqContrasenaNueva2)
        Me.DisenoContrasena.Controls.Add(Me.EtqCotraseñaActual)
        Me.DisenoContrasena.Controls.Add(Me.TexContrasenaActual)
        Me.DisenoContrasena.Location = New System.Drawing.Point(16, 247)
        Me.DisenoContrasena.Name = "DisenoContrasena"
        Me.DisenoContrasena.Size = New System.Drawing.Size(274, 249)
        Me.DisenoContrasena.TabIndex = 13
        Me.DisenoContrasena.TabStop = False
        '
        'ChcContrasen
        '
        Me.ChcContrasen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChcContrasen.AutoSize = True
        Me.ChcContrasen.Enabled = False
        Me.ChcContrasen.Location = New System.Drawing.Point(8, -2)
        Me.ChcContrasen.Name = "ChcContrasen"
        Me.ChcContrasen.Size = New System.Drawing.Size(210, 18)
        Me.ChcContrasen.TabIndex = 23
        Me.ChcContrasen.Text = "Cambiar contraseña de base de datos"
        Me.ChcContrasen.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 164)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 71)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Claves predeterminadas" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Base" & _
            " de datos principales : ""4534""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Base de datos de sueldos : ""3445"""
        '
        'OpnBDSueldos
        '
        Me.OpnBDSueldos.AutoSize = True
        Me.OpnBDSueldos.Enabled = False
        Me.OpnBDSueldos.Location = New System.Drawing.Point(10, 42)
        Me.OpnBDSueldos.Name = "OpnBDSueldos"
        Me.OpnBDSueldos.Size = New System.Drawing.Size(151, 18)
        Me.OpnBDSueldos.TabIndex = 21
        Me.OpnBDSueldos.TabStop = True
        Me.OpnBDSueldos.Text = "Base de datos de sueldos"
        Me.OpnBDSueldos.UseVisualStyleBackColor = True
        '
        'OpnBDGeneral
        '
        Me.OpnBDGeneral.AutoSize = True
        Me.OpnBDGeneral.Enabled = False
        Me.OpnBDGeneral.Location = New System.Drawing.Point(10, 21)
        Me.OpnBDGeneral.Name = "OpnBDGeneral"
        Me.OpnBDGeneral.Size = New System.Drawing.Size(150, 18)
        Me.OpnBDGeneral.TabIndex = 20
        Me.OpnBDGeneral.TabStop = True
        Me.OpnBDGeneral.Text = "Base de datos principales"
        Me.OpnBDGeneral.UseVisualStyleBackColor = True
        '
        'EtqComentario
        '
        Me.EtqComentario.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EtqComentario.Location = New System.Drawing.Point(301, 314)
        Me.EtqComentario.Name = "EtqComentario"
        Me.EtqComentario.Size = New System.Drawing.Size(101, 182)
        Me.EtqComentario.TabIndex = 15
        Me.EtqComentario.Text = "ATENCION: Los usuarios tienen que recordar los cambios de numeros de contraseñas, " & _
            "de lo contrario, podría generar inconvenientes el olvido de la contraseña en el f" & _
            "uturo."
        '
        'CompactarBD
        '
        Me.AcceptButton = Me.BtnCompactar
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(414, 508)
        Me.Controls.Add(Me.EtqComentario)
        Me.Controls.Add(Me.DisenoContrasena)
        Me.Controls.Add(Me.ChcEmpresa)
        Me.Controls.Add(Me.ListaEmpresa)
        Me.Controls.Add(Me.BtnCompactar)
        Me.Controls.Add(Me.EqtEmpresa)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximizeBox = False
        Me.Name = "CompactarBD"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Compactar BDs"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisenoContrasena.ResumeLayout(False)
        Me.DisenoContrasena.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
