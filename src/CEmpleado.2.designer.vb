Partial Friend Class CEmpleado
    Inherits System.Windows.Forms.Form
#Region "Código generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CEmpleado))
        Me.CmbEmpleado = New System.Windows.Forms.ComboBox
        Me.OrejaEmpleado = New System.Windows.Forms.TabControl
        Me.OrejaEmpleadoTabPage0 = New System.Windows.Forms.TabPage
        Me.VnlEmail = New System.Windows.Forms.LinkLabel
        Me.EqtApellido = New System.Windows.Forms.Label
        Me.EqtNombre = New System.Windows.Forms.Label
        Me.EqtDomicilio = New System.Windows.Forms.Label
        Me.EqtLocalidad = New System.Windows.Forms.Label
        Me.EqtCP = New System.Windows.Forms.Label
        Me.EqtProvincia = New System.Windows.Forms.Label
        Me.EqtTelefono = New System.Windows.Forms.Label
        Me.EqtNacimiento = New System.Windows.Forms.Label
        Me.EqtFormatoNacimiento = New System.Windows.Forms.Label
        Me.EqtNacionalidad = New System.Windows.Forms.Label
        Me.EqtCivil = New System.Windows.Forms.Label
        Me.EqtEmail1 = New System.Windows.Forms.Label
        Me.TexNombre = New System.Windows.Forms.TextBox
        Me.TexApellido = New System.Windows.Forms.TextBox
        Me.DiseñoDocumento = New System.Windows.Forms.GroupBox
        Me.TexTipo = New System.Windows.Forms.TextBox
        Me.TexNumero = New System.Windows.Forms.TextBox
        Me.EqtTipoDocumento = New System.Windows.Forms.Label
        Me.EqtNumero = New System.Windows.Forms.Label
        Me.TexDomicilio = New System.Windows.Forms.TextBox
        Me.TexLocalidad = New System.Windows.Forms.TextBox
        Me.TexCP = New System.Windows.Forms.TextBox
        Me.TexProvincia = New System.Windows.Forms.TextBox
        Me.TexTelefono = New System.Windows.Forms.TextBox
        Me.TexNacimiento = New System.Windows.Forms.TextBox
        Me.TexNacionalidad = New System.Windows.Forms.TextBox
        Me.TexCivil = New System.Windows.Forms.TextBox
        Me.OrejaEmpleadoTabPage1 = New System.Windows.Forms.TabPage
        Me.TexCentroCosto = New System.Windows.Forms.TextBox
        Me.EqtCentroCosto = New System.Windows.Forms.Label
        Me.TexRemuneracionAsignada = New System.Windows.Forms.TextBox
        Me.EqtRemuneracionAsignada = New System.Windows.Forms.Label
        Me.EqtTurno = New System.Windows.Forms.Label
        Me.EqtSector = New System.Windows.Forms.Label
        Me.EqtSindicato = New System.Windows.Forms.Label
        Me.EqtCargo = New System.Windows.Forms.Label
        Me.EqtCategoria = New System.Windows.Forms.Label
        Me.EqtObra = New System.Windows.Forms.Label
        Me.EqtCUIL = New System.Windows.Forms.Label
        Me.EqtAFJP = New System.Windows.Forms.Label
        Me.EqtObservaciones = New System.Windows.Forms.Label
        Me.EqtOrden = New System.Windows.Forms.Label
        Me.EqtFormatoIngreso = New System.Windows.Forms.Label
        Me.EqtIngreso = New System.Windows.Forms.Label
        Me.EqtFormatoEgreso = New System.Windows.Forms.Label
        Me.EqtEgreso = New System.Windows.Forms.Label
        Me.EtiqutaOSocial = New System.Windows.Forms.Label
        Me.TexSector = New System.Windows.Forms.TextBox
        Me.TexSindicato = New System.Windows.Forms.TextBox
        Me.TexObra = New System.Windows.Forms.TextBox
        Me.TexCUIL = New System.Windows.Forms.TextBox
        Me.TexAFJP = New System.Windows.Forms.TextBox
        Me.TexObservacion = New System.Windows.Forms.TextBox
        Me.TexOrden = New System.Windows.Forms.TextBox
        Me.TexIngreso = New System.Windows.Forms.TextBox
        Me.DiseñoContratacion = New System.Windows.Forms.GroupBox
        Me.TexContratacion = New System.Windows.Forms.TextBox
        Me.DiseñoJubilacion = New System.Windows.Forms.GroupBox
        Me.TexJubilacion = New System.Windows.Forms.TextBox
        Me.TexTurno = New System.Windows.Forms.TextBox
        Me.TexCategoria = New System.Windows.Forms.TextBox
        Me.TexCargo = New System.Windows.Forms.TextBox
        Me.TexEgreso = New System.Windows.Forms.TextBox
        Me.DisSIJP = New System.Windows.Forms.GroupBox
        Me.TexContratacionSIJP = New System.Windows.Forms.TextBox
        Me.TexZona = New System.Windows.Forms.TextBox
        Me.TexActividad = New System.Windows.Forms.TextBox
        Me.TexCondicion = New System.Windows.Forms.TextBox
        Me.TexSituacion = New System.Windows.Forms.TextBox
        Me.EqtSituacion = New System.Windows.Forms.Label
        Me.EqtCondicion = New System.Windows.Forms.Label
        Me.EqtActividad = New System.Windows.Forms.Label
        Me.EqtZona = New System.Windows.Forms.Label
        Me.EqtContratacion = New System.Windows.Forms.Label
        Me.TexOSocial = New System.Windows.Forms.TextBox
        Me.OrejaEmpleadoTabPage2 = New System.Windows.Forms.TabPage
        Me.DiseñoConyuge = New System.Windows.Forms.GroupBox
        Me.DiseñoDocumentoConyuge = New System.Windows.Forms.GroupBox
        Me.TexNumeroConyuge = New System.Windows.Forms.TextBox
        Me.TexTipoConyuge = New System.Windows.Forms.TextBox
        Me.EqtNumeroConyuge = New System.Windows.Forms.Label
        Me.EqtTipoDocumentoConyuge = New System.Windows.Forms.Label
        Me.TexNacionalidadConyuge = New System.Windows.Forms.TextBox
        Me.TexNombreConyuge = New System.Windows.Forms.TextBox
        Me.TexNacimientoConyuge = New System.Windows.Forms.TextBox
        Me.EqtNacionalidadConyuge = New System.Windows.Forms.Label
        Me.EqtNombreConyuge = New System.Windows.Forms.Label
        Me.EqtFormatoNacimientoConyuge = New System.Windows.Forms.Label
        Me.EqtNacimientoConyuge = New System.Windows.Forms.Label
        Me.DiseñoHijo = New System.Windows.Forms.GroupBox
        Me.DiseñoDocumentoHijo = New System.Windows.Forms.GroupBox
        Me.TexNumeroHijo = New System.Windows.Forms.TextBox
        Me.TexTipoHijo = New System.Windows.Forms.TextBox
        Me.EqtNumeroHijo = New System.Windows.Forms.Label
        Me.EqtTipoDocumentoHijo = New System.Windows.Forms.Label
        Me.TblHijos = New System.Windows.Forms.ListView
        Me.TexObservacionHijo = New System.Windows.Forms.TextBox
        Me.TexNombreHijo = New System.Windows.Forms.TextBox
        Me.TexNacimientoHijo = New System.Windows.Forms.TextBox
        Me.EqtObservacionHijo = New System.Windows.Forms.Label
        Me.EqtFormatoNacimientoHijo = New System.Windows.Forms.Label
        Me.EqtNombreHijo = New System.Windows.Forms.Label
        Me.EqtNacimientoHijo = New System.Windows.Forms.Label
        Me.OrejaEmpleadoTabPage3 = New System.Windows.Forms.TabPage
        Me.TblConceptoActual = New System.Windows.Forms.ListView
        Me.EqtMultiActual = New System.Windows.Forms.Label
        Me.EqtValorActual = New System.Windows.Forms.Label
        Me.TexMultiActual = New System.Windows.Forms.TextBox
        Me.TexValorActual = New System.Windows.Forms.TextBox
        Me.Image4 = New System.Windows.Forms.PictureBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.EqtEmpleado = New System.Windows.Forms.Label
        Me.BtnListadoP = New System.Windows.Forms.Button
        Me.BtnListadoE = New System.Windows.Forms.Button
        Me.BtnListadoF = New System.Windows.Forms.Button
        Me.PrintDocumento = New System.Drawing.Printing.PrintDocument
        Me.PrintDocumentoF = New System.Drawing.Printing.PrintDocument
        Me.PrintDocumentoE = New System.Drawing.Printing.PrintDocument
        Me.BtnCImpresion = New System.Windows.Forms.Button
        Me.BtnConfigE = New System.Windows.Forms.Button
        Me.BtnConfigF = New System.Windows.Forms.Button
        Me.ChcPrevisualizarP = New System.Windows.Forms.CheckBox
        Me.ChcPrevisualizarE = New System.Windows.Forms.CheckBox
        Me.ChcPrevisualizarF = New System.Windows.Forms.CheckBox
        Me.OrejaEmpleado.SuspendLayout()
        Me.OrejaEmpleadoTabPage0.SuspendLayout()
        Me.DiseñoDocumento.SuspendLayout()
        Me.OrejaEmpleadoTabPage1.SuspendLayout()
        Me.DiseñoContratacion.SuspendLayout()
        Me.DiseñoJubilacion.SuspendLayout()
        Me.DisSIJP.SuspendLayout()
        Me.OrejaEmpleadoTabPage2.SuspendLayout()
        Me.DiseñoConyuge.SuspendLayout()
        Me.DiseñoDocumentoConyuge.SuspendLayout()
        Me.DiseñoHijo.SuspendLayout()
        Me.DiseñoDocumentoHijo.SuspendLayout()
        Me.OrejaEmpleadoTabPage3.SuspendLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmbEmpleado
        '
        Me.CmbEmpleado.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleado.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleado.Location = New System.Drawing.Point(152, 8)
        Me.CmbEmpleado.Name = "CmbEmpleado"
        Me.CmbEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleado.Size = New System.Drawing.Size(313, 22)
        Me.CmbEmpleado.TabIndex = 0
        '
        'OrejaEmpleado
        '
        Me.OrejaEmpleado.Controls.Add(Me.OrejaEmpleadoTabPage0)
        Me.OrejaEmpleado.Controls.Add(Me.OrejaEmpleadoTabPage1)
        Me.OrejaEmpleado.Controls.Add(Me.OrejaEmpleadoTabPage2)
        Me.OrejaEmpleado.Controls.Add(Me.OrejaEmpleadoTabPage3)
        Me.OrejaEmpleado.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrejaEmpleado.ItemSize = New System.Drawing.Size(42, 18)
        Me.OrejaEmpleado.Location = New System.Drawing.Point(8, 40)
        Me.OrejaEmpleado.Name = "OrejaEmpleado"
        Me.OrejaEmpleado.SelectedIndex = 0
        Me.OrejaEmpleado.Size = New System.Drawing.Size(627, 465)
        Me.OrejaEmpleado.TabIndex = 1
        '
        'OrejaEmpleadoTabPage0
        '
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.VnlEmail)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtApellido)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtNombre)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtDomicilio)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtLocalidad)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtCP)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtProvincia)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtTelefono)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtNacimiento)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtFormatoNacimiento)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtNacionalidad)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtCivil)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtEmail1)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexNombre)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexApellido)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.DiseñoDocumento)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexDomicilio)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexLocalidad)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexCP)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexProvincia)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexTelefono)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexNacimiento)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexNacionalidad)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexCivil)
        Me.OrejaEmpleadoTabPage0.Location = New System.Drawing.Point(4, 22)
        Me.OrejaEmpleadoTabPage0.Name = "OrejaEmpleadoTabPage0"
        Me.OrejaEmpleadoTabPage0.Size = New System.Drawing.Size(619, 439)
        Me.OrejaEmpleadoTabPage0.TabIndex = 0
        Me.OrejaEmpleadoTabPage0.Text = "Datos personales"
        '
        'VnlEmail
        '
        Me.VnlEmail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VnlEmail.AutoSize = True
        Me.VnlEmail.BackColor = System.Drawing.Color.Transparent
        Me.VnlEmail.Location = New System.Drawing.Point(112, 240)
        Me.VnlEmail.Name = "VnlEmail"
        Me.VnlEmail.Size = New System.Drawing.Size(0, 14)
        Me.VnlEmail.TabIndex = 112
        Me.VnlEmail.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EqtApellido
        '
        Me.EqtApellido.AutoSize = True
        Me.EqtApellido.BackColor = System.Drawing.SystemColors.Control
        Me.EqtApellido.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtApellido.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtApellido.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtApellido.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtApellido.Location = New System.Drawing.Point(32, 24)
        Me.EqtApellido.Name = "EqtApellido"
        Me.EqtApellido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtApellido.Size = New System.Drawing.Size(117, 14)
        Me.EqtApellido.TabIndex = 70
        Me.EqtApellido.Text = "Apellido del empleado :"
        '
        'EqtNombre
        '
        Me.EqtNombre.AutoSize = True
        Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombre.Location = New System.Drawing.Point(336, 24)
        Me.EqtNombre.Name = "EqtNombre"
        Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombre.Size = New System.Drawing.Size(56, 14)
        Me.EqtNombre.TabIndex = 71
        Me.EqtNombre.Text = "Nombres :"
        '
        'EqtDomicilio
        '
        Me.EqtDomicilio.AutoSize = True
        Me.EqtDomicilio.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDomicilio.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDomicilio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDomicilio.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDomicilio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDomicilio.Location = New System.Drawing.Point(224, 72)
        Me.EqtDomicilio.Name = "EqtDomicilio"
        Me.EqtDomicilio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDomicilio.Size = New System.Drawing.Size(54, 14)
        Me.EqtDomicilio.TabIndex = 72
        Me.EqtDomicilio.Text = "Domicilio :"
        '
        'EqtLocalidad
        '
        Me.EqtLocalidad.AutoSize = True
        Me.EqtLocalidad.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLocalidad.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLocalidad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLocalidad.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLocalidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLocalidad.Location = New System.Drawing.Point(224, 104)
        Me.EqtLocalidad.Name = "EqtLocalidad"
        Me.EqtLocalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLocalidad.Size = New System.Drawing.Size(59, 14)
        Me.EqtLocalidad.TabIndex = 73
        Me.EqtLocalidad.Text = "Localidad :"
        '
        'EqtCP
        '
        Me.EqtCP.AutoSize = True
        Me.EqtCP.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCP.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCP.Location = New System.Drawing.Point(224, 136)
        Me.EqtCP.Name = "EqtCP"
        Me.EqtCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCP.Size = New System.Drawing.Size(78, 14)
        Me.EqtCP.TabIndex = 74
        Me.EqtCP.Text = "Código Postal :"
        '
        'EqtProvincia
        '
        Me.EqtProvincia.AutoSize = True
        Me.EqtProvincia.BackColor = System.Drawing.SystemColors.Control
        Me.EqtProvincia.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtProvincia.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtProvincia.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtProvincia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtProvincia.Location = New System.Drawing.Point(224, 168)
        Me.EqtProvincia.Name = "EqtProvincia"
        Me.EqtProvincia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtProvincia.Size = New System.Drawing.Size(57, 14)
        Me.EqtProvincia.TabIndex = 75
        Me.EqtProvincia.Text = "Provincia :"
        '
        'EqtTelefono
        '
        Me.EqtTelefono.AutoSize = True
        Me.EqtTelefono.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTelefono.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTelefono.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTelefono.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTelefono.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTelefono.Location = New System.Drawing.Point(24, 208)
        Me.EqtTelefono.Name = "EqtTelefono"
        Me.EqtTelefono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTelefono.Size = New System.Drawing.Size(60, 14)
        Me.EqtTelefono.TabIndex = 76
        Me.EqtTelefono.Text = "Teléfonos :"
        '
        'EqtNacimiento
        '
        Me.EqtNacimiento.AutoSize = True
        Me.EqtNacimiento.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimiento.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimiento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacimiento.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimiento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimiento.Location = New System.Drawing.Point(24, 336)
        Me.EqtNacimiento.Name = "EqtNacimiento"
        Me.EqtNacimiento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimiento.Size = New System.Drawing.Size(112, 14)
        Me.EqtNacimiento.TabIndex = 77
        Me.EqtNacimiento.Text = "Fecha de nacimiento :"
        '
        'EqtFormatoNacimiento
        '
        Me.EqtFormatoNacimiento.AutoSize = True
        Me.EqtFormatoNacimiento.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimiento.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimiento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimiento.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimiento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimiento.Location = New System.Drawing.Point(224, 336)
        Me.EqtFormatoNacimiento.Name = "EqtFormatoNacimiento"
        Me.EqtFormatoNacimiento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimiento.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimiento.TabIndex = 78
        Me.EqtFormatoNacimiento.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtNacionalidad
        '
        Me.EqtNacionalidad.AutoSize = True
        Me.EqtNacionalidad.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacionalidad.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacionalidad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacionalidad.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacionalidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacionalidad.Location = New System.Drawing.Point(24, 272)
        Me.EqtNacionalidad.Name = "EqtNacionalidad"
        Me.EqtNacionalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacionalidad.Size = New System.Drawing.Size(74, 14)
        Me.EqtNacionalidad.TabIndex = 79
        Me.EqtNacionalidad.Text = "Nacionalidad :"
        '
        'EqtCivil
        '
        Me.EqtCivil.AutoSize = True
        Me.EqtCivil.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCivil.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCivil.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCivil.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCivil.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCivil.Location = New System.Drawing.Point(24, 304)
        Me.EqtCivil.Name = "EqtCivil"
        Me.EqtCivil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCivil.Size = New System.Drawing.Size(67, 14)
        Me.EqtCivil.TabIndex = 80
        Me.EqtCivil.Text = "Estado civil :"
        '
        'EqtEmail1
        '
        Me.EqtEmail1.AutoSize = True
        Me.EqtEmail1.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmail1.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmail1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmail1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmail1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmail1.Location = New System.Drawing.Point(24, 240)
        Me.EqtEmail1.Name = "EqtEmail1"
        Me.EqtEmail1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmail1.Size = New System.Drawing.Size(41, 14)
        Me.EqtEmail1.TabIndex = 111
        Me.EqtEmail1.Text = "E-mail :"
        '
        'TexNombre
        '
        Me.TexNombre.AcceptsReturn = True
        Me.TexNombre.BackColor = System.Drawing.SystemColors.Control
        Me.TexNombre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombre.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombre.Location = New System.Drawing.Point(400, 24)
        Me.TexNombre.MaxLength = 25
        Me.TexNombre.Name = "TexNombre"
        Me.TexNombre.ReadOnly = True
        Me.TexNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombre.Size = New System.Drawing.Size(185, 20)
        Me.TexNombre.TabIndex = 3
        '
        'TexApellido
        '
        Me.TexApellido.AcceptsReturn = True
        Me.TexApellido.BackColor = System.Drawing.SystemColors.Control
        Me.TexApellido.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexApellido.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexApellido.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexApellido.Location = New System.Drawing.Point(152, 24)
        Me.TexApellido.MaxLength = 20
        Me.TexApellido.Name = "TexApellido"
        Me.TexApellido.ReadOnly = True
        Me.TexApellido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexApellido.Size = New System.Drawing.Size(153, 20)
        Me.TexApellido.TabIndex = 2
        '
        'DiseñoDocumento
        '
        Me.DiseñoDocumento.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumento.Controls.Add(Me.TexTipo)
        Me.DiseñoDocumento.Controls.Add(Me.TexNumero)
        Me.DiseñoDocumento.Controls.Add(Me.EqtTipoDocumento)
        Me.DiseñoDocumento.Controls.Add(Me.EqtNumero)
        Me.DiseñoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumento.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumento.Location = New System.Drawing.Point(24, 64)
        Me.DiseñoDocumento.Name = "DiseñoDocumento"
        Me.DiseñoDocumento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumento.Size = New System.Drawing.Size(137, 129)
        Me.DiseñoDocumento.TabIndex = 52
        Me.DiseñoDocumento.TabStop = False
        Me.DiseñoDocumento.Text = "Documento"
        '
        'TexTipo
        '
        Me.TexTipo.AcceptsReturn = True
        Me.TexTipo.BackColor = System.Drawing.SystemColors.Control
        Me.TexTipo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexTipo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexTipo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexTipo.Location = New System.Drawing.Point(8, 40)
        Me.TexTipo.MaxLength = 0
        Me.TexTipo.Name = "TexTipo"
        Me.TexTipo.ReadOnly = True
        Me.TexTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexTipo.Size = New System.Drawing.Size(49, 20)
        Me.TexTipo.TabIndex = 4
        '
        'TexNumero
        '
        Me.TexNumero.AcceptsReturn = True
        Me.TexNumero.BackColor = System.Drawing.SystemColors.Control
        Me.TexNumero.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumero.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumero.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumero.Location = New System.Drawing.Point(8, 96)
        Me.TexNumero.MaxLength = 12
        Me.TexNumero.Name = "TexNumero"
        Me.TexNumero.ReadOnly = True
        Me.TexNumero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumero.Size = New System.Drawing.Size(113, 20)
        Me.TexNumero.TabIndex = 5
        '
        'EqtTipoDocumento
        '
        Me.EqtTipoDocumento.AutoSize = True
        Me.EqtTipoDocumento.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTipoDocumento.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTipoDocumento.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTipoDocumento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTipoDocumento.Location = New System.Drawing.Point(16, 24)
        Me.EqtTipoDocumento.Name = "EqtTipoDocumento"
        Me.EqtTipoDocumento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumento.Size = New System.Drawing.Size(33, 14)
        Me.EqtTipoDocumento.TabIndex = 54
        Me.EqtTipoDocumento.Text = "Tipo :"
        '
        'EqtNumero
        '
        Me.EqtNumero.AutoSize = True
        Me.EqtNumero.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumero.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumero.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumero.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumero.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumero.Location = New System.Drawing.Point(16, 80)
        Me.EqtNumero.Name = "EqtNumero"
        Me.EqtNumero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumero.Size = New System.Drawing.Size(50, 14)
        Me.EqtNumero.TabIndex = 53
        Me.EqtNumero.Text = "Número :"
        '
        'TexDomicilio
        '
        Me.TexDomicilio.AcceptsReturn = True
        Me.TexDomicilio.BackColor = System.Drawing.SystemColors.Control
        Me.TexDomicilio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDomicilio.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDomicilio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDomicilio.Location = New System.Drawing.Point(320, 72)
        Me.TexDomicilio.MaxLength = 40
        Me.TexDomicilio.Name = "TexDomicilio"
        Me.TexDomicilio.ReadOnly = True
        Me.TexDomicilio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDomicilio.Size = New System.Drawing.Size(265, 20)
        Me.TexDomicilio.TabIndex = 6
        '
        'TexLocalidad
        '
        Me.TexLocalidad.AcceptsReturn = True
        Me.TexLocalidad.BackColor = System.Drawing.SystemColors.Control
        Me.TexLocalidad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLocalidad.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLocalidad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLocalidad.Location = New System.Drawing.Point(320, 104)
        Me.TexLocalidad.MaxLength = 15
        Me.TexLocalidad.Name = "TexLocalidad"
        Me.TexLocalidad.ReadOnly = True
        Me.TexLocalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLocalidad.Size = New System.Drawing.Size(265, 20)
        Me.TexLocalidad.TabIndex = 7
        '
        'TexCP
        '
        Me.TexCP.AcceptsReturn = True
        Me.TexCP.BackColor = System.Drawing.SystemColors.Control
        Me.TexCP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCP.Location = New System.Drawing.Point(320, 136)
        Me.TexCP.MaxLength = 5
        Me.TexCP.Name = "TexCP"
        Me.TexCP.ReadOnly = True
        Me.TexCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCP.Size = New System.Drawing.Size(265, 20)
        Me.TexCP.TabIndex = 8
        '
        'TexProvincia
        '
        Me.TexProvincia.AcceptsReturn = True
        Me.TexProvincia.BackColor = System.Drawing.SystemColors.Control
        Me.TexProvincia.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexProvincia.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexProvincia.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexProvincia.Location = New System.Drawing.Point(320, 168)
        Me.TexProvincia.MaxLength = 45
        Me.TexProvincia.Name = "TexProvincia"
        Me.TexProvincia.ReadOnly = True
        Me.TexProvincia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexProvincia.Size = New System.Drawing.Size(265, 20)
        Me.TexProvincia.TabIndex = 9
        '
        'TexTelefono
        '
        Me.TexTelefono.AcceptsReturn = True
        Me.TexTelefono.BackColor = System.Drawing.SystemColors.Control
        Me.TexTelefono.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexTelefono.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexTelefono.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexTelefono.Location = New System.Drawing.Point(112, 208)
        Me.TexTelefono.MaxLength = 20
        Me.TexTelefono.Name = "TexTelefono"
        Me.TexTelefono.ReadOnly = True
        Me.TexTelefono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexTelefono.Size = New System.Drawing.Size(225, 20)
        Me.TexTelefono.TabIndex = 10
        '
        'TexNacimiento
        '
        Me.TexNacimiento.AcceptsReturn = True
        Me.TexNacimiento.BackColor = System.Drawing.SystemColors.Control
        Me.TexNacimiento.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimiento.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimiento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimiento.Location = New System.Drawing.Point(136, 336)
        Me.TexNacimiento.MaxLength = 10
        Me.TexNacimiento.Name = "TexNacimiento"
        Me.TexNacimiento.ReadOnly = True
        Me.TexNacimiento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimiento.Size = New System.Drawing.Size(73, 20)
        Me.TexNacimiento.TabIndex = 13
        '
        'TexNacionalidad
        '
        Me.TexNacionalidad.AcceptsReturn = True
        Me.TexNacionalidad.BackColor = System.Drawing.SystemColors.Control
        Me.TexNacionalidad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacionalidad.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacionalidad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacionalidad.Location = New System.Drawing.Point(112, 272)
        Me.TexNacionalidad.MaxLength = 20
        Me.TexNacionalidad.Name = "TexNacionalidad"
        Me.TexNacionalidad.ReadOnly = True
        Me.TexNacionalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacionalidad.Size = New System.Drawing.Size(225, 20)
        Me.TexNacionalidad.TabIndex = 11
        '
        'TexCivil
        '
        Me.TexCivil.AcceptsReturn = True
        Me.TexCivil.BackColor = System.Drawing.SystemColors.Control
        Me.TexCivil.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCivil.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCivil.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCivil.Location = New System.Drawing.Point(112, 304)
        Me.TexCivil.MaxLength = 0
        Me.TexCivil.Name = "TexCivil"
        Me.TexCivil.ReadOnly = True
        Me.TexCivil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCivil.Size = New System.Drawing.Size(113, 20)
        Me.TexCivil.TabIndex = 12
        '
        'OrejaEmpleadoTabPage1
        '
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexCentroCosto)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtCentroCosto)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexRemuneracionAsignada)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtRemuneracionAsignada)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtTurno)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtSector)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtSindicato)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtCargo)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtCategoria)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtObra)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtCUIL)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtAFJP)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtObservaciones)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtOrden)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtFormatoIngreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtIngreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtFormatoEgreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtEgreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EtiqutaOSocial)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexSector)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexSindicato)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexObra)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexCUIL)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexAFJP)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexObservacion)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexOrden)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexIngreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.DiseñoContratacion)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.DiseñoJubilacion)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexTurno)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexCategoria)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexCargo)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexEgreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.DisSIJP)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexOSocial)
        Me.OrejaEmpleadoTabPage1.Location = New System.Drawing.Point(4, 22)
        Me.OrejaEmpleadoTabPage1.Name = "OrejaEmpleadoTabPage1"
        Me.OrejaEmpleadoTabPage1.Size = New System.Drawing.Size(619, 439)
        Me.OrejaEmpleadoTabPage1.TabIndex = 1
        Me.OrejaEmpleadoTabPage1.Text = "Datos del empleado"
        '
        'TexCentroCosto
        '
        Me.TexCentroCosto.AcceptsReturn = True
        Me.TexCentroCosto.BackColor = System.Drawing.SystemColors.Control
        Me.TexCentroCosto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCentroCosto.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCentroCosto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCentroCosto.Location = New System.Drawing.Point(112, 340)
        Me.TexCentroCosto.MaxLength = 10
        Me.TexCentroCosto.Name = "TexCentroCosto"
        Me.TexCentroCosto.ReadOnly = True
        Me.TexCentroCosto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCentroCosto.Size = New System.Drawing.Size(137, 20)
        Me.TexCentroCosto.TabIndex = 156
        '
        'EqtCentroCosto
        '
        Me.EqtCentroCosto.AutoSize = True
        Me.EqtCentroCosto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCentroCosto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCentroCosto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCentroCosto.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCentroCosto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCentroCosto.Location = New System.Drawing.Point(24, 340)
        Me.EqtCentroCosto.Name = "EqtCentroCosto"
        Me.EqtCentroCosto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCentroCosto.Size = New System.Drawing.Size(68, 14)
        Me.EqtCentroCosto.TabIndex = 155
        Me.EqtCentroCosto.Text = "C. de costo :"
        '
        'TexRemuneracionAsignada
        '
        Me.TexRemuneracionAsignada.AcceptsReturn = True
        Me.TexRemuneracionAsignada.BackColor = System.Drawing.SystemColors.Control
        Me.TexRemuneracionAsignada.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexRemuneracionAsignada.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexRemuneracionAsignada.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexRemuneracionAsignada.Location = New System.Drawing.Point(424, 32)
        Me.TexRemuneracionAsignada.MaxLength = 0
        Me.TexRemuneracionAsignada.Name = "TexRemuneracionAsignada"
        Me.TexRemuneracionAsignada.ReadOnly = True
        Me.TexRemuneracionAsignada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexRemuneracionAsignada.Size = New System.Drawing.Size(184, 20)
        Me.TexRemuneracionAsignada.TabIndex = 137
        '
        'EqtRemuneracionAsignada
        '
        Me.EqtRemuneracionAsignada.AutoSize = True
        Me.EqtRemuneracionAsignada.BackColor = System.Drawing.SystemColors.Control
        Me.EqtRemuneracionAsignada.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtRemuneracionAsignada.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtRemuneracionAsignada.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtRemuneracionAsignada.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtRemuneracionAsignada.Location = New System.Drawing.Point(432, 16)
        Me.EqtRemuneracionAsignada.Name = "EqtRemuneracionAsignada"
        Me.EqtRemuneracionAsignada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtRemuneracionAsignada.Size = New System.Drawing.Size(129, 14)
        Me.EqtRemuneracionAsignada.TabIndex = 136
        Me.EqtRemuneracionAsignada.Text = "Remuneración asignada :"
        '
        'EqtTurno
        '
        Me.EqtTurno.AutoSize = True
        Me.EqtTurno.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTurno.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTurno.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTurno.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTurno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTurno.Location = New System.Drawing.Point(24, 128)
        Me.EqtTurno.Name = "EqtTurno"
        Me.EqtTurno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTurno.Size = New System.Drawing.Size(41, 14)
        Me.EqtTurno.TabIndex = 81
        Me.EqtTurno.Text = "Turno :"
        '
        'EqtSector
        '
        Me.EqtSector.AutoSize = True
        Me.EqtSector.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSector.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSector.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSector.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSector.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSector.Location = New System.Drawing.Point(24, 192)
        Me.EqtSector.Name = "EqtSector"
        Me.EqtSector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSector.Size = New System.Drawing.Size(45, 14)
        Me.EqtSector.TabIndex = 82
        Me.EqtSector.Text = "Sector :"
        '
        'EqtSindicato
        '
        Me.EqtSindicato.AutoSize = True
        Me.EqtSindicato.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSindicato.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSindicato.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSindicato.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSindicato.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSindicato.Location = New System.Drawing.Point(24, 312)
        Me.EqtSindicato.Name = "EqtSindicato"
        Me.EqtSindicato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSindicato.Size = New System.Drawing.Size(57, 14)
        Me.EqtSindicato.TabIndex = 83
        Me.EqtSindicato.Text = "Sindicato :"
        '
        'EqtCargo
        '
        Me.EqtCargo.AutoSize = True
        Me.EqtCargo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCargo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCargo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCargo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCargo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCargo.Location = New System.Drawing.Point(24, 224)
        Me.EqtCargo.Name = "EqtCargo"
        Me.EqtCargo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCargo.Size = New System.Drawing.Size(42, 14)
        Me.EqtCargo.TabIndex = 84
        Me.EqtCargo.Text = "Cargo :"
        '
        'EqtCategoria
        '
        Me.EqtCategoria.AutoSize = True
        Me.EqtCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCategoria.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCategoria.Location = New System.Drawing.Point(24, 160)
        Me.EqtCategoria.Name = "EqtCategoria"
        Me.EqtCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCategoria.Size = New System.Drawing.Size(59, 14)
        Me.EqtCategoria.TabIndex = 85
        Me.EqtCategoria.Text = "Categoría :"
        '
        'EqtObra
        '
        Me.EqtObra.AutoSize = True
        Me.EqtObra.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObra.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObra.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObra.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObra.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObra.Location = New System.Drawing.Point(24, 280)
        Me.EqtObra.Name = "EqtObra"
        Me.EqtObra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObra.Size = New System.Drawing.Size(68, 14)
        Me.EqtObra.TabIndex = 86
        Me.EqtObra.Text = "Obra social :"
        '
        'EqtCUIL
        '
        Me.EqtCUIL.AutoSize = True
        Me.EqtCUIL.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCUIL.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCUIL.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCUIL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCUIL.Location = New System.Drawing.Point(24, 88)
        Me.EqtCUIL.Name = "EqtCUIL"
        Me.EqtCUIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCUIL.Size = New System.Drawing.Size(0, 14)
        Me.EqtCUIL.TabIndex = 87
        '
        'EqtAFJP
        '
        Me.EqtAFJP.AutoSize = True
        Me.EqtAFJP.BackColor = System.Drawing.SystemColors.Control
        Me.EqtAFJP.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtAFJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtAFJP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtAFJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtAFJP.Location = New System.Drawing.Point(24, 256)
        Me.EqtAFJP.Name = "EqtAFJP"
        Me.EqtAFJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtAFJP.Size = New System.Drawing.Size(60, 14)
        Me.EqtAFJP.TabIndex = 88
        Me.EqtAFJP.Text = "Jubilación :"
        '
        'EqtObservaciones
        '
        Me.EqtObservaciones.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservaciones.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservaciones.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservaciones.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservaciones.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservaciones.Location = New System.Drawing.Point(24, 400)
        Me.EqtObservaciones.Name = "EqtObservaciones"
        Me.EqtObservaciones.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservaciones.Size = New System.Drawing.Size(81, 17)
        Me.EqtObservaciones.TabIndex = 89
        Me.EqtObservaciones.Text = "Observaciones :"
        '
        'EqtOrden
        '
        Me.EqtOrden.AutoSize = True
        Me.EqtOrden.BackColor = System.Drawing.SystemColors.Control
        Me.EqtOrden.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtOrden.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtOrden.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtOrden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtOrden.Location = New System.Drawing.Point(24, 64)
        Me.EqtOrden.Name = "EqtOrden"
        Me.EqtOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtOrden.Size = New System.Drawing.Size(96, 14)
        Me.EqtOrden.TabIndex = 90
        Me.EqtOrden.Text = "Número de orden :"
        '
        'EqtFormatoIngreso
        '
        Me.EqtFormatoIngreso.AutoSize = True
        Me.EqtFormatoIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoIngreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoIngreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoIngreso.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoIngreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoIngreso.Location = New System.Drawing.Point(232, 16)
        Me.EqtFormatoIngreso.Name = "EqtFormatoIngreso"
        Me.EqtFormatoIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoIngreso.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoIngreso.TabIndex = 91
        Me.EqtFormatoIngreso.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtIngreso
        '
        Me.EqtIngreso.AutoSize = True
        Me.EqtIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtIngreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtIngreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtIngreso.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtIngreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtIngreso.Location = New System.Drawing.Point(24, 16)
        Me.EqtIngreso.Name = "EqtIngreso"
        Me.EqtIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtIngreso.Size = New System.Drawing.Size(97, 14)
        Me.EqtIngreso.TabIndex = 92
        Me.EqtIngreso.Text = "Fecha de ingreso :"
        '
        'EqtFormatoEgreso
        '
        Me.EqtFormatoEgreso.AutoSize = True
        Me.EqtFormatoEgreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoEgreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoEgreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoEgreso.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoEgreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoEgreso.Location = New System.Drawing.Point(232, 32)
        Me.EqtFormatoEgreso.Name = "EqtFormatoEgreso"
        Me.EqtFormatoEgreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoEgreso.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoEgreso.TabIndex = 94
        Me.EqtFormatoEgreso.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtEgreso
        '
        Me.EqtEgreso.AutoSize = True
        Me.EqtEgreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEgreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEgreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEgreso.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEgreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEgreso.Location = New System.Drawing.Point(24, 32)
        Me.EqtEgreso.Name = "EqtEgreso"
        Me.EqtEgreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEgreso.Size = New System.Drawing.Size(95, 14)
        Me.EqtEgreso.TabIndex = 95
        Me.EqtEgreso.Text = "Fecha de egreso :"
        '
        'EtiqutaOSocial
        '
        Me.EtiqutaOSocial.AutoSize = True
        Me.EtiqutaOSocial.BackColor = System.Drawing.SystemColors.Control
        Me.EtiqutaOSocial.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiqutaOSocial.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EtiqutaOSocial.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiqutaOSocial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EtiqutaOSocial.Location = New System.Drawing.Point(16, 368)
        Me.EtiqutaOSocial.Name = "EtiqutaOSocial"
        Me.EtiqutaOSocial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiqutaOSocial.Size = New System.Drawing.Size(106, 14)
        Me.EtiqutaOSocial.TabIndex = 110
        Me.EtiqutaOSocial.Text = "O. Social p/SICOSS :"
        '
        'TexSector
        '
        Me.TexSector.AcceptsReturn = True
        Me.TexSector.BackColor = System.Drawing.SystemColors.Control
        Me.TexSector.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexSector.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexSector.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexSector.Location = New System.Drawing.Point(112, 184)
        Me.TexSector.MaxLength = 20
        Me.TexSector.Name = "TexSector"
        Me.TexSector.ReadOnly = True
        Me.TexSector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexSector.Size = New System.Drawing.Size(137, 20)
        Me.TexSector.TabIndex = 20
        '
        'TexSindicato
        '
        Me.TexSindicato.AcceptsReturn = True
        Me.TexSindicato.BackColor = System.Drawing.SystemColors.Control
        Me.TexSindicato.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexSindicato.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexSindicato.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexSindicato.Location = New System.Drawing.Point(112, 312)
        Me.TexSindicato.MaxLength = 10
        Me.TexSindicato.Name = "TexSindicato"
        Me.TexSindicato.ReadOnly = True
        Me.TexSindicato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexSindicato.Size = New System.Drawing.Size(137, 20)
        Me.TexSindicato.TabIndex = 24
        '
        'TexObra
        '
        Me.TexObra.AcceptsReturn = True
        Me.TexObra.BackColor = System.Drawing.SystemColors.Control
        Me.TexObra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObra.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObra.Location = New System.Drawing.Point(112, 280)
        Me.TexObra.MaxLength = 20
        Me.TexObra.Name = "TexObra"
        Me.TexObra.ReadOnly = True
        Me.TexObra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObra.Size = New System.Drawing.Size(137, 20)
        Me.TexObra.TabIndex = 23
        '
        'TexCUIL
        '
        Me.TexCUIL.AcceptsReturn = True
        Me.TexCUIL.BackColor = System.Drawing.SystemColors.Control
        Me.TexCUIL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCUIL.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCUIL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCUIL.Location = New System.Drawing.Point(112, 88)
        Me.TexCUIL.MaxLength = 13
        Me.TexCUIL.Name = "TexCUIL"
        Me.TexCUIL.ReadOnly = True
        Me.TexCUIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCUIL.Size = New System.Drawing.Size(105, 20)
        Me.TexCUIL.TabIndex = 17
        '
        'TexAFJP
        '
        Me.TexAFJP.AcceptsReturn = True
        Me.TexAFJP.BackColor = System.Drawing.SystemColors.Control
        Me.TexAFJP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexAFJP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexAFJP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexAFJP.Location = New System.Drawing.Point(112, 248)
        Me.TexAFJP.MaxLength = 12
        Me.TexAFJP.Name = "TexAFJP"
        Me.TexAFJP.ReadOnly = True
        Me.TexAFJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexAFJP.Size = New System.Drawing.Size(137, 20)
        Me.TexAFJP.TabIndex = 22
        '
        'TexObservacion
        '
        Me.TexObservacion.AcceptsReturn = True
        Me.TexObservacion.BackColor = System.Drawing.SystemColors.Control
        Me.TexObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacion.Location = New System.Drawing.Point(136, 400)
        Me.TexObservacion.MaxLength = 100
        Me.TexObservacion.Name = "TexObservacion"
        Me.TexObservacion.ReadOnly = True
        Me.TexObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacion.Size = New System.Drawing.Size(464, 20)
        Me.TexObservacion.TabIndex = 26
        '
        'TexOrden
        '
        Me.TexOrden.AcceptsReturn = True
        Me.TexOrden.BackColor = System.Drawing.SystemColors.Control
        Me.TexOrden.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexOrden.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexOrden.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexOrden.Location = New System.Drawing.Point(144, 64)
        Me.TexOrden.MaxLength = 4
        Me.TexOrden.Name = "TexOrden"
        Me.TexOrden.ReadOnly = True
        Me.TexOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexOrden.Size = New System.Drawing.Size(49, 20)
        Me.TexOrden.TabIndex = 16
        '
        'TexIngreso
        '
        Me.TexIngreso.AcceptsReturn = True
        Me.TexIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.TexIngreso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexIngreso.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexIngreso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexIngreso.Location = New System.Drawing.Point(144, 8)
        Me.TexIngreso.MaxLength = 10
        Me.TexIngreso.Name = "TexIngreso"
        Me.TexIngreso.ReadOnly = True
        Me.TexIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexIngreso.Size = New System.Drawing.Size(73, 20)
        Me.TexIngreso.TabIndex = 14
        '
        'DiseñoContratacion
        '
        Me.DiseñoContratacion.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoContratacion.Controls.Add(Me.TexContratacion)
        Me.DiseñoContratacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoContratacion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoContratacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoContratacion.Location = New System.Drawing.Point(264, 64)
        Me.DiseñoContratacion.Name = "DiseñoContratacion"
        Me.DiseñoContratacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoContratacion.Size = New System.Drawing.Size(121, 65)
        Me.DiseñoContratacion.TabIndex = 55
        Me.DiseñoContratacion.TabStop = False
        Me.DiseñoContratacion.Text = "Contratación"
        '
        'TexContratacion
        '
        Me.TexContratacion.AcceptsReturn = True
        Me.TexContratacion.BackColor = System.Drawing.SystemColors.Control
        Me.TexContratacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexContratacion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexContratacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexContratacion.Location = New System.Drawing.Point(8, 32)
        Me.TexContratacion.MaxLength = 0
        Me.TexContratacion.Name = "TexContratacion"
        Me.TexContratacion.ReadOnly = True
        Me.TexContratacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexContratacion.Size = New System.Drawing.Size(105, 20)
        Me.TexContratacion.TabIndex = 27
        '
        'DiseñoJubilacion
        '
        Me.DiseñoJubilacion.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoJubilacion.Controls.Add(Me.TexJubilacion)
        Me.DiseñoJubilacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoJubilacion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoJubilacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoJubilacion.Location = New System.Drawing.Point(488, 64)
        Me.DiseñoJubilacion.Name = "DiseñoJubilacion"
        Me.DiseñoJubilacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoJubilacion.Size = New System.Drawing.Size(121, 65)
        Me.DiseñoJubilacion.TabIndex = 56
        Me.DiseñoJubilacion.TabStop = False
        Me.DiseñoJubilacion.Text = "Opción jubilación"
        '
        'TexJubilacion
        '
        Me.TexJubilacion.AcceptsReturn = True
        Me.TexJubilacion.BackColor = System.Drawing.SystemColors.Control
        Me.TexJubilacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexJubilacion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexJubilacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexJubilacion.Location = New System.Drawing.Point(8, 32)
        Me.TexJubilacion.MaxLength = 0
        Me.TexJubilacion.Name = "TexJubilacion"
        Me.TexJubilacion.ReadOnly = True
        Me.TexJubilacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexJubilacion.Size = New System.Drawing.Size(105, 20)
        Me.TexJubilacion.TabIndex = 28
        '
        'TexTurno
        '
        Me.TexTurno.AcceptsReturn = True
        Me.TexTurno.BackColor = System.Drawing.SystemColors.Control
        Me.TexTurno.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexTurno.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexTurno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexTurno.Location = New System.Drawing.Point(112, 120)
        Me.TexTurno.MaxLength = 0
        Me.TexTurno.Name = "TexTurno"
        Me.TexTurno.ReadOnly = True
        Me.TexTurno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexTurno.Size = New System.Drawing.Size(137, 20)
        Me.TexTurno.TabIndex = 18
        '
        'TexCategoria
        '
        Me.TexCategoria.AcceptsReturn = True
        Me.TexCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.TexCategoria.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCategoria.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCategoria.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCategoria.Location = New System.Drawing.Point(112, 152)
        Me.TexCategoria.MaxLength = 0
        Me.TexCategoria.Name = "TexCategoria"
        Me.TexCategoria.ReadOnly = True
        Me.TexCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCategoria.Size = New System.Drawing.Size(137, 20)
        Me.TexCategoria.TabIndex = 19
        '
        'TexCargo
        '
        Me.TexCargo.AcceptsReturn = True
        Me.TexCargo.BackColor = System.Drawing.SystemColors.Control
        Me.TexCargo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCargo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCargo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCargo.Location = New System.Drawing.Point(112, 216)
        Me.TexCargo.MaxLength = 0
        Me.TexCargo.Name = "TexCargo"
        Me.TexCargo.ReadOnly = True
        Me.TexCargo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCargo.Size = New System.Drawing.Size(137, 20)
        Me.TexCargo.TabIndex = 21
        '
        'TexEgreso
        '
        Me.TexEgreso.AcceptsReturn = True
        Me.TexEgreso.BackColor = System.Drawing.SystemColors.Control
        Me.TexEgreso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexEgreso.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexEgreso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexEgreso.Location = New System.Drawing.Point(144, 32)
        Me.TexEgreso.MaxLength = 10
        Me.TexEgreso.Name = "TexEgreso"
        Me.TexEgreso.ReadOnly = True
        Me.TexEgreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexEgreso.Size = New System.Drawing.Size(73, 20)
        Me.TexEgreso.TabIndex = 15
        '
        'DisSIJP
        '
        Me.DisSIJP.BackColor = System.Drawing.SystemColors.Control
        Me.DisSIJP.Controls.Add(Me.TexContratacionSIJP)
        Me.DisSIJP.Controls.Add(Me.TexZona)
        Me.DisSIJP.Controls.Add(Me.TexActividad)
        Me.DisSIJP.Controls.Add(Me.TexCondicion)
        Me.DisSIJP.Controls.Add(Me.TexSituacion)
        Me.DisSIJP.Controls.Add(Me.EqtSituacion)
        Me.DisSIJP.Controls.Add(Me.EqtCondicion)
        Me.DisSIJP.Controls.Add(Me.EqtActividad)
        Me.DisSIJP.Controls.Add(Me.EqtZona)
        Me.DisSIJP.Controls.Add(Me.EqtContratacion)
        Me.DisSIJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisSIJP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisSIJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisSIJP.Location = New System.Drawing.Point(264, 136)
        Me.DisSIJP.Name = "DisSIJP"
        Me.DisSIJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisSIJP.Size = New System.Drawing.Size(345, 225)
        Me.DisSIJP.TabIndex = 104
        Me.DisSIJP.TabStop = False
        Me.DisSIJP.Text = "Códigos de reducción para sistema SICOSS"
        '
        'TexContratacionSIJP
        '
        Me.TexContratacionSIJP.AcceptsReturn = True
        Me.TexContratacionSIJP.BackColor = System.Drawing.SystemColors.Control
        Me.TexContratacionSIJP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexContratacionSIJP.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexContratacionSIJP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexContratacionSIJP.Location = New System.Drawing.Point(8, 192)
        Me.TexContratacionSIJP.MaxLength = 0
        Me.TexContratacionSIJP.Name = "TexContratacionSIJP"
        Me.TexContratacionSIJP.ReadOnly = True
        Me.TexContratacionSIJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexContratacionSIJP.Size = New System.Drawing.Size(329, 20)
        Me.TexContratacionSIJP.TabIndex = 33
        '
        'TexZona
        '
        Me.TexZona.AcceptsReturn = True
        Me.TexZona.BackColor = System.Drawing.SystemColors.Control
        Me.TexZona.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexZona.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexZona.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexZona.Location = New System.Drawing.Point(8, 152)
        Me.TexZona.MaxLength = 0
        Me.TexZona.Name = "TexZona"
        Me.TexZona.ReadOnly = True
        Me.TexZona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexZona.Size = New System.Drawing.Size(329, 20)
        Me.TexZona.TabIndex = 32
        '
        'TexActividad
        '
        Me.TexActividad.AcceptsReturn = True
        Me.TexActividad.BackColor = System.Drawing.SystemColors.Control
        Me.TexActividad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexActividad.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexActividad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexActividad.Location = New System.Drawing.Point(8, 112)
        Me.TexActividad.MaxLength = 0
        Me.TexActividad.Name = "TexActividad"
        Me.TexActividad.ReadOnly = True
        Me.TexActividad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexActividad.Size = New System.Drawing.Size(329, 20)
        Me.TexActividad.TabIndex = 31
        '
        'TexCondicion
        '
        Me.TexCondicion.AcceptsReturn = True
        Me.TexCondicion.BackColor = System.Drawing.SystemColors.Control
        Me.TexCondicion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCondicion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCondicion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCondicion.Location = New System.Drawing.Point(8, 72)
        Me.TexCondicion.MaxLength = 0
        Me.TexCondicion.Name = "TexCondicion"
        Me.TexCondicion.ReadOnly = True
        Me.TexCondicion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCondicion.Size = New System.Drawing.Size(329, 20)
        Me.TexCondicion.TabIndex = 30
        '
        'TexSituacion
        '
        Me.TexSituacion.AcceptsReturn = True
        Me.TexSituacion.BackColor = System.Drawing.SystemColors.Control
        Me.TexSituacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexSituacion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexSituacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexSituacion.Location = New System.Drawing.Point(8, 32)
        Me.TexSituacion.MaxLength = 0
        Me.TexSituacion.Name = "TexSituacion"
        Me.TexSituacion.ReadOnly = True
        Me.TexSituacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexSituacion.Size = New System.Drawing.Size(329, 20)
        Me.TexSituacion.TabIndex = 29
        '
        'EqtSituacion
        '
        Me.EqtSituacion.AutoSize = True
        Me.EqtSituacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSituacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSituacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSituacion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSituacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSituacion.Location = New System.Drawing.Point(24, 16)
        Me.EqtSituacion.Name = "EqtSituacion"
        Me.EqtSituacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSituacion.Size = New System.Drawing.Size(57, 14)
        Me.EqtSituacion.TabIndex = 109
        Me.EqtSituacion.Text = "Situación :"
        '
        'EqtCondicion
        '
        Me.EqtCondicion.AutoSize = True
        Me.EqtCondicion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCondicion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCondicion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCondicion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCondicion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCondicion.Location = New System.Drawing.Point(24, 56)
        Me.EqtCondicion.Name = "EqtCondicion"
        Me.EqtCondicion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCondicion.Size = New System.Drawing.Size(60, 14)
        Me.EqtCondicion.TabIndex = 108
        Me.EqtCondicion.Text = "Condición :"
        '
        'EqtActividad
        '
        Me.EqtActividad.AutoSize = True
        Me.EqtActividad.BackColor = System.Drawing.SystemColors.Control
        Me.EqtActividad.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtActividad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtActividad.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtActividad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtActividad.Location = New System.Drawing.Point(24, 96)
        Me.EqtActividad.Name = "EqtActividad"
        Me.EqtActividad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtActividad.Size = New System.Drawing.Size(58, 14)
        Me.EqtActividad.TabIndex = 107
        Me.EqtActividad.Text = "Actividad :"
        '
        'EqtZona
        '
        Me.EqtZona.AutoSize = True
        Me.EqtZona.BackColor = System.Drawing.SystemColors.Control
        Me.EqtZona.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtZona.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtZona.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtZona.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtZona.Location = New System.Drawing.Point(24, 136)
        Me.EqtZona.Name = "EqtZona"
        Me.EqtZona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtZona.Size = New System.Drawing.Size(38, 14)
        Me.EqtZona.TabIndex = 106
        Me.EqtZona.Text = "Zona :"
        '
        'EqtContratacion
        '
        Me.EqtContratacion.AutoSize = True
        Me.EqtContratacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtContratacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtContratacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtContratacion.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtContratacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtContratacion.Location = New System.Drawing.Point(24, 176)
        Me.EqtContratacion.Name = "EqtContratacion"
        Me.EqtContratacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtContratacion.Size = New System.Drawing.Size(74, 14)
        Me.EqtContratacion.TabIndex = 105
        Me.EqtContratacion.Text = "Contratación :"
        '
        'TexOSocial
        '
        Me.TexOSocial.AcceptsReturn = True
        Me.TexOSocial.BackColor = System.Drawing.SystemColors.Control
        Me.TexOSocial.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexOSocial.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexOSocial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexOSocial.Location = New System.Drawing.Point(136, 368)
        Me.TexOSocial.MaxLength = 0
        Me.TexOSocial.Name = "TexOSocial"
        Me.TexOSocial.ReadOnly = True
        Me.TexOSocial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexOSocial.Size = New System.Drawing.Size(464, 20)
        Me.TexOSocial.TabIndex = 25
        '
        'OrejaEmpleadoTabPage2
        '
        Me.OrejaEmpleadoTabPage2.Controls.Add(Me.DiseñoConyuge)
        Me.OrejaEmpleadoTabPage2.Controls.Add(Me.DiseñoHijo)
        Me.OrejaEmpleadoTabPage2.Location = New System.Drawing.Point(4, 22)
        Me.OrejaEmpleadoTabPage2.Name = "OrejaEmpleadoTabPage2"
        Me.OrejaEmpleadoTabPage2.Size = New System.Drawing.Size(619, 439)
        Me.OrejaEmpleadoTabPage2.TabIndex = 2
        Me.OrejaEmpleadoTabPage2.Text = "Datos familiares"
        '
        'DiseñoConyuge
        '
        Me.DiseñoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoConyuge.Controls.Add(Me.DiseñoDocumentoConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.TexNacionalidadConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.TexNombreConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.TexNacimientoConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.EqtNacionalidadConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.EqtNombreConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.EqtFormatoNacimientoConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.EqtNacimientoConyuge)
        Me.DiseñoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoConyuge.Location = New System.Drawing.Point(8, 8)
        Me.DiseñoConyuge.Name = "DiseñoConyuge"
        Me.DiseñoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoConyuge.Size = New System.Drawing.Size(609, 121)
        Me.DiseñoConyuge.TabIndex = 57
        Me.DiseñoConyuge.TabStop = False
        Me.DiseñoConyuge.Text = "Conyuge"
        '
        'DiseñoDocumentoConyuge
        '
        Me.DiseñoDocumentoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.TexNumeroConyuge)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.TexTipoConyuge)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.EqtNumeroConyuge)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.EqtTipoDocumentoConyuge)
        Me.DiseñoDocumentoConyuge.Enabled = False
        Me.DiseñoDocumentoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoConyuge.Location = New System.Drawing.Point(410, 19)
        Me.DiseñoDocumentoConyuge.Name = "DiseñoDocumentoConyuge"
        Me.DiseñoDocumentoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoConyuge.Size = New System.Drawing.Size(193, 89)
        Me.DiseñoDocumentoConyuge.TabIndex = 98
        Me.DiseñoDocumentoConyuge.TabStop = False
        Me.DiseñoDocumentoConyuge.Text = "Documento"
        '
        'TexNumeroConyuge
        '
        Me.TexNumeroConyuge.AcceptsReturn = True
        Me.TexNumeroConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNumeroConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumeroConyuge.Enabled = False
        Me.TexNumeroConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumeroConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumeroConyuge.Location = New System.Drawing.Point(40, 64)
        Me.TexNumeroConyuge.MaxLength = 12
        Me.TexNumeroConyuge.Name = "TexNumeroConyuge"
        Me.TexNumeroConyuge.ReadOnly = True
        Me.TexNumeroConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumeroConyuge.Size = New System.Drawing.Size(113, 20)
        Me.TexNumeroConyuge.TabIndex = 38
        '
        'TexTipoConyuge
        '
        Me.TexTipoConyuge.AcceptsReturn = True
        Me.TexTipoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexTipoConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexTipoConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexTipoConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexTipoConyuge.Location = New System.Drawing.Point(56, 24)
        Me.TexTipoConyuge.MaxLength = 0
        Me.TexTipoConyuge.Name = "TexTipoConyuge"
        Me.TexTipoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexTipoConyuge.Size = New System.Drawing.Size(57, 20)
        Me.TexTipoConyuge.TabIndex = 37
        '
        'EqtNumeroConyuge
        '
        Me.EqtNumeroConyuge.AutoSize = True
        Me.EqtNumeroConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumeroConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumeroConyuge.Enabled = False
        Me.EqtNumeroConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumeroConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumeroConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumeroConyuge.Location = New System.Drawing.Point(48, 48)
        Me.EqtNumeroConyuge.Name = "EqtNumeroConyuge"
        Me.EqtNumeroConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumeroConyuge.Size = New System.Drawing.Size(50, 14)
        Me.EqtNumeroConyuge.TabIndex = 99
        Me.EqtNumeroConyuge.Text = "Número :"
        '
        'EqtTipoDocumentoConyuge
        '
        Me.EqtTipoDocumentoConyuge.AutoSize = True
        Me.EqtTipoDocumentoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTipoDocumentoConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTipoDocumentoConyuge.Enabled = False
        Me.EqtTipoDocumentoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTipoDocumentoConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTipoDocumentoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTipoDocumentoConyuge.Location = New System.Drawing.Point(16, 24)
        Me.EqtTipoDocumentoConyuge.Name = "EqtTipoDocumentoConyuge"
        Me.EqtTipoDocumentoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumentoConyuge.Size = New System.Drawing.Size(33, 14)
        Me.EqtTipoDocumentoConyuge.TabIndex = 98
        Me.EqtTipoDocumentoConyuge.Text = "Tipo :"
        '
        'TexNacionalidadConyuge
        '
        Me.TexNacionalidadConyuge.AcceptsReturn = True
        Me.TexNacionalidadConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNacionalidadConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacionalidadConyuge.Enabled = False
        Me.TexNacionalidadConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacionalidadConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacionalidadConyuge.Location = New System.Drawing.Point(80, 88)
        Me.TexNacionalidadConyuge.MaxLength = 20
        Me.TexNacionalidadConyuge.Name = "TexNacionalidadConyuge"
        Me.TexNacionalidadConyuge.ReadOnly = True
        Me.TexNacionalidadConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacionalidadConyuge.Size = New System.Drawing.Size(145, 20)
        Me.TexNacionalidadConyuge.TabIndex = 36
        '
        'TexNombreConyuge
        '
        Me.TexNombreConyuge.AcceptsReturn = True
        Me.TexNombreConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNombreConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombreConyuge.Enabled = False
        Me.TexNombreConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombreConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombreConyuge.Location = New System.Drawing.Point(120, 24)
        Me.TexNombreConyuge.MaxLength = 40
        Me.TexNombreConyuge.Name = "TexNombreConyuge"
        Me.TexNombreConyuge.ReadOnly = True
        Me.TexNombreConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombreConyuge.Size = New System.Drawing.Size(265, 20)
        Me.TexNombreConyuge.TabIndex = 34
        '
        'TexNacimientoConyuge
        '
        Me.TexNacimientoConyuge.AcceptsReturn = True
        Me.TexNacimientoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNacimientoConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimientoConyuge.Enabled = False
        Me.TexNacimientoConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimientoConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimientoConyuge.Location = New System.Drawing.Point(104, 56)
        Me.TexNacimientoConyuge.MaxLength = 10
        Me.TexNacimientoConyuge.Name = "TexNacimientoConyuge"
        Me.TexNacimientoConyuge.ReadOnly = True
        Me.TexNacimientoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimientoConyuge.Size = New System.Drawing.Size(81, 20)
        Me.TexNacimientoConyuge.TabIndex = 35
        '
        'EqtNacionalidadConyuge
        '
        Me.EqtNacionalidadConyuge.AutoSize = True
        Me.EqtNacionalidadConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacionalidadConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacionalidadConyuge.Enabled = False
        Me.EqtNacionalidadConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacionalidadConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacionalidadConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacionalidadConyuge.Location = New System.Drawing.Point(8, 88)
        Me.EqtNacionalidadConyuge.Name = "EqtNacionalidadConyuge"
        Me.EqtNacionalidadConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacionalidadConyuge.Size = New System.Drawing.Size(74, 14)
        Me.EqtNacionalidadConyuge.TabIndex = 61
        Me.EqtNacionalidadConyuge.Text = "Nacionalidad :"
        '
        'EqtNombreConyuge
        '
        Me.EqtNombreConyuge.AutoSize = True
        Me.EqtNombreConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombreConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombreConyuge.Enabled = False
        Me.EqtNombreConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombreConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombreConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombreConyuge.Location = New System.Drawing.Point(8, 24)
        Me.EqtNombreConyuge.Name = "EqtNombreConyuge"
        Me.EqtNombreConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombreConyuge.Size = New System.Drawing.Size(110, 14)
        Me.EqtNombreConyuge.TabIndex = 60
        Me.EqtNombreConyuge.Text = "Nombres y apellidos :"
        '
        'EqtFormatoNacimientoConyuge
        '
        Me.EqtFormatoNacimientoConyuge.AutoSize = True
        Me.EqtFormatoNacimientoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimientoConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimientoConyuge.Enabled = False
        Me.EqtFormatoNacimientoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimientoConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimientoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimientoConyuge.Location = New System.Drawing.Point(192, 56)
        Me.EqtFormatoNacimientoConyuge.Name = "EqtFormatoNacimientoConyuge"
        Me.EqtFormatoNacimientoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoConyuge.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoConyuge.TabIndex = 59
        Me.EqtFormatoNacimientoConyuge.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtNacimientoConyuge
        '
        Me.EqtNacimientoConyuge.AutoSize = True
        Me.EqtNacimientoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimientoConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimientoConyuge.Enabled = False
        Me.EqtNacimientoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacimientoConyuge.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimientoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimientoConyuge.Location = New System.Drawing.Point(8, 56)
        Me.EqtNacimientoConyuge.Name = "EqtNacimientoConyuge"
        Me.EqtNacimientoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimientoConyuge.Size = New System.Drawing.Size(97, 14)
        Me.EqtNacimientoConyuge.TabIndex = 58
        Me.EqtNacimientoConyuge.Text = "Fecha nacimiento :"
        '
        'DiseñoHijo
        '
        Me.DiseñoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoHijo.Controls.Add(Me.DiseñoDocumentoHijo)
        Me.DiseñoHijo.Controls.Add(Me.TblHijos)
        Me.DiseñoHijo.Controls.Add(Me.TexObservacionHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtObservacionHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtFormatoNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNacimientoHijo)
        Me.DiseñoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoHijo.Location = New System.Drawing.Point(8, 136)
        Me.DiseñoHijo.Name = "DiseñoHijo"
        Me.DiseñoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoHijo.Size = New System.Drawing.Size(609, 301)
        Me.DiseñoHijo.TabIndex = 62
        Me.DiseñoHijo.TabStop = False
        Me.DiseñoHijo.Text = "Hijos"
        '
        'DiseñoDocumentoHijo
        '
        Me.DiseñoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoHijo.Controls.Add(Me.TexNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.TexTipoHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtTipoDocumentoHijo)
        Me.DiseñoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoHijo.Location = New System.Drawing.Point(9, 163)
        Me.DiseñoDocumentoHijo.Name = "DiseñoDocumentoHijo"
        Me.DiseñoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoHijo.Size = New System.Drawing.Size(132, 129)
        Me.DiseñoDocumentoHijo.TabIndex = 102
        Me.DiseñoDocumentoHijo.TabStop = False
        Me.DiseñoDocumentoHijo.Text = "Documento"
        '
        'TexNumeroHijo
        '
        Me.TexNumeroHijo.AcceptsReturn = True
        Me.TexNumeroHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexNumeroHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumeroHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumeroHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumeroHijo.Location = New System.Drawing.Point(8, 96)
        Me.TexNumeroHijo.MaxLength = 12
        Me.TexNumeroHijo.Name = "TexNumeroHijo"
        Me.TexNumeroHijo.ReadOnly = True
        Me.TexNumeroHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumeroHijo.Size = New System.Drawing.Size(113, 20)
        Me.TexNumeroHijo.TabIndex = 44
        '
        'TexTipoHijo
        '
        Me.TexTipoHijo.AcceptsReturn = True
        Me.TexTipoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexTipoHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexTipoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexTipoHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexTipoHijo.Location = New System.Drawing.Point(8, 40)
        Me.TexTipoHijo.MaxLength = 0
        Me.TexTipoHijo.Name = "TexTipoHijo"
        Me.TexTipoHijo.ReadOnly = True
        Me.TexTipoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexTipoHijo.Size = New System.Drawing.Size(49, 20)
        Me.TexTipoHijo.TabIndex = 43
        '
        'EqtNumeroHijo
        '
        Me.EqtNumeroHijo.AutoSize = True
        Me.EqtNumeroHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumeroHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumeroHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumeroHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumeroHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumeroHijo.Location = New System.Drawing.Point(16, 80)
        Me.EqtNumeroHijo.Name = "EqtNumeroHijo"
        Me.EqtNumeroHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumeroHijo.Size = New System.Drawing.Size(50, 14)
        Me.EqtNumeroHijo.TabIndex = 103
        Me.EqtNumeroHijo.Text = "Número :"
        '
        'EqtTipoDocumentoHijo
        '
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
        Me.EqtTipoDocumentoHijo.TabIndex = 102
        Me.EqtTipoDocumentoHijo.Text = "Tipo :"
        '
        'TblHijos
        '
        Me.TblHijos.HideSelection = False
        Me.TblHijos.Location = New System.Drawing.Point(8, 32)
        Me.TblHijos.MultiSelect = False
        Me.TblHijos.Name = "TblHijos"
        Me.TblHijos.Size = New System.Drawing.Size(592, 120)
        Me.TblHijos.TabIndex = 101
        Me.TblHijos.UseCompatibleStateImageBehavior = False
        Me.TblHijos.View = System.Windows.Forms.View.Details
        '
        'TexObservacionHijo
        '
        Me.TexObservacionHijo.AcceptsReturn = True
        Me.TexObservacionHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexObservacionHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacionHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacionHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacionHijo.Location = New System.Drawing.Point(152, 272)
        Me.TexObservacionHijo.MaxLength = 0
        Me.TexObservacionHijo.Name = "TexObservacionHijo"
        Me.TexObservacionHijo.ReadOnly = True
        Me.TexObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacionHijo.Size = New System.Drawing.Size(449, 20)
        Me.TexObservacionHijo.TabIndex = 42
        '
        'TexNombreHijo
        '
        Me.TexNombreHijo.AcceptsReturn = True
        Me.TexNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexNombreHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombreHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombreHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombreHijo.Location = New System.Drawing.Point(240, 176)
        Me.TexNombreHijo.MaxLength = 45
        Me.TexNombreHijo.Name = "TexNombreHijo"
        Me.TexNombreHijo.ReadOnly = True
        Me.TexNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombreHijo.Size = New System.Drawing.Size(233, 20)
        Me.TexNombreHijo.TabIndex = 40
        '
        'TexNacimientoHijo
        '
        Me.TexNacimientoHijo.AcceptsReturn = True
        Me.TexNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexNacimientoHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimientoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimientoHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimientoHijo.Location = New System.Drawing.Point(248, 208)
        Me.TexNacimientoHijo.MaxLength = 10
        Me.TexNacimientoHijo.Name = "TexNacimientoHijo"
        Me.TexNacimientoHijo.ReadOnly = True
        Me.TexNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimientoHijo.Size = New System.Drawing.Size(65, 20)
        Me.TexNacimientoHijo.TabIndex = 41
        '
        'EqtObservacionHijo
        '
        Me.EqtObservacionHijo.AutoSize = True
        Me.EqtObservacionHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacionHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacionHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacionHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacionHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacionHijo.Location = New System.Drawing.Point(152, 256)
        Me.EqtObservacionHijo.Name = "EqtObservacionHijo"
        Me.EqtObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacionHijo.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacionHijo.TabIndex = 67
        Me.EqtObservacionHijo.Text = "Observaciones :"
        '
        'EqtFormatoNacimientoHijo
        '
        Me.EqtFormatoNacimientoHijo.AutoSize = True
        Me.EqtFormatoNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimientoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimientoHijo.Location = New System.Drawing.Point(320, 208)
        Me.EqtFormatoNacimientoHijo.Name = "EqtFormatoNacimientoHijo"
        Me.EqtFormatoNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoHijo.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoHijo.TabIndex = 65
        Me.EqtFormatoNacimientoHijo.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtNombreHijo
        '
        Me.EqtNombreHijo.AutoSize = True
        Me.EqtNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombreHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombreHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombreHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombreHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombreHijo.Location = New System.Drawing.Point(152, 176)
        Me.EqtNombreHijo.Name = "EqtNombreHijo"
        Me.EqtNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombreHijo.Size = New System.Drawing.Size(86, 14)
        Me.EqtNombreHijo.TabIndex = 64
        Me.EqtNombreHijo.Text = "Nombre del hijo :"
        '
        'EqtNacimientoHijo
        '
        Me.EqtNacimientoHijo.AutoSize = True
        Me.EqtNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacimientoHijo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimientoHijo.Location = New System.Drawing.Point(152, 208)
        Me.EqtNacimientoHijo.Name = "EqtNacimientoHijo"
        Me.EqtNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimientoHijo.Size = New System.Drawing.Size(97, 14)
        Me.EqtNacimientoHijo.TabIndex = 63
        Me.EqtNacimientoHijo.Text = "Fecha nacimiento :"
        '
        'OrejaEmpleadoTabPage3
        '
        Me.OrejaEmpleadoTabPage3.Controls.Add(Me.TblConceptoActual)
        Me.OrejaEmpleadoTabPage3.Controls.Add(Me.EqtMultiActual)
        Me.OrejaEmpleadoTabPage3.Controls.Add(Me.EqtValorActual)
        Me.OrejaEmpleadoTabPage3.Controls.Add(Me.TexMultiActual)
        Me.OrejaEmpleadoTabPage3.Controls.Add(Me.TexValorActual)
        Me.OrejaEmpleadoTabPage3.Location = New System.Drawing.Point(4, 22)
        Me.OrejaEmpleadoTabPage3.Name = "OrejaEmpleadoTabPage3"
        Me.OrejaEmpleadoTabPage3.Size = New System.Drawing.Size(619, 439)
        Me.OrejaEmpleadoTabPage3.TabIndex = 3
        Me.OrejaEmpleadoTabPage3.Text = "Conceptos"
        '
        'TblConceptoActual
        '
        Me.TblConceptoActual.HideSelection = False
        Me.TblConceptoActual.Location = New System.Drawing.Point(16, 32)
        Me.TblConceptoActual.MultiSelect = False
        Me.TblConceptoActual.Name = "TblConceptoActual"
        Me.TblConceptoActual.Size = New System.Drawing.Size(576, 224)
        Me.TblConceptoActual.TabIndex = 70
        Me.TblConceptoActual.UseCompatibleStateImageBehavior = False
        Me.TblConceptoActual.View = System.Windows.Forms.View.Details
        '
        'EqtMultiActual
        '
        Me.EqtMultiActual.AutoSize = True
        Me.EqtMultiActual.BackColor = System.Drawing.SystemColors.Control
        Me.EqtMultiActual.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtMultiActual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtMultiActual.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtMultiActual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtMultiActual.Location = New System.Drawing.Point(16, 276)
        Me.EqtMultiActual.Name = "EqtMultiActual"
        Me.EqtMultiActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtMultiActual.Size = New System.Drawing.Size(122, 14)
        Me.EqtMultiActual.TabIndex = 68
        Me.EqtMultiActual.Text = "Multiplicador a agregar :"
        '
        'EqtValorActual
        '
        Me.EqtValorActual.AutoSize = True
        Me.EqtValorActual.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValorActual.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValorActual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtValorActual.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValorActual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValorActual.Location = New System.Drawing.Point(16, 356)
        Me.EqtValorActual.Name = "EqtValorActual"
        Me.EqtValorActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValorActual.Size = New System.Drawing.Size(112, 14)
        Me.EqtValorActual.TabIndex = 69
        Me.EqtValorActual.Text = "Valor a agregar en $ :"
        '
        'TexMultiActual
        '
        Me.TexMultiActual.AcceptsReturn = True
        Me.TexMultiActual.BackColor = System.Drawing.SystemColors.Control
        Me.TexMultiActual.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexMultiActual.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexMultiActual.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexMultiActual.Location = New System.Drawing.Point(16, 292)
        Me.TexMultiActual.MaxLength = 200
        Me.TexMultiActual.Name = "TexMultiActual"
        Me.TexMultiActual.ReadOnly = True
        Me.TexMultiActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexMultiActual.Size = New System.Drawing.Size(569, 20)
        Me.TexMultiActual.TabIndex = 46
        '
        'TexValorActual
        '
        Me.TexValorActual.AcceptsReturn = True
        Me.TexValorActual.BackColor = System.Drawing.SystemColors.Control
        Me.TexValorActual.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValorActual.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValorActual.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValorActual.Location = New System.Drawing.Point(16, 372)
        Me.TexValorActual.MaxLength = 200
        Me.TexValorActual.Name = "TexValorActual"
        Me.TexValorActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValorActual.Size = New System.Drawing.Size(569, 20)
        Me.TexValorActual.TabIndex = 47
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Location = New System.Drawing.Point(688, 256)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(32, 32)
        Me.Image4.TabIndex = 52
        Me.Image4.TabStop = False
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(688, 144)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 53
        Me.Image3.TabStop = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(688, 32)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 54
        Me.Image1.TabStop = False
        '
        'EqtEmpleado
        '
        Me.EqtEmpleado.AutoSize = True
        Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleado.Location = New System.Drawing.Point(8, 8)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleado.Size = New System.Drawing.Size(126, 14)
        Me.EqtEmpleado.TabIndex = 93
        Me.EqtEmpleado.Text = "Empleado seleccionado :"
        '
        'BtnListadoP
        '
        Me.BtnListadoP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnListadoP.Location = New System.Drawing.Point(648, 80)
        Me.BtnListadoP.Name = "BtnListadoP"
        Me.BtnListadoP.Size = New System.Drawing.Size(104, 40)
        Me.BtnListadoP.TabIndex = 94
        Me.BtnListadoP.Text = "Listado Datos &personales"
        '
        'BtnListadoE
        '
        Me.BtnListadoE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnListadoE.Location = New System.Drawing.Point(648, 192)
        Me.BtnListadoE.Name = "BtnListadoE"
        Me.BtnListadoE.Size = New System.Drawing.Size(104, 40)
        Me.BtnListadoE.TabIndex = 95
        Me.BtnListadoE.Text = "Listado Datos &empleado"
        '
        'BtnListadoF
        '
        Me.BtnListadoF.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnListadoF.Location = New System.Drawing.Point(648, 304)
        Me.BtnListadoF.Name = "BtnListadoF"
        Me.BtnListadoF.Size = New System.Drawing.Size(104, 40)
        Me.BtnListadoF.TabIndex = 96
        Me.BtnListadoF.Text = "Listado Datos &familiares"
        '
        'BtnCImpresion
        '
        Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCImpresion.Location = New System.Drawing.Point(648, 64)
        Me.BtnCImpresion.Name = "BtnCImpresion"
        Me.BtnCImpresion.Size = New System.Drawing.Size(104, 16)
        Me.BtnCImpresion.TabIndex = 97
        Me.BtnCImpresion.Text = "Config. Imp."
        '
        'BtnConfigE
        '
        Me.BtnConfigE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnConfigE.Location = New System.Drawing.Point(648, 176)
        Me.BtnConfigE.Name = "BtnConfigE"
        Me.BtnConfigE.Size = New System.Drawing.Size(104, 16)
        Me.BtnConfigE.TabIndex = 98
        Me.BtnConfigE.Text = "Config. Imp."
        '
        'BtnConfigF
        '
        Me.BtnConfigF.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnConfigF.Location = New System.Drawing.Point(648, 288)
        Me.BtnConfigF.Name = "BtnConfigF"
        Me.BtnConfigF.Size = New System.Drawing.Size(104, 16)
        Me.BtnConfigF.TabIndex = 99
        Me.BtnConfigF.Text = "Config. Imp."
        '
        'ChcPrevisualizarP
        '
        Me.ChcPrevisualizarP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizarP.Location = New System.Drawing.Point(664, 120)
        Me.ChcPrevisualizarP.Name = "ChcPrevisualizarP"
        Me.ChcPrevisualizarP.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizarP.TabIndex = 162
        Me.ChcPrevisualizarP.Text = "&Previsualizar"
        '
        'ChcPrevisualizarE
        '
        Me.ChcPrevisualizarE.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizarE.Location = New System.Drawing.Point(656, 232)
        Me.ChcPrevisualizarE.Name = "ChcPrevisualizarE"
        Me.ChcPrevisualizarE.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizarE.TabIndex = 163
        Me.ChcPrevisualizarE.Text = "&Previsualizar"
        '
        'ChcPrevisualizarF
        '
        Me.ChcPrevisualizarF.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizarF.Location = New System.Drawing.Point(656, 344)
        Me.ChcPrevisualizarF.Name = "ChcPrevisualizarF"
        Me.ChcPrevisualizarF.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizarF.TabIndex = 164
        Me.ChcPrevisualizarF.Text = "&Previsualizar"
        '
        'CEmpleado
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(766, 519)
        Me.Controls.Add(Me.ChcPrevisualizarF)
        Me.Controls.Add(Me.ChcPrevisualizarE)
        Me.Controls.Add(Me.ChcPrevisualizarP)
        Me.Controls.Add(Me.BtnConfigF)
        Me.Controls.Add(Me.BtnConfigE)
        Me.Controls.Add(Me.BtnCImpresion)
        Me.Controls.Add(Me.BtnListadoF)
        Me.Controls.Add(Me.BtnListadoE)
        Me.Controls.Add(Me.BtnListadoP)
        Me.Controls.Add(Me.CmbEmpleado)
        Me.Controls.Add(Me.OrejaEmpleado)
        Me.Controls.Add(Me.Image4)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.EqtEmpleado)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "CEmpleado"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Consultar empleado"
        Me.OrejaEmpleado.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage0.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage0.PerformLayout()
        Me.DiseñoDocumento.ResumeLayout(False)
        Me.DiseñoDocumento.PerformLayout()
        Me.OrejaEmpleadoTabPage1.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage1.PerformLayout()
        Me.DiseñoContratacion.ResumeLayout(False)
        Me.DiseñoContratacion.PerformLayout()
        Me.DiseñoJubilacion.ResumeLayout(False)
        Me.DiseñoJubilacion.PerformLayout()
        Me.DisSIJP.ResumeLayout(False)
        Me.DisSIJP.PerformLayout()
        Me.OrejaEmpleadoTabPage2.ResumeLayout(False)
        Me.DiseñoConyuge.ResumeLayout(False)
        Me.DiseñoConyuge.PerformLayout()
        Me.DiseñoDocumentoConyuge.ResumeLayout(False)
        Me.DiseñoDocumentoConyuge.PerformLayout()
        Me.DiseñoHijo.ResumeLayout(False)
        Me.DiseñoHijo.PerformLayout()
        Me.DiseñoDocumentoHijo.ResumeLayout(False)
        Me.DiseñoDocumentoHijo.PerformLayout()
        Me.OrejaEmpleadoTabPage3.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage3.PerformLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
