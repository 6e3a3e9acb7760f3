Partial Class Configuracion
#Region "Código generado por el Diseñador de Windows Forms "
    Public Sub New()
        MyBase.New()
        'Llamada requerida por el Diseñador de Windows Forms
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
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Public WithEvents DisDato As System.Windows.Forms.GroupBox
    Public WithEvents ChcCambiarPunto As System.Windows.Forms.CheckBox
    Public WithEvents ChcBorrarDatoRegistro As System.Windows.Forms.CheckBox
    Public WithEvents ChcDatosMayuscula As System.Windows.Forms.CheckBox
    Public WithEvents DisGeneral As System.Windows.Forms.GroupBox
    Public WithEvents ChcMaestro As System.Windows.Forms.CheckBox
    Public WithEvents DisAdministrar As System.Windows.Forms.GroupBox
    Public WithEvents ChcRedondeo As System.Windows.Forms.CheckBox
    Public WithEvents ChcIngresarSueldo As System.Windows.Forms.CheckBox
    Friend WithEvents TabActualizacion As System.Windows.Forms.TabPage
    Friend WithEvents EqtComentario As System.Windows.Forms.Label
    Friend WithEvents BtnVersion As System.Windows.Forms.Button
    Friend WithEvents ChcVersion As System.Windows.Forms.CheckBox
    Friend WithEvents ChcSoftware As System.Windows.Forms.CheckBox
    Friend WithEvents BtnSoftware As System.Windows.Forms.Button
    Friend WithEvents EqtAutomatica As System.Windows.Forms.Label
    Friend WithEvents NUDBloqueo As System.Windows.Forms.NumericUpDown
    Public WithEvents ChcBloqueo As System.Windows.Forms.CheckBox
    Friend WithEvents BtnAyuda As System.Windows.Forms.Button
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Configuracion))
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.DisDato = New System.Windows.Forms.GroupBox
        Me.ChcCambiarPunto = New System.Windows.Forms.CheckBox
        Me.ChcBorrarDatoRegistro = New System.Windows.Forms.CheckBox
        Me.ChcDatosMayuscula = New System.Windows.Forms.CheckBox
        Me.DisGeneral = New System.Windows.Forms.GroupBox
        Me.NUDBloqueo = New System.Windows.Forms.NumericUpDown
        Me.ChcBloqueo = New System.Windows.Forms.CheckBox
        Me.ChcMaestro = New System.Windows.Forms.CheckBox
        Me.DisAdministrar = New System.Windows.Forms.GroupBox
        Me.ChcRedondeo = New System.Windows.Forms.CheckBox
        Me.ChcIngresarSueldo = New System.Windows.Forms.CheckBox
        Me.TabActualizacion = New System.Windows.Forms.TabPage
        Me.BtnAyuda = New System.Windows.Forms.Button
        Me.EqtAutomatica = New System.Windows.Forms.Label
        Me.BtnSoftware = New System.Windows.Forms.Button
        Me.EqtComentario = New System.Windows.Forms.Label
        Me.BtnVersion = New System.Windows.Forms.Button
        Me.ChcVersion = New System.Windows.Forms.CheckBox
        Me.ChcSoftware = New System.Windows.Forms.CheckBox
        Me.TabControl.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.DisDato.SuspendLayout()
        Me.DisGeneral.SuspendLayout()
        CType(Me.NUDBloqueo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisAdministrar.SuspendLayout()
        Me.TabActualizacion.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl.Controls.Add(Me.TabGeneral)
        Me.TabControl.Controls.Add(Me.TabActualizacion)
        Me.TabControl.Location = New System.Drawing.Point(12, 12)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(420, 340)
        Me.TabControl.TabIndex = 6
        '
        'TabGeneral
        '
        Me.TabGeneral.BackColor = System.Drawing.SystemColors.Control
        Me.TabGeneral.Controls.Add(Me.DisDato)
        Me.TabGeneral.Controls.Add(Me.DisGeneral)
        Me.TabGeneral.Controls.Add(Me.DisAdministrar)
        Me.TabGeneral.Location = New System.Drawing.Point(4, 23)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.TabGeneral.Size = New System.Drawing.Size(412, 313)
        Me.TabGeneral.TabIndex = 0
        Me.TabGeneral.Text = "General"
        '
        'DisDato
        '
        Me.DisDato.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DisDato.BackColor = System.Drawing.SystemColors.Control
        Me.DisDato.Controls.Add(Me.ChcCambiarPunto)
        Me.DisDato.Controls.Add(Me.ChcBorrarDatoRegistro)
        Me.DisDato.Controls.Add(Me.ChcDatosMayuscula)
        Me.DisDato.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisDato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisDato.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisDato.Location = New System.Drawing.Point(6, 181)
        Me.DisDato.Name = "DisDato"
        Me.DisDato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisDato.Size = New System.Drawing.Size(389, 114)
        Me.DisDato.TabIndex = 8
        Me.DisDato.TabStop = False
        Me.DisDato.Text = "Datos"
        '
        'ChcCambiarPunto
        '
        Me.ChcCambiarPunto.BackColor = System.Drawing.SystemColors.Control
        Me.ChcCambiarPunto.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcCambiarPunto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcCambiarPunto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcCambiarPunto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcCambiarPunto.Location = New System.Drawing.Point(16, 72)
        Me.ChcCambiarPunto.Name = "ChcCambiarPunto"
        Me.ChcCambiarPunto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcCambiarPunto.Size = New System.Drawing.Size(201, 17)
        Me.ChcCambiarPunto.TabIndex = 8
        Me.ChcCambiarPunto.Text = "Cambiar punto por coma"
        Me.ChcCambiarPunto.UseVisualStyleBackColor = False
        '
        'ChcBorrarDatoRegistro
        '
        Me.ChcBorrarDatoRegistro.BackColor = System.Drawing.SystemColors.Control
        Me.ChcBorrarDatoRegistro.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcBorrarDatoRegistro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcBorrarDatoRegistro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcBorrarDatoRegistro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcBorrarDatoRegistro.Location = New System.Drawing.Point(16, 47)
        Me.ChcBorrarDatoRegistro.Name = "ChcBorrarDatoRegistro"
        Me.ChcBorrarDatoRegistro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcBorrarDatoRegistro.Size = New System.Drawing.Size(321, 18)
        Me.ChcBorrarDatoRegistro.TabIndex = 7
        Me.ChcBorrarDatoRegistro.Text = "Borrar datos guardados en pantalla en ventanas de datos"
        Me.ChcBorrarDatoRegistro.UseVisualStyleBackColor = False
        '
        'ChcDatosMayuscula
        '
        Me.ChcDatosMayuscula.BackColor = System.Drawing.SystemColors.Control
        Me.ChcDatosMayuscula.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcDatosMayuscula.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcDatosMayuscula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcDatosMayuscula.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcDatosMayuscula.Location = New System.Drawing.Point(16, 24)
        Me.ChcDatosMayuscula.Name = "ChcDatosMayuscula"
        Me.ChcDatosMayuscula.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcDatosMayuscula.Size = New System.Drawing.Size(265, 17)
        Me.ChcDatosMayuscula.TabIndex = 6
        Me.ChcDatosMayuscula.Text = "Apellidos y nombres en mayúsculas"
        Me.ChcDatosMayuscula.UseVisualStyleBackColor = False
        '
        'DisGeneral
        '
        Me.DisGeneral.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisGeneral.BackColor = System.Drawing.SystemColors.Control
        Me.DisGeneral.Controls.Add(Me.NUDBloqueo)
        Me.DisGeneral.Controls.Add(Me.ChcBloqueo)
        Me.DisGeneral.Controls.Add(Me.ChcMaestro)
        Me.DisGeneral.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisGeneral.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisGeneral.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisGeneral.Location = New System.Drawing.Point(6, 94)
        Me.DisGeneral.Name = "DisGeneral"
        Me.DisGeneral.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisGeneral.Size = New System.Drawing.Size(389, 81)
        Me.DisGeneral.TabIndex = 7
        Me.DisGeneral.TabStop = False
        Me.DisGeneral.Text = "General"
        '
        'NUDBloqueo
        '
        Me.NUDBloqueo.Location = New System.Drawing.Point(238, 47)
        Me.NUDBloqueo.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDBloqueo.Name = "NUDBloqueo"
        Me.NUDBloqueo.Size = New System.Drawing.Size(43, 20)
        Me.NUDBloqueo.TabIndex = 6
        Me.NUDBloqueo.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'ChcBloqueo
        '
        Me.ChcBloqueo.BackColor = System.Drawing.SystemColors.Control
        Me.ChcBloqueo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcBloqueo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcBloqueo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcBloqueo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcBloqueo.Location = New System.Drawing.Point(16, 47)
        Me.ChcBloqueo.Name = "ChcBloqueo"
        Me.ChcBloqueo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcBloqueo.Size = New System.Drawing.Size(211, 20)
        Me.ChcBloqueo.TabIndex = 5
        Me.ChcBloqueo.Text = "Bloqueo automático de uso por tiempo"
        Me.ChcBloqueo.UseVisualStyleBackColor = False
        '
        'ChcMaestro
        '
        Me.ChcMaestro.BackColor = System.Drawing.SystemColors.Control
        Me.ChcMaestro.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcMaestro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcMaestro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcMaestro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcMaestro.Location = New System.Drawing.Point(16, 24)
        Me.ChcMaestro.Name = "ChcMaestro"
        Me.ChcMaestro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcMaestro.Size = New System.Drawing.Size(241, 17)
        Me.ChcMaestro.TabIndex = 4
        Me.ChcMaestro.Text = "Iniciar con Maestro de formularios"
        Me.ChcMaestro.UseVisualStyleBackColor = False
        '
        'DisAdministrar
        '
        Me.DisAdministrar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisAdministrar.BackColor = System.Drawing.SystemColors.Control
        Me.DisAdministrar.Controls.Add(Me.ChcRedondeo)
        Me.DisAdministrar.Controls.Add(Me.ChcIngresarSueldo)
        Me.DisAdministrar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisAdministrar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisAdministrar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisAdministrar.Location = New System.Drawing.Point(6, 6)
        Me.DisAdministrar.Name = "DisAdministrar"
        Me.DisAdministrar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisAdministrar.Size = New System.Drawing.Size(389, 81)
        Me.DisAdministrar.TabIndex = 6
        Me.DisAdministrar.TabStop = False
        Me.DisAdministrar.Text = "Administración"
        '
        'ChcRedondeo
        '
        Me.ChcRedondeo.BackColor = System.Drawing.SystemColors.Control
        Me.ChcRedondeo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcRedondeo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcRedondeo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcRedondeo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcRedondeo.Location = New System.Drawing.Point(16, 48)
        Me.ChcRedondeo.Name = "ChcRedondeo"
        Me.ChcRedondeo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcRedondeo.Size = New System.Drawing.Size(136, 17)
        Me.ChcRedondeo.TabIndex = 2
        Me.ChcRedondeo.Text = "Redondeo automático"
        Me.ChcRedondeo.UseVisualStyleBackColor = False
        '
        'ChcIngresarSueldo
        '
        Me.ChcIngresarSueldo.BackColor = System.Drawing.SystemColors.Control
        Me.ChcIngresarSueldo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcIngresarSueldo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcIngresarSueldo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcIngresarSueldo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcIngresarSueldo.Location = New System.Drawing.Point(16, 24)
        Me.ChcIngresarSueldo.Name = "ChcIngresarSueldo"
        Me.ChcIngresarSueldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcIngresarSueldo.Size = New System.Drawing.Size(321, 17)
        Me.ChcIngresarSueldo.TabIndex = 1
        Me.ChcIngresarSueldo.Text = "Borrar los datos guardados en Generación de sueldos"
        Me.ChcIngresarSueldo.UseVisualStyleBackColor = False
        '
        'TabActualizacion
        '
        Me.TabActualizacion.BackColor = System.Drawing.SystemColors.Control
        Me.TabActualizacion.Controls.Add(Me.BtnAyuda)
        Me.TabActualizacion.Controls.Add(Me.EqtAutomatica)
        Me.TabActualizacion.Controls.Add(Me.BtnSoftware)
        Me.TabActualizacion.Controls.Add(Me.EqtComentario)
        Me.TabActualizacion.Controls.Add(Me.BtnVersion)
        Me.TabActualizacion.Controls.Add(Me.ChcVersion)
        Me.TabActualizacion.Controls.Add(Me.ChcSoftware)
        Me.TabActualizacion.Location = New System.Drawing.Point(4, 22)
        Me.TabActualizacion.Name = "TabActualizacion"
        Me.TabActualizacion.Padding = New System.Windows.Forms.Padding(3)
        Me.TabActualizacion.Size = New System.Drawing.Size(412, 314)
        Me.TabActualizacion.TabIndex = 1
        Me.TabActualizacion.Text = "Actualizaciones"
        '
        'BtnAyuda
        '
        Me.BtnAyuda.Location = New System.Drawing.Point(20, 127)
        Me.BtnAyuda.Name = "BtnAyuda"
        Me.BtnAyuda.Size = New System.Drawing.Size(242, 23)
        Me.BtnAyuda.TabIndex = 6
        Me.BtnAyuda.Text = "Comprobar ahora actualización de la ""Ayuda"""
        Me.BtnAyuda.UseVisualStyleBackColor = True
        '
        'EqtAutomatica
        '
        Me.EqtAutomatica.Location = New System.Drawing.Point(17, 164)
        Me.EqtAutomatica.Name = "EqtAutomatica"
        Me.EqtAutomatica.Size = New System.Drawing.Size(352, 63)
        Me.EqtAutomatica.TabIndex = 5
        '
        'BtnSoftware
        '
        Me.BtnSoftware.Location = New System.Drawing.Point(20, 68)
        Me.BtnSoftware.Name = "BtnSoftware"
        Me.BtnSoftware.Size = New System.Drawing.Size(242, 23)
        Me.BtnSoftware.TabIndex = 4
        Me.BtnSoftware.Text = "Comprobar ahora actualizaciones de software"
        Me.BtnSoftware.UseVisualStyleBackColor = True
        '
        'EqtComentario
        '
        Me.EqtComentario.Location = New System.Drawing.Point(14, 241)
        Me.EqtComentario.Name = "EqtComentario"
        Me.EqtComentario.Size = New System.Drawing.Size(355, 66)
        Me.EqtComentario.TabIndex = 3
        Me.EqtComentario.Text = resources.GetString("EqtComentario.Text")
        '
        'BtnVersion
        '
        Me.BtnVersion.Location = New System.Drawing.Point(20, 97)
        Me.BtnVersion.Name = "BtnVersion"
        Me.BtnVersion.Size = New System.Drawing.Size(242, 23)
        Me.BtnVersion.TabIndex = 2
        Me.BtnVersion.Text = "Comprobar ahora actualizaciones de versión "
        Me.BtnVersion.UseVisualStyleBackColor = True
        '
        'ChcVersion
        '
        Me.ChcVersion.AutoSize = True
        Me.ChcVersion.Location = New System.Drawing.Point(20, 44)
        Me.ChcVersion.Name = "ChcVersion"
        Me.ChcVersion.Size = New System.Drawing.Size(218, 18)
        Me.ChcVersion.TabIndex = 1
        Me.ChcVersion.Text = "Actualizaciones automáticas de versión"
        Me.ChcVersion.UseVisualStyleBackColor = True
        '
        'ChcSoftware
        '
        Me.ChcSoftware.AutoSize = True
        Me.ChcSoftware.Location = New System.Drawing.Point(20, 20)
        Me.ChcSoftware.Name = "ChcSoftware"
        Me.ChcSoftware.Size = New System.Drawing.Size(227, 18)
        Me.ChcSoftware.TabIndex = 0
        Me.ChcSoftware.Text = "Actualizaciones automáticas de software"
        Me.ChcSoftware.UseVisualStyleBackColor = True
        '
        'Configuracion
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(444, 362)
        Me.Controls.Add(Me.TabControl)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "Configuracion"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Configuración general"
        Me.TabControl.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.DisDato.ResumeLayout(False)
        Me.DisGeneral.ResumeLayout(False)
        CType(Me.NUDBloqueo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisAdministrar.ResumeLayout(False)
        Me.TabActualizacion.ResumeLayout(False)
        Me.TabActualizacion.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
