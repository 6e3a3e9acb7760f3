<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MHijoS
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents BtnGuarDatHijoNuevo As System.Windows.Forms.Button
    Public WithEvents CmbEmpleado As System.Windows.Forms.ComboBox
    Public WithEvents BtnGuarDatHijo As System.Windows.Forms.Button
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents TexNombreHijo As System.Windows.Forms.TextBox
    Public WithEvents TexNacimientoHijo As System.Windows.Forms.TextBox
    Public WithEvents EqtFormatoNacimientoHijo As System.Windows.Forms.Label
    Public WithEvents EqtNombreHijo As System.Windows.Forms.Label
    Public WithEvents EqtNacimientoHijo As System.Windows.Forms.Label
    Public WithEvents DiseñoHijo As System.Windows.Forms.GroupBox
    Public WithEvents Imagen1 As System.Windows.Forms.PictureBox
    Public WithEvents Imagen3 As System.Windows.Forms.PictureBox
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Public WithEvents Imagen7 As System.Windows.Forms.PictureBox
    Public WithEvents DiseñoDocumentoHijo As System.Windows.Forms.GroupBox
    Public WithEvents OpnDNIHijo As System.Windows.Forms.RadioButton
    Public WithEvents OpnCIHijo As System.Windows.Forms.RadioButton
    Public WithEvents OpnLCHijo As System.Windows.Forms.RadioButton
    Public WithEvents OpnLEHijo As System.Windows.Forms.RadioButton
    Public WithEvents TexNumeroHijo As System.Windows.Forms.TextBox
    Public WithEvents EqtNumeroHijo As System.Windows.Forms.Label
    Public WithEvents EqtTipoDocumentoHijo As System.Windows.Forms.Label
    Public WithEvents BotonSalir As System.Windows.Forms.Button
    Public WithEvents Imagen2 As System.Windows.Forms.PictureBox
    Friend WithEvents TblHijo As System.Windows.Forms.ListView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MHijoS))
        Me.BtnGuarDatHijoNuevo = New System.Windows.Forms.Button
        Me.CmbEmpleado = New System.Windows.Forms.ComboBox
        Me.BtnGuarDatHijo = New System.Windows.Forms.Button
        Me.BtnEliminar = New System.Windows.Forms.Button
        Me.DiseñoHijo = New System.Windows.Forms.GroupBox
        Me.DiseñoDocumentoHijo = New System.Windows.Forms.GroupBox
        Me.OpnDNIHijo = New System.Windows.Forms.RadioButton
        Me.OpnCIHijo = New System.Windows.Forms.RadioButton
        Me.OpnLCHijo = New System.Windows.Forms.RadioButton
        Me.OpnLEHijo = New System.Windows.Forms.RadioButton
        Me.TexNumeroHijo = New System.Windows.Forms.TextBox
        Me.EqtNumeroHijo = New System.Windows.Forms.Label
        Me.EqtTipoDocumentoHijo = New System.Windows.Forms.Label
        Me.TblHijo = New System.Windows.Forms.ListView
        Me.TexNombreHijo = New System.Windows.Forms.TextBox
        Me.TexNacimientoHijo = New System.Windows.Forms.TextBox
        Me.EqtFormatoNacimientoHijo = New System.Windows.Forms.Label
        Me.EqtNombreHijo = New System.Windows.Forms.Label
        Me.EqtNacimientoHijo = New System.Windows.Forms.Label
        Me.Imagen1 = New System.Windows.Forms.PictureBox
        Me.Imagen3 = New System.Windows.Forms.PictureBox
        Me.EqtEmpleado = New System.Windows.Forms.Label
        Me.Imagen7 = New System.Windows.Forms.PictureBox
        Me.BotonSalir = New System.Windows.Forms.Button
        Me.Imagen2 = New System.Windows.Forms.PictureBox
        Me.DiseñoHijo.SuspendLayout()
        Me.DiseñoDocumentoHijo.SuspendLayout()
        CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imagen3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imagen7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnGuarDatHijoNuevo
        '
        Me.BtnGuarDatHijoNuevo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatHijoNuevo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatHijoNuevo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatHijoNuevo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatHijoNuevo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatHijoNuevo.Location = New System.Drawing.Point(584, 120)
        Me.BtnGuarDatHijoNuevo.Name = "BtnGuarDatHijoNuevo"
        Me.BtnGuarDatHijoNuevo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatHijoNuevo.Size = New System.Drawing.Size(97, 33)
        Me.BtnGuarDatHijoNuevo.TabIndex = 9
        Me.BtnGuarDatHijoNuevo.Text = "&Ventana ""Nuevo hijo"""
        Me.BtnGuarDatHijoNuevo.UseVisualStyleBackColor = False
        '
        'CmbEmpleado
        '
        Me.CmbEmpleado.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleado.Location = New System.Drawing.Point(144, 16)
        Me.CmbEmpleado.Name = "CmbEmpleado"
        Me.CmbEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleado.Size = New System.Drawing.Size(329, 22)
        Me.CmbEmpleado.TabIndex = 0
        '
        'BtnGuarDatHijo
        '
        Me.BtnGuarDatHijo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatHijo.Location = New System.Drawing.Point(584, 48)
        Me.BtnGuarDatHijo.Name = "BtnGuarDatHijo"
        Me.BtnGuarDatHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatHijo.Size = New System.Drawing.Size(97, 25)
        Me.BtnGuarDatHijo.TabIndex = 8
        Me.BtnGuarDatHijo.Text = "&Modificar datos"
        Me.BtnGuarDatHijo.UseVisualStyleBackColor = False
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEliminar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEliminar.Location = New System.Drawing.Point(584, 200)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(97, 25)
        Me.BtnEliminar.TabIndex = 10
        Me.BtnEliminar.Text = "&Eliminar datos"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'DiseñoHijo
        '
        Me.DiseñoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoHijo.Controls.Add(Me.DiseñoDocumentoHijo)
        Me.DiseñoHijo.Controls.Add(Me.TblHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtFormatoNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNacimientoHijo)
        Me.DiseñoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoHijo.Location = New System.Drawing.Point(8, 40)
        Me.DiseñoHijo.Name = "DiseñoHijo"
        Me.DiseñoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoHijo.Size = New System.Drawing.Size(561, 309)
        Me.DiseñoHijo.TabIndex = 1
        Me.DiseñoHijo.TabStop = False
        Me.DiseñoHijo.Text = "Hijos"
        '
        'DiseñoDocumentoHijo
        '
        Me.DiseñoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnDNIHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnCIHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnLCHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnLEHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.TexNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtTipoDocumentoHijo)
        Me.DiseñoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoHijo.Location = New System.Drawing.Point(8, 168)
        Me.DiseñoDocumentoHijo.Name = "DiseñoDocumentoHijo"
        Me.DiseñoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoHijo.Size = New System.Drawing.Size(137, 129)
        Me.DiseñoDocumentoHijo.TabIndex = 16
        Me.DiseñoDocumentoHijo.TabStop = False
        Me.DiseñoDocumentoHijo.Text = "Documento"
        '
        'OpnDNIHijo
        '
        Me.OpnDNIHijo.BackColor = System.Drawing.SystemColors.Control
        Me.OpnDNIHijo.Checked = True
        Me.OpnDNIHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnDNIHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnDNIHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnDNIHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnDNIHijo.Location = New System.Drawing.Point(8, 40)
        Me.OpnDNIHijo.Name = "OpnDNIHijo"
        Me.OpnDNIHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnDNIHijo.Size = New System.Drawing.Size(57, 17)
        Me.OpnDNIHijo.TabIndex = 3
        Me.OpnDNIHijo.TabStop = True
        Me.OpnDNIHijo.UseVisualStyleBackColor = False
        '
        'OpnCIHijo
        '
        Me.OpnCIHijo.BackColor = System.Drawing.SystemColors.Control
        Me.OpnCIHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnCIHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnCIHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnCIHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnCIHijo.Location = New System.Drawing.Point(8, 56)
        Me.OpnCIHijo.Name = "OpnCIHijo"
        Me.OpnCIHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnCIHijo.Size = New System.Drawing.Size(57, 17)
        Me.OpnCIHijo.TabIndex = 4
        Me.OpnCIHijo.TabStop = True
        Me.OpnCIHijo.UseVisualStyleBackColor = False
        '
        'OpnLCHijo
        '
        Me.OpnLCHijo.BackColor = System.Drawing.SystemColors.Control
        Me.OpnLCHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnLCHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnLCHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnLCHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnLCHijo.Location = New System.Drawing.Point(80, 40)
        Me.OpnLCHijo.Name = "OpnLCHijo"
        Me.OpnLCHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnLCHijo.Size = New System.Drawing.Size(49, 17)
        Me.OpnLCHijo.TabIndex = 5
        Me.OpnLCHijo.TabStop = True
        Me.OpnLCHijo.UseVisualStyleBackColor = False
        '
        'OpnLEHijo
        '
        Me.OpnLEHijo.BackColor = System.Drawing.SystemColors.Control
        Me.OpnLEHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnLEHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnLEHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnLEHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnLEHijo.Location = New System.Drawing.Point(80, 56)
        Me.OpnLEHijo.Name = "OpnLEHijo"
        Me.OpnLEHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnLEHijo.Size = New System.Drawing.Size(49, 17)
        Me.OpnLEHijo.TabIndex = 6
        Me.OpnLEHijo.TabStop = True
        Me.OpnLEHijo.UseVisualStyleBackColor = False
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
        Me.EqtTipoDocumentoHijo.AutoSize = True
        Me.EqtTipoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTipoDocumentoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTipoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTipoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTipoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTipoDocumentoHijo.Location = New System.Drawing.Point(16, 24)
        Me.EqtTipoDocumentoHijo.Name = "EqtTipoDocumentoHijo"
        Me.EqtTipoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumentoHijo.Size = New System.Drawing.Size(33, 14)
        Me.EqtTipoDocumentoHijo.TabIndex = 21
        Me.EqtTipoDocumentoHijo.Text = "Tipo :"
        '
        'TblHijo
        '
        Me.TblHijo.HideSelection = False
        Me.TblHijo.Location = New System.Drawing.Point(8, 32)
        Me.TblHijo.Name = "TblHijo"
        Me.TblHijo.Size = New System.Drawing.Size(544, 128)
        Me.TblHijo.TabIndex = 15
        Me.TblHijo.UseCompatibleStateImageBehavior = False
        Me.TblHijo.View = System.Windows.Forms.View.Details
        '
        'TexNombreHijo
        '
        Me.TexNombreHijo.AcceptsReturn = True
        Me.TexNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexNombreHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombreHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombreHijo.Location = New System.Drawing.Point(240, 192)
        Me.TexNombreHijo.MaxLength = 35
        Me.TexNombreHijo.Name = "TexNombreHijo"
        Me.TexNombreHijo.ReadOnly = True
        Me.TexNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombreHijo.Size = New System.Drawing.Size(305, 20)
        Me.TexNombreHijo.TabIndex = 4
        '
        'TexNacimientoHijo
        '
        Me.TexNacimientoHijo.AcceptsReturn = True
        Me.TexNacimientoHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexNacimientoHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimientoHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimientoHijo.Location = New System.Drawing.Point(248, 240)
        Me.TexNacimientoHijo.MaxLength = 10
        Me.TexNacimientoHijo.Name = "TexNacimientoHijo"
        Me.TexNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimientoHijo.Size = New System.Drawing.Size(89, 20)
        Me.TexNacimientoHijo.TabIndex = 2
        '
        'EqtFormatoNacimientoHijo
        '
        Me.EqtFormatoNacimientoHijo.AutoSize = True
        Me.EqtFormatoNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimientoHijo.Location = New System.Drawing.Point(360, 240)
        Me.EqtFormatoNacimientoHijo.Name = "EqtFormatoNacimientoHijo"
        Me.EqtFormatoNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoHijo.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoHijo.TabIndex = 7
        Me.EqtFormatoNacimientoHijo.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtNombreHijo
        '
        Me.EqtNombreHijo.AutoSize = True
        Me.EqtNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombreHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombreHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombreHijo.Location = New System.Drawing.Point(152, 192)
        Me.EqtNombreHijo.Name = "EqtNombreHijo"
        Me.EqtNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombreHijo.Size = New System.Drawing.Size(86, 14)
        Me.EqtNombreHijo.TabIndex = 6
        Me.EqtNombreHijo.Text = "Nombre del hijo :"
        '
        'EqtNacimientoHijo
        '
        Me.EqtNacimientoHijo.AutoSize = True
        Me.EqtNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimientoHijo.Location = New System.Drawing.Point(152, 240)
        Me.EqtNacimientoHijo.Name = "EqtNacimientoHijo"
        Me.EqtNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimientoHijo.Size = New System.Drawing.Size(97, 14)
        Me.EqtNacimientoHijo.TabIndex = 5
        Me.EqtNacimientoHijo.Text = "Fecha nacimiento :"
        '
        'Imagen1
        '
        Me.Imagen1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen1.Image = CType(resources.GetObject("Imagen1.Image"), System.Drawing.Image)
        Me.Imagen1.Location = New System.Drawing.Point(616, 80)
        Me.Imagen1.Name = "Imagen1"
        Me.Imagen1.Size = New System.Drawing.Size(32, 32)
        Me.Imagen1.TabIndex = 14
        Me.Imagen1.TabStop = False
        '
        'Imagen3
        '
        Me.Imagen3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen3.Location = New System.Drawing.Point(616, 8)
        Me.Imagen3.Name = "Imagen3"
        Me.Imagen3.Size = New System.Drawing.Size(32, 32)
        Me.Imagen3.TabIndex = 15
        Me.Imagen3.TabStop = False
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
        Me.EqtEmpleado.Size = New System.Drawing.Size(126, 14)
        Me.EqtEmpleado.TabIndex = 11
        Me.EqtEmpleado.Text = "Empleado seleccionado :"
        '
        'Imagen7
        '
        Me.Imagen7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen7.Location = New System.Drawing.Point(616, 160)
        Me.Imagen7.Name = "Imagen7"
        Me.Imagen7.Size = New System.Drawing.Size(32, 32)
        Me.Imagen7.TabIndex = 17
        Me.Imagen7.TabStop = False
        '
        'BotonSalir
        '
        Me.BotonSalir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonSalir.BackColor = System.Drawing.SystemColors.Control
        Me.BotonSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BotonSalir.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BotonSalir.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonSalir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BotonSalir.Location = New System.Drawing.Point(584, 269)
        Me.BotonSalir.Name = "BotonSalir"
        Me.BotonSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BotonSalir.Size = New System.Drawing.Size(97, 25)
        Me.BotonSalir.TabIndex = 23
        Me.BotonSalir.Text = "&Cerrar formulario"
        Me.BotonSalir.UseVisualStyleBackColor = False
        '
        'Imagen2
        '
        Me.Imagen2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Imagen2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen2.Location = New System.Drawing.Point(615, 232)
        Me.Imagen2.Name = "Imagen2"
        Me.Imagen2.Size = New System.Drawing.Size(32, 32)
        Me.Imagen2.TabIndex = 24
        Me.Imagen2.TabStop = False
        '
        'MHijoS
        '
        Me.AcceptButton = Me.BtnGuarDatHijo
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(691, 359)
        Me.Controls.Add(Me.BotonSalir)
        Me.Controls.Add(Me.Imagen2)
        Me.Controls.Add(Me.BtnGuarDatHijoNuevo)
        Me.Controls.Add(Me.CmbEmpleado)
        Me.Controls.Add(Me.BtnGuarDatHijo)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.DiseñoHijo)
        Me.Controls.Add(Me.Imagen1)
        Me.Controls.Add(Me.Imagen3)
        Me.Controls.Add(Me.EqtEmpleado)
        Me.Controls.Add(Me.Imagen7)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MHijoS"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.DiseñoHijo.ResumeLayout(False)
        Me.DiseñoHijo.PerformLayout()
        Me.DiseñoDocumentoHijo.ResumeLayout(False)
        Me.DiseñoDocumentoHijo.PerformLayout()
        CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imagen3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imagen7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
