Partial Class MEmpleado
    Inherits System.Windows.Forms.Form
#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MEmpleado))
        Me.BtnEliminar = New System.Windows.Forms.Button
        Me.CmbEmpleado = New System.Windows.Forms.ComboBox
        Me.BtnGuarDat = New System.Windows.Forms.Button
        Me.OrejaEmpleado = New System.Windows.Forms.TabControl
        Me._OrejaEmpleado_TabPage0 = New System.Windows.Forms.TabPage
        Me.EqtCivil = New System.Windows.Forms.Label
        Me.EqtNacionalidad = New System.Windows.Forms.Label
        Me.EqtFormatoNacimiento = New System.Windows.Forms.Label
        Me.EqtNacimiento = New System.Windows.Forms.Label
        Me.EqtTelefono = New System.Windows.Forms.Label
        Me.EqtProvincia = New System.Windows.Forms.Label
        Me.EqtCP = New System.Windows.Forms.Label
        Me.EqtLocalidad = New System.Windows.Forms.Label
        Me.EqtDomicilio = New System.Windows.Forms.Label
        Me.EqtNombre = New System.Windows.Forms.Label
        Me.EqtApellido = New System.Windows.Forms.Label
        Me.EqtEmail = New System.Windows.Forms.Label
        Me.CmbCivil = New System.Windows.Forms.ComboBox
        Me.TexNacionalidad = New System.Windows.Forms.TextBox
        Me.TexNacimiento = New System.Windows.Forms.TextBox
        Me.TexTelefono = New System.Windows.Forms.TextBox
        Me.TexCP = New System.Windows.Forms.TextBox
        Me.TexLocalidad = New System.Windows.Forms.TextBox
        Me.TexDomicilio = New System.Windows.Forms.TextBox
        Me.DiseñoDocumento = New System.Windows.Forms.GroupBox
        Me.OpnEmpleado0 = New System.Windows.Forms.RadioButton
        Me.OpnEmpleado1 = New System.Windows.Forms.RadioButton
        Me.OpnEmpleado2 = New System.Windows.Forms.RadioButton
        Me.OpnEmpleado3 = New System.Windows.Forms.RadioButton
        Me.TexNumero = New System.Windows.Forms.TextBox
        Me.EqtNumero = New System.Windows.Forms.Label
        Me.EqtTipoDocumento = New System.Windows.Forms.Label
        Me.TexApellido = New System.Windows.Forms.TextBox
        Me.TexNombre = New System.Windows.Forms.TextBox
        Me.TexEmail = New System.Windows.Forms.TextBox
        Me.CmbProvincia = New System.Windows.Forms.ComboBox
        Me._OrejaEmpleado_TabPage1 = New System.Windows.Forms.TabPage
        Me.BtnCentroCostoRapido = New System.Windows.Forms.Button
        Me.CmbCentroCosto = New System.Windows.Forms.ComboBox
        Me.EqtCentroCosto = New System.Windows.Forms.Label
        Me.BtnCategoriaRapido = New System.Windows.Forms.Button
        Me.BtnValidar = New System.Windows.Forms.Button
        Me.CmbRemuneracionAsignada = New System.Windows.Forms.ComboBox
        Me.EqtRemuneracionAsignada = New System.Windows.Forms.Label
        Me.TexCargo = New System.Windows.Forms.TextBox
        Me.CmbOSocial = New System.Windows.Forms.ComboBox
        Me.DisSIJP = New System.Windows.Forms.GroupBox
        Me.CmbSituacion = New System.Windows.Forms.ComboBox
        Me.CmbCondicion = New System.Windows.Forms.ComboBox
        Me.CmbActividad = New System.Windows.Forms.ComboBox
        Me.CmbZona = New System.Windows.Forms.ComboBox
        Me.CmbContratacion = New System.Windows.Forms.ComboBox
        Me.EqtSituacion = New System.Windows.Forms.Label
        Me.EqtCondicion = New System.Windows.Forms.Label
        Me.EqtActividad = New System.Windows.Forms.Label
        Me.EqtZona = New System.Windows.Forms.Label
        Me.EqtContratacion = New System.Windows.Forms.Label
        Me.TexEgreso = New System.Windows.Forms.TextBox
        Me.CmbTurno = New System.Windows.Forms.ComboBox
        Me.TexSector = New System.Windows.Forms.TextBox
        Me.TexSindicato = New System.Windows.Forms.TextBox
        Me.CmbCategoria = New System.Windows.Forms.ComboBox
        Me.TexObra = New System.Windows.Forms.TextBox
        Me.TexCUIL = New System.Windows.Forms.TextBox
        Me.TexAFJP = New System.Windows.Forms.TextBox
        Me.TexObservacion = New System.Windows.Forms.TextBox
        Me.TexOrden = New System.Windows.Forms.TextBox
        Me.TexIngreso = New System.Windows.Forms.TextBox
        Me.DiseñoContratacion = New System.Windows.Forms.GroupBox
        Me.OpnMensual = New System.Windows.Forms.RadioButton
        Me.OpnJornal = New System.Windows.Forms.RadioButton
        Me.DiseñoJubilacion = New System.Windows.Forms.GroupBox
        Me.OpnEstado = New System.Windows.Forms.RadioButton
        Me.OpnPrivada = New System.Windows.Forms.RadioButton
        Me.EtiqutaOSocial = New System.Windows.Forms.Label
        Me.EqtEgreso = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EqtRequeridoCUIL = New System.Windows.Forms.Label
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
        Me._OrejaEmpleado_TabPage2 = New System.Windows.Forms.TabPage
        Me.DiseñoConyuge = New System.Windows.Forms.GroupBox
        Me.DiseñoDocumentoConyuge = New System.Windows.Forms.GroupBox
        Me.TexNumeroConyuge = New System.Windows.Forms.TextBox
        Me.OpnConyuge2 = New System.Windows.Forms.RadioButton
        Me.OpnConyuge1 = New System.Windows.Forms.RadioButton
        Me.OpnConyuge3 = New System.Windows.Forms.RadioButton
        Me.OpnConyuge0 = New System.Windows.Forms.RadioButton
        Me.EqtTipoDocumentoConyuge = New System.Windows.Forms.Label
        Me.EqtNumeroConyuge = New System.Windows.Forms.Label
        Me.TexNacimientoConyuge = New System.Windows.Forms.TextBox
        Me.TexNombreConyuge = New System.Windows.Forms.TextBox
        Me.TexNacionalidadConyuge = New System.Windows.Forms.TextBox
        Me.EqtNacimientoConyuge = New System.Windows.Forms.Label
        Me.EqtFormatoNacimientoConyuge = New System.Windows.Forms.Label
        Me.EqtNombreConyuge = New System.Windows.Forms.Label
        Me.EqtNacionalidadConyuge = New System.Windows.Forms.Label
        Me.DiseñoHijo = New System.Windows.Forms.GroupBox
        Me.DiseñoDocumentoHijo = New System.Windows.Forms.GroupBox
        Me.TexNumeroHijo = New System.Windows.Forms.TextBox
        Me.OpnHijo3 = New System.Windows.Forms.RadioButton
        Me.OpnHijo2 = New System.Windows.Forms.RadioButton
        Me.OpnHijo1 = New System.Windows.Forms.RadioButton
        Me.OpnHijo0 = New System.Windows.Forms.RadioButton
        Me.EqtTipoDocumentoHijo = New System.Windows.Forms.Label
        Me.EqtNumeroHijo = New System.Windows.Forms.Label
        Me.BtnElimnarHijo = New System.Windows.Forms.Button
        Me.TblHijo = New System.Windows.Forms.ListView
        Me.TexNacimientoHijo = New System.Windows.Forms.TextBox
        Me.TexNombreHijo = New System.Windows.Forms.TextBox
        Me.BtnGuarDatHijo = New System.Windows.Forms.Button
        Me.TexObservacionHijo = New System.Windows.Forms.TextBox
        Me.EqtNacimientoHijo = New System.Windows.Forms.Label
        Me.EqtNombreHijo = New System.Windows.Forms.Label
        Me.EqtFormatoNacimientoHijo = New System.Windows.Forms.Label
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.EqtHijoRegistrado = New System.Windows.Forms.Label
        Me.EqtObservacionHijo = New System.Windows.Forms.Label
        Me._OrejaEmpleado_TabPage3 = New System.Windows.Forms.TabPage
        Me.DisComentario = New System.Windows.Forms.GroupBox
        Me.EqtComentario = New System.Windows.Forms.Label
        Me.TblConceptoActual = New System.Windows.Forms.ListView
        Me.EqtValorActual = New System.Windows.Forms.Label
        Me.EqtMultiActual = New System.Windows.Forms.Label
        Me.Image5 = New System.Windows.Forms.PictureBox
        Me.Image6 = New System.Windows.Forms.PictureBox
        Me.EqtConcepto = New System.Windows.Forms.Label
        Me.EqtOrdenConceptoActual = New System.Windows.Forms.Label
        Me.TexValorActual = New System.Windows.Forms.TextBox
        Me.TexMultiActual = New System.Windows.Forms.TextBox
        Me.BtnFormulaB = New System.Windows.Forms.Button
        Me.BtnFormulaA = New System.Windows.Forms.Button
        Me.ChcAlternativoActual = New System.Windows.Forms.CheckBox
        Me.ChcDesactivadoActual = New System.Windows.Forms.CheckBox
        Me.BtnGuarDatActual = New System.Windows.Forms.Button
        Me.BtnEliminarConcepto = New System.Windows.Forms.Button
        Me.TexOrdenConceptoActual = New System.Windows.Forms.TextBox
        Me._OrejaEmpleado_TabPage4 = New System.Windows.Forms.TabPage
        Me.TblConceptoDisponible = New System.Windows.Forms.ListView
        Me.EqtMultiplicador = New System.Windows.Forms.Label
        Me.EqtConceptoDisponible = New System.Windows.Forms.Label
        Me.Image4 = New System.Windows.Forms.PictureBox
        Me.EqtValor = New System.Windows.Forms.Label
        Me.EqtOrdenConcepto = New System.Windows.Forms.Label
        Me.BtnFormula0 = New System.Windows.Forms.Button
        Me.BtnFormula1 = New System.Windows.Forms.Button
        Me.TexMulti = New System.Windows.Forms.TextBox
        Me.BtnGuarDatConcepto = New System.Windows.Forms.Button
        Me.TexValor = New System.Windows.Forms.TextBox
        Me.ChcDesactivado = New System.Windows.Forms.CheckBox
        Me.ChcAlternativo = New System.Windows.Forms.CheckBox
        Me.TexOrdenConcepto = New System.Windows.Forms.TextBox
        Me._OrejaEmpleado_TabPage5 = New System.Windows.Forms.TabPage
        Me.TblCampo = New System.Windows.Forms.ListView
        Me.Image8 = New System.Windows.Forms.PictureBox
        Me.EqtCampo = New System.Windows.Forms.Label
        Me.EqtNumerico = New System.Windows.Forms.Label
        Me.EqtAlfanumerico = New System.Windows.Forms.Label
        Me.BtnGuarDatCampo = New System.Windows.Forms.Button
        Me.TexValorNumerico = New System.Windows.Forms.TextBox
        Me.TexValorAlfanumerico = New System.Windows.Forms.TextBox
        Me.BtnFormulaCampo = New System.Windows.Forms.Button
        Me.Image7 = New System.Windows.Forms.PictureBox
        Me.EqtEmpleado = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.OrejaEmpleado.SuspendLayout()
        Me._OrejaEmpleado_TabPage0.SuspendLayout()
        Me.DiseñoDocumento.SuspendLayout()
        Me._OrejaEmpleado_TabPage1.SuspendLayout()
        Me.DisSIJP.SuspendLayout()
        Me.DiseñoContratacion.SuspendLayout()
        Me.DiseñoJubilacion.SuspendLayout()
        Me._OrejaEmpleado_TabPage2.SuspendLayout()
        Me.DiseñoConyuge.SuspendLayout()
        Me.DiseñoDocumentoConyuge.SuspendLayout()
        Me.DiseñoHijo.SuspendLayout()
        Me.DiseñoDocumentoHijo.SuspendLayout()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._OrejaEmpleado_TabPage3.SuspendLayout()
        Me.DisComentario.SuspendLayout()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._OrejaEmpleado_TabPage4.SuspendLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me._OrejaEmpleado_TabPage5.SuspendLayout()
        CType(Me.Image8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEliminar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEliminar.Location = New System.Drawing.Point(648, 136)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(105, 25)
        Me.BtnEliminar.TabIndex = 83
        Me.BtnEliminar.Text = "&Eliminar datos"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'CmbEmpleado
        '
        Me.CmbEmpleado.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleado.Location = New System.Drawing.Point(152, 8)
        Me.CmbEmpleado.Name = "CmbEmpleado"
        Me.CmbEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleado.Size = New System.Drawing.Size(313, 22)
        Me.CmbEmpleado.TabIndex = 0
        '
        'BtnGuarDat
        '
        Me.BtnGuarDat.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDat.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDat.Location = New System.Drawing.Point(648, 56)
        Me.BtnGuarDat.Name = "BtnGuarDat"
        Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDat.Size = New System.Drawing.Size(105, 25)
        Me.BtnGuarDat.TabIndex = 82
        Me.BtnGuarDat.Text = "&Modificar datos"
        Me.BtnGuarDat.UseVisualStyleBackColor = False
        '
        'OrejaEmpleado
        '
        Me.OrejaEmpleado.Controls.Add(Me._OrejaEmpleado_TabPage0)
        Me.OrejaEmpleado.Controls.Add(Me._OrejaEmpleado_TabPage1)
        Me.OrejaEmpleado.Controls.Add(Me._OrejaEmpleado_TabPage2)
        Me.OrejaEmpleado.Controls.Add(Me._OrejaEmpleado_TabPage3)
        Me.OrejaEmpleado.Controls.Add(Me._OrejaEmpleado_TabPage4)
        Me.OrejaEmpleado.Controls.Add(Me._OrejaEmpleado_TabPage5)
        Me.OrejaEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OrejaEmpleado.ItemSize = New System.Drawing.Size(42, 18)
        Me.OrejaEmpleado.Location = New System.Drawing.Point(8, 40)
        Me.OrejaEmpleado.Name = "OrejaEmpleado"
        Me.OrejaEmpleado.SelectedIndex = 0
        Me.OrejaEmpleado.Size = New System.Drawing.Size(627, 465)
        Me.OrejaEmpleado.TabIndex = 17
        '
        '_OrejaEmpleado_TabPage0
        '
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtCivil)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtNacionalidad)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtFormatoNacimiento)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtNacimiento)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtTelefono)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtProvincia)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtCP)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtLocalidad)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtDomicilio)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtNombre)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtApellido)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.EqtEmail)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.CmbCivil)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexNacionalidad)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexNacimiento)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexTelefono)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexCP)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexLocalidad)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexDomicilio)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.DiseñoDocumento)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexApellido)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexNombre)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.TexEmail)
        Me._OrejaEmpleado_TabPage0.Controls.Add(Me.CmbProvincia)
        Me._OrejaEmpleado_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._OrejaEmpleado_TabPage0.Name = "_OrejaEmpleado_TabPage0"
        Me._OrejaEmpleado_TabPage0.Size = New System.Drawing.Size(619, 439)
        Me._OrejaEmpleado_TabPage0.TabIndex = 0
        Me._OrejaEmpleado_TabPage0.Text = "D. personales"
        '
        'EqtCivil
        '
        Me.EqtCivil.AutoSize = True
        Me.EqtCivil.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCivil.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCivil.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCivil.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCivil.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCivil.Location = New System.Drawing.Point(24, 304)
        Me.EqtCivil.Name = "EqtCivil"
        Me.EqtCivil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCivil.Size = New System.Drawing.Size(67, 14)
        Me.EqtCivil.TabIndex = 113
        Me.EqtCivil.Text = "Estado civil :"
        '
        'EqtNacionalidad
        '
        Me.EqtNacionalidad.AutoSize = True
        Me.EqtNacionalidad.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacionalidad.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacionalidad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacionalidad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacionalidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacionalidad.Location = New System.Drawing.Point(24, 272)
        Me.EqtNacionalidad.Name = "EqtNacionalidad"
        Me.EqtNacionalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacionalidad.Size = New System.Drawing.Size(74, 14)
        Me.EqtNacionalidad.TabIndex = 114
        Me.EqtNacionalidad.Text = "Nacionalidad :"
        '
        'EqtFormatoNacimiento
        '
        Me.EqtFormatoNacimiento.AutoSize = True
        Me.EqtFormatoNacimiento.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimiento.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimiento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimiento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimiento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimiento.Location = New System.Drawing.Point(224, 336)
        Me.EqtFormatoNacimiento.Name = "EqtFormatoNacimiento"
        Me.EqtFormatoNacimiento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimiento.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimiento.TabIndex = 115
        Me.EqtFormatoNacimiento.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtNacimiento
        '
        Me.EqtNacimiento.AutoSize = True
        Me.EqtNacimiento.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimiento.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimiento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacimiento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimiento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimiento.Location = New System.Drawing.Point(24, 336)
        Me.EqtNacimiento.Name = "EqtNacimiento"
        Me.EqtNacimiento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimiento.Size = New System.Drawing.Size(112, 14)
        Me.EqtNacimiento.TabIndex = 116
        Me.EqtNacimiento.Text = "Fecha de nacimiento :"
        '
        'EqtTelefono
        '
        Me.EqtTelefono.AutoSize = True
        Me.EqtTelefono.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTelefono.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTelefono.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTelefono.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTelefono.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTelefono.Location = New System.Drawing.Point(24, 208)
        Me.EqtTelefono.Name = "EqtTelefono"
        Me.EqtTelefono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTelefono.Size = New System.Drawing.Size(60, 14)
        Me.EqtTelefono.TabIndex = 117
        Me.EqtTelefono.Text = "Teléfonos :"
        '
        'EqtProvincia
        '
        Me.EqtProvincia.AutoSize = True
        Me.EqtProvincia.BackColor = System.Drawing.SystemColors.Control
        Me.EqtProvincia.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtProvincia.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtProvincia.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtProvincia.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtProvincia.Location = New System.Drawing.Point(224, 168)
        Me.EqtProvincia.Name = "EqtProvincia"
        Me.EqtProvincia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtProvincia.Size = New System.Drawing.Size(57, 14)
        Me.EqtProvincia.TabIndex = 118
        Me.EqtProvincia.Text = "Provincia :"
        '
        'EqtCP
        '
        Me.EqtCP.AutoSize = True
        Me.EqtCP.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCP.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCP.Location = New System.Drawing.Point(224, 136)
        Me.EqtCP.Name = "EqtCP"
        Me.EqtCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCP.Size = New System.Drawing.Size(78, 14)
        Me.EqtCP.TabIndex = 119
        Me.EqtCP.Text = "Código Postal :"
        '
        'EqtLocalidad
        '
        Me.EqtLocalidad.AutoSize = True
        Me.EqtLocalidad.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLocalidad.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLocalidad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLocalidad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLocalidad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLocalidad.Location = New System.Drawing.Point(224, 104)
        Me.EqtLocalidad.Name = "EqtLocalidad"
        Me.EqtLocalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLocalidad.Size = New System.Drawing.Size(59, 14)
        Me.EqtLocalidad.TabIndex = 120
        Me.EqtLocalidad.Text = "Localidad :"
        '
        'EqtDomicilio
        '
        Me.EqtDomicilio.AutoSize = True
        Me.EqtDomicilio.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDomicilio.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDomicilio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDomicilio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDomicilio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDomicilio.Location = New System.Drawing.Point(224, 72)
        Me.EqtDomicilio.Name = "EqtDomicilio"
        Me.EqtDomicilio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDomicilio.Size = New System.Drawing.Size(54, 14)
        Me.EqtDomicilio.TabIndex = 121
        Me.EqtDomicilio.Text = "Domicilio :"
        '
        'EqtNombre
        '
        Me.EqtNombre.AutoSize = True
        Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombre.Location = New System.Drawing.Point(336, 24)
        Me.EqtNombre.Name = "EqtNombre"
        Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombre.Size = New System.Drawing.Size(74, 14)
        Me.EqtNombre.TabIndex = 123
        Me.EqtNombre.Text = "Nombres (R) :"
        '
        'EqtApellido
        '
        Me.EqtApellido.AutoSize = True
        Me.EqtApellido.BackColor = System.Drawing.SystemColors.Control
        Me.EqtApellido.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtApellido.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtApellido.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtApellido.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtApellido.Location = New System.Drawing.Point(16, 24)
        Me.EqtApellido.Name = "EqtApellido"
        Me.EqtApellido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtApellido.Size = New System.Drawing.Size(135, 14)
        Me.EqtApellido.TabIndex = 124
        Me.EqtApellido.Text = "Apellido del empleado (R) :"
        '
        'EqtEmail
        '
        Me.EqtEmail.AutoSize = True
        Me.EqtEmail.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmail.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmail.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmail.Location = New System.Drawing.Point(24, 240)
        Me.EqtEmail.Name = "EqtEmail"
        Me.EqtEmail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmail.Size = New System.Drawing.Size(41, 14)
        Me.EqtEmail.TabIndex = 154
        Me.EqtEmail.Text = "E-mail :"
        '
        'CmbCivil
        '
        Me.CmbCivil.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCivil.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCivil.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCivil.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCivil.Items.AddRange(New Object() {"Casado/a", "Divorciado/a", "Soltero/a", "Viudo/a"})
        Me.CmbCivil.Location = New System.Drawing.Point(120, 304)
        Me.CmbCivil.Name = "CmbCivil"
        Me.CmbCivil.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCivil.Size = New System.Drawing.Size(113, 22)
        Me.CmbCivil.Sorted = True
        Me.CmbCivil.TabIndex = 15
        '
        'TexNacionalidad
        '
        Me.TexNacionalidad.AcceptsReturn = True
        Me.TexNacionalidad.BackColor = System.Drawing.SystemColors.Window
        Me.TexNacionalidad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacionalidad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacionalidad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacionalidad.Location = New System.Drawing.Point(120, 272)
        Me.TexNacionalidad.MaxLength = 20
        Me.TexNacionalidad.Name = "TexNacionalidad"
        Me.TexNacionalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacionalidad.Size = New System.Drawing.Size(193, 20)
        Me.TexNacionalidad.TabIndex = 14
        '
        'TexNacimiento
        '
        Me.TexNacimiento.AcceptsReturn = True
        Me.TexNacimiento.BackColor = System.Drawing.SystemColors.Window
        Me.TexNacimiento.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimiento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimiento.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimiento.Location = New System.Drawing.Point(136, 336)
        Me.TexNacimiento.MaxLength = 10
        Me.TexNacimiento.Name = "TexNacimiento"
        Me.TexNacimiento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimiento.Size = New System.Drawing.Size(73, 20)
        Me.TexNacimiento.TabIndex = 16
        '
        'TexTelefono
        '
        Me.TexTelefono.AcceptsReturn = True
        Me.TexTelefono.BackColor = System.Drawing.SystemColors.Window
        Me.TexTelefono.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexTelefono.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexTelefono.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexTelefono.Location = New System.Drawing.Point(120, 208)
        Me.TexTelefono.MaxLength = 30
        Me.TexTelefono.Name = "TexTelefono"
        Me.TexTelefono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexTelefono.Size = New System.Drawing.Size(193, 20)
        Me.TexTelefono.TabIndex = 12
        '
        'TexCP
        '
        Me.TexCP.AcceptsReturn = True
        Me.TexCP.BackColor = System.Drawing.SystemColors.Window
        Me.TexCP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCP.Location = New System.Drawing.Point(320, 136)
        Me.TexCP.MaxLength = 5
        Me.TexCP.Name = "TexCP"
        Me.TexCP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCP.Size = New System.Drawing.Size(225, 20)
        Me.TexCP.TabIndex = 10
        '
        'TexLocalidad
        '
        Me.TexLocalidad.AcceptsReturn = True
        Me.TexLocalidad.BackColor = System.Drawing.SystemColors.Window
        Me.TexLocalidad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLocalidad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLocalidad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLocalidad.Location = New System.Drawing.Point(320, 104)
        Me.TexLocalidad.MaxLength = 15
        Me.TexLocalidad.Name = "TexLocalidad"
        Me.TexLocalidad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLocalidad.Size = New System.Drawing.Size(225, 20)
        Me.TexLocalidad.TabIndex = 9
        '
        'TexDomicilio
        '
        Me.TexDomicilio.AcceptsReturn = True
        Me.TexDomicilio.BackColor = System.Drawing.SystemColors.Window
        Me.TexDomicilio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDomicilio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDomicilio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDomicilio.Location = New System.Drawing.Point(320, 72)
        Me.TexDomicilio.MaxLength = 40
        Me.TexDomicilio.Name = "TexDomicilio"
        Me.TexDomicilio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDomicilio.Size = New System.Drawing.Size(225, 20)
        Me.TexDomicilio.TabIndex = 8
        '
        'DiseñoDocumento
        '
        Me.DiseñoDocumento.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumento.Controls.Add(Me.OpnEmpleado0)
        Me.DiseñoDocumento.Controls.Add(Me.OpnEmpleado1)
        Me.DiseñoDocumento.Controls.Add(Me.OpnEmpleado2)
        Me.DiseñoDocumento.Controls.Add(Me.OpnEmpleado3)
        Me.DiseñoDocumento.Controls.Add(Me.TexNumero)
        Me.DiseñoDocumento.Controls.Add(Me.EqtNumero)
        Me.DiseñoDocumento.Controls.Add(Me.EqtTipoDocumento)
        Me.DiseñoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumento.Location = New System.Drawing.Point(24, 64)
        Me.DiseñoDocumento.Name = "DiseñoDocumento"
        Me.DiseñoDocumento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumento.Size = New System.Drawing.Size(137, 129)
        Me.DiseñoDocumento.TabIndex = 98
        Me.DiseñoDocumento.TabStop = False
        Me.DiseñoDocumento.Text = "Documento"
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
        'OpnEmpleado1
        '
        Me.OpnEmpleado1.BackColor = System.Drawing.SystemColors.Control
        Me.OpnEmpleado1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnEmpleado1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnEmpleado1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnEmpleado1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnEmpleado1.Location = New System.Drawing.Point(8, 56)
        Me.OpnEmpleado1.Name = "OpnEmpleado1"
        Me.OpnEmpleado1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnEmpleado1.Size = New System.Drawing.Size(57, 17)
        Me.OpnEmpleado1.TabIndex = 4
        Me.OpnEmpleado1.TabStop = True
        Me.OpnEmpleado1.UseVisualStyleBackColor = False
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
        'OpnEmpleado3
        '
        Me.OpnEmpleado3.BackColor = System.Drawing.SystemColors.Control
        Me.OpnEmpleado3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnEmpleado3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnEmpleado3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnEmpleado3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnEmpleado3.Location = New System.Drawing.Point(80, 56)
        Me.OpnEmpleado3.Name = "OpnEmpleado3"
        Me.OpnEmpleado3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnEmpleado3.Size = New System.Drawing.Size(49, 17)
        Me.OpnEmpleado3.TabIndex = 6
        Me.OpnEmpleado3.TabStop = True
        Me.OpnEmpleado3.UseVisualStyleBackColor = False
        '
        'TexNumero
        '
        Me.TexNumero.AcceptsReturn = True
        Me.TexNumero.BackColor = System.Drawing.SystemColors.Window
        Me.TexNumero.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumero.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumero.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumero.Location = New System.Drawing.Point(8, 96)
        Me.TexNumero.MaxLength = 12
        Me.TexNumero.Name = "TexNumero"
        Me.TexNumero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumero.Size = New System.Drawing.Size(113, 20)
        Me.TexNumero.TabIndex = 7
        '
        'EqtNumero
        '
        Me.EqtNumero.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumero.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumero.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumero.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumero.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumero.Location = New System.Drawing.Point(16, 80)
        Me.EqtNumero.Name = "EqtNumero"
        Me.EqtNumero.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumero.Size = New System.Drawing.Size(49, 17)
        Me.EqtNumero.TabIndex = 100
        Me.EqtNumero.Text = "Número :"
        '
        'EqtTipoDocumento
        '
        Me.EqtTipoDocumento.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTipoDocumento.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTipoDocumento.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTipoDocumento.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTipoDocumento.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTipoDocumento.Location = New System.Drawing.Point(16, 24)
        Me.EqtTipoDocumento.Name = "EqtTipoDocumento"
        Me.EqtTipoDocumento.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumento.Size = New System.Drawing.Size(33, 17)
        Me.EqtTipoDocumento.TabIndex = 99
        Me.EqtTipoDocumento.Text = "Tipo :"
        '
        'TexApellido
        '
        Me.TexApellido.AcceptsReturn = True
        Me.TexApellido.BackColor = System.Drawing.SystemColors.Window
        Me.TexApellido.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexApellido.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexApellido.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexApellido.Location = New System.Drawing.Point(160, 24)
        Me.TexApellido.MaxLength = 20
        Me.TexApellido.Name = "TexApellido"
        Me.TexApellido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexApellido.Size = New System.Drawing.Size(153, 20)
        Me.TexApellido.TabIndex = 1
        '
        'TexNombre
        '
        Me.TexNombre.AcceptsReturn = True
        Me.TexNombre.BackColor = System.Drawing.SystemColors.Window
        Me.TexNombre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombre.Location = New System.Drawing.Point(416, 24)
        Me.TexNombre.MaxLength = 25
        Me.TexNombre.Name = "TexNombre"
        Me.TexNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombre.Size = New System.Drawing.Size(185, 20)
        Me.TexNombre.TabIndex = 2
        '
        'TexEmail
        '
        Me.TexEmail.AcceptsReturn = True
        Me.TexEmail.BackColor = System.Drawing.SystemColors.Window
        Me.TexEmail.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexEmail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexEmail.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexEmail.Location = New System.Drawing.Point(120, 240)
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
        Me.CmbProvincia.Location = New System.Drawing.Point(320, 168)
        Me.CmbProvincia.Name = "CmbProvincia"
        Me.CmbProvincia.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbProvincia.Size = New System.Drawing.Size(225, 22)
        Me.CmbProvincia.Sorted = True
        Me.CmbProvincia.TabIndex = 11
        '
        '_OrejaEmpleado_TabPage1
        '
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.BtnCentroCostoRapido)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.CmbCentroCosto)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtCentroCosto)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.BtnCategoriaRapido)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.BtnValidar)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.CmbRemuneracionAsignada)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtRemuneracionAsignada)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexCargo)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.CmbOSocial)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.DisSIJP)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexEgreso)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.CmbTurno)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexSector)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexSindicato)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.CmbCategoria)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexObra)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexCUIL)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexAFJP)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexObservacion)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexOrden)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.TexIngreso)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.DiseñoContratacion)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.DiseñoJubilacion)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EtiqutaOSocial)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtEgreso)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.Label1)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtRequeridoCUIL)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtTurno)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtSector)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtSindicato)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtCargo)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtCategoria)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtObra)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtCUIL)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtAFJP)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtObservaciones)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtOrden)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtFormatoIngreso)
        Me._OrejaEmpleado_TabPage1.Controls.Add(Me.EqtIngreso)
        Me._OrejaEmpleado_TabPage1.Location = New System.Drawing.Point(4, 22)
        Me._OrejaEmpleado_TabPage1.Name = "_OrejaEmpleado_TabPage1"
        Me._OrejaEmpleado_TabPage1.Size = New System.Drawing.Size(619, 439)
        Me._OrejaEmpleado_TabPage1.TabIndex = 1
        Me._OrejaEmpleado_TabPage1.Text = "D. del empleado"
        '
        'BtnCentroCostoRapido
        '
        Me.BtnCentroCostoRapido.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCentroCostoRapido.Location = New System.Drawing.Point(96, 348)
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
        Me.CmbCentroCosto.Location = New System.Drawing.Point(120, 349)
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
        Me.EqtCentroCosto.Location = New System.Drawing.Point(24, 352)
        Me.EqtCentroCosto.Name = "EqtCentroCosto"
        Me.EqtCentroCosto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCentroCosto.Size = New System.Drawing.Size(68, 14)
        Me.EqtCentroCosto.TabIndex = 152
        Me.EqtCentroCosto.Text = "C. de costo :"
        '
        'BtnCategoriaRapido
        '
        Me.BtnCategoriaRapido.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCategoriaRapido.Location = New System.Drawing.Point(96, 159)
        Me.BtnCategoriaRapido.Name = "BtnCategoriaRapido"
        Me.BtnCategoriaRapido.Size = New System.Drawing.Size(24, 24)
        Me.BtnCategoriaRapido.TabIndex = 23
        Me.BtnCategoriaRapido.Text = ">"
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnValidar.Location = New System.Drawing.Point(256, 96)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(88, 24)
        Me.BtnValidar.TabIndex = 22
        Me.BtnValidar.Text = "&Validar C.U.I.L."
        '
        'CmbRemuneracionAsignada
        '
        Me.CmbRemuneracionAsignada.BackColor = System.Drawing.SystemColors.Window
        Me.CmbRemuneracionAsignada.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbRemuneracionAsignada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbRemuneracionAsignada.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbRemuneracionAsignada.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbRemuneracionAsignada.ItemHeight = 14
        Me.CmbRemuneracionAsignada.Location = New System.Drawing.Point(424, 32)
        Me.CmbRemuneracionAsignada.Name = "CmbRemuneracionAsignada"
        Me.CmbRemuneracionAsignada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbRemuneracionAsignada.Size = New System.Drawing.Size(184, 22)
        Me.CmbRemuneracionAsignada.Sorted = True
        Me.CmbRemuneracionAsignada.TabIndex = 149
        '
        'EqtRemuneracionAsignada
        '
        Me.EqtRemuneracionAsignada.AutoSize = True
        Me.EqtRemuneracionAsignada.BackColor = System.Drawing.SystemColors.Control
        Me.EqtRemuneracionAsignada.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtRemuneracionAsignada.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtRemuneracionAsignada.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtRemuneracionAsignada.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtRemuneracionAsignada.Location = New System.Drawing.Point(432, 16)
        Me.EqtRemuneracionAsignada.Name = "EqtRemuneracionAsignada"
        Me.EqtRemuneracionAsignada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtRemuneracionAsignada.Size = New System.Drawing.Size(129, 14)
        Me.EqtRemuneracionAsignada.TabIndex = 150
        Me.EqtRemuneracionAsignada.Text = "Remuneración asignada :"
        '
        'TexCargo
        '
        Me.TexCargo.Location = New System.Drawing.Point(120, 224)
        Me.TexCargo.MaxLength = 20
        Me.TexCargo.Name = "TexCargo"
        Me.TexCargo.Size = New System.Drawing.Size(136, 20)
        Me.TexCargo.TabIndex = 148
        '
        'CmbOSocial
        '
        Me.CmbOSocial.BackColor = System.Drawing.SystemColors.Window
        Me.CmbOSocial.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbOSocial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbOSocial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbOSocial.ItemHeight = 14
        Me.CmbOSocial.Location = New System.Drawing.Point(136, 376)
        Me.CmbOSocial.Name = "CmbOSocial"
        Me.CmbOSocial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbOSocial.Size = New System.Drawing.Size(472, 22)
        Me.CmbOSocial.TabIndex = 30
        '
        'DisSIJP
        '
        Me.DisSIJP.BackColor = System.Drawing.SystemColors.Control
        Me.DisSIJP.Controls.Add(Me.CmbSituacion)
        Me.DisSIJP.Controls.Add(Me.CmbCondicion)
        Me.DisSIJP.Controls.Add(Me.CmbActividad)
        Me.DisSIJP.Controls.Add(Me.CmbZona)
        Me.DisSIJP.Controls.Add(Me.CmbContratacion)
        Me.DisSIJP.Controls.Add(Me.EqtSituacion)
        Me.DisSIJP.Controls.Add(Me.EqtCondicion)
        Me.DisSIJP.Controls.Add(Me.EqtActividad)
        Me.DisSIJP.Controls.Add(Me.EqtZona)
        Me.DisSIJP.Controls.Add(Me.EqtContratacion)
        Me.DisSIJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisSIJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisSIJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisSIJP.Location = New System.Drawing.Point(264, 144)
        Me.DisSIJP.Name = "DisSIJP"
        Me.DisSIJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisSIJP.Size = New System.Drawing.Size(345, 225)
        Me.DisSIJP.TabIndex = 141
        Me.DisSIJP.TabStop = False
        Me.DisSIJP.Text = "Códigos de reducción para sistema SICOSS"
        '
        'CmbSituacion
        '
        Me.CmbSituacion.BackColor = System.Drawing.SystemColors.Window
        Me.CmbSituacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbSituacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbSituacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbSituacion.ItemHeight = 14
        Me.CmbSituacion.Location = New System.Drawing.Point(8, 32)
        Me.CmbSituacion.Name = "CmbSituacion"
        Me.CmbSituacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbSituacion.Size = New System.Drawing.Size(329, 22)
        Me.CmbSituacion.TabIndex = 35
        '
        'CmbCondicion
        '
        Me.CmbCondicion.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCondicion.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCondicion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCondicion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCondicion.ItemHeight = 14
        Me.CmbCondicion.Location = New System.Drawing.Point(8, 72)
        Me.CmbCondicion.Name = "CmbCondicion"
        Me.CmbCondicion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCondicion.Size = New System.Drawing.Size(329, 22)
        Me.CmbCondicion.TabIndex = 36
        '
        'CmbActividad
        '
        Me.CmbActividad.BackColor = System.Drawing.SystemColors.Window
        Me.CmbActividad.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbActividad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbActividad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbActividad.ItemHeight = 14
        Me.CmbActividad.Location = New System.Drawing.Point(8, 112)
        Me.CmbActividad.Name = "CmbActividad"
        Me.CmbActividad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbActividad.Size = New System.Drawing.Size(329, 22)
        Me.CmbActividad.TabIndex = 37
        '
        'CmbZona
        '
        Me.CmbZona.BackColor = System.Drawing.SystemColors.Window
        Me.CmbZona.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbZona.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbZona.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbZona.ItemHeight = 14
        Me.CmbZona.Location = New System.Drawing.Point(8, 152)
        Me.CmbZona.Name = "CmbZona"
        Me.CmbZona.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbZona.Size = New System.Drawing.Size(329, 22)
        Me.CmbZona.TabIndex = 38
        '
        'CmbContratacion
        '
        Me.CmbContratacion.BackColor = System.Drawing.SystemColors.Window
        Me.CmbContratacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbContratacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbContratacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbContratacion.ItemHeight = 14
        Me.CmbContratacion.Location = New System.Drawing.Point(8, 192)
        Me.CmbContratacion.Name = "CmbContratacion"
        Me.CmbContratacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbContratacion.Size = New System.Drawing.Size(329, 22)
        Me.CmbContratacion.TabIndex = 39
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
        Me.EqtSituacion.TabIndex = 146
        Me.EqtSituacion.Text = "Situación :"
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
        Me.EqtCondicion.TabIndex = 145
        Me.EqtCondicion.Text = "Condición :"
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
        Me.EqtActividad.TabIndex = 144
        Me.EqtActividad.Text = "Actividad :"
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
        Me.EqtZona.Size = New System.Drawing.Size(38, 14)
        Me.EqtZona.TabIndex = 143
        Me.EqtZona.Text = "Zona :"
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
        Me.EqtContratacion.TabIndex = 142
        Me.EqtContratacion.Text = "Contratación :"
        '
        'TexEgreso
        '
        Me.TexEgreso.AcceptsReturn = True
        Me.TexEgreso.BackColor = System.Drawing.SystemColors.Window
        Me.TexEgreso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexEgreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexEgreso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexEgreso.Location = New System.Drawing.Point(152, 40)
        Me.TexEgreso.MaxLength = 10
        Me.TexEgreso.Name = "TexEgreso"
        Me.TexEgreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexEgreso.Size = New System.Drawing.Size(73, 20)
        Me.TexEgreso.TabIndex = 19
        '
        'CmbTurno
        '
        Me.CmbTurno.BackColor = System.Drawing.SystemColors.Window
        Me.CmbTurno.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbTurno.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbTurno.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbTurno.Items.AddRange(New Object() {"Intermedio", "Mañana", "Noche", "Tarde"})
        Me.CmbTurno.Location = New System.Drawing.Point(120, 128)
        Me.CmbTurno.Name = "CmbTurno"
        Me.CmbTurno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbTurno.Size = New System.Drawing.Size(137, 22)
        Me.CmbTurno.Sorted = True
        Me.CmbTurno.TabIndex = 22
        '
        'TexSector
        '
        Me.TexSector.AcceptsReturn = True
        Me.TexSector.BackColor = System.Drawing.SystemColors.Window
        Me.TexSector.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexSector.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexSector.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexSector.Location = New System.Drawing.Point(120, 192)
        Me.TexSector.MaxLength = 20
        Me.TexSector.Name = "TexSector"
        Me.TexSector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexSector.Size = New System.Drawing.Size(137, 20)
        Me.TexSector.TabIndex = 24
        '
        'TexSindicato
        '
        Me.TexSindicato.AcceptsReturn = True
        Me.TexSindicato.BackColor = System.Drawing.SystemColors.Window
        Me.TexSindicato.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexSindicato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexSindicato.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexSindicato.Location = New System.Drawing.Point(120, 320)
        Me.TexSindicato.MaxLength = 10
        Me.TexSindicato.Name = "TexSindicato"
        Me.TexSindicato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexSindicato.Size = New System.Drawing.Size(137, 20)
        Me.TexSindicato.TabIndex = 28
        '
        'CmbCategoria
        '
        Me.CmbCategoria.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCategoria.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCategoria.Location = New System.Drawing.Point(120, 160)
        Me.CmbCategoria.Name = "CmbCategoria"
        Me.CmbCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCategoria.Size = New System.Drawing.Size(136, 22)
        Me.CmbCategoria.Sorted = True
        Me.CmbCategoria.TabIndex = 23
        '
        'TexObra
        '
        Me.TexObra.AcceptsReturn = True
        Me.TexObra.BackColor = System.Drawing.SystemColors.Window
        Me.TexObra.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObra.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObra.Location = New System.Drawing.Point(120, 288)
        Me.TexObra.MaxLength = 20
        Me.TexObra.Name = "TexObra"
        Me.TexObra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObra.Size = New System.Drawing.Size(137, 20)
        Me.TexObra.TabIndex = 27
        '
        'TexCUIL
        '
        Me.TexCUIL.AcceptsReturn = True
        Me.TexCUIL.BackColor = System.Drawing.SystemColors.Window
        Me.TexCUIL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCUIL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCUIL.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCUIL.Location = New System.Drawing.Point(120, 96)
        Me.TexCUIL.MaxLength = 13
        Me.TexCUIL.Name = "TexCUIL"
        Me.TexCUIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCUIL.Size = New System.Drawing.Size(105, 20)
        Me.TexCUIL.TabIndex = 21
        '
        'TexAFJP
        '
        Me.TexAFJP.AcceptsReturn = True
        Me.TexAFJP.BackColor = System.Drawing.SystemColors.Window
        Me.TexAFJP.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexAFJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexAFJP.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexAFJP.Location = New System.Drawing.Point(120, 256)
        Me.TexAFJP.MaxLength = 12
        Me.TexAFJP.Name = "TexAFJP"
        Me.TexAFJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexAFJP.Size = New System.Drawing.Size(137, 20)
        Me.TexAFJP.TabIndex = 26
        '
        'TexObservacion
        '
        Me.TexObservacion.AcceptsReturn = True
        Me.TexObservacion.BackColor = System.Drawing.SystemColors.Window
        Me.TexObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacion.Location = New System.Drawing.Point(136, 408)
        Me.TexObservacion.MaxLength = 100
        Me.TexObservacion.Name = "TexObservacion"
        Me.TexObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacion.Size = New System.Drawing.Size(472, 20)
        Me.TexObservacion.TabIndex = 30
        '
        'TexOrden
        '
        Me.TexOrden.AcceptsReturn = True
        Me.TexOrden.BackColor = System.Drawing.SystemColors.Window
        Me.TexOrden.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexOrden.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexOrden.Location = New System.Drawing.Point(152, 64)
        Me.TexOrden.MaxLength = 4
        Me.TexOrden.Name = "TexOrden"
        Me.TexOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexOrden.Size = New System.Drawing.Size(49, 20)
        Me.TexOrden.TabIndex = 20
        '
        'TexIngreso
        '
        Me.TexIngreso.AcceptsReturn = True
        Me.TexIngreso.BackColor = System.Drawing.SystemColors.Window
        Me.TexIngreso.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexIngreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexIngreso.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexIngreso.Location = New System.Drawing.Point(152, 16)
        Me.TexIngreso.MaxLength = 10
        Me.TexIngreso.Name = "TexIngreso"
        Me.TexIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexIngreso.Size = New System.Drawing.Size(73, 20)
        Me.TexIngreso.TabIndex = 18
        '
        'DiseñoContratacion
        '
        Me.DiseñoContratacion.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoContratacion.Controls.Add(Me.OpnMensual)
        Me.DiseñoContratacion.Controls.Add(Me.OpnJornal)
        Me.DiseñoContratacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoContratacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoContratacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoContratacion.Location = New System.Drawing.Point(360, 72)
        Me.DiseñoContratacion.Name = "DiseñoContratacion"
        Me.DiseñoContratacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoContratacion.Size = New System.Drawing.Size(121, 65)
        Me.DiseñoContratacion.TabIndex = 97
        Me.DiseñoContratacion.TabStop = False
        Me.DiseñoContratacion.Text = "Contratación"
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
        Me.OpnMensual.TabIndex = 32
        Me.OpnMensual.TabStop = True
        Me.OpnMensual.Text = "Mensualizado"
        Me.OpnMensual.UseVisualStyleBackColor = False
        '
        'OpnJornal
        '
        Me.OpnJornal.BackColor = System.Drawing.SystemColors.Control
        Me.OpnJornal.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnJornal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnJornal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnJornal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnJornal.Location = New System.Drawing.Point(8, 16)
        Me.OpnJornal.Name = "OpnJornal"
        Me.OpnJornal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnJornal.Size = New System.Drawing.Size(104, 17)
        Me.OpnJornal.TabIndex = 31
        Me.OpnJornal.TabStop = True
        Me.OpnJornal.Text = "Jornalizado"
        Me.OpnJornal.UseVisualStyleBackColor = False
        '
        'DiseñoJubilacion
        '
        Me.DiseñoJubilacion.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoJubilacion.Controls.Add(Me.OpnEstado)
        Me.DiseñoJubilacion.Controls.Add(Me.OpnPrivada)
        Me.DiseñoJubilacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoJubilacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoJubilacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoJubilacion.Location = New System.Drawing.Point(488, 72)
        Me.DiseñoJubilacion.Name = "DiseñoJubilacion"
        Me.DiseñoJubilacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoJubilacion.Size = New System.Drawing.Size(121, 65)
        Me.DiseñoJubilacion.TabIndex = 96
        Me.DiseñoJubilacion.TabStop = False
        Me.DiseñoJubilacion.Text = "Opción jubilación"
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
        Me.OpnEstado.TabIndex = 33
        Me.OpnEstado.TabStop = True
        Me.OpnEstado.Text = "Estatal"
        Me.OpnEstado.UseVisualStyleBackColor = False
        '
        'OpnPrivada
        '
        Me.OpnPrivada.BackColor = System.Drawing.SystemColors.Control
        Me.OpnPrivada.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnPrivada.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnPrivada.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnPrivada.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnPrivada.Location = New System.Drawing.Point(16, 40)
        Me.OpnPrivada.Name = "OpnPrivada"
        Me.OpnPrivada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnPrivada.Size = New System.Drawing.Size(96, 17)
        Me.OpnPrivada.TabIndex = 34
        Me.OpnPrivada.TabStop = True
        Me.OpnPrivada.Text = "Privada"
        Me.OpnPrivada.UseVisualStyleBackColor = False
        '
        'EtiqutaOSocial
        '
        Me.EtiqutaOSocial.AutoSize = True
        Me.EtiqutaOSocial.BackColor = System.Drawing.SystemColors.Control
        Me.EtiqutaOSocial.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiqutaOSocial.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EtiqutaOSocial.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtiqutaOSocial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EtiqutaOSocial.Location = New System.Drawing.Point(24, 376)
        Me.EtiqutaOSocial.Name = "EtiqutaOSocial"
        Me.EtiqutaOSocial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EtiqutaOSocial.Size = New System.Drawing.Size(106, 14)
        Me.EtiqutaOSocial.TabIndex = 147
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
        Me.EqtEgreso.Location = New System.Drawing.Point(24, 40)
        Me.EqtEgreso.Name = "EqtEgreso"
        Me.EqtEgreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEgreso.Size = New System.Drawing.Size(95, 14)
        Me.EqtEgreso.TabIndex = 133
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
        Me.Label1.Location = New System.Drawing.Point(240, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(162, 14)
        Me.Label1.TabIndex = 132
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
        Me.EqtRequeridoCUIL.Location = New System.Drawing.Point(232, 96)
        Me.EqtRequeridoCUIL.Name = "EqtRequeridoCUIL"
        Me.EqtRequeridoCUIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtRequeridoCUIL.Size = New System.Drawing.Size(22, 14)
        Me.EqtRequeridoCUIL.TabIndex = 125
        Me.EqtRequeridoCUIL.Text = "(R)"
        '
        'EqtTurno
        '
        Me.EqtTurno.AutoSize = True
        Me.EqtTurno.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTurno.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTurno.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTurno.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTurno.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTurno.Location = New System.Drawing.Point(24, 128)
        Me.EqtTurno.Name = "EqtTurno"
        Me.EqtTurno.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTurno.Size = New System.Drawing.Size(41, 14)
        Me.EqtTurno.TabIndex = 112
        Me.EqtTurno.Text = "Turno :"
        '
        'EqtSector
        '
        Me.EqtSector.AutoSize = True
        Me.EqtSector.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSector.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSector.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSector.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSector.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSector.Location = New System.Drawing.Point(24, 192)
        Me.EqtSector.Name = "EqtSector"
        Me.EqtSector.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSector.Size = New System.Drawing.Size(63, 14)
        Me.EqtSector.TabIndex = 111
        Me.EqtSector.Text = "Sector (R) :"
        '
        'EqtSindicato
        '
        Me.EqtSindicato.AutoSize = True
        Me.EqtSindicato.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSindicato.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSindicato.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSindicato.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSindicato.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSindicato.Location = New System.Drawing.Point(24, 320)
        Me.EqtSindicato.Name = "EqtSindicato"
        Me.EqtSindicato.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSindicato.Size = New System.Drawing.Size(57, 14)
        Me.EqtSindicato.TabIndex = 110
        Me.EqtSindicato.Text = "Sindicato :"
        '
        'EqtCargo
        '
        Me.EqtCargo.AutoSize = True
        Me.EqtCargo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCargo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCargo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCargo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCargo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCargo.Location = New System.Drawing.Point(24, 224)
        Me.EqtCargo.Name = "EqtCargo"
        Me.EqtCargo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCargo.Size = New System.Drawing.Size(60, 14)
        Me.EqtCargo.TabIndex = 109
        Me.EqtCargo.Text = "Cargo (R) :"
        '
        'EqtCategoria
        '
        Me.EqtCategoria.AutoSize = True
        Me.EqtCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCategoria.Location = New System.Drawing.Point(24, 160)
        Me.EqtCategoria.Name = "EqtCategoria"
        Me.EqtCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCategoria.Size = New System.Drawing.Size(77, 14)
        Me.EqtCategoria.TabIndex = 108
        Me.EqtCategoria.Text = "Categoría (R) :"
        '
        'EqtObra
        '
        Me.EqtObra.AutoSize = True
        Me.EqtObra.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObra.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObra.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObra.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObra.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObra.Location = New System.Drawing.Point(24, 288)
        Me.EqtObra.Name = "EqtObra"
        Me.EqtObra.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObra.Size = New System.Drawing.Size(68, 14)
        Me.EqtObra.TabIndex = 107
        Me.EqtObra.Text = "Obra social :"
        '
        'EqtCUIL
        '
        Me.EqtCUIL.AutoSize = True
        Me.EqtCUIL.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCUIL.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCUIL.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCUIL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCUIL.Location = New System.Drawing.Point(24, 96)
        Me.EqtCUIL.Name = "EqtCUIL"
        Me.EqtCUIL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCUIL.Size = New System.Drawing.Size(0, 14)
        Me.EqtCUIL.TabIndex = 106
        '
        'EqtAFJP
        '
        Me.EqtAFJP.AutoSize = True
        Me.EqtAFJP.BackColor = System.Drawing.SystemColors.Control
        Me.EqtAFJP.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtAFJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtAFJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtAFJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtAFJP.Location = New System.Drawing.Point(24, 256)
        Me.EqtAFJP.Name = "EqtAFJP"
        Me.EqtAFJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtAFJP.Size = New System.Drawing.Size(60, 14)
        Me.EqtAFJP.TabIndex = 105
        Me.EqtAFJP.Text = "Jubilación :"
        '
        'EqtObservaciones
        '
        Me.EqtObservaciones.AutoSize = True
        Me.EqtObservaciones.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservaciones.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservaciones.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservaciones.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservaciones.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservaciones.Location = New System.Drawing.Point(24, 408)
        Me.EqtObservaciones.Name = "EqtObservaciones"
        Me.EqtObservaciones.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservaciones.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservaciones.TabIndex = 104
        Me.EqtObservaciones.Text = "Observaciones :"
        '
        'EqtOrden
        '
        Me.EqtOrden.AutoSize = True
        Me.EqtOrden.BackColor = System.Drawing.SystemColors.Control
        Me.EqtOrden.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtOrden.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtOrden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtOrden.Location = New System.Drawing.Point(24, 72)
        Me.EqtOrden.Name = "EqtOrden"
        Me.EqtOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtOrden.Size = New System.Drawing.Size(96, 14)
        Me.EqtOrden.TabIndex = 103
        Me.EqtOrden.Text = "Número de orden :"
        '
        'EqtFormatoIngreso
        '
        Me.EqtFormatoIngreso.AutoSize = True
        Me.EqtFormatoIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoIngreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoIngreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoIngreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoIngreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoIngreso.Location = New System.Drawing.Point(240, 16)
        Me.EqtFormatoIngreso.Name = "EqtFormatoIngreso"
        Me.EqtFormatoIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoIngreso.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoIngreso.TabIndex = 102
        Me.EqtFormatoIngreso.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtIngreso
        '
        Me.EqtIngreso.AutoSize = True
        Me.EqtIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtIngreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtIngreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtIngreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtIngreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtIngreso.Location = New System.Drawing.Point(24, 16)
        Me.EqtIngreso.Name = "EqtIngreso"
        Me.EqtIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtIngreso.Size = New System.Drawing.Size(115, 14)
        Me.EqtIngreso.TabIndex = 101
        Me.EqtIngreso.Text = "Fecha de ingreso (R) :"
        '
        '_OrejaEmpleado_TabPage2
        '
        Me._OrejaEmpleado_TabPage2.Controls.Add(Me.DiseñoConyuge)
        Me._OrejaEmpleado_TabPage2.Controls.Add(Me.DiseñoHijo)
        Me._OrejaEmpleado_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._OrejaEmpleado_TabPage2.Name = "_OrejaEmpleado_TabPage2"
        Me._OrejaEmpleado_TabPage2.Size = New System.Drawing.Size(619, 439)
        Me._OrejaEmpleado_TabPage2.TabIndex = 2
        Me._OrejaEmpleado_TabPage2.Text = "D. familiares"
        '
        'DiseñoConyuge
        '
        Me.DiseñoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoConyuge.Controls.Add(Me.DiseñoDocumentoConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.TexNacimientoConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.TexNombreConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.TexNacionalidadConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.EqtNacimientoConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.EqtFormatoNacimientoConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.EqtNombreConyuge)
        Me.DiseñoConyuge.Controls.Add(Me.EqtNacionalidadConyuge)
        Me.DiseñoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoConyuge.Location = New System.Drawing.Point(8, 16)
        Me.DiseñoConyuge.Name = "DiseñoConyuge"
        Me.DiseñoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoConyuge.Size = New System.Drawing.Size(609, 121)
        Me.DiseñoConyuge.TabIndex = 91
        Me.DiseñoConyuge.TabStop = False
        Me.DiseñoConyuge.Text = "Datos del conyuge"
        '
        'DiseñoDocumentoConyuge
        '
        Me.DiseñoDocumentoConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.TexNumeroConyuge)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.OpnConyuge2)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.OpnConyuge1)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.OpnConyuge3)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.OpnConyuge0)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.EqtTipoDocumentoConyuge)
        Me.DiseñoDocumentoConyuge.Controls.Add(Me.EqtNumeroConyuge)
        Me.DiseñoDocumentoConyuge.Enabled = False
        Me.DiseñoDocumentoConyuge.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoConyuge.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoConyuge.Location = New System.Drawing.Point(407, 13)
        Me.DiseñoDocumentoConyuge.Name = "DiseñoDocumentoConyuge"
        Me.DiseñoDocumentoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoConyuge.Size = New System.Drawing.Size(193, 89)
        Me.DiseñoDocumentoConyuge.TabIndex = 136
        Me.DiseñoDocumentoConyuge.TabStop = False
        Me.DiseñoDocumentoConyuge.Text = "Documento"
        '
        'TexNumeroConyuge
        '
        Me.TexNumeroConyuge.AcceptsReturn = True
        Me.TexNumeroConyuge.BackColor = System.Drawing.SystemColors.Control
        Me.TexNumeroConyuge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumeroConyuge.Enabled = False
        Me.TexNumeroConyuge.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumeroConyuge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumeroConyuge.Location = New System.Drawing.Point(40, 64)
        Me.TexNumeroConyuge.MaxLength = 12
        Me.TexNumeroConyuge.Name = "TexNumeroConyuge"
        Me.TexNumeroConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumeroConyuge.Size = New System.Drawing.Size(113, 20)
        Me.TexNumeroConyuge.TabIndex = 47
        '
        'OpnConyuge2
        '
        Me.OpnConyuge2.BackColor = System.Drawing.SystemColors.Control
        Me.OpnConyuge2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnConyuge2.Enabled = False
        Me.OpnConyuge2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnConyuge2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnConyuge2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnConyuge2.Location = New System.Drawing.Point(104, 32)
        Me.OpnConyuge2.Name = "OpnConyuge2"
        Me.OpnConyuge2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnConyuge2.Size = New System.Drawing.Size(41, 17)
        Me.OpnConyuge2.TabIndex = 45
        Me.OpnConyuge2.TabStop = True
        Me.OpnConyuge2.UseVisualStyleBackColor = False
        '
        'OpnConyuge1
        '
        Me.OpnConyuge1.BackColor = System.Drawing.SystemColors.Control
        Me.OpnConyuge1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnConyuge1.Enabled = False
        Me.OpnConyuge1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnConyuge1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnConyuge1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnConyuge1.Location = New System.Drawing.Point(72, 32)
        Me.OpnConyuge1.Name = "OpnConyuge1"
        Me.OpnConyuge1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnConyuge1.Size = New System.Drawing.Size(41, 17)
        Me.OpnConyuge1.TabIndex = 44
        Me.OpnConyuge1.TabStop = True
        Me.OpnConyuge1.UseVisualStyleBackColor = False
        '
        'OpnConyuge3
        '
        Me.OpnConyuge3.BackColor = System.Drawing.SystemColors.Control
        Me.OpnConyuge3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnConyuge3.Enabled = False
        Me.OpnConyuge3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnConyuge3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnConyuge3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnConyuge3.Location = New System.Drawing.Point(144, 32)
        Me.OpnConyuge3.Name = "OpnConyuge3"
        Me.OpnConyuge3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnConyuge3.Size = New System.Drawing.Size(41, 17)
        Me.OpnConyuge3.TabIndex = 46
        Me.OpnConyuge3.TabStop = True
        Me.OpnConyuge3.UseVisualStyleBackColor = False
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
        Me.OpnConyuge0.Location = New System.Drawing.Point(16, 32)
        Me.OpnConyuge0.Name = "OpnConyuge0"
        Me.OpnConyuge0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnConyuge0.Size = New System.Drawing.Size(49, 17)
        Me.OpnConyuge0.TabIndex = 43
        Me.OpnConyuge0.TabStop = True
        Me.OpnConyuge0.UseVisualStyleBackColor = False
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
        Me.EqtTipoDocumentoConyuge.Location = New System.Drawing.Point(24, 16)
        Me.EqtTipoDocumentoConyuge.Name = "EqtTipoDocumentoConyuge"
        Me.EqtTipoDocumentoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumentoConyuge.Size = New System.Drawing.Size(33, 14)
        Me.EqtTipoDocumentoConyuge.TabIndex = 137
        Me.EqtTipoDocumentoConyuge.Text = "Tipo :"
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
        Me.EqtNumeroConyuge.Location = New System.Drawing.Point(48, 48)
        Me.EqtNumeroConyuge.Name = "EqtNumeroConyuge"
        Me.EqtNumeroConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumeroConyuge.Size = New System.Drawing.Size(50, 14)
        Me.EqtNumeroConyuge.TabIndex = 136
        Me.EqtNumeroConyuge.Text = "Número :"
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
        Me.TexNacimientoConyuge.TabIndex = 41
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
        Me.TexNombreConyuge.TabIndex = 40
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
        Me.TexNacionalidadConyuge.TabIndex = 42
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
        Me.EqtNacimientoConyuge.TabIndex = 95
        Me.EqtNacimientoConyuge.Text = "Fecha nacimiento :"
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
        Me.EqtFormatoNacimientoConyuge.Location = New System.Drawing.Point(192, 56)
        Me.EqtFormatoNacimientoConyuge.Name = "EqtFormatoNacimientoConyuge"
        Me.EqtFormatoNacimientoConyuge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoConyuge.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoConyuge.TabIndex = 94
        Me.EqtFormatoNacimientoConyuge.Text = "Formato requerido : dd/mm/aaaa"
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
        Me.EqtNombreConyuge.TabIndex = 93
        Me.EqtNombreConyuge.Text = "Nombres y apellidos :"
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
        Me.EqtNacionalidadConyuge.TabIndex = 92
        Me.EqtNacionalidadConyuge.Text = "Nacionalidad :"
        '
        'DiseñoHijo
        '
        Me.DiseñoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoHijo.Controls.Add(Me.DiseñoDocumentoHijo)
        Me.DiseñoHijo.Controls.Add(Me.BtnElimnarHijo)
        Me.DiseñoHijo.Controls.Add(Me.TblHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.BtnGuarDatHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexObservacionHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtFormatoNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.Image3)
        Me.DiseñoHijo.Controls.Add(Me.EqtHijoRegistrado)
        Me.DiseñoHijo.Controls.Add(Me.EqtObservacionHijo)
        Me.DiseñoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoHijo.Location = New System.Drawing.Point(8, 144)
        Me.DiseñoHijo.Name = "DiseñoHijo"
        Me.DiseñoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoHijo.Size = New System.Drawing.Size(609, 285)
        Me.DiseñoHijo.TabIndex = 85
        Me.DiseñoHijo.TabStop = False
        Me.DiseñoHijo.Text = "Modificar datos de hijos"
        '
        'DiseñoDocumentoHijo
        '
        Me.DiseñoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoHijo.Controls.Add(Me.TexNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo3)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo2)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo1)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.OpnHijo0)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtTipoDocumentoHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtNumeroHijo)
        Me.DiseñoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoHijo.Location = New System.Drawing.Point(8, 147)
        Me.DiseñoDocumentoHijo.Name = "DiseñoDocumentoHijo"
        Me.DiseñoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoHijo.Size = New System.Drawing.Size(137, 129)
        Me.DiseñoDocumentoHijo.TabIndex = 152
        Me.DiseñoDocumentoHijo.TabStop = False
        Me.DiseñoDocumentoHijo.Text = "Documentación"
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
        Me.TexNumeroHijo.TabIndex = 56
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
        Me.OpnHijo3.TabIndex = 55
        Me.OpnHijo3.TabStop = True
        Me.OpnHijo3.UseVisualStyleBackColor = False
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
        Me.OpnHijo2.TabIndex = 54
        Me.OpnHijo2.TabStop = True
        Me.OpnHijo2.UseVisualStyleBackColor = False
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
        Me.OpnHijo1.TabIndex = 53
        Me.OpnHijo1.TabStop = True
        Me.OpnHijo1.UseVisualStyleBackColor = False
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
        Me.OpnHijo0.TabIndex = 52
        Me.OpnHijo0.TabStop = True
        Me.OpnHijo0.UseVisualStyleBackColor = False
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
        Me.EqtTipoDocumentoHijo.TabIndex = 153
        Me.EqtTipoDocumentoHijo.Text = "Tipo :"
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
        Me.EqtNumeroHijo.TabIndex = 152
        Me.EqtNumeroHijo.Text = "Número :"
        '
        'BtnElimnarHijo
        '
        Me.BtnElimnarHijo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnElimnarHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnElimnarHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnElimnarHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnElimnarHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnElimnarHijo.Location = New System.Drawing.Point(504, 224)
        Me.BtnElimnarHijo.Name = "BtnElimnarHijo"
        Me.BtnElimnarHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnElimnarHijo.Size = New System.Drawing.Size(97, 25)
        Me.BtnElimnarHijo.TabIndex = 141
        Me.BtnElimnarHijo.Text = "E&limnar datos"
        Me.BtnElimnarHijo.UseVisualStyleBackColor = False
        '
        'TblHijo
        '
        Me.TblHijo.Location = New System.Drawing.Point(8, 32)
        Me.TblHijo.Name = "TblHijo"
        Me.TblHijo.Size = New System.Drawing.Size(592, 104)
        Me.TblHijo.TabIndex = 140
        Me.TblHijo.UseCompatibleStateImageBehavior = False
        Me.TblHijo.View = System.Windows.Forms.View.Details
        '
        'TexNacimientoHijo
        '
        Me.TexNacimientoHijo.AcceptsReturn = True
        Me.TexNacimientoHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexNacimientoHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimientoHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimientoHijo.Location = New System.Drawing.Point(256, 192)
        Me.TexNacimientoHijo.MaxLength = 10
        Me.TexNacimientoHijo.Name = "TexNacimientoHijo"
        Me.TexNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimientoHijo.Size = New System.Drawing.Size(65, 20)
        Me.TexNacimientoHijo.TabIndex = 50
        '
        'TexNombreHijo
        '
        Me.TexNombreHijo.AcceptsReturn = True
        Me.TexNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexNombreHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombreHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombreHijo.Location = New System.Drawing.Point(248, 160)
        Me.TexNombreHijo.MaxLength = 45
        Me.TexNombreHijo.Name = "TexNombreHijo"
        Me.TexNombreHijo.ReadOnly = True
        Me.TexNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombreHijo.Size = New System.Drawing.Size(233, 20)
        Me.TexNombreHijo.TabIndex = 49
        '
        'BtnGuarDatHijo
        '
        Me.BtnGuarDatHijo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatHijo.Location = New System.Drawing.Point(504, 192)
        Me.BtnGuarDatHijo.Name = "BtnGuarDatHijo"
        Me.BtnGuarDatHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatHijo.Size = New System.Drawing.Size(97, 25)
        Me.BtnGuarDatHijo.TabIndex = 57
        Me.BtnGuarDatHijo.Text = "M&odificar datos"
        Me.BtnGuarDatHijo.UseVisualStyleBackColor = False
        '
        'TexObservacionHijo
        '
        Me.TexObservacionHijo.AcceptsReturn = True
        Me.TexObservacionHijo.BackColor = System.Drawing.SystemColors.Window
        Me.TexObservacionHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacionHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacionHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacionHijo.Location = New System.Drawing.Point(160, 256)
        Me.TexObservacionHijo.MaxLength = 0
        Me.TexObservacionHijo.Name = "TexObservacionHijo"
        Me.TexObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacionHijo.Size = New System.Drawing.Size(441, 20)
        Me.TexObservacionHijo.TabIndex = 51
        '
        'EqtNacimientoHijo
        '
        Me.EqtNacimientoHijo.AutoSize = True
        Me.EqtNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimientoHijo.Location = New System.Drawing.Point(160, 192)
        Me.EqtNacimientoHijo.Name = "EqtNacimientoHijo"
        Me.EqtNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimientoHijo.Size = New System.Drawing.Size(97, 14)
        Me.EqtNacimientoHijo.TabIndex = 90
        Me.EqtNacimientoHijo.Text = "Fecha nacimiento :"
        '
        'EqtNombreHijo
        '
        Me.EqtNombreHijo.AutoSize = True
        Me.EqtNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombreHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombreHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombreHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombreHijo.Location = New System.Drawing.Point(160, 160)
        Me.EqtNombreHijo.Name = "EqtNombreHijo"
        Me.EqtNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombreHijo.Size = New System.Drawing.Size(86, 14)
        Me.EqtNombreHijo.TabIndex = 89
        Me.EqtNombreHijo.Text = "Nombre del hijo :"
        '
        'EqtFormatoNacimientoHijo
        '
        Me.EqtFormatoNacimientoHijo.AutoSize = True
        Me.EqtFormatoNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimientoHijo.Location = New System.Drawing.Point(328, 192)
        Me.EqtFormatoNacimientoHijo.Name = "EqtFormatoNacimientoHijo"
        Me.EqtFormatoNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoHijo.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoHijo.TabIndex = 88
        Me.EqtFormatoNacimientoHijo.Text = "Formato requerido : dd/mm/aaaa"
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(536, 152)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 139
        Me.Image3.TabStop = False
        '
        'EqtHijoRegistrado
        '
        Me.EqtHijoRegistrado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtHijoRegistrado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtHijoRegistrado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtHijoRegistrado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtHijoRegistrado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtHijoRegistrado.Location = New System.Drawing.Point(8, 16)
        Me.EqtHijoRegistrado.Name = "EqtHijoRegistrado"
        Me.EqtHijoRegistrado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtHijoRegistrado.Size = New System.Drawing.Size(89, 17)
        Me.EqtHijoRegistrado.TabIndex = 87
        Me.EqtHijoRegistrado.Text = "Hijos :"
        '
        'EqtObservacionHijo
        '
        Me.EqtObservacionHijo.AutoSize = True
        Me.EqtObservacionHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacionHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacionHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacionHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacionHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacionHijo.Location = New System.Drawing.Point(168, 240)
        Me.EqtObservacionHijo.Name = "EqtObservacionHijo"
        Me.EqtObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacionHijo.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacionHijo.TabIndex = 86
        Me.EqtObservacionHijo.Text = "Observaciones :"
        '
        '_OrejaEmpleado_TabPage3
        '
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.DisComentario)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.TblConceptoActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.EqtValorActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.EqtMultiActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.Image5)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.Image6)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.EqtConcepto)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.EqtOrdenConceptoActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.TexValorActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.TexMultiActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.BtnFormulaB)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.BtnFormulaA)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.ChcAlternativoActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.ChcDesactivadoActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.BtnGuarDatActual)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.BtnEliminarConcepto)
        Me._OrejaEmpleado_TabPage3.Controls.Add(Me.TexOrdenConceptoActual)
        Me._OrejaEmpleado_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._OrejaEmpleado_TabPage3.Name = "_OrejaEmpleado_TabPage3"
        Me._OrejaEmpleado_TabPage3.Size = New System.Drawing.Size(619, 439)
        Me._OrejaEmpleado_TabPage3.TabIndex = 3
        Me._OrejaEmpleado_TabPage3.Text = "Modif. concepto"
        '
        'DisComentario
        '
        Me.DisComentario.Controls.Add(Me.EqtComentario)
        Me.DisComentario.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisComentario.Location = New System.Drawing.Point(176, 235)
        Me.DisComentario.Name = "DisComentario"
        Me.DisComentario.Size = New System.Drawing.Size(312, 70)
        Me.DisComentario.TabIndex = 142
        Me.DisComentario.TabStop = False
        '
        'EqtComentario
        '
        Me.EqtComentario.Location = New System.Drawing.Point(5, 9)
        Me.EqtComentario.Name = "EqtComentario"
        Me.EqtComentario.Size = New System.Drawing.Size(300, 56)
        Me.EqtComentario.TabIndex = 143
        Me.EqtComentario.Text = "Al modificar ""Alternativo"" y ""Desactivado"" de modo instantáneo se guardan los datos" & _
            ", en cambio ""Orden"" con Enter, y al editar las ecuaciones, al aceptarlas en el ""E" & _
            "ditor de fórmulas""."
        '
        'TblConceptoActual
        '
        Me.TblConceptoActual.HideSelection = False
        Me.TblConceptoActual.Location = New System.Drawing.Point(8, 32)
        Me.TblConceptoActual.Name = "TblConceptoActual"
        Me.TblConceptoActual.Size = New System.Drawing.Size(600, 200)
        Me.TblConceptoActual.TabIndex = 141
        Me.TblConceptoActual.UseCompatibleStateImageBehavior = False
        Me.TblConceptoActual.View = System.Windows.Forms.View.Details
        '
        'EqtValorActual
        '
        Me.EqtValorActual.AutoSize = True
        Me.EqtValorActual.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValorActual.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValorActual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtValorActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValorActual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValorActual.Location = New System.Drawing.Point(8, 363)
        Me.EqtValorActual.Name = "EqtValorActual"
        Me.EqtValorActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValorActual.Size = New System.Drawing.Size(88, 14)
        Me.EqtValorActual.TabIndex = 126
        Me.EqtValorActual.Text = "Valor a agregar :"
        '
        'EqtMultiActual
        '
        Me.EqtMultiActual.AutoSize = True
        Me.EqtMultiActual.BackColor = System.Drawing.SystemColors.Control
        Me.EqtMultiActual.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtMultiActual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtMultiActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtMultiActual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtMultiActual.Location = New System.Drawing.Point(8, 302)
        Me.EqtMultiActual.Name = "EqtMultiActual"
        Me.EqtMultiActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtMultiActual.Size = New System.Drawing.Size(122, 14)
        Me.EqtMultiActual.TabIndex = 127
        Me.EqtMultiActual.Text = "Multiplicador a agregar :"
        '
        'Image5
        '
        Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image5.Location = New System.Drawing.Point(535, 319)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(32, 32)
        Me.Image5.TabIndex = 128
        Me.Image5.TabStop = False
        '
        'Image6
        '
        Me.Image6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.Location = New System.Drawing.Point(535, 240)
        Me.Image6.Name = "Image6"
        Me.Image6.Size = New System.Drawing.Size(32, 32)
        Me.Image6.TabIndex = 129
        Me.Image6.TabStop = False
        '
        'EqtConcepto
        '
        Me.EqtConcepto.AutoSize = True
        Me.EqtConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtConcepto.Location = New System.Drawing.Point(8, 16)
        Me.EqtConcepto.Name = "EqtConcepto"
        Me.EqtConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtConcepto.Size = New System.Drawing.Size(216, 14)
        Me.EqtConcepto.TabIndex = 131
        Me.EqtConcepto.Text = "Conceptos enlazados del Empleado activo :"
        '
        'EqtOrdenConceptoActual
        '
        Me.EqtOrdenConceptoActual.AutoSize = True
        Me.EqtOrdenConceptoActual.BackColor = System.Drawing.SystemColors.Control
        Me.EqtOrdenConceptoActual.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtOrdenConceptoActual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtOrdenConceptoActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtOrdenConceptoActual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtOrdenConceptoActual.Location = New System.Drawing.Point(16, 248)
        Me.EqtOrdenConceptoActual.Name = "EqtOrdenConceptoActual"
        Me.EqtOrdenConceptoActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtOrdenConceptoActual.Size = New System.Drawing.Size(43, 14)
        Me.EqtOrdenConceptoActual.TabIndex = 140
        Me.EqtOrdenConceptoActual.Text = "Orden :"
        '
        'TexValorActual
        '
        Me.TexValorActual.AcceptsReturn = True
        Me.TexValorActual.BackColor = System.Drawing.SystemColors.Window
        Me.TexValorActual.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValorActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValorActual.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValorActual.Location = New System.Drawing.Point(8, 379)
        Me.TexValorActual.MaxLength = 200
        Me.TexValorActual.Name = "TexValorActual"
        Me.TexValorActual.ReadOnly = True
        Me.TexValorActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValorActual.Size = New System.Drawing.Size(481, 20)
        Me.TexValorActual.TabIndex = 62
        '
        'TexMultiActual
        '
        Me.TexMultiActual.AcceptsReturn = True
        Me.TexMultiActual.BackColor = System.Drawing.SystemColors.Window
        Me.TexMultiActual.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexMultiActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexMultiActual.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexMultiActual.Location = New System.Drawing.Point(8, 318)
        Me.TexMultiActual.MaxLength = 200
        Me.TexMultiActual.Name = "TexMultiActual"
        Me.TexMultiActual.ReadOnly = True
        Me.TexMultiActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexMultiActual.Size = New System.Drawing.Size(481, 20)
        Me.TexMultiActual.TabIndex = 60
        '
        'BtnFormulaB
        '
        Me.BtnFormulaB.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormulaB.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormulaB.Enabled = False
        Me.BtnFormulaB.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormulaB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormulaB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormulaB.Location = New System.Drawing.Point(360, 403)
        Me.BtnFormulaB.Name = "BtnFormulaB"
        Me.BtnFormulaB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormulaB.Size = New System.Drawing.Size(129, 25)
        Me.BtnFormulaB.TabIndex = 63
        Me.BtnFormulaB.Text = "Editar fórmula &Valor"
        Me.BtnFormulaB.UseVisualStyleBackColor = False
        '
        'BtnFormulaA
        '
        Me.BtnFormulaA.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormulaA.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormulaA.Enabled = False
        Me.BtnFormulaA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormulaA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormulaA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormulaA.Location = New System.Drawing.Point(360, 342)
        Me.BtnFormulaA.Name = "BtnFormulaA"
        Me.BtnFormulaA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormulaA.Size = New System.Drawing.Size(129, 25)
        Me.BtnFormulaA.TabIndex = 61
        Me.BtnFormulaA.Text = "Editar Fórmula &Multi."
        Me.BtnFormulaA.UseVisualStyleBackColor = False
        '
        'ChcAlternativoActual
        '
        Me.ChcAlternativoActual.BackColor = System.Drawing.SystemColors.Control
        Me.ChcAlternativoActual.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcAlternativoActual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcAlternativoActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcAlternativoActual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcAlternativoActual.Location = New System.Drawing.Point(16, 411)
        Me.ChcAlternativoActual.Name = "ChcAlternativoActual"
        Me.ChcAlternativoActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcAlternativoActual.Size = New System.Drawing.Size(80, 17)
        Me.ChcAlternativoActual.TabIndex = 64
        Me.ChcAlternativoActual.Text = "Alternativo"
        Me.ChcAlternativoActual.UseVisualStyleBackColor = False
        '
        'ChcDesactivadoActual
        '
        Me.ChcDesactivadoActual.BackColor = System.Drawing.SystemColors.Control
        Me.ChcDesactivadoActual.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcDesactivadoActual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcDesactivadoActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcDesactivadoActual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcDesactivadoActual.Location = New System.Drawing.Point(136, 411)
        Me.ChcDesactivadoActual.Name = "ChcDesactivadoActual"
        Me.ChcDesactivadoActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcDesactivadoActual.Size = New System.Drawing.Size(88, 17)
        Me.ChcDesactivadoActual.TabIndex = 65
        Me.ChcDesactivadoActual.Text = "Desactivado"
        Me.ChcDesactivadoActual.UseVisualStyleBackColor = False
        '
        'BtnGuarDatActual
        '
        Me.BtnGuarDatActual.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatActual.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatActual.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatActual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatActual.Location = New System.Drawing.Point(495, 359)
        Me.BtnGuarDatActual.Name = "BtnGuarDatActual"
        Me.BtnGuarDatActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatActual.Size = New System.Drawing.Size(113, 38)
        Me.BtnGuarDatActual.TabIndex = 66
        Me.BtnGuarDatActual.Text = "&Modificar datos concepto"
        Me.BtnGuarDatActual.UseVisualStyleBackColor = False
        '
        'BtnEliminarConcepto
        '
        Me.BtnEliminarConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEliminarConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminarConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEliminarConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminarConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEliminarConcepto.Location = New System.Drawing.Point(495, 280)
        Me.BtnEliminarConcepto.Name = "BtnEliminarConcepto"
        Me.BtnEliminarConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminarConcepto.Size = New System.Drawing.Size(113, 25)
        Me.BtnEliminarConcepto.TabIndex = 67
        Me.BtnEliminarConcepto.Text = "&Desenlazar concepto"
        Me.BtnEliminarConcepto.UseVisualStyleBackColor = False
        '
        'TexOrdenConceptoActual
        '
        Me.TexOrdenConceptoActual.AcceptsReturn = True
        Me.TexOrdenConceptoActual.BackColor = System.Drawing.SystemColors.Window
        Me.TexOrdenConceptoActual.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexOrdenConceptoActual.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexOrdenConceptoActual.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexOrdenConceptoActual.Location = New System.Drawing.Point(64, 248)
        Me.TexOrdenConceptoActual.MaxLength = 0
        Me.TexOrdenConceptoActual.Name = "TexOrdenConceptoActual"
        Me.TexOrdenConceptoActual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexOrdenConceptoActual.Size = New System.Drawing.Size(105, 20)
        Me.TexOrdenConceptoActual.TabIndex = 59
        '
        '_OrejaEmpleado_TabPage4
        '
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.TblConceptoDisponible)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.EqtMultiplicador)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.EqtConceptoDisponible)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.Image4)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.EqtValor)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.EqtOrdenConcepto)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.BtnFormula0)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.BtnFormula1)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.TexMulti)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.BtnGuarDatConcepto)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.TexValor)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.ChcDesactivado)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.ChcAlternativo)
        Me._OrejaEmpleado_TabPage4.Controls.Add(Me.TexOrdenConcepto)
        Me._OrejaEmpleado_TabPage4.Location = New System.Drawing.Point(4, 22)
        Me._OrejaEmpleado_TabPage4.Name = "_OrejaEmpleado_TabPage4"
        Me._OrejaEmpleado_TabPage4.Size = New System.Drawing.Size(619, 439)
        Me._OrejaEmpleado_TabPage4.TabIndex = 4
        Me._OrejaEmpleado_TabPage4.Text = "Enlace concepto"
        '
        'TblConceptoDisponible
        '
        Me.TblConceptoDisponible.HideSelection = False
        Me.TblConceptoDisponible.Location = New System.Drawing.Point(16, 40)
        Me.TblConceptoDisponible.MultiSelect = False
        Me.TblConceptoDisponible.Name = "TblConceptoDisponible"
        Me.TblConceptoDisponible.Size = New System.Drawing.Size(472, 200)
        Me.TblConceptoDisponible.TabIndex = 140
        Me.TblConceptoDisponible.UseCompatibleStateImageBehavior = False
        Me.TblConceptoDisponible.View = System.Windows.Forms.View.Details
        '
        'EqtMultiplicador
        '
        Me.EqtMultiplicador.AutoSize = True
        Me.EqtMultiplicador.BackColor = System.Drawing.SystemColors.Control
        Me.EqtMultiplicador.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtMultiplicador.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtMultiplicador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtMultiplicador.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtMultiplicador.Location = New System.Drawing.Point(16, 288)
        Me.EqtMultiplicador.Name = "EqtMultiplicador"
        Me.EqtMultiplicador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtMultiplicador.Size = New System.Drawing.Size(122, 14)
        Me.EqtMultiplicador.TabIndex = 128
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
        Me.EqtConceptoDisponible.TabIndex = 129
        Me.EqtConceptoDisponible.Text = "Conceptos a enlazar :"
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Location = New System.Drawing.Point(544, 16)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(32, 32)
        Me.Image4.TabIndex = 130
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
        Me.EqtValor.Location = New System.Drawing.Point(16, 344)
        Me.EqtValor.Name = "EqtValor"
        Me.EqtValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValor.Size = New System.Drawing.Size(112, 14)
        Me.EqtValor.TabIndex = 130
        Me.EqtValor.Text = "Valor a agregar en $ :"
        '
        'EqtOrdenConcepto
        '
        Me.EqtOrdenConcepto.AutoSize = True
        Me.EqtOrdenConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtOrdenConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtOrdenConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtOrdenConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtOrdenConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtOrdenConcepto.Location = New System.Drawing.Point(16, 256)
        Me.EqtOrdenConcepto.Name = "EqtOrdenConcepto"
        Me.EqtOrdenConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtOrdenConcepto.Size = New System.Drawing.Size(43, 14)
        Me.EqtOrdenConcepto.TabIndex = 139
        Me.EqtOrdenConcepto.Text = "Orden :"
        '
        'BtnFormula0
        '
        Me.BtnFormula0.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormula0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormula0.Enabled = False
        Me.BtnFormula0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormula0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormula0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormula0.Location = New System.Drawing.Point(480, 328)
        Me.BtnFormula0.Name = "BtnFormula0"
        Me.BtnFormula0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormula0.Size = New System.Drawing.Size(129, 25)
        Me.BtnFormula0.TabIndex = 71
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
        Me.BtnFormula1.Location = New System.Drawing.Point(480, 384)
        Me.BtnFormula1.Name = "BtnFormula1"
        Me.BtnFormula1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormula1.Size = New System.Drawing.Size(129, 25)
        Me.BtnFormula1.TabIndex = 73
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
        Me.TexMulti.Location = New System.Drawing.Point(16, 304)
        Me.TexMulti.MaxLength = 200
        Me.TexMulti.Name = "TexMulti"
        Me.TexMulti.ReadOnly = True
        Me.TexMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexMulti.Size = New System.Drawing.Size(593, 20)
        Me.TexMulti.TabIndex = 70
        '
        'BtnGuarDatConcepto
        '
        Me.BtnGuarDatConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatConcepto.Location = New System.Drawing.Point(504, 56)
        Me.BtnGuarDatConcepto.Name = "BtnGuarDatConcepto"
        Me.BtnGuarDatConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatConcepto.Size = New System.Drawing.Size(105, 25)
        Me.BtnGuarDatConcepto.TabIndex = 76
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
        Me.TexValor.Location = New System.Drawing.Point(16, 360)
        Me.TexValor.MaxLength = 200
        Me.TexValor.Name = "TexValor"
        Me.TexValor.ReadOnly = True
        Me.TexValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValor.Size = New System.Drawing.Size(593, 20)
        Me.TexValor.TabIndex = 72
        '
        'ChcDesactivado
        '
        Me.ChcDesactivado.BackColor = System.Drawing.SystemColors.Control
        Me.ChcDesactivado.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcDesactivado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcDesactivado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcDesactivado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcDesactivado.Location = New System.Drawing.Point(184, 400)
        Me.ChcDesactivado.Name = "ChcDesactivado"
        Me.ChcDesactivado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcDesactivado.Size = New System.Drawing.Size(88, 17)
        Me.ChcDesactivado.TabIndex = 75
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
        Me.ChcAlternativo.Location = New System.Drawing.Point(16, 400)
        Me.ChcAlternativo.Name = "ChcAlternativo"
        Me.ChcAlternativo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcAlternativo.Size = New System.Drawing.Size(80, 17)
        Me.ChcAlternativo.TabIndex = 74
        Me.ChcAlternativo.Text = "Alternativo"
        Me.ChcAlternativo.UseVisualStyleBackColor = False
        '
        'TexOrdenConcepto
        '
        Me.TexOrdenConcepto.AcceptsReturn = True
        Me.TexOrdenConcepto.BackColor = System.Drawing.SystemColors.Window
        Me.TexOrdenConcepto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexOrdenConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexOrdenConcepto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexOrdenConcepto.Location = New System.Drawing.Point(64, 256)
        Me.TexOrdenConcepto.MaxLength = 0
        Me.TexOrdenConcepto.Name = "TexOrdenConcepto"
        Me.TexOrdenConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexOrdenConcepto.Size = New System.Drawing.Size(105, 20)
        Me.TexOrdenConcepto.TabIndex = 69
        '
        '_OrejaEmpleado_TabPage5
        '
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.TblCampo)
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.Image8)
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.EqtCampo)
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.EqtNumerico)
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.EqtAlfanumerico)
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.BtnGuarDatCampo)
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.TexValorNumerico)
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.TexValorAlfanumerico)
        Me._OrejaEmpleado_TabPage5.Controls.Add(Me.BtnFormulaCampo)
        Me._OrejaEmpleado_TabPage5.Location = New System.Drawing.Point(4, 22)
        Me._OrejaEmpleado_TabPage5.Name = "_OrejaEmpleado_TabPage5"
        Me._OrejaEmpleado_TabPage5.Size = New System.Drawing.Size(619, 439)
        Me._OrejaEmpleado_TabPage5.TabIndex = 5
        Me._OrejaEmpleado_TabPage5.Text = "Campos SICOSS"
        '
        'TblCampo
        '
        Me.TblCampo.HideSelection = False
        Me.TblCampo.Location = New System.Drawing.Point(16, 32)
        Me.TblCampo.MultiSelect = False
        Me.TblCampo.Name = "TblCampo"
        Me.TblCampo.Size = New System.Drawing.Size(488, 272)
        Me.TblCampo.TabIndex = 151
        Me.TblCampo.UseCompatibleStateImageBehavior = False
        Me.TblCampo.View = System.Windows.Forms.View.Details
        '
        'Image8
        '
        Me.Image8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image8.Location = New System.Drawing.Point(544, 16)
        Me.Image8.Name = "Image8"
        Me.Image8.Size = New System.Drawing.Size(32, 32)
        Me.Image8.TabIndex = 0
        Me.Image8.TabStop = False
        '
        'EqtCampo
        '
        Me.EqtCampo.AutoSize = True
        Me.EqtCampo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCampo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCampo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCampo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCampo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCampo.Location = New System.Drawing.Point(32, 16)
        Me.EqtCampo.Name = "EqtCampo"
        Me.EqtCampo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCampo.Size = New System.Drawing.Size(165, 14)
        Me.EqtCampo.TabIndex = 148
        Me.EqtCampo.Text = "Campos variables del empleado :"
        '
        'EqtNumerico
        '
        Me.EqtNumerico.AutoSize = True
        Me.EqtNumerico.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumerico.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumerico.Enabled = False
        Me.EqtNumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumerico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumerico.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumerico.Location = New System.Drawing.Point(24, 360)
        Me.EqtNumerico.Name = "EqtNumerico"
        Me.EqtNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumerico.Size = New System.Drawing.Size(85, 14)
        Me.EqtNumerico.TabIndex = 149
        Me.EqtNumerico.Text = "Valor numérico :"
        '
        'EqtAlfanumerico
        '
        Me.EqtAlfanumerico.AutoSize = True
        Me.EqtAlfanumerico.BackColor = System.Drawing.SystemColors.Control
        Me.EqtAlfanumerico.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtAlfanumerico.Enabled = False
        Me.EqtAlfanumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtAlfanumerico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtAlfanumerico.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtAlfanumerico.Location = New System.Drawing.Point(24, 320)
        Me.EqtAlfanumerico.Name = "EqtAlfanumerico"
        Me.EqtAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtAlfanumerico.Size = New System.Drawing.Size(106, 14)
        Me.EqtAlfanumerico.TabIndex = 150
        Me.EqtAlfanumerico.Text = "Valor alfa numérico :"
        '
        'BtnGuarDatCampo
        '
        Me.BtnGuarDatCampo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDatCampo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDatCampo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDatCampo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDatCampo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDatCampo.Location = New System.Drawing.Point(510, 54)
        Me.BtnGuarDatCampo.Name = "BtnGuarDatCampo"
        Me.BtnGuarDatCampo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDatCampo.Size = New System.Drawing.Size(97, 32)
        Me.BtnGuarDatCampo.TabIndex = 81
        Me.BtnGuarDatCampo.Text = "Modificar datos &campo"
        Me.BtnGuarDatCampo.UseVisualStyleBackColor = False
        '
        'TexValorNumerico
        '
        Me.TexValorNumerico.AcceptsReturn = True
        Me.TexValorNumerico.BackColor = System.Drawing.SystemColors.Window
        Me.TexValorNumerico.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValorNumerico.Enabled = False
        Me.TexValorNumerico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValorNumerico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValorNumerico.Location = New System.Drawing.Point(136, 360)
        Me.TexValorNumerico.MaxLength = 200
        Me.TexValorNumerico.Name = "TexValorNumerico"
        Me.TexValorNumerico.ReadOnly = True
        Me.TexValorNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValorNumerico.Size = New System.Drawing.Size(368, 20)
        Me.TexValorNumerico.TabIndex = 79
        '
        'TexValorAlfanumerico
        '
        Me.TexValorAlfanumerico.AcceptsReturn = True
        Me.TexValorAlfanumerico.BackColor = System.Drawing.SystemColors.Window
        Me.TexValorAlfanumerico.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValorAlfanumerico.Enabled = False
        Me.TexValorAlfanumerico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValorAlfanumerico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValorAlfanumerico.Location = New System.Drawing.Point(136, 320)
        Me.TexValorAlfanumerico.MaxLength = 200
        Me.TexValorAlfanumerico.Name = "TexValorAlfanumerico"
        Me.TexValorAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValorAlfanumerico.Size = New System.Drawing.Size(368, 20)
        Me.TexValorAlfanumerico.TabIndex = 78
        '
        'BtnFormulaCampo
        '
        Me.BtnFormulaCampo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormulaCampo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormulaCampo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormulaCampo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormulaCampo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormulaCampo.Location = New System.Drawing.Point(408, 384)
        Me.BtnFormulaCampo.Name = "BtnFormulaCampo"
        Me.BtnFormulaCampo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormulaCampo.Size = New System.Drawing.Size(97, 25)
        Me.BtnFormulaCampo.TabIndex = 80
        Me.BtnFormulaCampo.Text = "&Editar Fórmula"
        Me.BtnFormulaCampo.UseVisualStyleBackColor = False
        '
        'Image7
        '
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Location = New System.Drawing.Point(688, 96)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.TabIndex = 85
        Me.Image7.TabStop = False
        '
        'EqtEmpleado
        '
        Me.EqtEmpleado.AutoSize = True
        Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleado.Location = New System.Drawing.Point(8, 10)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleado.Size = New System.Drawing.Size(126, 14)
        Me.EqtEmpleado.TabIndex = 122
        Me.EqtEmpleado.Text = "Empleado seleccionado :"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(688, 16)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 124
        Me.Image1.TabStop = False
        '
        'MEmpleado
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(776, 532)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.CmbEmpleado)
        Me.Controls.Add(Me.BtnGuarDat)
        Me.Controls.Add(Me.OrejaEmpleado)
        Me.Controls.Add(Me.Image7)
        Me.Controls.Add(Me.EqtEmpleado)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "MEmpleado"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Modificar/Eliminar empleado"
        Me.OrejaEmpleado.ResumeLayout(False)
        Me._OrejaEmpleado_TabPage0.ResumeLayout(False)
        Me._OrejaEmpleado_TabPage0.PerformLayout()
        Me.DiseñoDocumento.ResumeLayout(False)
        Me.DiseñoDocumento.PerformLayout()
        Me._OrejaEmpleado_TabPage1.ResumeLayout(False)
        Me._OrejaEmpleado_TabPage1.PerformLayout()
        Me.DisSIJP.ResumeLayout(False)
        Me.DisSIJP.PerformLayout()
        Me.DiseñoContratacion.ResumeLayout(False)
        Me.DiseñoJubilacion.ResumeLayout(False)
        Me._OrejaEmpleado_TabPage2.ResumeLayout(False)
        Me.DiseñoConyuge.ResumeLayout(False)
        Me.DiseñoConyuge.PerformLayout()
        Me.DiseñoDocumentoConyuge.ResumeLayout(False)
        Me.DiseñoDocumentoConyuge.PerformLayout()
        Me.DiseñoHijo.ResumeLayout(False)
        Me.DiseñoHijo.PerformLayout()
        Me.DiseñoDocumentoHijo.ResumeLayout(False)
        Me.DiseñoDocumentoHijo.PerformLayout()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        Me._OrejaEmpleado_TabPage3.ResumeLayout(False)
        Me._OrejaEmpleado_TabPage3.PerformLayout()
        Me.DisComentario.ResumeLayout(False)
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
        Me._OrejaEmpleado_TabPage4.ResumeLayout(False)
        Me._OrejaEmpleado_TabPage4.PerformLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        Me._OrejaEmpleado_TabPage5.ResumeLayout(False)
        Me._OrejaEmpleado_TabPage5.PerformLayout()
        CType(Me.Image8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
