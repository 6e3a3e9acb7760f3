Partial Class GSueldos
    Inherits System.Windows.Forms.Form

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GSueldos))
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.DiseñoNombre = New System.Windows.Forms.GroupBox
        Me.DiseñoSeleccion = New System.Windows.Forms.GroupBox
        Me.ListaEmpleado = New System.Windows.Forms.ListBox
        Me.OpnNoSeleccionEmpleado = New System.Windows.Forms.RadioButton
        Me.OpnSeleccionEmpleado = New System.Windows.Forms.RadioButton
        Me.EqtEmpleado = New System.Windows.Forms.Label
        Me.DiseñoEmpleado = New System.Windows.Forms.GroupBox
        Me.OpnSeleccion = New System.Windows.Forms.RadioButton
        Me.OpnTodosEmpleado = New System.Windows.Forms.RadioButton
        Me.DiseñoConcepto = New System.Windows.Forms.GroupBox
        Me.OpnNoAlternativo = New System.Windows.Forms.RadioButton
        Me.OpnTodosConcepto = New System.Windows.Forms.RadioButton
        Me.CmbFechaPeriodo = New System.Windows.Forms.ComboBox
        Me.TexObservacion = New System.Windows.Forms.TextBox
        Me.TexFecha = New System.Windows.Forms.TextBox
        Me.TexNombre = New System.Windows.Forms.TextBox
        Me.EqtFechaPeriodo = New System.Windows.Forms.Label
        Me.EqtObservacion = New System.Windows.Forms.Label
        Me.EqtFormatoFecha = New System.Windows.Forms.Label
        Me.EqtFecha = New System.Windows.Forms.Label
        Me.EqtNombre = New System.Windows.Forms.Label
        Me.DiseñoDatos = New System.Windows.Forms.GroupBox
        Me.TblConcepto = New System.Windows.Forms.ListView
        Me.TexValor = New System.Windows.Forms.TextBox
        Me.TexValorMulti = New System.Windows.Forms.TextBox
        Me.TexConcepto = New System.Windows.Forms.TextBox
        Me.TexEmpleadoValor = New System.Windows.Forms.TextBox
        Me.EqtCorreccion = New System.Windows.Forms.Label
        Me.EqtIngresado = New System.Windows.Forms.Label
        Me.EqtValor = New System.Windows.Forms.Label
        Me.EqtValorMulti = New System.Windows.Forms.Label
        Me.EqtConcepto = New System.Windows.Forms.Label
        Me.EqtEmpleadoValor = New System.Windows.Forms.Label
        Me.BtnDatos = New System.Windows.Forms.Button
        Me.BtnCalculo = New System.Windows.Forms.Button
        Me.Image5 = New System.Windows.Forms.PictureBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.BotonCForm = New System.Windows.Forms.Button
        Me.Imagen2 = New System.Windows.Forms.PictureBox
        Me.DiseñoNombre.SuspendLayout()
        Me.DiseñoSeleccion.SuspendLayout()
        Me.DiseñoEmpleado.SuspendLayout()
        Me.DiseñoConcepto.SuspendLayout()
        Me.DiseñoDatos.SuspendLayout()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnCancelar
        '
        Me.BtnCancelar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancelar.Enabled = False
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancelar.Location = New System.Drawing.Point(640, 173)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancelar.Size = New System.Drawing.Size(113, 25)
        Me.BtnCancelar.TabIndex = 12
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'DiseñoNombre
        '
        Me.DiseñoNombre.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoNombre.Controls.Add(Me.DiseñoSeleccion)
        Me.DiseñoNombre.Controls.Add(Me.DiseñoEmpleado)
        Me.DiseñoNombre.Controls.Add(Me.DiseñoConcepto)
        Me.DiseñoNombre.Controls.Add(Me.CmbFechaPeriodo)
        Me.DiseñoNombre.Controls.Add(Me.TexObservacion)
        Me.DiseñoNombre.Controls.Add(Me.TexFecha)
        Me.DiseñoNombre.Controls.Add(Me.TexNombre)
        Me.DiseñoNombre.Controls.Add(Me.EqtFechaPeriodo)
        Me.DiseñoNombre.Controls.Add(Me.EqtObservacion)
        Me.DiseñoNombre.Controls.Add(Me.EqtFormatoFecha)
        Me.DiseñoNombre.Controls.Add(Me.EqtFecha)
        Me.DiseñoNombre.Controls.Add(Me.EqtNombre)
        Me.DiseñoNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoNombre.Location = New System.Drawing.Point(8, 0)
        Me.DiseñoNombre.Name = "DiseñoNombre"
        Me.DiseñoNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoNombre.Size = New System.Drawing.Size(617, 265)
        Me.DiseñoNombre.TabIndex = 17
        Me.DiseñoNombre.TabStop = False
        Me.DiseñoNombre.Text = "Datos de sueldo"
        '
        'DiseñoSeleccion
        '
        Me.DiseñoSeleccion.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoSeleccion.Controls.Add(Me.ListaEmpleado)
        Me.DiseñoSeleccion.Controls.Add(Me.OpnNoSeleccionEmpleado)
        Me.DiseñoSeleccion.Controls.Add(Me.OpnSeleccionEmpleado)
        Me.DiseñoSeleccion.Controls.Add(Me.EqtEmpleado)
        Me.DiseñoSeleccion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoSeleccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoSeleccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoSeleccion.Location = New System.Drawing.Point(192, 84)
        Me.DiseñoSeleccion.Name = "DiseñoSeleccion"
        Me.DiseñoSeleccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoSeleccion.Size = New System.Drawing.Size(409, 169)
        Me.DiseñoSeleccion.TabIndex = 36
        Me.DiseñoSeleccion.TabStop = False
        Me.DiseñoSeleccion.Text = "Selección de empleados"
        '
        'ListaEmpleado
        '
        Me.ListaEmpleado.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaEmpleado.Enabled = False
        Me.ListaEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaEmpleado.ItemHeight = 14
        Me.ListaEmpleado.Location = New System.Drawing.Point(16, 56)
        Me.ListaEmpleado.Name = "ListaEmpleado"
        Me.ListaEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaEmpleado.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListaEmpleado.Size = New System.Drawing.Size(377, 102)
        Me.ListaEmpleado.TabIndex = 36
        '
        'OpnNoSeleccionEmpleado
        '
        Me.OpnNoSeleccionEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.OpnNoSeleccionEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnNoSeleccionEmpleado.Enabled = False
        Me.OpnNoSeleccionEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnNoSeleccionEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnNoSeleccionEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnNoSeleccionEmpleado.Location = New System.Drawing.Point(216, 16)
        Me.OpnNoSeleccionEmpleado.Name = "OpnNoSeleccionEmpleado"
        Me.OpnNoSeleccionEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnNoSeleccionEmpleado.Size = New System.Drawing.Size(185, 17)
        Me.OpnNoSeleccionEmpleado.TabIndex = 35
        Me.OpnNoSeleccionEmpleado.TabStop = True
        Me.OpnNoSeleccionEmpleado.Text = "No liquidar a los selecionados"
        Me.OpnNoSeleccionEmpleado.UseVisualStyleBackColor = False
        '
        'OpnSeleccionEmpleado
        '
        Me.OpnSeleccionEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.OpnSeleccionEmpleado.Checked = True
        Me.OpnSeleccionEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnSeleccionEmpleado.Enabled = False
        Me.OpnSeleccionEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnSeleccionEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnSeleccionEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnSeleccionEmpleado.Location = New System.Drawing.Point(16, 16)
        Me.OpnSeleccionEmpleado.Name = "OpnSeleccionEmpleado"
        Me.OpnSeleccionEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnSeleccionEmpleado.Size = New System.Drawing.Size(177, 17)
        Me.OpnSeleccionEmpleado.TabIndex = 34
        Me.OpnSeleccionEmpleado.TabStop = True
        Me.OpnSeleccionEmpleado.Text = "Liquidar a los seleccionados"
        Me.OpnSeleccionEmpleado.UseVisualStyleBackColor = False
        '
        'EqtEmpleado
        '
        Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleado.Enabled = False
        Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleado.Location = New System.Drawing.Point(16, 40)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleado.Size = New System.Drawing.Size(100, 17)
        Me.EqtEmpleado.TabIndex = 37
        Me.EqtEmpleado.Text = "Lista de empleados :"
        '
        'DiseñoEmpleado
        '
        Me.DiseñoEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoEmpleado.Controls.Add(Me.OpnSeleccion)
        Me.DiseñoEmpleado.Controls.Add(Me.OpnTodosEmpleado)
        Me.DiseñoEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoEmpleado.Location = New System.Drawing.Point(11, 168)
        Me.DiseñoEmpleado.Name = "DiseñoEmpleado"
        Me.DiseñoEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoEmpleado.Size = New System.Drawing.Size(168, 85)
        Me.DiseñoEmpleado.TabIndex = 35
        Me.DiseñoEmpleado.TabStop = False
        Me.DiseñoEmpleado.Text = "Empleados a liquidar sueldos"
        '
        'OpnSeleccion
        '
        Me.OpnSeleccion.BackColor = System.Drawing.SystemColors.Control
        Me.OpnSeleccion.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnSeleccion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnSeleccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnSeleccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnSeleccion.Location = New System.Drawing.Point(16, 48)
        Me.OpnSeleccion.Name = "OpnSeleccion"
        Me.OpnSeleccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnSeleccion.Size = New System.Drawing.Size(129, 17)
        Me.OpnSeleccion.TabIndex = 32
        Me.OpnSeleccion.TabStop = True
        Me.OpnSeleccion.Text = "Selección"
        Me.OpnSeleccion.UseVisualStyleBackColor = False
        '
        'OpnTodosEmpleado
        '
        Me.OpnTodosEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.OpnTodosEmpleado.Checked = True
        Me.OpnTodosEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnTodosEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnTodosEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnTodosEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnTodosEmpleado.Location = New System.Drawing.Point(16, 24)
        Me.OpnTodosEmpleado.Name = "OpnTodosEmpleado"
        Me.OpnTodosEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnTodosEmpleado.Size = New System.Drawing.Size(129, 17)
        Me.OpnTodosEmpleado.TabIndex = 31
        Me.OpnTodosEmpleado.TabStop = True
        Me.OpnTodosEmpleado.Text = "Todos"
        Me.OpnTodosEmpleado.UseVisualStyleBackColor = False
        '
        'DiseñoConcepto
        '
        Me.DiseñoConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoConcepto.Controls.Add(Me.OpnNoAlternativo)
        Me.DiseñoConcepto.Controls.Add(Me.OpnTodosConcepto)
        Me.DiseñoConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoConcepto.Location = New System.Drawing.Point(11, 84)
        Me.DiseñoConcepto.Name = "DiseñoConcepto"
        Me.DiseñoConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoConcepto.Size = New System.Drawing.Size(168, 73)
        Me.DiseñoConcepto.TabIndex = 34
        Me.DiseñoConcepto.TabStop = False
        Me.DiseñoConcepto.Text = "Conceptos a liquidar sueldos"
        '
        'OpnNoAlternativo
        '
        Me.OpnNoAlternativo.BackColor = System.Drawing.SystemColors.Control
        Me.OpnNoAlternativo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnNoAlternativo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnNoAlternativo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnNoAlternativo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnNoAlternativo.Location = New System.Drawing.Point(16, 48)
        Me.OpnNoAlternativo.Name = "OpnNoAlternativo"
        Me.OpnNoAlternativo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnNoAlternativo.Size = New System.Drawing.Size(129, 17)
        Me.OpnNoAlternativo.TabIndex = 29
        Me.OpnNoAlternativo.TabStop = True
        Me.OpnNoAlternativo.Text = "Sin alternativos"
        Me.OpnNoAlternativo.UseVisualStyleBackColor = False
        '
        'OpnTodosConcepto
        '
        Me.OpnTodosConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.OpnTodosConcepto.Checked = True
        Me.OpnTodosConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnTodosConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnTodosConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnTodosConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnTodosConcepto.Location = New System.Drawing.Point(16, 24)
        Me.OpnTodosConcepto.Name = "OpnTodosConcepto"
        Me.OpnTodosConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnTodosConcepto.Size = New System.Drawing.Size(129, 17)
        Me.OpnTodosConcepto.TabIndex = 28
        Me.OpnTodosConcepto.TabStop = True
        Me.OpnTodosConcepto.Text = "Todos"
        Me.OpnTodosConcepto.UseVisualStyleBackColor = False
        '
        'CmbFechaPeriodo
        '
        Me.CmbFechaPeriodo.BackColor = System.Drawing.SystemColors.Window
        Me.CmbFechaPeriodo.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbFechaPeriodo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbFechaPeriodo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbFechaPeriodo.Location = New System.Drawing.Point(120, 56)
        Me.CmbFechaPeriodo.Name = "CmbFechaPeriodo"
        Me.CmbFechaPeriodo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbFechaPeriodo.Size = New System.Drawing.Size(105, 22)
        Me.CmbFechaPeriodo.TabIndex = 2
        '
        'TexObservacion
        '
        Me.TexObservacion.AcceptsReturn = True
        Me.TexObservacion.BackColor = System.Drawing.SystemColors.Window
        Me.TexObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacion.Location = New System.Drawing.Point(336, 56)
        Me.TexObservacion.MaxLength = 80
        Me.TexObservacion.Name = "TexObservacion"
        Me.TexObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacion.Size = New System.Drawing.Size(265, 20)
        Me.TexObservacion.TabIndex = 3
        '
        'TexFecha
        '
        Me.TexFecha.AcceptsReturn = True
        Me.TexFecha.BackColor = System.Drawing.SystemColors.Window
        Me.TexFecha.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexFecha.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexFecha.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexFecha.Location = New System.Drawing.Point(112, 24)
        Me.TexFecha.MaxLength = 10
        Me.TexFecha.Name = "TexFecha"
        Me.TexFecha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexFecha.Size = New System.Drawing.Size(73, 20)
        Me.TexFecha.TabIndex = 0
        '
        'TexNombre
        '
        Me.TexNombre.AcceptsReturn = True
        Me.TexNombre.BackColor = System.Drawing.SystemColors.Window
        Me.TexNombre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombre.Location = New System.Drawing.Point(440, 24)
        Me.TexNombre.MaxLength = 50
        Me.TexNombre.Name = "TexNombre"
        Me.TexNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombre.Size = New System.Drawing.Size(161, 20)
        Me.TexNombre.TabIndex = 1
        '
        'EqtFechaPeriodo
        '
        Me.EqtFechaPeriodo.AutoSize = True
        Me.EqtFechaPeriodo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFechaPeriodo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFechaPeriodo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFechaPeriodo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFechaPeriodo.Location = New System.Drawing.Point(8, 56)
        Me.EqtFechaPeriodo.Name = "EqtFechaPeriodo"
        Me.EqtFechaPeriodo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFechaPeriodo.Size = New System.Drawing.Size(109, 14)
        Me.EqtFechaPeriodo.TabIndex = 25
        Me.EqtFechaPeriodo.Text = "Período de pago (R) :"
        '
        'EqtObservacion
        '
        Me.EqtObservacion.AutoSize = True
        Me.EqtObservacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacion.Location = New System.Drawing.Point(248, 56)
        Me.EqtObservacion.Name = "EqtObservacion"
        Me.EqtObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacion.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacion.TabIndex = 21
        Me.EqtObservacion.Text = "Observaciones :"
        '
        'EqtFormatoFecha
        '
        Me.EqtFormatoFecha.AutoSize = True
        Me.EqtFormatoFecha.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoFecha.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoFecha.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoFecha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoFecha.Location = New System.Drawing.Point(192, 24)
        Me.EqtFormatoFecha.Name = "EqtFormatoFecha"
        Me.EqtFormatoFecha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoFecha.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoFecha.TabIndex = 20
        Me.EqtFormatoFecha.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtFecha
        '
        Me.EqtFecha.AutoSize = True
        Me.EqtFecha.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFecha.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFecha.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFecha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFecha.Location = New System.Drawing.Point(8, 24)
        Me.EqtFecha.Name = "EqtFecha"
        Me.EqtFecha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFecha.Size = New System.Drawing.Size(103, 14)
        Me.EqtFecha.TabIndex = 19
        Me.EqtFecha.Text = "Fecha de pago (R) :"
        '
        'EqtNombre
        '
        Me.EqtNombre.AutoSize = True
        Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombre.Location = New System.Drawing.Point(370, 24)
        Me.EqtNombre.Name = "EqtNombre"
        Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombre.Size = New System.Drawing.Size(68, 14)
        Me.EqtNombre.TabIndex = 18
        Me.EqtNombre.Text = "Nombre (R) :"
        '
        'DiseñoDatos
        '
        Me.DiseñoDatos.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDatos.Controls.Add(Me.TblConcepto)
        Me.DiseñoDatos.Controls.Add(Me.TexValor)
        Me.DiseñoDatos.Controls.Add(Me.TexValorMulti)
        Me.DiseñoDatos.Controls.Add(Me.TexConcepto)
        Me.DiseñoDatos.Controls.Add(Me.TexEmpleadoValor)
        Me.DiseñoDatos.Controls.Add(Me.EqtCorreccion)
        Me.DiseñoDatos.Controls.Add(Me.EqtIngresado)
        Me.DiseñoDatos.Controls.Add(Me.EqtValor)
        Me.DiseñoDatos.Controls.Add(Me.EqtValorMulti)
        Me.DiseñoDatos.Controls.Add(Me.EqtConcepto)
        Me.DiseñoDatos.Controls.Add(Me.EqtEmpleadoValor)
        Me.DiseñoDatos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDatos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDatos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDatos.Location = New System.Drawing.Point(8, 272)
        Me.DiseñoDatos.Name = "DiseñoDatos"
        Me.DiseñoDatos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDatos.Size = New System.Drawing.Size(745, 233)
        Me.DiseñoDatos.TabIndex = 13
        Me.DiseñoDatos.TabStop = False
        Me.DiseñoDatos.Text = "Valores de sueldo"
        '
        'TblConcepto
        '
        Me.TblConcepto.HideSelection = False
        Me.TblConcepto.Location = New System.Drawing.Point(272, 40)
        Me.TblConcepto.MultiSelect = False
        Me.TblConcepto.Name = "TblConcepto"
        Me.TblConcepto.Size = New System.Drawing.Size(456, 176)
        Me.TblConcepto.TabIndex = 25
        Me.TblConcepto.UseCompatibleStateImageBehavior = False
        Me.TblConcepto.View = System.Windows.Forms.View.Details
        '
        'TexValor
        '
        Me.TexValor.AcceptsReturn = True
        Me.TexValor.BackColor = System.Drawing.SystemColors.Window
        Me.TexValor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValor.Enabled = False
        Me.TexValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValor.Location = New System.Drawing.Point(16, 192)
        Me.TexValor.MaxLength = 0
        Me.TexValor.Name = "TexValor"
        Me.TexValor.ReadOnly = True
        Me.TexValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValor.Size = New System.Drawing.Size(89, 20)
        Me.TexValor.TabIndex = 8
        '
        'TexValorMulti
        '
        Me.TexValorMulti.AcceptsReturn = True
        Me.TexValorMulti.BackColor = System.Drawing.SystemColors.Window
        Me.TexValorMulti.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValorMulti.Enabled = False
        Me.TexValorMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValorMulti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValorMulti.Location = New System.Drawing.Point(144, 192)
        Me.TexValorMulti.MaxLength = 10
        Me.TexValorMulti.Name = "TexValorMulti"
        Me.TexValorMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValorMulti.Size = New System.Drawing.Size(112, 20)
        Me.TexValorMulti.TabIndex = 5
        '
        'TexConcepto
        '
        Me.TexConcepto.AcceptsReturn = True
        Me.TexConcepto.BackColor = System.Drawing.SystemColors.Window
        Me.TexConcepto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexConcepto.Enabled = False
        Me.TexConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexConcepto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexConcepto.Location = New System.Drawing.Point(16, 104)
        Me.TexConcepto.MaxLength = 0
        Me.TexConcepto.Name = "TexConcepto"
        Me.TexConcepto.ReadOnly = True
        Me.TexConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexConcepto.Size = New System.Drawing.Size(241, 20)
        Me.TexConcepto.TabIndex = 7
        '
        'TexEmpleadoValor
        '
        Me.TexEmpleadoValor.AcceptsReturn = True
        Me.TexEmpleadoValor.BackColor = System.Drawing.SystemColors.Window
        Me.TexEmpleadoValor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexEmpleadoValor.Enabled = False
        Me.TexEmpleadoValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexEmpleadoValor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexEmpleadoValor.Location = New System.Drawing.Point(16, 40)
        Me.TexEmpleadoValor.MaxLength = 0
        Me.TexEmpleadoValor.Name = "TexEmpleadoValor"
        Me.TexEmpleadoValor.ReadOnly = True
        Me.TexEmpleadoValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexEmpleadoValor.Size = New System.Drawing.Size(241, 20)
        Me.TexEmpleadoValor.TabIndex = 6
        '
        'EqtCorreccion
        '
        Me.EqtCorreccion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCorreccion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCorreccion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCorreccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCorreccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCorreccion.Location = New System.Drawing.Point(16, 128)
        Me.EqtCorreccion.Name = "EqtCorreccion"
        Me.EqtCorreccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCorreccion.Size = New System.Drawing.Size(241, 42)
        Me.EqtCorreccion.TabIndex = 24
        Me.EqtCorreccion.Text = "Ingrese el nuevo ""Valor de multiplicación"" corregido del concepto de liquidación d" & _
            "el empleado seleccionado."
        Me.EqtCorreccion.Visible = False
        '
        'EqtIngresado
        '
        Me.EqtIngresado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtIngresado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtIngresado.Enabled = False
        Me.EqtIngresado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtIngresado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtIngresado.Location = New System.Drawing.Point(280, 24)
        Me.EqtIngresado.Name = "EqtIngresado"
        Me.EqtIngresado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtIngresado.Size = New System.Drawing.Size(153, 17)
        Me.EqtIngresado.TabIndex = 23
        Me.EqtIngresado.Text = "Conceptos horarios ingresados :"
        '
        'EqtValor
        '
        Me.EqtValor.AutoSize = True
        Me.EqtValor.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValor.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValor.Enabled = False
        Me.EqtValor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValor.Location = New System.Drawing.Point(16, 176)
        Me.EqtValor.Name = "EqtValor"
        Me.EqtValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValor.Size = New System.Drawing.Size(38, 14)
        Me.EqtValor.TabIndex = 22
        Me.EqtValor.Text = "Valor :"
        '
        'EqtValorMulti
        '
        Me.EqtValorMulti.AutoSize = True
        Me.EqtValorMulti.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValorMulti.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValorMulti.Enabled = False
        Me.EqtValorMulti.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtValorMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValorMulti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValorMulti.Location = New System.Drawing.Point(144, 176)
        Me.EqtValorMulti.Name = "EqtValorMulti"
        Me.EqtValorMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValorMulti.Size = New System.Drawing.Size(119, 14)
        Me.EqtValorMulti.TabIndex = 16
        Me.EqtValorMulti.Text = "Valor de multiplicación :"
        '
        'EqtConcepto
        '
        Me.EqtConcepto.AutoSize = True
        Me.EqtConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtConcepto.Enabled = False
        Me.EqtConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtConcepto.Location = New System.Drawing.Point(16, 88)
        Me.EqtConcepto.Name = "EqtConcepto"
        Me.EqtConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtConcepto.Size = New System.Drawing.Size(127, 14)
        Me.EqtConcepto.TabIndex = 15
        Me.EqtConcepto.Text = "Concepto de liquidación :"
        '
        'EqtEmpleadoValor
        '
        Me.EqtEmpleadoValor.AutoSize = True
        Me.EqtEmpleadoValor.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleadoValor.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleadoValor.Enabled = False
        Me.EqtEmpleadoValor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleadoValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleadoValor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleadoValor.Location = New System.Drawing.Point(16, 24)
        Me.EqtEmpleadoValor.Name = "EqtEmpleadoValor"
        Me.EqtEmpleadoValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleadoValor.Size = New System.Drawing.Size(59, 14)
        Me.EqtEmpleadoValor.TabIndex = 14
        Me.EqtEmpleadoValor.Text = "Empleado :"
        '
        'BtnDatos
        '
        Me.BtnDatos.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDatos.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDatos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnDatos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDatos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDatos.Location = New System.Drawing.Point(640, 37)
        Me.BtnDatos.Name = "BtnDatos"
        Me.BtnDatos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDatos.Size = New System.Drawing.Size(113, 25)
        Me.BtnDatos.TabIndex = 4
        Me.BtnDatos.Text = "&Valores de sueldo"
        Me.BtnDatos.UseVisualStyleBackColor = False
        '
        'BtnCalculo
        '
        Me.BtnCalculo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCalculo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCalculo.Enabled = False
        Me.BtnCalculo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCalculo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCalculo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCalculo.Location = New System.Drawing.Point(640, 103)
        Me.BtnCalculo.Name = "BtnCalculo"
        Me.BtnCalculo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCalculo.Size = New System.Drawing.Size(113, 25)
        Me.BtnCalculo.TabIndex = 9
        Me.BtnCalculo.Text = "&Valorizar datos"
        Me.BtnCalculo.UseVisualStyleBackColor = False
        '
        'Image5
        '
        Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image5.Image = CType(resources.GetObject("Image5.Image"), System.Drawing.Image)
        Me.Image5.Location = New System.Drawing.Point(680, 135)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(32, 32)
        Me.Image5.TabIndex = 18
        Me.Image5.TabStop = False
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(680, 5)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 19
        Me.Image3.TabStop = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(680, 65)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 20
        Me.Image1.TabStop = False
        '
        'BotonCForm
        '
        Me.BotonCForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BotonCForm.BackColor = System.Drawing.SystemColors.Control
        Me.BotonCForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.BotonCForm.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BotonCForm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BotonCForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BotonCForm.Location = New System.Drawing.Point(640, 241)
        Me.BotonCForm.Name = "BotonCForm"
        Me.BotonCForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BotonCForm.Size = New System.Drawing.Size(113, 25)
        Me.BotonCForm.TabIndex = 21
        Me.BotonCForm.Text = "&Cerrar formulario"
        Me.BotonCForm.UseVisualStyleBackColor = False
        '
        'Imagen2
        '
        Me.Imagen2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Imagen2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen2.Location = New System.Drawing.Point(680, 204)
        Me.Imagen2.Name = "Imagen2"
        Me.Imagen2.Size = New System.Drawing.Size(32, 32)
        Me.Imagen2.TabIndex = 22
        Me.Imagen2.TabStop = False
        '
        'GSueldos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(779, 532)
        Me.Controls.Add(Me.BotonCForm)
        Me.Controls.Add(Me.Imagen2)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.DiseñoNombre)
        Me.Controls.Add(Me.DiseñoDatos)
        Me.Controls.Add(Me.BtnDatos)
        Me.Controls.Add(Me.BtnCalculo)
        Me.Controls.Add(Me.Image5)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "GSueldos"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Generación de sueldos"
        Me.DiseñoNombre.ResumeLayout(False)
        Me.DiseñoNombre.PerformLayout()
        Me.DiseñoSeleccion.ResumeLayout(False)
        Me.DiseñoEmpleado.ResumeLayout(False)
        Me.DiseñoConcepto.ResumeLayout(False)
        Me.DiseñoDatos.ResumeLayout(False)
        Me.DiseñoDatos.PerformLayout()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
