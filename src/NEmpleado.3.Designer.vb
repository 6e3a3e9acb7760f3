Partial Class NEmpleado
    Inherits System.Windows.Forms.Form
#Region " Código generado por el Diseñador de Windows Forms "
    'Nota: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Se puede modificar utilizando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.TexLegajo = New System.Windows.Forms.TextBox()
        Me.TexApellido = New System.Windows.Forms.TextBox()
        Me.TexNombre = New System.Windows.Forms.TextBox()
        Me.OrejaEmpleado = New System.Windows.Forms.TabControl()
        Me.OrejaEmpleadoTabPage0 = New System.Windows.Forms.TabPage()
        Me.EqtDomicilio = New System.Windows.Forms.Label()
        Me.EqtLocalidad = New System.Windows.Forms.Label()
        Me.EqtCP = New System.Windows.Forms.Label()
        Me.EqtProvincia = New System.Windows.Forms.Label()
        Me.EqtTelefono = New System.Windows.Forms.Label()
        Me.EqtNacimiento = New System.Windows.Forms.Label()
        Me.EqtFormatoNacimiento = New System.Windows.Forms.Label()
        Me.EqtNacionalidad = New System.Windows.Forms.Label()
        Me.EqtCivil = New System.Windows.Forms.Label()
        Me.EqtEmail = New System.Windows.Forms.Label()
        Me.DiseñoDocumento = New System.Windows.Forms.GroupBox()
        Me.TexNumero = New System.Windows.Forms.TextBox()
        Me.OpnEmpleado3 = New System.Windows.Forms.RadioButton()
        Me.OpnEmpleado2 = New System.Windows.Forms.RadioButton()
        Me.OpnEmpleado1 = New System.Windows.Forms.RadioButton()
        Me.OpnEmpleado0 = New System.Windows.Forms.RadioButton()
        Me.EqtTipoDocumento = New System.Windows.Forms.Label()
        Me.EqtNumero = New System.Windows.Forms.Label()
        Me.TexDomicilio = New System.Windows.Forms.TextBox()
        Me.TexLocalidad = New System.Windows.Forms.TextBox()
        Me.TexCP = New System.Windows.Forms.TextBox()
        Me.TexTelefono = New System.Windows.Forms.TextBox()
        Me.TexNacimiento = New System.Windows.Forms.TextBox()
        Me.TexNacionalidad = New System.Windows.Forms.TextBox()
        Me.CmbCivil = New System.Windows.Forms.ComboBox()
        Me.TexEmail = New System.Windows.Forms.TextBox()
        Me.CmbProvincia = New System.Windows.Forms.ComboBox()
        Me.OrejaEmpleadoTabPage1 = New System.Windows.Forms.TabPage()
        Me.BtnCentroCostoRapido = New System.Windows.Forms.Button()
        Me.CmbCentroCosto = New System.Windows.Forms.ComboBox()
        Me.EqtCentroCosto = New System.Windows.Forms.Label()
        Me.BtnCategoriaRapido = New System.Windows.Forms.Button()
        Me.BtnValidar = New System.Windows.Forms.Button()
        Me.TexCargo = New System.Windows.Forms.TextBox()
        Me.CmbOSocial = New System.Windows.Forms.ComboBox()
        Me.DisSIJP = New System.Windows.Forms.GroupBox()
        Me.CmbContratacion = New System.Windows.Forms.ComboBox()
        Me.CmbZona = New System.Windows.Forms.ComboBox()
        Me.CmbActividad = New System.Windows.Forms.ComboBox()
        Me.CmbCondicion = New System.Windows.Forms.ComboBox()
        Me.CmbSituacion = New System.Windows.Forms.ComboBox()
        Me.EqtContratacion = New System.Windows.Forms.Label()
        Me.EqtZona = New System.Windows.Forms.Label()
        Me.EqtActividad = New System.Windows.Forms.Label()
        Me.EqtCondicion = New System.Windows.Forms.Label()
        Me.EqtSituacion = New System.Windows.Forms.Label()
        Me.TexEgreso = New System.Windows.Forms.TextBox()
        Me.DiseñoJubilacion = New System.Windows.Forms.GroupBox()
        Me.OpnPrivada = New System.Windows.Forms.RadioButton()
        Me.OpnEstado = New System.Windows.Forms.RadioButton()
        Me.DiseñoContratacion = New System.Windows.Forms.GroupBox()
        Me.OpnJornal = New System.Windows.Forms.RadioButton()
        Me.OpnMensual = New System.Windows.Forms.RadioButton()
        Me.TexIngreso = New System.Windows.Forms.TextBox()
        Me.TexOrden = New System.Windows.Forms.TextBox()
        Me.TexObservacion = New System.Windows.Forms.TextBox()
        Me.TexAFJP = New System.Windows.Forms.TextBox()
        Me.TexCUIL = New System.Windows.Forms.TextBox()
        Me.TexObra = New System.Windows.Forms.TextBox()
        Me.CmbCategoria = New System.Windows.Forms.ComboBox()
        Me.TexSindicato = New System.Windows.Forms.TextBox()
        Me.TexSector = New System.Windows.Forms.TextBox()
        Me.CmbTurno = New System.Windows.Forms.ComboBox()
        Me.EtiqutaOSocial = New System.Windows.Forms.Label()
        Me.EqtEgreso = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.EqtRequeridoCUIL = New System.Windows.Forms.Label()
        Me.EqtIngreso = New System.Windows.Forms.Label()
        Me.EqtFormatoIngreso = New System.Windows.Forms.Label()
        Me.EqtOrden = New System.Windows.Forms.Label()
        Me.EqtObservaciones = New System.Windows.Forms.Label()
        Me.EqtAFJP = New System.Windows.Forms.Label()
        Me.EqtCUIL = New System.Windows.Forms.Label()
        Me.EqtObra = New System.Windows.Forms.Label()
        Me.EqtCategoria = New System.Windows.Forms.Label()
        Me.EqtCargo = New System.Windows.Forms.Label()
        Me.EqtSindicato = New System.Windows.Forms.Label()
        Me.EqtSector = New System.Windows.Forms.Label()
        Me.EqtTurno = New System.Windows.Forms.Label()
        Me.OrejaEmpleadoTabPage2 = New System.Windows.Forms.TabPage()
        Me.DisConyuge = New System.Windows.Forms.GroupBox()
        Me.DiseñoDocumentoConyuge = New System.Windows.Forms.GroupBox()
        Me.OpnConyuge0 = New System.Windows.Forms.RadioButton()
        Me.OpnConyuge1 = New System.Windows.Forms.RadioButton()
        Me.OpnConyuge2 = New System.Windows.Forms.RadioButton()
        Me.OpnConyuge3 = New System.Windows.Forms.RadioButton()
        Me.TexNumeroConyuge = New System.Windows.Forms.TextBox()
        Me.EqtNumeroConyuge = New System.Windows.Forms.Label()
        Me.EqtTipoDocumentoConyuge = New System.Windows.Forms.Label()
        Me.TexNacionalidadConyuge = New System.Windows.Forms.TextBox()
        Me.TexNombreConyuge = New System.Windows.Forms.TextBox()
        Me.TexNacimientoConyuge = New System.Windows.Forms.TextBox()
        Me.EqtNacionalidadConyuge = New System.Windows.Forms.Label()
        Me.EqtNombreConyuge = New System.Windows.Forms.Label()
        Me.EqtFormatoNacimientoConyuge = New System.Windows.Forms.Label()
        Me.EqtNacimientoConyuge = New System.Windows.Forms.Label()
        Me.DiseñoHijo = New System.Windows.Forms.GroupBox()
        Me.DiseñoDocumentoHijo = New System.Windows.Forms.GroupBox()
        Me.OpnHijo0 = New System.Windows.Forms.RadioButton()
        Me.OpnHijo1 = New System.Windows.Forms.RadioButton()
        Me.OpnHijo2 = New System.Windows.Forms.RadioButton()
        Me.OpnHijo3 = New System.Windows.Forms.RadioButton()
        Me.TexNumeroHijo = New System.Windows.Forms.TextBox()
        Me.EqtNumeroHijo = New System.Windows.Forms.Label()
        Me.EqtTipoDocumentoHijo = New System.Windows.Forms.Label()
        Me.ListaHijoRegistro = New System.Windows.Forms.ListBox()
        Me.TexObservacionHijo = New System.Windows.Forms.TextBox()
        Me.BtnGuarDatHijo = New System.Windows.Forms.Button()
        Me.TexNombreHijo = New System.Windows.Forms.TextBox()
        Me.TexNacimientoHijo = New System.Windows.Forms.TextBox()
        Me.EqtObservacionHijo = New System.Windows.Forms.Label()
        Me.EqtHijoRegistrado = New System.Windows.Forms.Label()
        Me.Image3 = New System.Windows.Forms.PictureBox()
        Me.EqtFormatoNacimientoHijo = New System.Windows.Forms.Label()
        Me.EqtNombreHijo = New System.Windows.Forms.Label()
        Me.EqtNacimientoHijo = New System.Windows.Forms.Label()
        Me.OrejaEmpleadoTabPage3 = New System.Windows.Forms.TabPage()
        Me.TblConceptoNuevo = New System.Windows.Forms.ListView()
        Me.DiseñoConceptoRegistrado = New System.Windows.Forms.GroupBox()
        Me.TblConceptoDisponible = New System.Windows.Forms.ListView()
        Me.TexOrdenConcepto = New System.Windows.Forms.TextBox()
        Me.BtnFormula0 = New System.Windows.Forms.Button()
        Me.BtnFormula1 = New System.Windows.Forms.Button()
        Me.TexMulti = New System.Windows.Forms.TextBox()
        Me.BtnGuarDatConcepto = New System.Windows.Forms.Button()
        Me.TexValor = New System.Windows.Forms.TextBox()
        Me.ChcDesactivado = New System.Windows.Forms.CheckBox()
        Me.ChcAlternativo = New System.Windows.Forms.CheckBox()
        Me.EqtOrdenConcepto = New System.Windows.Forms.Label()
        Me.EqtMultiplicador = New System.Windows.Forms.Label()
        Me.EqtConceptoDisponible = New System.Windows.Forms.Label()
        Me.Image4 = New System.Windows.Forms.PictureBox()
        Me.EqtValor = New System.Windows.Forms.Label()
        Me.EqtConceptoNuevo = New System.Windows.Forms.Label()
        Me.BtnGuarDat = New System.Windows.Forms.Button()
        Me.Image7 = New System.Windows.Forms.PictureBox()
        Me.EqtLegajo = New System.Windows.Forms.Label()
        Me.EqtApellido = New System.Windows.Forms.Label()
        Me.EqtNombre = New System.Windows.Forms.Label()
        Me.OrejaEmpleado.SuspendLayout()
        Me.OrejaEmpleadoTabPage0.SuspendLayout()
        Me.DiseñoDocumento.SuspendLayout()
        Me.OrejaEmpleadoTabPage1.SuspendLayout()
        Me.DisSIJP.SuspendLayout()
        Me.DiseñoJubilacion.SuspendLayout()
        Me.DiseñoContratacion.SuspendLayout()
        Me.OrejaEmpleadoTabPage2.SuspendLayout()
        Me.DisConyuge.SuspendLayout()
        Me.DiseñoDocumentoConyuge.SuspendLayout()
        Me.DiseñoHijo.SuspendLayout()
        Me.DiseñoDocumentoHijo.SuspendLayout()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OrejaEmpleadoTabPage3.SuspendLayout()
        Me.DiseñoConceptoRegistrado.SuspendLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TexLegajo
        '
        Me.TexLegajo.AcceptsReturn = True
        Me.TexLegajo.BackColor = System.Drawing.SystemColors.Window
        Me.TexLegajo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLegajo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLegajo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLegajo.Location = New System.Drawing.Point(576, 8)
        Me.TexLegajo.MaxLength = 4
        Me.TexLegajo.Name = "TexLegajo"
        Me.TexLegajo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLegajo.Size = New System.Drawing.Size(57, 20)
        Me.TexLegajo.TabIndex = 2
        '
        'TexApellido
        '
        Me.TexApellido.AcceptsReturn = True
        Me.TexApellido.BackColor = System.Drawing.SystemColors.Window
        Me.TexApellido.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexApellido.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexApellido.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexApellido.Location = New System.Drawing.Point(80, 8)
        Me.TexApellido.MaxLength = 20
        Me.TexApellido.Name = "TexApellido"
        Me.TexApellido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexApellido.Size = New System.Drawing.Size(129, 20)
        Me.TexApellido.TabIndex = 0
        '
        'TexNombre
        '
        Me.TexNombre.AcceptsReturn = True
        Me.TexNombre.BackColor = System.Drawing.SystemColors.Window
        Me.TexNombre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombre.Location = New System.Drawing.Point(312, 8)
        Me.TexNombre.MaxLength = 25
        Me.TexNombre.Name = "TexNombre"
        Me.TexNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombre.Size = New System.Drawing.Size(113, 20)
        Me.TexNombre.TabIndex = 1
        '
        'OrejaEmpleado
        '
        Me.OrejaEmpleado.Controls.Add(Me.OrejaEmpleadoTabPage0)
        Me.OrejaEmpleado.Controls.Add(Me.OrejaEmpleadoTabPage1)
        Me.OrejaEmpleado.Controls.Add(Me.OrejaEmpleadoTabPage2)
        Me.OrejaEmpleado.Controls.Add(Me.OrejaEmpleadoTabPage3)
        Me.OrejaEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrejaEmpleado.ItemSize = New System.Drawing.Size(42, 18)
        Me.OrejaEmpleado.Location = New System.Drawing.Point(8, 32)
        Me.OrejaEmpleado.Name = "OrejaEmpleado"
        Me.OrejaEmpleado.SelectedIndex = 0
        Me.OrejaEmpleado.Size = New System.Drawing.Size(627, 456)
        Me.OrejaEmpleado.TabIndex = 17
        '
        'OrejaEmpleadoTabPage0
        '
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtDomicilio)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtLocalidad)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtCP)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtProvincia)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtTelefono)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtNacimiento)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtFormatoNacimiento)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtNacionalidad)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtCivil)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.EqtEmail)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.DiseñoDocumento)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexDomicilio)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexLocalidad)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexCP)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexTelefono)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexNacimiento)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexNacionalidad)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.CmbCivil)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.TexEmail)
        Me.OrejaEmpleadoTabPage0.Controls.Add(Me.CmbProvincia)
        Me.OrejaEmpleadoTabPage0.Location = New System.Drawing.Point(4, 22)
        Me.OrejaEmpleadoTabPage0.Name = "OrejaEmpleadoTabPage0"
        Me.OrejaEmpleadoTabPage0.Size = New System.Drawing.Size(619, 430)
        Me.OrejaEmpleadoTabPage0.TabIndex = 0
        Me.OrejaEmpleadoTabPage0.Text = "Datos personales"
        '
        'EqtDomicilio
        '
        Me.EqtDomicilio.AutoSize = True
        Me.EqtDomicilio.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDomicilio.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDomicilio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDomicilio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDomicilio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDomicilio.Location = New System.Drawing.Point(40, 32)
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
        Me.EqtLocalidad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLocalidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLocalidad.Location = New System.Drawing.Point(40, 72)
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
        Me.EqtCP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCP.Location = New System.Drawing.Point(40, 104)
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
        Me.EqtProvincia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtProvincia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtProvincia.Location = New System.Drawing.Point(40, 136)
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
        Me.EqtTelefono.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTelefono.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTelefono.Location = New System.Drawing.Point(40, 176)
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
        Me.EqtNacimiento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimiento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimiento.Location = New System.Drawing.Point(48, 336)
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
        Me.EqtFormatoNacimiento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimiento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimiento.Location = New System.Drawing.Point(264, 336)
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
        Me.EqtNacionalidad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacionalidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacionalidad.Location = New System.Drawing.Point(40, 256)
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
        Me.EqtCivil.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCivil.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCivil.Location = New System.Drawing.Point(48, 296)
        Me.EqtCivil.Name = "EqtCivil"
        Me.EqtCivil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCivil.Size = New System.Drawing.Size(67, 14)
        Me.EqtCivil.TabIndex = 80
        Me.EqtCivil.Text = "Estado civil :"
        '
        'EqtEmail
        '
        Me.EqtEmail.AutoSize = True
        Me.EqtEmail.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmail.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmail.Location = New System.Drawing.Point(40, 216)
        Me.EqtEmail.Name = "EqtEmail"
        Me.EqtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmail.Size = New System.Drawing.Size(41, 14)
        Me.EqtEmail.TabIndex = 134
        Me.EqtEmail.Text = "E-mail :"
        '
        'DiseñoDocumento
        '
        Me.DiseñoDocumento.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumento.Controls.Add(Me.TexNumero)
        Me.DiseñoDocumento.Controls.Add(Me.OpnEmpleado3)
        Me.DiseñoDocumento.Controls.Add(Me.OpnEmpleado2)
        Me.DiseñoDocumento.Controls.Add(Me.OpnEmpleado1)
        Me.DiseñoDocumento.Controls.Add(Me.OpnEmpleado0)
        Me.DiseñoDocumento.Controls.Add(Me.EqtTipoDocumento)
        Me.DiseñoDocumento.Controls.Add(Me.EqtNumero)
        Me.DiseñoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumento.Location = New System.Drawing.Point(424, 32)
        Me.DiseñoDocumento.Name = "DiseñoDocumento"
        Me.DiseñoDocumento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumento.Size = New System.Drawing.Size(137, 137)
        Me.DiseñoDocumento.TabIndex = 69
        Me.DiseñoDocumento.TabStop = False
        Me.DiseñoDocumento.Text = "Documento"
        '
        'TexNumero
        '
        Me.TexNumero.AcceptsReturn = True
        Me.TexNumero.BackColor = System.Drawing.SystemColors.Window
        Me.TexNumero.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumero.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumero.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumero.Location = New System.Drawing.Point(8, 104)
        Me.TexNumero.MaxLength = 12
        Me.TexNumero.Name = "TexNumero"
        Me.TexNumero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumero.Size = New System.Drawing.Size(113, 20)
        Me.TexNumero.TabIndex = 7
        '
        'OpnEmpleado3
        '
        Me.OpnEmpleado3.BackColor = System.Drawing.SystemColors.Control
        Me.OpnEmpleado3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnEmpleado3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnEmpleado3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnEmpleado3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnEmpleado3.Location = New System.Drawing.Point(80, 64)
        Me.OpnEmpleado3.Name = "OpnEmpleado3"
        Me.OpnEmpleado3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnEmpleado3.Size = New System.Drawing.Size(49, 17)
        Me.OpnEmpleado3.TabIndex = 6
        Me.OpnEmpleado3.TabStop = True
        Me.OpnEmpleado3.UseVisualStyleBackColor = False
        '
        'OpnEmpleado2
        '
        Me.OpnEmpleado2.BackColor = System.Drawing.SystemColors.Control
        Me.OpnEmpleado2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnEmpleado2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnEmpleado2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnEmpleado2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnEmpleado2.Location = New System.Drawing.Point(80, 40)
        Me.OpnEmpleado2.Name = "OpnEmpleado2"
        Me.OpnEmpleado2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnEmpleado2.Size = New System.Drawing.Size(49, 17)
        Me.OpnEmpleado2.TabIndex = 5
        Me.OpnEmpleado2.TabStop = True
        Me.OpnEmpleado2.UseVisualStyleBackColor = False
        '
        'OpnEmpleado1
        '
        Me.OpnEmpleado1.BackColor = System.Drawing.SystemColors.Control
        Me.OpnEmpleado1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnEmpleado1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnEmpleado1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnEmpleado1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnEmpleado1.Location = New System.Drawing.Point(8, 64)
        Me.OpnEmpleado1.Name = "OpnEmpleado1"
        Me.OpnEmpleado1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnEmpleado1.Size = New System.Drawing.Size(57, 17)
        Me.OpnEmpleado1.TabIndex = 4
        Me.OpnEmpleado1.TabStop = True
        Me.OpnEmpleado1.UseVisualStyleBackColor = False
        '
        'OpnEmpleado0
        '
        Me.OpnEmpleado0.BackColor = System.Drawing.SystemColors.Control
        Me.OpnEmpleado0.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnEmpleado0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnEmpleado0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnEmpleado0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnEmpleado0.Location = New System.Drawing.Point(8, 40)
        Me.OpnEmpleado0.Name = "OpnEmpleado0"
        Me.OpnEmpleado0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnEmpleado0.Size = New System.Drawing.Size(57, 17)
        Me.OpnEmpleado0.TabIndex = 3
        Me.OpnEmpleado0.TabStop = True
        Me.OpnEmpleado0.UseVisualStyleBackColor = False
        '
        'EqtTipoDocumento
        '
        Me.EqtTipoDocumento.AutoSize = True
        Me.EqtTipoDocumento.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTipoDocumento.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTipoDocumento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTipoDocumento.Location = New System.Drawing.Point(16, 24)
        Me.EqtTipoDocumento.Name = "EqtTipoDocumento"
        Me.EqtTipoDocumento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumento.Size = New System.Drawing.Size(33, 14)
        Me.EqtTipoDocumento.TabIndex = 71
        Me.EqtTipoDocumento.Text = "Tipo :"
        '
        'EqtNumero
        '
        Me.EqtNumero.AutoSize = True
        Me.EqtNumero.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumero.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumero.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumero.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumero.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumero.Location = New System.Drawing.Point(16, 88)
        Me.EqtNumero.Name = "EqtNumero"
        Me.EqtNumero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumero.Size = New System.Drawing.Size(50, 14)
        Me.EqtNumero.TabIndex = 70
        Me.EqtNumero.Text = "Número :"
        '
        'TexDomicilio
        '
        Me.TexDomicilio.AcceptsReturn = True
        Me.TexDomicilio.BackColor = System.Drawing.SystemColors.Window
        Me.TexDomicilio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDomicilio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDomicilio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDomicilio.Location = New System.Drawing.Point(128, 32)
        Me.TexDomicilio.MaxLength = 40
        Me.TexDomicilio.Name = "TexDomicilio"
        Me.TexDomicilio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDomicilio.Size = New System.Drawing.Size(225, 20)
        Me.TexDomicilio.TabIndex = 8
        '
        'TexLocalidad
        '
        Me.TexLocalidad.AcceptsReturn = True
        Me.TexLocalidad.BackColor = System.Drawing.SystemColors.Window
        Me.TexLocalidad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLocalidad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLocalidad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLocalidad.Location = New System.Drawing.Point(128, 72)
        Me.TexLocalidad.MaxLength = 15
        Me.TexLocalidad.Name = "TexLocalidad"
        Me.TexLocalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLocalidad.Size = New System.Drawing.Size(225, 20)
        Me.TexLocalidad.TabIndex = 9
        '
        'TexCP
        '
        Me.TexCP.AcceptsReturn = True
        Me.TexCP.BackColor = System.Drawing.SystemColors.Window
        Me.TexCP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCP.Location = New System.Drawing.Point(128, 104)
        Me.TexCP.MaxLength = 8
        Me.TexCP.Name = "TexCP"
        Me.TexCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCP.Size = New System.Drawing.Size(225, 20)
        Me.TexCP.TabIndex = 10
        '
        'TexTelefono
        '
        Me.TexTelefono.AcceptsReturn = True
        Me.TexTelefono.BackColor = System.Drawing.SystemColors.Window
        Me.TexTelefono.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexTelefono.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexTelefono.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexTelefono.Location = New System.Drawing.Point(128, 176)
        Me.TexTelefono.MaxLength = 20
        Me.TexTelefono.Name = "TexTelefono"
        Me.TexTelefono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexTelefono.Size = New System.Drawing.Size(193, 20)
        Me.TexTelefono.TabIndex = 12
        '
        'TexNacimiento
        '
        Me.TexNacimiento.AcceptsReturn = True
        Me.TexNacimiento.BackColor = System.Drawing.SystemColors.Window
        Me.TexNacimiento.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimiento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimiento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimiento.Location = New System.Drawing.Point(168, 336)
        Me.TexNacimiento.MaxLength = 10
        Me.TexNacimiento.Name = "TexNacimiento"
        Me.TexNacimiento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimiento.Size = New System.Drawing.Size(73, 20)
        Me.TexNacimiento.TabIndex = 16
        '
        'TexNacionalidad
        '
        Me.TexNacionalidad.AcceptsReturn = True
        Me.TexNacionalidad.BackColor = System.Drawing.SystemColors.Window
        Me.TexNacionalidad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacionalidad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacionalidad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacionalidad.Location = New System.Drawing.Point(128, 256)
        Me.TexNacionalidad.MaxLength = 20
        Me.TexNacionalidad.Name = "TexNacionalidad"
        Me.TexNacionalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacionalidad.Size = New System.Drawing.Size(193, 20)
        Me.TexNacionalidad.TabIndex = 14
        '
        'CmbCivil
        '
        Me.CmbCivil.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCivil.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCivil.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCivil.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCivil.Items.AddRange(New Object() {"Casado/a", "Divorciado/a", "Soltero/a", "Viudo/a"})
        Me.CmbCivil.Location = New System.Drawing.Point(128, 296)
        Me.CmbCivil.Name = "CmbCivil"
        Me.CmbCivil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCivil.Size = New System.Drawing.Size(113, 22)
        Me.CmbCivil.Sorted = True
        Me.CmbCivil.TabIndex = 15
        '
        'TexEmail
        '
        Me.TexEmail.AcceptsReturn = True
        Me.TexEmail.BackColor = System.Drawing.SystemColors.Window
        Me.TexEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexEmail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexEmail.Location = New System.Drawing.Point(128, 216)
        Me.TexEmail.MaxLength = 50
        Me.TexEmail.Name = "TexEmail"
        Me.TexEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexEmail.Size = New System.Drawing.Size(193, 20)
        Me.TexEmail.TabIndex = 13
        '
        'CmbProvincia
        '
        Me.CmbProvincia.BackColor = System.Drawing.SystemColors.Window
        Me.CmbProvincia.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbProvincia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbProvincia.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbProvincia.Location = New System.Drawing.Point(128, 136)
        Me.CmbProvincia.Name = "CmbProvincia"
        Me.CmbProvincia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbProvincia.Size = New System.Drawing.Size(225, 22)
        Me.CmbProvincia.Sorted = True
        Me.CmbProvincia.TabIndex = 11
        '
        'OrejaEmpleadoTabPage1
        '
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.BtnCentroCostoRapido)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.CmbCentroCosto)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtCentroCosto)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.BtnCategoriaRapido)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.BtnValidar)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexCargo)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.CmbOSocial)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.DisSIJP)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexEgreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.DiseñoJubilacion)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.DiseñoContratacion)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexIngreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexOrden)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexObservacion)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexAFJP)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexCUIL)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexObra)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.CmbCategoria)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexSindicato)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.TexSector)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.CmbTurno)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EtiqutaOSocial)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtEgreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.Label1)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtRequeridoCUIL)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtIngreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtFormatoIngreso)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtOrden)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtObservaciones)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtAFJP)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtCUIL)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtObra)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtCategoria)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtCargo)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtSindicato)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtSector)
        Me.OrejaEmpleadoTabPage1.Controls.Add(Me.EqtTurno)
        Me.OrejaEmpleadoTabPage1.Location = New System.Drawing.Point(4, 22)
        Me.OrejaEmpleadoTabPage1.Name = "OrejaEmpleadoTabPage1"
        Me.OrejaEmpleadoTabPage1.Size = New System.Drawing.Size(619, 430)
        Me.OrejaEmpleadoTabPage1.TabIndex = 1
        Me.OrejaEmpleadoTabPage1.Text = "Datos del empleado"
        '
        'BtnCentroCostoRapido
        '
        Me.BtnCentroCostoRapido.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCentroCostoRapido.Location = New System.Drawing.Point(88, 339)
        Me.BtnCentroCostoRapido.Name = "BtnCentroCostoRapido"
        Me.BtnCentroCostoRapido.Size = New System.Drawing.Size(24, 24)
        Me.BtnCentroCostoRapido.TabIndex = 29
        Me.BtnCentroCostoRapido.Text = ">"
        '
        'CmbCentroCosto
        '
        Me.CmbCentroCosto.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCentroCosto.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCentroCosto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCentroCosto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCentroCosto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCentroCosto.Location = New System.Drawing.Point(112, 340)
        Me.CmbCentroCosto.Name = "CmbCentroCosto"
        Me.CmbCentroCosto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCentroCosto.Size = New System.Drawing.Size(136, 22)
        Me.CmbCentroCosto.Sorted = True
        Me.CmbCentroCosto.TabIndex = 30
        '
        'EqtCentroCosto
        '
        Me.EqtCentroCosto.AutoSize = True
        Me.EqtCentroCosto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCentroCosto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCentroCosto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCentroCosto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCentroCosto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCentroCosto.Location = New System.Drawing.Point(16, 344)
        Me.EqtCentroCosto.Name = "EqtCentroCosto"
        Me.EqtCentroCosto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCentroCosto.Size = New System.Drawing.Size(68, 14)
        Me.EqtCentroCosto.TabIndex = 155
        Me.EqtCentroCosto.Text = "C. de costo :"
        '
        'BtnCategoriaRapido
        '
        Me.BtnCategoriaRapido.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCategoriaRapido.Location = New System.Drawing.Point(88, 151)
        Me.BtnCategoriaRapido.Name = "BtnCategoriaRapido"
        Me.BtnCategoriaRapido.Size = New System.Drawing.Size(24, 24)
        Me.BtnCategoriaRapido.TabIndex = 23
        Me.BtnCategoriaRapido.Text = ">"
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnValidar.Location = New System.Drawing.Point(256, 88)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(96, 24)
        Me.BtnValidar.TabIndex = 22
        Me.BtnValidar.Text = "&Validar C.U.I.L."
        '
        'TexCargo
        '
        Me.TexCargo.Location = New System.Drawing.Point(112, 216)
        Me.TexCargo.MaxLength = 20
        Me.TexCargo.Name = "TexCargo"
        Me.TexCargo.Size = New System.Drawing.Size(136, 20)
        Me.TexCargo.TabIndex = 25
        '
        'CmbOSocial
        '
        Me.CmbOSocial.BackColor = System.Drawing.SystemColors.Window
        Me.CmbOSocial.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbOSocial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbOSocial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbOSocial.Location = New System.Drawing.Point(128, 368)
        Me.CmbOSocial.Name = "CmbOSocial"
        Me.CmbOSocial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbOSocial.Size = New System.Drawing.Size(472, 22)
        Me.CmbOSocial.TabIndex = 30
        '
        'DisSIJP
        '
        Me.DisSIJP.BackColor = System.Drawing.SystemColors.Control
        Me.DisSIJP.Controls.Add(Me.CmbContratacion)
        Me.DisSIJP.Controls.Add(Me.CmbZona)
        Me.DisSIJP.Controls.Add(Me.CmbActividad)
        Me.DisSIJP.Controls.Add(Me.CmbCondicion)
        Me.DisSIJP.Controls.Add(Me.CmbSituacion)
        Me.DisSIJP.Controls.Add(Me.EqtContratacion)
        Me.DisSIJP.Controls.Add(Me.EqtZona)
        Me.DisSIJP.Controls.Add(Me.EqtActividad)
        Me.DisSIJP.Controls.Add(Me.EqtCondicion)
        Me.DisSIJP.Controls.Add(Me.EqtSituacion)
        Me.DisSIJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisSIJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisSIJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisSIJP.Location = New System.Drawing.Point(264, 136)
        Me.DisSIJP.Name = "DisSIJP"
        Me.DisSIJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisSIJP.Size = New System.Drawing.Size(345, 225)
        Me.DisSIJP.TabIndex = 127
        Me.DisSIJP.TabStop = False
        Me.DisSIJP.Text = "Códigos de reducción para sistema SICOSS"
        '
        'CmbContratacion
        '
        Me.CmbContratacion.BackColor = System.Drawing.SystemColors.Window
        Me.CmbContratacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbContratacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbContratacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbContratacion.Location = New System.Drawing.Point(8, 192)
        Me.CmbContratacion.Name = "CmbContratacion"
        Me.CmbContratacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbContratacion.Size = New System.Drawing.Size(329, 22)
        Me.CmbContratacion.TabIndex = 68
        '
        'CmbZona
        '
        Me.CmbZona.BackColor = System.Drawing.SystemColors.Window
        Me.CmbZona.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbZona.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbZona.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbZona.Location = New System.Drawing.Point(8, 152)
        Me.CmbZona.Name = "CmbZona"
        Me.CmbZona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbZona.Size = New System.Drawing.Size(329, 22)
        Me.CmbZona.TabIndex = 67
        '
        'CmbActividad
        '
        Me.CmbActividad.BackColor = System.Drawing.SystemColors.Window
        Me.CmbActividad.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbActividad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbActividad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbActividad.Location = New System.Drawing.Point(8, 112)
        Me.CmbActividad.Name = "CmbActividad"
        Me.CmbActividad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbActividad.Size = New System.Drawing.Size(329, 22)
        Me.CmbActividad.TabIndex = 66
        '
        'CmbCondicion
        '
        Me.CmbCondicion.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCondicion.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCondicion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCondicion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCondicion.Location = New System.Drawing.Point(8, 72)
        Me.CmbCondicion.Name = "CmbCondicion"
        Me.CmbCondicion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCondicion.Size = New System.Drawing.Size(329, 22)
        Me.CmbCondicion.TabIndex = 65
        '
        'CmbSituacion
        '
        Me.CmbSituacion.BackColor = System.Drawing.SystemColors.Window
        Me.CmbSituacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbSituacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbSituacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbSituacion.Location = New System.Drawing.Point(8, 32)
        Me.CmbSituacion.Name = "CmbSituacion"
        Me.CmbSituacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbSituacion.Size = New System.Drawing.Size(329, 22)
        Me.CmbSituacion.TabIndex = 64
        '
        'EqtContratacion
        '
        Me.EqtContratacion.AutoSize = True
        Me.EqtContratacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtContratacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtContratacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtContratacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtContratacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtContratacion.Location = New System.Drawing.Point(24, 176)
        Me.EqtContratacion.Name = "EqtContratacion"
        Me.EqtContratacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtContratacion.Size = New System.Drawing.Size(74, 14)
        Me.EqtContratacion.TabIndex = 133
        Me.EqtContratacion.Text = "Contratación :"
        '
        'EqtZona
        '
        Me.EqtZona.AutoSize = True
        Me.EqtZona.BackColor = System.Drawing.SystemColors.Control
        Me.EqtZona.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtZona.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtZona.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtZona.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtZona.Location = New System.Drawing.Point(24, 136)
        Me.EqtZona.Name = "EqtZona"
        Me.EqtZona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtZona.Size = New System.Drawing.Size(35, 14)
        Me.EqtZona.TabIndex = 131
        Me.EqtZona.Text = "Zona:"
        '
        'EqtActividad
        '
        Me.EqtActividad.AutoSize = True
        Me.EqtActividad.BackColor = System.Drawing.SystemColors.Control
        Me.EqtActividad.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtActividad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtActividad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtActividad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtActividad.Location = New System.Drawing.Point(24, 96)
        Me.EqtActividad.Name = "EqtActividad"
        Me.EqtActividad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtActividad.Size = New System.Drawing.Size(58, 14)
        Me.EqtActividad.TabIndex = 130
        Me.EqtActividad.Text = "Actividad :"
        '
        'EqtCondicion
        '
        Me.EqtCondicion.AutoSize = True
        Me.EqtCondicion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCondicion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCondicion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCondicion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCondicion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCondicion.Location = New System.Drawing.Point(24, 56)
        Me.EqtCondicion.Name = "EqtCondicion"
        Me.EqtCondicion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCondicion.Size = New System.Drawing.Size(60, 14)
        Me.EqtCondicion.TabIndex = 129
        Me.EqtCondicion.Text = "Condición :"
        '
        'EqtSituacion
        '
        Me.EqtSituacion.AutoSize = True
        Me.EqtSituacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSituacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSituacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSituacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSituacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSituacion.Location = New System.Drawing.Point(24, 16)
        Me.EqtSituacion.Name = "EqtSituacion"
        Me.EqtSituacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSituacion.Size = New System.Drawing.Size(57, 14)
        Me.EqtSituacion.TabIndex = 128
        Me.EqtSituacion.Text = "Situación :"
        '
        'TexEgreso
        '
        Me.TexEgreso.AcceptsReturn = True
        Me.TexEgreso.BackColor = System.Drawing.SystemColors.Window
        Me.TexEgreso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexEgreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexEgreso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexEgreso.Location = New System.Drawing.Point(144, 32)
        Me.TexEgreso.MaxLength = 10
        Me.TexEgreso.Name = "TexEgreso"
        Me.TexEgreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexEgreso.Size = New System.Drawing.Size(73, 20)
        Me.TexEgreso.TabIndex = 19
        '
        'DiseñoJubilacion
        '
        Me.DiseñoJubilacion.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoJubilacion.Controls.Add(Me.OpnPrivada)
        Me.DiseñoJubilacion.Controls.Add(Me.OpnEstado)
        Me.DiseñoJubilacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoJubilacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoJubilacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoJubilacion.Location = New System.Drawing.Point(488, 64)
        Me.DiseñoJubilacion.Name = "DiseñoJubilacion"
        Me.DiseñoJubilacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoJubilacion.Size = New System.Drawing.Size(121, 65)
        Me.DiseñoJubilacion.TabIndex = 96
        Me.DiseñoJubilacion.TabStop = False
        Me.DiseñoJubilacion.Text = "Opción jubilación"
        '
        'OpnPrivada
        '
        Me.OpnPrivada.BackColor = System.Drawing.SystemColors.Control
        Me.OpnPrivada.Checked = True
        Me.OpnPrivada.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnPrivada.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnPrivada.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnPrivada.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnPrivada.Location = New System.Drawing.Point(16, 40)
        Me.OpnPrivada.Name = "OpnPrivada"
        Me.OpnPrivada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnPrivada.Size = New System.Drawing.Size(96, 17)
        Me.OpnPrivada.TabIndex = 63
        Me.OpnPrivada.TabStop = True
        Me.OpnPrivada.Text = "Privada"
        Me.OpnPrivada.UseVisualStyleBackColor = False
        '
        'OpnEstado
        '
        Me.OpnEstado.BackColor = System.Drawing.SystemColors.Control
        Me.OpnEstado.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnEstado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnEstado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnEstado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnEstado.Location = New System.Drawing.Point(16, 16)
        Me.OpnEstado.Name = "OpnEstado"
        Me.OpnEstado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnEstado.Size = New System.Drawing.Size(96, 17)
        Me.OpnEstado.TabIndex = 62
        Me.OpnEstado.TabStop = True
        Me.OpnEstado.Text = "Estatal"
        Me.OpnEstado.UseVisualStyleBackColor = False
        '
        'DiseñoContratacion
        '
        Me.DiseñoContratacion.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoContratacion.Controls.Add(Me.OpnJornal)
        Me.DiseñoContratacion.Controls.Add(Me.OpnMensual)
        Me.DiseñoContratacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoContratacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoContratacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoContratacion.Location = New System.Drawing.Point(360, 64)
        Me.DiseñoContratacion.Name = "DiseñoContratacion"
        Me.DiseñoContratacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoContratacion.Size = New System.Drawing.Size(121, 65)
        Me.DiseñoContratacion.TabIndex = 95
        Me.DiseñoContratacion.TabStop = False
        Me.DiseñoContratacion.Text = "Contratación"
        '
        'OpnJornal
        '
        Me.OpnJornal.BackColor = System.Drawing.SystemColors.Control
        Me.OpnJornal.Checked = True
        Me.OpnJornal.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnJornal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnJornal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnJornal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnJornal.Location = New System.Drawing.Point(8, 16)
        Me.OpnJornal.Name = "OpnJornal"
        Me.OpnJornal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnJornal.Size = New System.Drawing.Size(104, 17)
        Me.OpnJornal.TabIndex = 60
        Me.OpnJornal.TabStop = True
        Me.OpnJornal.Text = "Jornalizado"
        Me.OpnJornal.UseVisualStyleBackColor = False
        '
        'OpnMensual
        '
        Me.OpnMensual.BackColor = System.Drawing.SystemColors.Control
        Me.OpnMensual.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnMensual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnMensual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnMensual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnMensual.Location = New System.Drawing.Point(8, 40)
        Me.OpnMensual.Name = "OpnMensual"
        Me.OpnMensual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnMensual.Size = New System.Drawing.Size(104, 17)
        Me.OpnMensual.TabIndex = 61
        Me.OpnMensual.TabStop = True
        Me.OpnMensual.Text = "Mensualizado"
        Me.OpnMensual.UseVisualStyleBackColor = False
        '
        'TexIngreso
        '
        Me.TexIngreso.AcceptsReturn = True
        Me.TexIngreso.BackColor = System.Drawing.SystemColors.Window
        Me.TexIngreso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexIngreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexIngreso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexIngreso.Location = New System.Drawing.Point(144, 8)
        Me.TexIngreso.MaxLength = 10
        Me.TexIngreso.Name = "TexIngreso"
        Me.TexIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexIngreso.Size = New System.Drawing.Size(73, 20)
        Me.TexIngreso.TabIndex = 18
        '
        'TexOrden
        '
        Me.TexOrden.AcceptsReturn = True
        Me.TexOrden.BackColor = System.Drawing.SystemColors.Window
        Me.TexOrden.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexOrden.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexOrden.Location = New System.Drawing.Point(144, 56)
        Me.TexOrden.MaxLength = 4
        Me.TexOrden.Name = "TexOrden"
        Me.TexOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexOrden.Size = New System.Drawing.Size(49, 20)
        Me.TexOrden.TabIndex = 20
        '
        'TexObservacion
        '
        Me.TexObservacion.AcceptsReturn = True
        Me.TexObservacion.BackColor = System.Drawing.SystemColors.Window
        Me.TexObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacion.Location = New System.Drawing.Point(128, 400)
        Me.TexObservacion.MaxLength = 100
        Me.TexObservacion.Name = "TexObservacion"
        Me.TexObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacion.Size = New System.Drawing.Size(472, 20)
        Me.TexObservacion.TabIndex = 30
        '
        'TexAFJP
        '
        Me.TexAFJP.AcceptsReturn = True
        Me.TexAFJP.BackColor = System.Drawing.SystemColors.Window
        Me.TexAFJP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexAFJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexAFJP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexAFJP.Location = New System.Drawing.Point(112, 248)
        Me.TexAFJP.MaxLength = 12
        Me.TexAFJP.Name = "TexAFJP"
        Me.TexAFJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexAFJP.Size = New System.Drawing.Size(137, 20)
        Me.TexAFJP.TabIndex = 26
        '
        'TexCUIL
        '
        Me.TexCUIL.AcceptsReturn = True
        Me.TexCUIL.BackColor = System.Drawing.SystemColors.Window
        Me.TexCUIL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCUIL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCUIL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCUIL.Location = New System.Drawing.Point(144, 88)
        Me.TexCUIL.MaxLength = 13
        Me.TexCUIL.Name = "TexCUIL"
        Me.TexCUIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCUIL.Size = New System.Drawing.Size(105, 20)
        Me.TexCUIL.TabIndex = 21
        '
        'TexObra
        '
        Me.TexObra.AcceptsReturn = True
        Me.TexObra.BackColor = System.Drawing.SystemColors.Window
        Me.TexObra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObra.Location = New System.Drawing.Point(112, 280)
        Me.TexObra.MaxLength = 20
        Me.TexObra.Name = "TexObra"
        Me.TexObra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObra.Size = New System.Drawing.Size(137, 20)
        Me.TexObra.TabIndex = 27
        '
        'CmbCategoria
        '
        Me.CmbCategoria.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCategoria.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCategoria.Location = New System.Drawing.Point(112, 152)
        Me.CmbCategoria.Name = "CmbCategoria"
        Me.CmbCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCategoria.Size = New System.Drawing.Size(137, 22)
        Me.CmbCategoria.Sorted = True
        Me.CmbCategoria.TabIndex = 23
        '
        'TexSindicato
        '
        Me.TexSindicato.AcceptsReturn = True
        Me.TexSindicato.BackColor = System.Drawing.SystemColors.Window
        Me.TexSindicato.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexSindicato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexSindicato.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexSindicato.Location = New System.Drawing.Point(112, 312)
        Me.TexSindicato.MaxLength = 10
        Me.TexSindicato.Name = "TexSindicato"
        Me.TexSindicato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexSindicato.Size = New System.Drawing.Size(137, 20)
        Me.TexSindicato.TabIndex = 28
        '
        'TexSector
        '
        Me.TexSector.AcceptsReturn = True
        Me.TexSector.BackColor = System.Drawing.SystemColors.Window
        Me.TexSector.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexSector.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexSector.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexSector.Location = New System.Drawing.Point(112, 184)
        Me.TexSector.MaxLength = 20
        Me.TexSector.Name = "TexSector"
        Me.TexSector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexSector.Size = New System.Drawing.Size(137, 20)
        Me.TexSector.TabIndex = 24
        '
        'CmbTurno
        '
        Me.CmbTurno.BackColor = System.Drawing.SystemColors.Window
        Me.CmbTurno.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbTurno.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTurno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbTurno.Items.AddRange(New Object() {"Intermedio", "Mañana", "Noche", "Tarde"})
        Me.CmbTurno.Location = New System.Drawing.Point(112, 120)
        Me.CmbTurno.Name = "CmbTurno"
        Me.CmbTurno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbTurno.Size = New System.Drawing.Size(137, 22)
        Me.CmbTurno.Sorted = True
        Me.CmbTurno.TabIndex = 22
        '
        'EtiqutaOSocial
        '
        Me.EtiqutaOSocial.AutoSize = True
        Me.EtiqutaOSocial.BackColor = System.Drawing.SystemColors.Control
        Me.EtiqutaOSocial.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiqutaOSocial.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EtiqutaOSocial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiqutaOSocial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EtiqutaOSocial.Location = New System.Drawing.Point(16, 368)
        Me.EtiqutaOSocial.Name = "EtiqutaOSocial"
        Me.EtiqutaOSocial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiqutaOSocial.Size = New System.Drawing.Size(106, 14)
        Me.EtiqutaOSocial.TabIndex = 132
        Me.EtiqutaOSocial.Text = "O. Social p/SICOSS :"
        '
        'EqtEgreso
        '
        Me.EqtEgreso.AutoSize = True
        Me.EqtEgreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEgreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEgreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEgreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEgreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEgreso.Location = New System.Drawing.Point(16, 32)
        Me.EqtEgreso.Name = "EqtEgreso"
        Me.EqtEgreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEgreso.Size = New System.Drawing.Size(95, 14)
        Me.EqtEgreso.TabIndex = 117
        Me.EqtEgreso.Text = "Fecha de egreso :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(232, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(162, 14)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtRequeridoCUIL
        '
        Me.EqtRequeridoCUIL.AutoSize = True
        Me.EqtRequeridoCUIL.BackColor = System.Drawing.SystemColors.Control
        Me.EqtRequeridoCUIL.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtRequeridoCUIL.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtRequeridoCUIL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtRequeridoCUIL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtRequeridoCUIL.Location = New System.Drawing.Point(112, 88)
        Me.EqtRequeridoCUIL.Name = "EqtRequeridoCUIL"
        Me.EqtRequeridoCUIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtRequeridoCUIL.Size = New System.Drawing.Size(22, 14)
        Me.EqtRequeridoCUIL.TabIndex = 109
        Me.EqtRequeridoCUIL.Text = "(R)"
        '
        'EqtIngreso
        '
        Me.EqtIngreso.AutoSize = True
        Me.EqtIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtIngreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtIngreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtIngreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtIngreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtIngreso.Location = New System.Drawing.Point(16, 8)
        Me.EqtIngreso.Name = "EqtIngreso"
        Me.EqtIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtIngreso.Size = New System.Drawing.Size(115, 14)
        Me.EqtIngreso.TabIndex = 94
        Me.EqtIngreso.Text = "Fecha de ingreso (R) :"
        '
        'EqtFormatoIngreso
        '
        Me.EqtFormatoIngreso.AutoSize = True
        Me.EqtFormatoIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoIngreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoIngreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoIngreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoIngreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoIngreso.Location = New System.Drawing.Point(232, 8)
        Me.EqtFormatoIngreso.Name = "EqtFormatoIngreso"
        Me.EqtFormatoIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoIngreso.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoIngreso.TabIndex = 93
        Me.EqtFormatoIngreso.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtOrden
        '
        Me.EqtOrden.AutoSize = True
        Me.EqtOrden.BackColor = System.Drawing.SystemColors.Control
        Me.EqtOrden.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtOrden.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtOrden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtOrden.Location = New System.Drawing.Point(16, 56)
        Me.EqtOrden.Name = "EqtOrden"
        Me.EqtOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtOrden.Size = New System.Drawing.Size(96, 14)
        Me.EqtOrden.TabIndex = 92
        Me.EqtOrden.Text = "Número de orden :"
        '
        'EqtObservaciones
        '
        Me.EqtObservaciones.AutoSize = True
        Me.EqtObservaciones.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservaciones.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservaciones.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservaciones.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservaciones.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservaciones.Location = New System.Drawing.Point(16, 400)
        Me.EqtObservaciones.Name = "EqtObservaciones"
        Me.EqtObservaciones.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservaciones.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservaciones.TabIndex = 89
        Me.EqtObservaciones.Text = "Observaciones :"
        '
        'EqtAFJP
        '
        Me.EqtAFJP.AutoSize = True
        Me.EqtAFJP.BackColor = System.Drawing.SystemColors.Control
        Me.EqtAFJP.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtAFJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtAFJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtAFJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtAFJP.Location = New System.Drawing.Point(16, 248)
        Me.EqtAFJP.Name = "EqtAFJP"
        Me.EqtAFJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtAFJP.Size = New System.Drawing.Size(60, 14)
        Me.EqtAFJP.TabIndex = 88
        Me.EqtAFJP.Text = "Jubilación :"
        '
        'EqtCUIL
        '
        Me.EqtCUIL.AutoSize = True
        Me.EqtCUIL.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCUIL.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCUIL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCUIL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCUIL.Location = New System.Drawing.Point(16, 88)
        Me.EqtCUIL.Name = "EqtCUIL"
        Me.EqtCUIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCUIL.Size = New System.Drawing.Size(0, 14)
        Me.EqtCUIL.TabIndex = 87
        '
        'EqtObra
        '
        Me.EqtObra.AutoSize = True
        Me.EqtObra.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObra.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObra.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObra.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObra.Location = New System.Drawing.Point(16, 280)
        Me.EqtObra.Name = "EqtObra"
        Me.EqtObra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObra.Size = New System.Drawing.Size(68, 14)
        Me.EqtObra.TabIndex = 86
        Me.EqtObra.Text = "Obra social :"
        '
        'EqtCategoria
        '
        Me.EqtCategoria.AutoSize = True
        Me.EqtCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCategoria.Location = New System.Drawing.Point(16, 152)
        Me.EqtCategoria.Name = "EqtCategoria"
        Me.EqtCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCategoria.Size = New System.Drawing.Size(77, 14)
        Me.EqtCategoria.TabIndex = 85
        Me.EqtCategoria.Text = "Categoría (R) :"
        '
        'EqtCargo
        '
        Me.EqtCargo.AutoSize = True
        Me.EqtCargo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCargo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCargo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCargo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCargo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCargo.Location = New System.Drawing.Point(16, 216)
        Me.EqtCargo.Name = "EqtCargo"
        Me.EqtCargo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCargo.Size = New System.Drawing.Size(60, 14)
        Me.EqtCargo.TabIndex = 84
        Me.EqtCargo.Text = "Cargo (R) :"
        '
        'EqtSindicato
        '
        Me.EqtSindicato.AutoSize = True
        Me.EqtSindicato.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSindicato.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSindicato.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSindicato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSindicato.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSindicato.Location = New System.Drawing.Point(16, 312)
        Me.EqtSindicato.Name = "EqtSindicato"
        Me.EqtSindicato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSindicato.Size = New System.Drawing.Size(57, 14)
        Me.EqtSindicato.TabIndex = 83
        Me.EqtSindicato.Text = "Sindicato :"
        '
        'EqtSector
        '
        Me.EqtSector.AutoSize = True
        Me.EqtSector.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSector.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSector.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSector.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSector.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSector.Location = New System.Drawing.Point(16, 184)
        Me.EqtSector.Name = "EqtSector"
        Me.EqtSector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSector.Size = New System.Drawing.Size(63, 14)
        Me.EqtSector.TabIndex = 82
        Me.EqtSector.Text = "Sector (R) :"
        '
        'EqtTurno
        '
        Me.EqtTurno.AutoSize = True
        Me.EqtTurno.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTurno.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTurno.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTurno.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTurno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTurno.Location = New System.Drawing.Point(16, 120)
        Me.EqtTurno.Name = "EqtTurno"
        Me.EqtTurno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTurno.Size = New System.Drawing.Size(41, 14)
        Me.EqtTurno.TabIndex = 81
        Me.EqtTurno.Text = "Turno :"
        '
        'OrejaEmpleadoTabPage2
        '
        Me.OrejaEmpleadoTabPage2.Controls.Add(Me.DisConyuge)
        Me.OrejaEmpleadoTabPage2.Controls.Add(Me.DiseñoHijo)
        Me.OrejaEmpleadoTabPage2.Location = New System.Drawing.Point(4, 22)
        Me.OrejaEmpleadoTabPage2.Name = "OrejaEmpleadoTabPage2"
        Me.OrejaEmpleadoTabPage2.Size = New System.Drawing.Size(619, 430)
        Me.OrejaEmpleadoTabPage2.TabIndex = 2
        Me.OrejaEmpleadoTabPage2.Text = "Datos familiares"
        '
        'DisConyuge
        '
        Me.DisConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.DisConyuge.Controls.Add(Me.DiseñoDocumentoConyuge)
        Me.DisConyuge.Controls.Add(Me.TexNacionalidadConyuge)
        Me.DisConyuge.Controls.Add(Me.TexNombreConyuge)
        Me.DisConyuge.Controls.Add(Me.TexNacimientoConyuge)
        Me.DisConyuge.Controls.Add(Me.EqtNacionalidadConyuge)
        Me.DisConyuge.Controls.Add(Me.EqtNombreConyuge)
        Me.DisConyuge.Controls.Add(Me.EqtFormatoNacimientoConyuge)
        Me.DisConyuge.Controls.Add(Me.EqtNacimientoConyuge)
        Me.DisConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisConyuge.Location = New System.Drawing.Point(8, 16)
        Me.DisConyuge.Name = "DisConyuge"
        Me.DisConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisConyuge.Size = New System.Drawing.Size(609, 153)
        Me.DisConyuge.TabIndex = 97
        Me.DisConyuge.TabStop = False
        Me.DisConyuge.Text = "Datos del conyuge"
        '
        'DiseñoDocumentoConyuge
        '
        Me.DiseñoDocumentoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.OpnConyuge0)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.OpnConyuge1)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.OpnConyuge2)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.OpnConyuge3)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.TexNumeroConyuge)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.EqtNumeroConyuge)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.EqtTipoDocumentoConyuge)
        Me.DiseñoDocumentoConyuge.Enabled = False
        Me.DiseñoDocumentoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoConyuge.Location = New System.Drawing.Point(448, 12)
        Me.DiseñoDocumentoConyuge.Name = "DiseñoDocumentoConyuge"
        Me.DiseñoDocumentoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoConyuge.Size = New System.Drawing.Size(137, 129)
        Me.DiseñoDocumentoConyuge.TabIndex = 120
        Me.DiseñoDocumentoConyuge.TabStop = False
        Me.DiseñoDocumentoConyuge.Text = "Documento"
        '
        'OpnConyuge0
        '
        Me.OpnConyuge0.BackColor = System.Drawing.SystemColors.Control
        Me.OpnConyuge0.Checked = True
        Me.OpnConyuge0.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnConyuge0.Enabled = False
        Me.OpnConyuge0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnConyuge0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnConyuge0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnConyuge0.Location = New System.Drawing.Point(8, 40)
        Me.OpnConyuge0.Name = "OpnConyuge0"
        Me.OpnConyuge0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnConyuge0.Size = New System.Drawing.Size(57, 17)
        Me.OpnConyuge0.TabIndex = 34
        Me.OpnConyuge0.TabStop = True
        Me.OpnConyuge0.UseVisualStyleBackColor = False
        '
        'OpnConyuge1
        '
        Me.OpnConyuge1.BackColor = System.Drawing.SystemColors.Control
        Me.OpnConyuge1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnConyuge1.Enabled = False
        Me.OpnConyuge1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnConyuge1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnConyuge1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnConyuge1.Location = New System.Drawing.Point(8, 56)
        Me.OpnConyuge1.Name = "OpnConyuge1"
        Me.OpnConyuge1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnConyuge1.Size = New System.Drawing.Size(57, 17)
        Me.OpnConyuge1.TabIndex = 35
        Me.OpnConyuge1.TabStop = True
        Me.OpnConyuge1.UseVisualStyleBackColor = False
        '
        'OpnConyuge2
        '
        Me.OpnConyuge2.BackColor = System.Drawing.SystemColors.Control
        Me.OpnConyuge2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnConyuge2.Enabled = False
        Me.OpnConyuge2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnConyuge2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnConyuge2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnConyuge2.Location = New System.Drawing.Point(80, 40)
        Me.OpnConyuge2.Name = "OpnConyuge2"
        Me.OpnConyuge2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnConyuge2.Size = New System.Drawing.Size(49, 17)
        Me.OpnConyuge2.TabIndex = 36
        Me.OpnConyuge2.TabStop = True
        Me.OpnConyuge2.UseVisualStyleBackColor = False
        '
        'OpnConyuge3
        '
        Me.OpnConyuge3.BackColor = System.Drawing.SystemColors.Control
        Me.OpnConyuge3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnConyuge3.Enabled = False
        Me.OpnConyuge3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnConyuge3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnConyuge3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnConyuge3.Location = New System.Drawing.Point(80, 56)
        Me.OpnConyuge3.Name = "OpnConyuge3"
        Me.OpnConyuge3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnConyuge3.Size = New System.Drawing.Size(49, 17)
        Me.OpnConyuge3.TabIndex = 37
        Me.OpnConyuge3.TabStop = True
        Me.OpnConyuge3.UseVisualStyleBackColor = False
        '
        'TexNumeroConyuge
        '
        Me.TexNumeroConyuge.AcceptsReturn = True
        Me.TexNumeroConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNumeroConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumeroConyuge.Enabled = False
        Me.TexNumeroConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumeroConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumeroConyuge.Location = New System.Drawing.Point(8, 96)
        Me.TexNumeroConyuge.MaxLength = 12
        Me.TexNumeroConyuge.Name = "TexNumeroConyuge"
        Me.TexNumeroConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumeroConyuge.Size = New System.Drawing.Size(113, 20)
        Me.TexNumeroConyuge.TabIndex = 38
        '
        'EqtNumeroConyuge
        '
        Me.EqtNumeroConyuge.AutoSize = True
        Me.EqtNumeroConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumeroConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumeroConyuge.Enabled = False
        Me.EqtNumeroConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumeroConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumeroConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumeroConyuge.Location = New System.Drawing.Point(16, 80)
        Me.EqtNumeroConyuge.Name = "EqtNumeroConyuge"
        Me.EqtNumeroConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumeroConyuge.Size = New System.Drawing.Size(50, 14)
        Me.EqtNumeroConyuge.TabIndex = 121
        Me.EqtNumeroConyuge.Text = "Número :"
        '
        'EqtTipoDocumentoConyuge
        '
        Me.EqtTipoDocumentoConyuge.AutoSize = True
        Me.EqtTipoDocumentoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTipoDocumentoConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTipoDocumentoConyuge.Enabled = False
        Me.EqtTipoDocumentoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTipoDocumentoConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTipoDocumentoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTipoDocumentoConyuge.Location = New System.Drawing.Point(16, 24)
        Me.EqtTipoDocumentoConyuge.Name = "EqtTipoDocumentoConyuge"
        Me.EqtTipoDocumentoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumentoConyuge.Size = New System.Drawing.Size(33, 14)
        Me.EqtTipoDocumentoConyuge.TabIndex = 120
        Me.EqtTipoDocumentoConyuge.Text = "Tipo :"
        '
        'TexNacionalidadConyuge
        '
        Me.TexNacionalidadConyuge.AcceptsReturn = True
        Me.TexNacionalidadConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNacionalidadConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacionalidadConyuge.Enabled = False
        Me.TexNacionalidadConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacionalidadConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacionalidadConyuge.Location = New System.Drawing.Point(80, 88)
        Me.TexNacionalidadConyuge.MaxLength = 20
        Me.TexNacionalidadConyuge.Name = "TexNacionalidadConyuge"
        Me.TexNacionalidadConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacionalidadConyuge.Size = New System.Drawing.Size(145, 20)
        Me.TexNacionalidadConyuge.TabIndex = 33
        '
        'TexNombreConyuge
        '
        Me.TexNombreConyuge.AcceptsReturn = True
        Me.TexNombreConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNombreConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombreConyuge.Enabled = False
        Me.TexNombreConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombreConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombreConyuge.Location = New System.Drawing.Point(120, 24)
        Me.TexNombreConyuge.MaxLength = 40
        Me.TexNombreConyuge.Name = "TexNombreConyuge"
        Me.TexNombreConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombreConyuge.Size = New System.Drawing.Size(265, 20)
        Me.TexNombreConyuge.TabIndex = 31
        '
        'TexNacimientoConyuge
        '
        Me.TexNacimientoConyuge.AcceptsReturn = True
        Me.TexNacimientoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNacimientoConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimientoConyuge.Enabled = False
        Me.TexNacimientoConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimientoConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimientoConyuge.Location = New System.Drawing.Point(104, 56)
        Me.TexNacimientoConyuge.MaxLength = 10
        Me.TexNacimientoConyuge.Name = "TexNacimientoConyuge"
        Me.TexNacimientoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimientoConyuge.Size = New System.Drawing.Size(81, 20)
        Me.TexNacimientoConyuge.TabIndex = 32
        '
        'EqtNacionalidadConyuge
        '
        Me.EqtNacionalidadConyuge.AutoSize = True
        Me.EqtNacionalidadConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacionalidadConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacionalidadConyuge.Enabled = False
        Me.EqtNacionalidadConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacionalidadConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacionalidadConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacionalidadConyuge.Location = New System.Drawing.Point(8, 88)
        Me.EqtNacionalidadConyuge.Name = "EqtNacionalidadConyuge"
        Me.EqtNacionalidadConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacionalidadConyuge.Size = New System.Drawing.Size(74, 14)
        Me.EqtNacionalidadConyuge.TabIndex = 101
        Me.EqtNacionalidadConyuge.Text = "Nacionalidad :"
        '
        'EqtNombreConyuge
        '
        Me.EqtNombreConyuge.AutoSize = True
        Me.EqtNombreConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombreConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombreConyuge.Enabled = False
        Me.EqtNombreConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombreConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombreConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombreConyuge.Location = New System.Drawing.Point(8, 24)
        Me.EqtNombreConyuge.Name = "EqtNombreConyuge"
        Me.EqtNombreConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombreConyuge.Size = New System.Drawing.Size(110, 14)
        Me.EqtNombreConyuge.TabIndex = 100
        Me.EqtNombreConyuge.Text = "Nombres y apellidos :"
        '
        'EqtFormatoNacimientoConyuge
        '
        Me.EqtFormatoNacimientoConyuge.AutoSize = True
        Me.EqtFormatoNacimientoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimientoConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimientoConyuge.Enabled = False
        Me.EqtFormatoNacimientoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimientoConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimientoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimientoConyuge.Location = New System.Drawing.Point(200, 56)
        Me.EqtFormatoNacimientoConyuge.Name = "EqtFormatoNacimientoConyuge"
        Me.EqtFormatoNacimientoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoConyuge.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoConyuge.TabIndex = 99
        Me.EqtFormatoNacimientoConyuge.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtNacimientoConyuge
        '
        Me.EqtNacimientoConyuge.AutoSize = True
        Me.EqtNacimientoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimientoConyuge.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimientoConyuge.Enabled = False
        Me.EqtNacimientoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacimientoConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimientoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimientoConyuge.Location = New System.Drawing.Point(8, 56)
        Me.EqtNacimientoConyuge.Name = "EqtNacimientoConyuge"
        Me.EqtNacimientoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimientoConyuge.Size = New System.Drawing.Size(97, 14)
        Me.EqtNacimientoConyuge.TabIndex = 98
        Me.EqtNacimientoConyuge.Text = "Fecha nacimiento :"
        '
        'DiseñoHijo
        '
        Me.DiseñoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoHijo.Controls.Add(Me.DiseñoDocumentoHijo)
        Me.DiseñoHijo.Controls.Add(Me.ListaHijoRegistro)
        Me.DiseñoHijo.Controls.Add(Me.TexObservacionHijo)
        Me.DiseñoHijo.Controls.Add(Me.BtnGuarDatHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtObservacionHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtHijoRegistrado)
        Me.DiseñoHijo.Controls.Add(Me.Image3)
        Me.DiseñoHijo.Controls.Add(Me.EqtFormatoNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNacimientoHijo)
        Me.DiseñoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoHijo.Location = New System.Drawing.Point(8, 176)
        Me.DiseñoHijo.Name = "DiseñoHijo"
        Me.DiseñoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoHijo.Size = New System.Drawing.Size(609, 245)
        Me.DiseñoHijo.TabIndex = 102
        Me.DiseñoHijo.TabStop = False
        Me.DiseñoHijo.Text = "Datos de nuevos hijos"
        '
        'DiseñoDocumentoHijo
        '
        Me.DiseñoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo0)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo1)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo2)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo3)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.TexNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtTipoDocumentoHijo)
        Me.DiseñoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoHijo.Location = New System.Drawing.Point(20, 81)
        Me.DiseñoDocumentoHijo.Name = "DiseñoDocumentoHijo"
        Me.DiseñoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoHijo.Size = New System.Drawing.Size(137, 129)
        Me.DiseñoDocumentoHijo.TabIndex = 124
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
        Me.OpnHijo0.TabIndex = 41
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
        Me.OpnHijo1.TabIndex = 42
        Me.OpnHijo1.TabStop = True
        Me.OpnHijo1.UseVisualStyleBackColor = False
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
        Me.OpnHijo2.TabIndex = 43
        Me.OpnHijo2.TabStop = True
        Me.OpnHijo2.UseVisualStyleBackColor = False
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
        Me.OpnHijo3.TabIndex = 44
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
        Me.TexNumeroHijo.TabIndex = 45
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
        Me.EqtNumeroHijo.Size = New System.Drawing.Size(50, 14)
        Me.EqtNumeroHijo.TabIndex = 125
        Me.EqtNumeroHijo.Text = "Número :"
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
        Me.EqtTipoDocumentoHijo.TabIndex = 124
        Me.EqtTipoDocumentoHijo.Text = "Tipo :"
        '
        'ListaHijoRegistro
        '
        Me.ListaHijoRegistro.BackColor = System.Drawing.SystemColors.Window
        Me.ListaHijoRegistro.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaHijoRegistro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaHijoRegistro.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaHijoRegistro.ItemHeight = 14
        Me.ListaHijoRegistro.Location = New System.Drawing.Point(256, 112)
        Me.ListaHijoRegistro.Name = "ListaHijoRegistro"
        Me.ListaHijoRegistro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaHijoRegistro.Size = New System.Drawing.Size(329, 74)
        Me.ListaHijoRegistro.TabIndex = 59
        '
        'TexObservacionHijo
        '
        Me.TexObservacionHijo.AcceptsReturn = True
        Me.TexObservacionHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexObservacionHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacionHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacionHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacionHijo.Location = New System.Drawing.Point(96, 216)
        Me.TexObservacionHijo.MaxLength = 0
        Me.TexObservacionHijo.Name = "TexObservacionHijo"
        Me.TexObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacionHijo.Size = New System.Drawing.Size(497, 20)
        Me.TexObservacionHijo.TabIndex = 46
        '
        'BtnGuarDatHijo
        '
        Me.BtnGuarDatHijo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatHijo.Location = New System.Drawing.Point(488, 56)
        Me.BtnGuarDatHijo.Name = "BtnGuarDatHijo"
        Me.BtnGuarDatHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatHijo.Size = New System.Drawing.Size(97, 25)
        Me.BtnGuarDatHijo.TabIndex = 58
        Me.BtnGuarDatHijo.Text = "&Guardar datos"
        Me.BtnGuarDatHijo.UseVisualStyleBackColor = False
        '
        'TexNombreHijo
        '
        Me.TexNombreHijo.AcceptsReturn = True
        Me.TexNombreHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexNombreHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombreHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombreHijo.Location = New System.Drawing.Point(120, 24)
        Me.TexNombreHijo.MaxLength = 45
        Me.TexNombreHijo.Name = "TexNombreHijo"
        Me.TexNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombreHijo.Size = New System.Drawing.Size(233, 20)
        Me.TexNombreHijo.TabIndex = 39
        '
        'TexNacimientoHijo
        '
        Me.TexNacimientoHijo.AcceptsReturn = True
        Me.TexNacimientoHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexNacimientoHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimientoHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimientoHijo.Location = New System.Drawing.Point(120, 56)
        Me.TexNacimientoHijo.MaxLength = 10
        Me.TexNacimientoHijo.Name = "TexNacimientoHijo"
        Me.TexNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimientoHijo.Size = New System.Drawing.Size(65, 20)
        Me.TexNacimientoHijo.TabIndex = 40
        '
        'EqtObservacionHijo
        '
        Me.EqtObservacionHijo.AutoSize = True
        Me.EqtObservacionHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacionHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacionHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacionHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacionHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacionHijo.Location = New System.Drawing.Point(8, 216)
        Me.EqtObservacionHijo.Name = "EqtObservacionHijo"
        Me.EqtObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacionHijo.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacionHijo.TabIndex = 107
        Me.EqtObservacionHijo.Text = "Observaciones :"
        '
        'EqtHijoRegistrado
        '
        Me.EqtHijoRegistrado.AutoSize = True
        Me.EqtHijoRegistrado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtHijoRegistrado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtHijoRegistrado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtHijoRegistrado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtHijoRegistrado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtHijoRegistrado.Location = New System.Drawing.Point(256, 96)
        Me.EqtHijoRegistrado.Name = "EqtHijoRegistrado"
        Me.EqtHijoRegistrado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtHijoRegistrado.Size = New System.Drawing.Size(219, 14)
        Me.EqtHijoRegistrado.TabIndex = 106
        Me.EqtHijoRegistrado.Text = "Nombres de los hijos con datos guardados :"
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(520, 16)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 123
        Me.Image3.TabStop = False
        '
        'EqtFormatoNacimientoHijo
        '
        Me.EqtFormatoNacimientoHijo.AutoSize = True
        Me.EqtFormatoNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimientoHijo.Location = New System.Drawing.Point(192, 56)
        Me.EqtFormatoNacimientoHijo.Name = "EqtFormatoNacimientoHijo"
        Me.EqtFormatoNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoHijo.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoHijo.TabIndex = 105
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
        Me.EqtNombreHijo.TabIndex = 104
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
        Me.EqtNacimientoHijo.TabIndex = 103
        Me.EqtNacimientoHijo.Text = "Fecha nacimiento :"
        '
        'OrejaEmpleadoTabPage3
        '
        Me.OrejaEmpleadoTabPage3.Controls.Add(Me.TblConceptoNuevo)
        Me.OrejaEmpleadoTabPage3.Controls.Add(Me.DiseñoConceptoRegistrado)
        Me.OrejaEmpleadoTabPage3.Controls.Add(Me.EqtConceptoNuevo)
        Me.OrejaEmpleadoTabPage3.Location = New System.Drawing.Point(4, 22)
        Me.OrejaEmpleadoTabPage3.Name = "OrejaEmpleadoTabPage3"
        Me.OrejaEmpleadoTabPage3.Size = New System.Drawing.Size(619, 430)
        Me.OrejaEmpleadoTabPage3.TabIndex = 3
        Me.OrejaEmpleadoTabPage3.Text = "Enlace concepto"
        '
        'TblConceptoNuevo
        '
        Me.TblConceptoNuevo.Location = New System.Drawing.Point(16, 296)
        Me.TblConceptoNuevo.MultiSelect = False
        Me.TblConceptoNuevo.Name = "TblConceptoNuevo"
        Me.TblConceptoNuevo.Size = New System.Drawing.Size(592, 120)
        Me.TblConceptoNuevo.TabIndex = 116
        Me.TblConceptoNuevo.UseCompatibleStateImageBehavior = False
        Me.TblConceptoNuevo.View = System.Windows.Forms.View.Details
        '
        'DiseñoConceptoRegistrado
        '
        Me.DiseñoConceptoRegistrado.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.TblConceptoDisponible)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.TexOrdenConcepto)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.BtnFormula0)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.BtnFormula1)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.TexMulti)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.BtnGuarDatConcepto)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.TexValor)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.ChcDesactivado)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.ChcAlternativo)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.EqtOrdenConcepto)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.EqtMultiplicador)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.EqtConceptoDisponible)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.Image4)
        Me.DiseñoConceptoRegistrado.Controls.Add(Me.EqtValor)
        Me.DiseñoConceptoRegistrado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoConceptoRegistrado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoConceptoRegistrado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoConceptoRegistrado.Location = New System.Drawing.Point(8, 8)
        Me.DiseñoConceptoRegistrado.Name = "DiseñoConceptoRegistrado"
        Me.DiseñoConceptoRegistrado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoConceptoRegistrado.Size = New System.Drawing.Size(609, 265)
        Me.DiseñoConceptoRegistrado.TabIndex = 110
        Me.DiseñoConceptoRegistrado.TabStop = False
        Me.DiseñoConceptoRegistrado.Text = "Nuevos conceptos"
        '
        'TblConceptoDisponible
        '
        Me.TblConceptoDisponible.HideSelection = False
        Me.TblConceptoDisponible.Location = New System.Drawing.Point(16, 40)
        Me.TblConceptoDisponible.MultiSelect = False
        Me.TblConceptoDisponible.Name = "TblConceptoDisponible"
        Me.TblConceptoDisponible.Size = New System.Drawing.Size(472, 128)
        Me.TblConceptoDisponible.TabIndex = 128
        Me.TblConceptoDisponible.UseCompatibleStateImageBehavior = False
        Me.TblConceptoDisponible.View = System.Windows.Forms.View.Details
        '
        'TexOrdenConcepto
        '
        Me.TexOrdenConcepto.AcceptsReturn = True
        Me.TexOrdenConcepto.BackColor = System.Drawing.SystemColors.Window
        Me.TexOrdenConcepto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexOrdenConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexOrdenConcepto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexOrdenConcepto.Location = New System.Drawing.Point(504, 152)
        Me.TexOrdenConcepto.MaxLength = 0
        Me.TexOrdenConcepto.Name = "TexOrdenConcepto"
        Me.TexOrdenConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexOrdenConcepto.Size = New System.Drawing.Size(89, 20)
        Me.TexOrdenConcepto.TabIndex = 54
        '
        'BtnFormula0
        '
        Me.BtnFormula0.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormula0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormula0.Enabled = False
        Me.BtnFormula0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormula0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormula0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormula0.Location = New System.Drawing.Point(464, 184)
        Me.BtnFormula0.Name = "BtnFormula0"
        Me.BtnFormula0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormula0.Size = New System.Drawing.Size(129, 25)
        Me.BtnFormula0.TabIndex = 49
        Me.BtnFormula0.Text = "Editar Fórmula &Multi."
        Me.BtnFormula0.UseVisualStyleBackColor = False
        '
        'BtnFormula1
        '
        Me.BtnFormula1.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormula1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormula1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormula1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormula1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormula1.Location = New System.Drawing.Point(464, 232)
        Me.BtnFormula1.Name = "BtnFormula1"
        Me.BtnFormula1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormula1.Size = New System.Drawing.Size(129, 25)
        Me.BtnFormula1.TabIndex = 51
        Me.BtnFormula1.Text = "Editar fórmula &Valor"
        Me.BtnFormula1.UseVisualStyleBackColor = False
        '
        'TexMulti
        '
        Me.TexMulti.AcceptsReturn = True
        Me.TexMulti.BackColor = System.Drawing.SystemColors.Window
        Me.TexMulti.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexMulti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexMulti.Location = New System.Drawing.Point(16, 192)
        Me.TexMulti.MaxLength = 200
        Me.TexMulti.Name = "TexMulti"
        Me.TexMulti.ReadOnly = True
        Me.TexMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexMulti.Size = New System.Drawing.Size(441, 20)
        Me.TexMulti.TabIndex = 48
        '
        'BtnGuarDatConcepto
        '
        Me.BtnGuarDatConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatConcepto.Location = New System.Drawing.Point(496, 56)
        Me.BtnGuarDatConcepto.Name = "BtnGuarDatConcepto"
        Me.BtnGuarDatConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatConcepto.Size = New System.Drawing.Size(105, 25)
        Me.BtnGuarDatConcepto.TabIndex = 112
        Me.BtnGuarDatConcepto.Text = "&Enlazar concepto"
        Me.BtnGuarDatConcepto.UseVisualStyleBackColor = False
        '
        'TexValor
        '
        Me.TexValor.AcceptsReturn = True
        Me.TexValor.BackColor = System.Drawing.SystemColors.Window
        Me.TexValor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValor.Location = New System.Drawing.Point(16, 240)
        Me.TexValor.MaxLength = 200
        Me.TexValor.Name = "TexValor"
        Me.TexValor.ReadOnly = True
        Me.TexValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValor.Size = New System.Drawing.Size(441, 20)
        Me.TexValor.TabIndex = 50
        '
        'ChcDesactivado
        '
        Me.ChcDesactivado.BackColor = System.Drawing.SystemColors.Control
        Me.ChcDesactivado.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcDesactivado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcDesactivado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcDesactivado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcDesactivado.Location = New System.Drawing.Point(504, 112)
        Me.ChcDesactivado.Name = "ChcDesactivado"
        Me.ChcDesactivado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcDesactivado.Size = New System.Drawing.Size(88, 17)
        Me.ChcDesactivado.TabIndex = 53
        Me.ChcDesactivado.Text = "Desactivado"
        Me.ChcDesactivado.UseVisualStyleBackColor = False
        '
        'ChcAlternativo
        '
        Me.ChcAlternativo.BackColor = System.Drawing.SystemColors.Control
        Me.ChcAlternativo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcAlternativo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcAlternativo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcAlternativo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcAlternativo.Location = New System.Drawing.Point(504, 88)
        Me.ChcAlternativo.Name = "ChcAlternativo"
        Me.ChcAlternativo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcAlternativo.Size = New System.Drawing.Size(80, 17)
        Me.ChcAlternativo.TabIndex = 52
        Me.ChcAlternativo.Text = "Alternativo"
        Me.ChcAlternativo.UseVisualStyleBackColor = False
        '
        'EqtOrdenConcepto
        '
        Me.EqtOrdenConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtOrdenConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtOrdenConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtOrdenConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtOrdenConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtOrdenConcepto.Location = New System.Drawing.Point(504, 136)
        Me.EqtOrdenConcepto.Name = "EqtOrdenConcepto"
        Me.EqtOrdenConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtOrdenConcepto.Size = New System.Drawing.Size(41, 17)
        Me.EqtOrdenConcepto.TabIndex = 126
        Me.EqtOrdenConcepto.Text = "Orden :"
        '
        'EqtMultiplicador
        '
        Me.EqtMultiplicador.AutoSize = True
        Me.EqtMultiplicador.BackColor = System.Drawing.SystemColors.Control
        Me.EqtMultiplicador.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtMultiplicador.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtMultiplicador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtMultiplicador.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtMultiplicador.Location = New System.Drawing.Point(16, 176)
        Me.EqtMultiplicador.Name = "EqtMultiplicador"
        Me.EqtMultiplicador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtMultiplicador.Size = New System.Drawing.Size(122, 14)
        Me.EqtMultiplicador.TabIndex = 114
        Me.EqtMultiplicador.Text = "Multiplicador a agregar :"
        '
        'EqtConceptoDisponible
        '
        Me.EqtConceptoDisponible.AutoSize = True
        Me.EqtConceptoDisponible.BackColor = System.Drawing.SystemColors.Control
        Me.EqtConceptoDisponible.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtConceptoDisponible.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtConceptoDisponible.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtConceptoDisponible.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtConceptoDisponible.Location = New System.Drawing.Point(16, 24)
        Me.EqtConceptoDisponible.Name = "EqtConceptoDisponible"
        Me.EqtConceptoDisponible.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtConceptoDisponible.Size = New System.Drawing.Size(113, 14)
        Me.EqtConceptoDisponible.TabIndex = 113
        Me.EqtConceptoDisponible.Text = "Conceptos a enlazar :"
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Location = New System.Drawing.Point(536, 16)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(32, 32)
        Me.Image4.TabIndex = 127
        Me.Image4.TabStop = False
        '
        'EqtValor
        '
        Me.EqtValor.AutoSize = True
        Me.EqtValor.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValor.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValor.Location = New System.Drawing.Point(16, 224)
        Me.EqtValor.Name = "EqtValor"
        Me.EqtValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValor.Size = New System.Drawing.Size(112, 14)
        Me.EqtValor.TabIndex = 111
        Me.EqtValor.Text = "Valor a agregar en $ :"
        '
        'EqtConceptoNuevo
        '
        Me.EqtConceptoNuevo.AutoSize = True
        Me.EqtConceptoNuevo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtConceptoNuevo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtConceptoNuevo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtConceptoNuevo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtConceptoNuevo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtConceptoNuevo.Location = New System.Drawing.Point(16, 280)
        Me.EqtConceptoNuevo.Name = "EqtConceptoNuevo"
        Me.EqtConceptoNuevo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtConceptoNuevo.Size = New System.Drawing.Size(178, 14)
        Me.EqtConceptoNuevo.TabIndex = 115
        Me.EqtConceptoNuevo.Text = "Conceptos enlazados al empleado :"
        '
        'BtnGuarDat
        '
        Me.BtnGuarDat.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDat.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDat.Location = New System.Drawing.Point(648, 48)
        Me.BtnGuarDat.Name = "BtnGuarDat"
        Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDat.Size = New System.Drawing.Size(105, 25)
        Me.BtnGuarDat.TabIndex = 56
        Me.BtnGuarDat.Text = "&Guardar datos"
        Me.BtnGuarDat.UseVisualStyleBackColor = False
        '
        'Image7
        '
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Location = New System.Drawing.Point(688, 8)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.TabIndex = 58
        Me.Image7.TabStop = False
        '
        'EqtLegajo
        '
        Me.EqtLegajo.AutoSize = True
        Me.EqtLegajo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLegajo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLegajo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLegajo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLegajo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLegajo.Location = New System.Drawing.Point(456, 8)
        Me.EqtLegajo.Name = "EqtLegajo"
        Me.EqtLegajo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLegajo.Size = New System.Drawing.Size(114, 14)
        Me.EqtLegajo.TabIndex = 108
        Me.EqtLegajo.Text = "Número de legajo (R) :"
        '
        'EqtApellido
        '
        Me.EqtApellido.AutoSize = True
        Me.EqtApellido.BackColor = System.Drawing.SystemColors.Control
        Me.EqtApellido.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtApellido.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtApellido.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtApellido.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtApellido.Location = New System.Drawing.Point(8, 8)
        Me.EqtApellido.Name = "EqtApellido"
        Me.EqtApellido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtApellido.Size = New System.Drawing.Size(69, 14)
        Me.EqtApellido.TabIndex = 91
        Me.EqtApellido.Text = "Apellido (R) :"
        '
        'EqtNombre
        '
        Me.EqtNombre.AutoSize = True
        Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombre.Location = New System.Drawing.Point(240, 8)
        Me.EqtNombre.Name = "EqtNombre"
        Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombre.Size = New System.Drawing.Size(74, 14)
        Me.EqtNombre.TabIndex = 90
        Me.EqtNombre.Text = "Nombres (R) :"
        '
        'NEmpleado
        '
        Me.AcceptButton = Me.BtnGuarDat
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(776, 524)
        Me.Controls.Add(Me.TexLegajo)
        Me.Controls.Add(Me.TexApellido)
        Me.Controls.Add(Me.TexNombre)
        Me.Controls.Add(Me.EqtLegajo)
        Me.Controls.Add(Me.EqtApellido)
        Me.Controls.Add(Me.EqtNombre)
        Me.Controls.Add(Me.OrejaEmpleado)
        Me.Controls.Add(Me.BtnGuarDat)
        Me.Controls.Add(Me.Image7)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "NEmpleado"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Nuevo empleado"
        Me.OrejaEmpleado.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage0.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage0.PerformLayout()
        Me.DiseñoDocumento.ResumeLayout(False)
        Me.DiseñoDocumento.PerformLayout()
        Me.OrejaEmpleadoTabPage1.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage1.PerformLayout()
        Me.DisSIJP.ResumeLayout(False)
        Me.DisSIJP.PerformLayout()
        Me.DiseñoJubilacion.ResumeLayout(False)
        Me.DiseñoContratacion.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage2.ResumeLayout(False)
        Me.DisConyuge.ResumeLayout(False)
        Me.DisConyuge.PerformLayout()
        Me.DiseñoDocumentoConyuge.ResumeLayout(False)
        Me.DiseñoDocumentoConyuge.PerformLayout()
        Me.DiseñoHijo.ResumeLayout(False)
        Me.DiseñoHijo.PerformLayout()
        Me.DiseñoDocumentoHijo.ResumeLayout(False)
        Me.DiseñoDocumentoHijo.PerformLayout()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OrejaEmpleadoTabPage3.ResumeLayout(False)
        Me.OrejaEmpleadoTabPage3.PerformLayout()
        Me.DiseñoConceptoRegistrado.ResumeLayout(False)
        Me.DiseñoConceptoRegistrado.PerformLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
