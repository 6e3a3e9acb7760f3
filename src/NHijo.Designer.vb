<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NHijo
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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

    Public WithEvents CmbEmpleado As System.Windows.Forms.ComboBox
    Public WithEvents BtnGuarDatHijo As System.Windows.Forms.Button
    Public WithEvents TexObservacionHijo As System.Windows.Forms.TextBox
    Public WithEvents TexNombreHijo As System.Windows.Forms.TextBox
    Public WithEvents TexNacimientoHijo As System.Windows.Forms.TextBox
    Public WithEvents EqtObservacionHijo As System.Windows.Forms.Label
    Public WithEvents EqtFormatoNacimientoHijo As System.Windows.Forms.Label
    Public WithEvents EqtNombreHijo As System.Windows.Forms.Label
    Public WithEvents EqtNacimientoHijo As System.Windows.Forms.Label
    Public WithEvents DiseñoHijo As System.Windows.Forms.GroupBox
    Public WithEvents EqtGrillaHijo As System.Windows.Forms.Label
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents DiseñoDocumentoHijo As System.Windows.Forms.GroupBox
    Public WithEvents OpnHijo0 As System.Windows.Forms.RadioButton
    Public WithEvents OpnHijo1 As System.Windows.Forms.RadioButton
    Public WithEvents OpnHijo3 As System.Windows.Forms.RadioButton
    Public WithEvents TexNumeroHijo As System.Windows.Forms.TextBox
    Public WithEvents OpnHijo2 As System.Windows.Forms.RadioButton
    Public WithEvents EqtNumeroHijo As System.Windows.Forms.Label
    Public WithEvents EqtTipoDocumentoHijo As System.Windows.Forms.Label
    Friend WithEvents TblHijo As System.Windows.Forms.ListView
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NHijo))
        Me.CmbEmpleado = New System.Windows.Forms.ComboBox()
        Me.BtnGuarDatHijo = New System.Windows.Forms.Button()
        Me.DiseñoHijo = New System.Windows.Forms.GroupBox()
        Me.DiseñoDocumentoHijo = New System.Windows.Forms.GroupBox()
        Me.OpnHijo0 = New System.Windows.Forms.RadioButton()
        Me.OpnHijo1 = New System.Windows.Forms.RadioButton()
        Me.OpnHijo3 = New System.Windows.Forms.RadioButton()
        Me.TexNumeroHijo = New System.Windows.Forms.TextBox()
        Me.OpnHijo2 = New System.Windows.Forms.RadioButton()
        Me.EqtNumeroHijo = New System.Windows.Forms.Label()
        Me.EqtTipoDocumentoHijo = New System.Windows.Forms.Label()
        Me.TexObservacionHijo = New System.Windows.Forms.TextBox()
        Me.TexNombreHijo = New System.Windows.Forms.TextBox()
        Me.TexNacimientoHijo = New System.Windows.Forms.TextBox()
        Me.EqtObservacionHijo = New System.Windows.Forms.Label()
        Me.EqtFormatoNacimientoHijo = New System.Windows.Forms.Label()
        Me.EqtNombreHijo = New System.Windows.Forms.Label()
        Me.EqtNacimientoHijo = New System.Windows.Forms.Label()
        Me.EqtGrillaHijo = New System.Windows.Forms.Label()
        Me.EqtEmpleado = New System.Windows.Forms.Label()
        Me.Image3 = New System.Windows.Forms.PictureBox()
        Me.TblHijo = New System.Windows.Forms.ListView()
        Me.DiseñoHijo.SuspendLayout()
        Me.DiseñoDocumentoHijo.SuspendLayout()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmbEmpleado
        '
        Me.CmbEmpleado.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleado.Location = New System.Drawing.Point(168, 16)
        Me.CmbEmpleado.Name = "CmbEmpleado"
        Me.CmbEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleado.Size = New System.Drawing.Size(313, 22)
        Me.CmbEmpleado.TabIndex = 0
        '
        'BtnGuarDatHijo
        '
        Me.BtnGuarDatHijo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatHijo.Location = New System.Drawing.Point(624, 48)
        Me.BtnGuarDatHijo.Name = "BtnGuarDatHijo"
        Me.BtnGuarDatHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatHijo.Size = New System.Drawing.Size(97, 25)
        Me.BtnGuarDatHijo.TabIndex = 5
        Me.BtnGuarDatHijo.Text = "&Guardar datos"
        Me.BtnGuarDatHijo.UseVisualStyleBackColor = False
        '
        'DiseñoHijo
        '
        Me.DiseñoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoHijo.Controls.Add(Me.DiseñoDocumentoHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexObservacionHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtObservacionHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtFormatoNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNacimientoHijo)
        Me.DiseñoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoHijo.Location = New System.Drawing.Point(8, 48)
        Me.DiseñoHijo.Name = "DiseñoHijo"
        Me.DiseñoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoHijo.Size = New System.Drawing.Size(609, 217)
        Me.DiseñoHijo.TabIndex = 1
        Me.DiseñoHijo.TabStop = False
        Me.DiseñoHijo.Text = "Hijos"
        '
        'DiseñoDocumentoHijo
        '
        Me.DiseñoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo0)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo1)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo3)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.TexNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo2)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtTipoDocumentoHijo)
        Me.DiseñoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoHijo.Location = New System.Drawing.Point(11, 82)
        Me.DiseñoDocumentoHijo.Name = "DiseñoDocumentoHijo"
        Me.DiseñoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoHijo.Size = New System.Drawing.Size(137, 129)
        Me.DiseñoDocumentoHijo.TabIndex = 12
        Me.DiseñoDocumentoHijo.TabStop = False
        Me.DiseñoDocumentoHijo.Text = "Documento"
        '
        'OpnHijo0
        '
        Me.OpnHijo0.BackColor = System.Drawing.SystemColors.Control
        Me.OpnHijo0.Checked = True
        Me.OpnHijo0.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnHijo0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnHijo0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnHijo0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnHijo0.Location = New System.Drawing.Point(8, 40)
        Me.OpnHijo0.Name = "OpnHijo0"
        Me.OpnHijo0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnHijo0.Size = New System.Drawing.Size(57, 17)
        Me.OpnHijo0.TabIndex = 3
        Me.OpnHijo0.TabStop = True
        Me.OpnHijo0.UseVisualStyleBackColor = False
        '
        'OpnHijo1
        '
        Me.OpnHijo1.BackColor = System.Drawing.SystemColors.Control
        Me.OpnHijo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnHijo1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnHijo1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnHijo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnHijo1.Location = New System.Drawing.Point(8, 56)
        Me.OpnHijo1.Name = "OpnHijo1"
        Me.OpnHijo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnHijo1.Size = New System.Drawing.Size(57, 17)
        Me.OpnHijo1.TabIndex = 4
        Me.OpnHijo1.TabStop = True
        Me.OpnHijo1.UseVisualStyleBackColor = False
        '
        'OpnHijo3
        '
        Me.OpnHijo3.BackColor = System.Drawing.SystemColors.Control
        Me.OpnHijo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnHijo3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnHijo3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnHijo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnHijo3.Location = New System.Drawing.Point(80, 56)
        Me.OpnHijo3.Name = "OpnHijo3"
        Me.OpnHijo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnHijo3.Size = New System.Drawing.Size(49, 17)
        Me.OpnHijo3.TabIndex = 6
        Me.OpnHijo3.TabStop = True
        Me.OpnHijo3.UseVisualStyleBackColor = False
        '
        'TexNumeroHijo
        '
        Me.TexNumeroHijo.AcceptsReturn = True
        Me.TexNumeroHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexNumeroHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumeroHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumeroHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumeroHijo.Location = New System.Drawing.Point(8, 96)
        Me.TexNumeroHijo.MaxLength = 12
        Me.TexNumeroHijo.Name = "TexNumeroHijo"
        Me.TexNumeroHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumeroHijo.Size = New System.Drawing.Size(113, 20)
        Me.TexNumeroHijo.TabIndex = 7
        '
        'OpnHijo2
        '
        Me.OpnHijo2.BackColor = System.Drawing.SystemColors.Control
        Me.OpnHijo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnHijo2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnHijo2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnHijo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnHijo2.Location = New System.Drawing.Point(80, 40)
        Me.OpnHijo2.Name = "OpnHijo2"
        Me.OpnHijo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnHijo2.Size = New System.Drawing.Size(49, 17)
        Me.OpnHijo2.TabIndex = 5
        Me.OpnHijo2.TabStop = True
        Me.OpnHijo2.UseVisualStyleBackColor = False
        '
        'EqtNumeroHijo
        '
        Me.EqtNumeroHijo.AutoSize = True
        Me.EqtNumeroHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumeroHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumeroHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumeroHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumeroHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumeroHijo.Location = New System.Drawing.Point(16, 80)
        Me.EqtNumeroHijo.Name = "EqtNumeroHijo"
        Me.EqtNumeroHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumeroHijo.Size = New System.Drawing.Size(68, 14)
        Me.EqtNumeroHijo.TabIndex = 22
        Me.EqtNumeroHijo.Text = "Número (R) :"
        '
        'EqtTipoDocumentoHijo
        '
        Me.EqtTipoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTipoDocumentoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTipoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTipoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTipoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTipoDocumentoHijo.Location = New System.Drawing.Point(16, 24)
        Me.EqtTipoDocumentoHijo.Name = "EqtTipoDocumentoHijo"
        Me.EqtTipoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumentoHijo.Size = New System.Drawing.Size(33, 17)
        Me.EqtTipoDocumentoHijo.TabIndex = 21
        Me.EqtTipoDocumentoHijo.Text = "Tipo :"
        '
        'TexObservacionHijo
        '
        Me.TexObservacionHijo.AcceptsReturn = True
        Me.TexObservacionHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexObservacionHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacionHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacionHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacionHijo.Location = New System.Drawing.Point(160, 176)
        Me.TexObservacionHijo.MaxLength = 0
        Me.TexObservacionHijo.Name = "TexObservacionHijo"
        Me.TexObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacionHijo.Size = New System.Drawing.Size(441, 20)
        Me.TexObservacionHijo.TabIndex = 8
        '
        'TexNombreHijo
        '
        Me.TexNombreHijo.AcceptsReturn = True
        Me.TexNombreHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexNombreHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombreHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombreHijo.Location = New System.Drawing.Point(128, 24)
        Me.TexNombreHijo.MaxLength = 35
        Me.TexNombreHijo.Name = "TexNombreHijo"
        Me.TexNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombreHijo.Size = New System.Drawing.Size(233, 20)
        Me.TexNombreHijo.TabIndex = 2
        '
        'TexNacimientoHijo
        '
        Me.TexNacimientoHijo.AcceptsReturn = True
        Me.TexNacimientoHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexNacimientoHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimientoHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimientoHijo.Location = New System.Drawing.Point(128, 56)
        Me.TexNacimientoHijo.MaxLength = 10
        Me.TexNacimientoHijo.Name = "TexNacimientoHijo"
        Me.TexNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimientoHijo.Size = New System.Drawing.Size(65, 20)
        Me.TexNacimientoHijo.TabIndex = 2
        '
        'EqtObservacionHijo
        '
        Me.EqtObservacionHijo.AutoSize = True
        Me.EqtObservacionHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacionHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacionHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacionHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacionHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacionHijo.Location = New System.Drawing.Point(160, 160)
        Me.EqtObservacionHijo.Name = "EqtObservacionHijo"
        Me.EqtObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacionHijo.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacionHijo.TabIndex = 11
        Me.EqtObservacionHijo.Text = "Observaciones :"
        '
        'EqtFormatoNacimientoHijo
        '
        Me.EqtFormatoNacimientoHijo.AutoSize = True
        Me.EqtFormatoNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimientoHijo.Location = New System.Drawing.Point(200, 56)
        Me.EqtFormatoNacimientoHijo.Name = "EqtFormatoNacimientoHijo"
        Me.EqtFormatoNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoHijo.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoHijo.TabIndex = 10
        Me.EqtFormatoNacimientoHijo.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtNombreHijo
        '
        Me.EqtNombreHijo.AutoSize = True
        Me.EqtNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombreHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombreHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombreHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombreHijo.Location = New System.Drawing.Point(8, 24)
        Me.EqtNombreHijo.Name = "EqtNombreHijo"
        Me.EqtNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombreHijo.Size = New System.Drawing.Size(104, 14)
        Me.EqtNombreHijo.TabIndex = 9
        Me.EqtNombreHijo.Text = "Nombre del hijo (R) :"
        '
        'EqtNacimientoHijo
        '
        Me.EqtNacimientoHijo.AutoSize = True
        Me.EqtNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimientoHijo.Location = New System.Drawing.Point(8, 56)
        Me.EqtNacimientoHijo.Name = "EqtNacimientoHijo"
        Me.EqtNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimientoHijo.Size = New System.Drawing.Size(97, 14)
        Me.EqtNacimientoHijo.TabIndex = 8
        Me.EqtNacimientoHijo.Text = "Fecha nacimiento :"
        '
        'EqtGrillaHijo
        '
        Me.EqtGrillaHijo.AutoSize = True
        Me.EqtGrillaHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtGrillaHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtGrillaHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtGrillaHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtGrillaHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtGrillaHijo.Location = New System.Drawing.Point(16, 272)
        Me.EqtGrillaHijo.Name = "EqtGrillaHijo"
        Me.EqtGrillaHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtGrillaHijo.Size = New System.Drawing.Size(267, 14)
        Me.EqtGrillaHijo.TabIndex = 13
        Me.EqtGrillaHijo.Text = "Nombres de hijos recientemiente guardados en la BD :"
        '
        'EqtEmpleado
        '
        Me.EqtEmpleado.AutoSize = True
        Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleado.Location = New System.Drawing.Point(16, 16)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleado.Size = New System.Drawing.Size(144, 14)
        Me.EqtEmpleado.TabIndex = 12
        Me.EqtEmpleado.Text = "Empleado seleccionado (R) :"
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(656, 8)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 25
        Me.Image3.TabStop = False
        '
        'TblHijo
        '
        Me.TblHijo.Location = New System.Drawing.Point(8, 288)
        Me.TblHijo.Name = "TblHijo"
        Me.TblHijo.Size = New System.Drawing.Size(712, 112)
        Me.TblHijo.TabIndex = 26
        Me.TblHijo.UseCompatibleStateImageBehavior = False
        Me.TblHijo.View = System.Windows.Forms.View.Details
        '
        'NHijo
        '
        Me.AcceptButton = Me.BtnGuarDatHijo
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(733, 414)
        Me.Controls.Add(Me.TblHijo)
        Me.Controls.Add(Me.CmbEmpleado)
        Me.Controls.Add(Me.BtnGuarDatHijo)
        Me.Controls.Add(Me.DiseñoHijo)
        Me.Controls.Add(Me.EqtGrillaHijo)
        Me.Controls.Add(Me.EqtEmpleado)
        Me.Controls.Add(Me.Image3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "NHijo"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Nuevo hijo"
        Me.DiseñoHijo.ResumeLayout(False)
        Me.DiseñoHijo.PerformLayout()
        Me.DiseñoDocumentoHijo.ResumeLayout(False)
        Me.DiseñoDocumentoHijo.PerformLayout()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
