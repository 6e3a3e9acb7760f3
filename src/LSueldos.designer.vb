Partial Class LSueldos
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LSueldos))
        Me.DisOpn = New System.Windows.Forms.GroupBox()
        Me.OpnCentro = New System.Windows.Forms.RadioButton()
        Me.OpnTbl = New System.Windows.Forms.RadioButton()
        Me.OpnTotal = New System.Windows.Forms.RadioButton()
        Me.OpnEmpleado = New System.Windows.Forms.RadioButton()
        Me.OpnSueldo = New System.Windows.Forms.RadioButton()
        Me.ChcDatoEmpleado = New System.Windows.Forms.CheckBox()
        Me.ChcTotal = New System.Windows.Forms.CheckBox()
        Me.ChcDescripcion = New System.Windows.Forms.CheckBox()
        Me.DisSueldos = New System.Windows.Forms.GroupBox()
        Me.ListaSueldo = New System.Windows.Forms.ListBox()
        Me.DisConcepto = New System.Windows.Forms.GroupBox()
        Me.DisTipo = New System.Windows.Forms.GroupBox()
        Me.OpnRetencion = New System.Windows.Forms.RadioButton()
        Me.OpnExenta = New System.Windows.Forms.RadioButton()
        Me.OpnDeduccion = New System.Windows.Forms.RadioButton()
        Me.OpnInvisible = New System.Windows.Forms.RadioButton()
        Me.ListaConcepto = New System.Windows.Forms.ListBox()
        Me.OpnNoseleccionConcepto = New System.Windows.Forms.RadioButton()
        Me.OpnSeleccionConcepto = New System.Windows.Forms.RadioButton()
        Me.DisEmpleado = New System.Windows.Forms.GroupBox()
        Me.ListaEmpleado = New System.Windows.Forms.ListBox()
        Me.BtnImprimirLista = New System.Windows.Forms.Button()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.PrintDocumento = New System.Drawing.Printing.PrintDocument()
        Me.BtnCImpresion = New System.Windows.Forms.Button()
        Me.ChcPrevisualizar = New System.Windows.Forms.CheckBox()
        Me.DisExcel = New System.Windows.Forms.GroupBox()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.TblExportacion = New System.Windows.Forms.ListView()
        Me.BtnExportarExcel = New System.Windows.Forms.Button()
        Me.Imagen3 = New System.Windows.Forms.PictureBox()
        Me.DisOpn.SuspendLayout()
        Me.DisSueldos.SuspendLayout()
        Me.DisConcepto.SuspendLayout()
        Me.DisTipo.SuspendLayout()
        Me.DisEmpleado.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisExcel.SuspendLayout()
        CType(Me.Imagen3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DisOpn
        '
        Me.DisOpn.BackColor = System.Drawing.SystemColors.Control
        Me.DisOpn.Controls.Add(Me.OpnCentro)
        Me.DisOpn.Controls.Add(Me.OpnTbl)
        Me.DisOpn.Controls.Add(Me.OpnTotal)
        Me.DisOpn.Controls.Add(Me.OpnEmpleado)
        Me.DisOpn.Controls.Add(Me.OpnSueldo)
        Me.DisOpn.Controls.Add(Me.ChcDatoEmpleado)
        Me.DisOpn.Controls.Add(Me.ChcTotal)
        Me.DisOpn.Controls.Add(Me.ChcDescripcion)
        Me.DisOpn.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisOpn.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisOpn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisOpn.Location = New System.Drawing.Point(376, 280)
        Me.DisOpn.Name = "DisOpn"
        Me.DisOpn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisOpn.Size = New System.Drawing.Size(168, 217)
        Me.DisOpn.TabIndex = 10
        Me.DisOpn.TabStop = False
        Me.DisOpn.Text = "Opnes del listado"
        '
        'OpnCentro
        '
        Me.OpnCentro.BackColor = System.Drawing.SystemColors.Control
        Me.OpnCentro.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnCentro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnCentro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnCentro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnCentro.Location = New System.Drawing.Point(10, 115)
        Me.OpnCentro.Name = "OpnCentro"
        Me.OpnCentro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnCentro.Size = New System.Drawing.Size(144, 17)
        Me.OpnCentro.TabIndex = 18
        Me.OpnCentro.TabStop = True
        Me.OpnCentro.Text = "Listado Centro de costos"
        Me.OpnCentro.UseVisualStyleBackColor = False
        '
        'OpnTbl
        '
        Me.OpnTbl.BackColor = System.Drawing.SystemColors.Control
        Me.OpnTbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnTbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnTbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnTbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnTbl.Location = New System.Drawing.Point(10, 91)
        Me.OpnTbl.Name = "OpnTbl"
        Me.OpnTbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnTbl.Size = New System.Drawing.Size(144, 17)
        Me.OpnTbl.TabIndex = 17
        Me.OpnTbl.TabStop = True
        Me.OpnTbl.Text = "Listado Tbl conceptos"
        Me.OpnTbl.UseVisualStyleBackColor = False
        '
        'OpnTotal
        '
        Me.OpnTotal.BackColor = System.Drawing.SystemColors.Control
        Me.OpnTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnTotal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnTotal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnTotal.Location = New System.Drawing.Point(10, 67)
        Me.OpnTotal.Name = "OpnTotal"
        Me.OpnTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnTotal.Size = New System.Drawing.Size(144, 17)
        Me.OpnTotal.TabIndex = 16
        Me.OpnTotal.TabStop = True
        Me.OpnTotal.Text = "Listado de Totales"
        Me.OpnTotal.UseVisualStyleBackColor = False
        '
        'OpnEmpleado
        '
        Me.OpnEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.OpnEmpleado.Checked = True
        Me.OpnEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnEmpleado.Location = New System.Drawing.Point(10, 19)
        Me.OpnEmpleado.Name = "OpnEmpleado"
        Me.OpnEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnEmpleado.Size = New System.Drawing.Size(144, 17)
        Me.OpnEmpleado.TabIndex = 15
        Me.OpnEmpleado.TabStop = True
        Me.OpnEmpleado.Text = "Ordenado por Empleados"
        Me.OpnEmpleado.UseVisualStyleBackColor = False
        '
        'OpnSueldo
        '
        Me.OpnSueldo.BackColor = System.Drawing.SystemColors.Control
        Me.OpnSueldo.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnSueldo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnSueldo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnSueldo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnSueldo.Location = New System.Drawing.Point(10, 43)
        Me.OpnSueldo.Name = "OpnSueldo"
        Me.OpnSueldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnSueldo.Size = New System.Drawing.Size(144, 17)
        Me.OpnSueldo.TabIndex = 14
        Me.OpnSueldo.TabStop = True
        Me.OpnSueldo.Text = "Ordenado por Sueldos"
        Me.OpnSueldo.UseVisualStyleBackColor = False
        '
        'ChcDatoEmpleado
        '
        Me.ChcDatoEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.ChcDatoEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcDatoEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcDatoEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcDatoEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcDatoEmpleado.Location = New System.Drawing.Point(6, 165)
        Me.ChcDatoEmpleado.Name = "ChcDatoEmpleado"
        Me.ChcDatoEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcDatoEmpleado.Size = New System.Drawing.Size(148, 17)
        Me.ChcDatoEmpleado.TabIndex = 13
        Me.ChcDatoEmpleado.Text = "Datos lab. del empleado"
        Me.ChcDatoEmpleado.UseVisualStyleBackColor = False
        '
        'ChcTotal
        '
        Me.ChcTotal.BackColor = System.Drawing.SystemColors.Control
        Me.ChcTotal.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcTotal.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcTotal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcTotal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcTotal.Location = New System.Drawing.Point(6, 189)
        Me.ChcTotal.Name = "ChcTotal"
        Me.ChcTotal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcTotal.Size = New System.Drawing.Size(148, 17)
        Me.ChcTotal.TabIndex = 12
        Me.ChcTotal.Text = "Totales del empleado"
        Me.ChcTotal.UseVisualStyleBackColor = False
        '
        'ChcDescripcion
        '
        Me.ChcDescripcion.BackColor = System.Drawing.SystemColors.Control
        Me.ChcDescripcion.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcDescripcion.Enabled = False
        Me.ChcDescripcion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcDescripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcDescripcion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcDescripcion.Location = New System.Drawing.Point(6, 141)
        Me.ChcDescripcion.Name = "ChcDescripcion"
        Me.ChcDescripcion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcDescripcion.Size = New System.Drawing.Size(148, 17)
        Me.ChcDescripcion.TabIndex = 11
        Me.ChcDescripcion.Text = "Datos de la liq. de sueldos"
        Me.ChcDescripcion.UseVisualStyleBackColor = False
        '
        'DisSueldos
        '
        Me.DisSueldos.BackColor = System.Drawing.SystemColors.Control
        Me.DisSueldos.Controls.Add(Me.ListaSueldo)
        Me.DisSueldos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisSueldos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisSueldos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisSueldos.Location = New System.Drawing.Point(8, 16)
        Me.DisSueldos.Name = "DisSueldos"
        Me.DisSueldos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisSueldos.Size = New System.Drawing.Size(257, 257)
        Me.DisSueldos.TabIndex = 8
        Me.DisSueldos.TabStop = False
        Me.DisSueldos.Text = "Seleccione las Liquidaciones de sueldos"
        '
        'ListaSueldo
        '
        Me.ListaSueldo.BackColor = System.Drawing.SystemColors.Window
        Me.ListaSueldo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaSueldo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaSueldo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaSueldo.ItemHeight = 14
        Me.ListaSueldo.Location = New System.Drawing.Point(8, 24)
        Me.ListaSueldo.Name = "ListaSueldo"
        Me.ListaSueldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaSueldo.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListaSueldo.Size = New System.Drawing.Size(241, 214)
        Me.ListaSueldo.TabIndex = 9
        '
        'DisConcepto
        '
        Me.DisConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.DisConcepto.Controls.Add(Me.DisTipo)
        Me.DisConcepto.Controls.Add(Me.ListaConcepto)
        Me.DisConcepto.Controls.Add(Me.OpnNoseleccionConcepto)
        Me.DisConcepto.Controls.Add(Me.OpnSeleccionConcepto)
        Me.DisConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisConcepto.Location = New System.Drawing.Point(8, 280)
        Me.DisConcepto.Name = "DisConcepto"
        Me.DisConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisConcepto.Size = New System.Drawing.Size(360, 217)
        Me.DisConcepto.TabIndex = 7
        Me.DisConcepto.TabStop = False
        Me.DisConcepto.Text = "Seleccione los Conceptos deseados"
        '
        'DisTipo
        '
        Me.DisTipo.BackColor = System.Drawing.SystemColors.Control
        Me.DisTipo.Controls.Add(Me.OpnRetencion)
        Me.DisTipo.Controls.Add(Me.OpnExenta)
        Me.DisTipo.Controls.Add(Me.OpnDeduccion)
        Me.DisTipo.Controls.Add(Me.OpnInvisible)
        Me.DisTipo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisTipo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisTipo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisTipo.Location = New System.Drawing.Point(241, 37)
        Me.DisTipo.Name = "DisTipo"
        Me.DisTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisTipo.Size = New System.Drawing.Size(113, 169)
        Me.DisTipo.TabIndex = 20
        Me.DisTipo.TabStop = False
        Me.DisTipo.Text = "Tipo de concepto"
        '
        'OpnRetencion
        '
        Me.OpnRetencion.BackColor = System.Drawing.SystemColors.Control
        Me.OpnRetencion.Checked = True
        Me.OpnRetencion.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnRetencion.Enabled = False
        Me.OpnRetencion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnRetencion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnRetencion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnRetencion.Location = New System.Drawing.Point(16, 40)
        Me.OpnRetencion.Name = "OpnRetencion"
        Me.OpnRetencion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnRetencion.Size = New System.Drawing.Size(89, 17)
        Me.OpnRetencion.TabIndex = 23
        Me.OpnRetencion.TabStop = True
        Me.OpnRetencion.Text = "R. Retención"
        Me.OpnRetencion.UseVisualStyleBackColor = False
        '
        'OpnExenta
        '
        Me.OpnExenta.BackColor = System.Drawing.SystemColors.Control
        Me.OpnExenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnExenta.Enabled = False
        Me.OpnExenta.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnExenta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnExenta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnExenta.Location = New System.Drawing.Point(16, 64)
        Me.OpnExenta.Name = "OpnExenta"
        Me.OpnExenta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnExenta.Size = New System.Drawing.Size(89, 17)
        Me.OpnExenta.TabIndex = 22
        Me.OpnExenta.TabStop = True
        Me.OpnExenta.Text = "R. Exenta"
        Me.OpnExenta.UseVisualStyleBackColor = False
        '
        'OpnDeduccion
        '
        Me.OpnDeduccion.BackColor = System.Drawing.SystemColors.Control
        Me.OpnDeduccion.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnDeduccion.Enabled = False
        Me.OpnDeduccion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnDeduccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnDeduccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnDeduccion.Location = New System.Drawing.Point(16, 88)
        Me.OpnDeduccion.Name = "OpnDeduccion"
        Me.OpnDeduccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnDeduccion.Size = New System.Drawing.Size(89, 17)
        Me.OpnDeduccion.TabIndex = 21
        Me.OpnDeduccion.TabStop = True
        Me.OpnDeduccion.Text = "Deducción"
        Me.OpnDeduccion.UseVisualStyleBackColor = False
        '
        'OpnInvisible
        '
        Me.OpnInvisible.BackColor = System.Drawing.SystemColors.Control
        Me.OpnInvisible.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnInvisible.Enabled = False
        Me.OpnInvisible.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnInvisible.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnInvisible.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnInvisible.Location = New System.Drawing.Point(16, 112)
        Me.OpnInvisible.Name = "OpnInvisible"
        Me.OpnInvisible.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnInvisible.Size = New System.Drawing.Size(89, 17)
        Me.OpnInvisible.TabIndex = 20
        Me.OpnInvisible.TabStop = True
        Me.OpnInvisible.Text = "Invisible"
        Me.OpnInvisible.UseVisualStyleBackColor = False
        '
        'ListaConcepto
        '
        Me.ListaConcepto.BackColor = System.Drawing.SystemColors.Window
        Me.ListaConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaConcepto.Enabled = False
        Me.ListaConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaConcepto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaConcepto.ItemHeight = 14
        Me.ListaConcepto.Location = New System.Drawing.Point(8, 48)
        Me.ListaConcepto.Name = "ListaConcepto"
        Me.ListaConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaConcepto.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListaConcepto.Size = New System.Drawing.Size(224, 158)
        Me.ListaConcepto.Sorted = True
        Me.ListaConcepto.TabIndex = 3
        '
        'OpnNoseleccionConcepto
        '
        Me.OpnNoseleccionConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.OpnNoseleccionConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnNoseleccionConcepto.Enabled = False
        Me.OpnNoseleccionConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnNoseleccionConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnNoseleccionConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnNoseleccionConcepto.Location = New System.Drawing.Point(129, 22)
        Me.OpnNoseleccionConcepto.Name = "OpnNoseleccionConcepto"
        Me.OpnNoseleccionConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnNoseleccionConcepto.Size = New System.Drawing.Size(128, 17)
        Me.OpnNoseleccionConcepto.TabIndex = 2
        Me.OpnNoseleccionConcepto.TabStop = True
        Me.OpnNoseleccionConcepto.Text = "Imprimir no selección"
        Me.OpnNoseleccionConcepto.UseVisualStyleBackColor = False
        '
        'OpnSeleccionConcepto
        '
        Me.OpnSeleccionConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.OpnSeleccionConcepto.Checked = True
        Me.OpnSeleccionConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.OpnSeleccionConcepto.Enabled = False
        Me.OpnSeleccionConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OpnSeleccionConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpnSeleccionConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OpnSeleccionConcepto.Location = New System.Drawing.Point(8, 22)
        Me.OpnSeleccionConcepto.Name = "OpnSeleccionConcepto"
        Me.OpnSeleccionConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OpnSeleccionConcepto.Size = New System.Drawing.Size(112, 17)
        Me.OpnSeleccionConcepto.TabIndex = 1
        Me.OpnSeleccionConcepto.TabStop = True
        Me.OpnSeleccionConcepto.Text = "Imprimir selección"
        Me.OpnSeleccionConcepto.UseVisualStyleBackColor = False
        '
        'DisEmpleado
        '
        Me.DisEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.DisEmpleado.Controls.Add(Me.ListaEmpleado)
        Me.DisEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisEmpleado.Location = New System.Drawing.Point(272, 16)
        Me.DisEmpleado.Name = "DisEmpleado"
        Me.DisEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisEmpleado.Size = New System.Drawing.Size(369, 257)
        Me.DisEmpleado.TabIndex = 6
        Me.DisEmpleado.TabStop = False
        Me.DisEmpleado.Text = "Seleccione los Empleados deseados"
        '
        'ListaEmpleado
        '
        Me.ListaEmpleado.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaEmpleado.Enabled = False
        Me.ListaEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaEmpleado.ItemHeight = 14
        Me.ListaEmpleado.Location = New System.Drawing.Point(8, 24)
        Me.ListaEmpleado.Name = "ListaEmpleado"
        Me.ListaEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaEmpleado.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListaEmpleado.Size = New System.Drawing.Size(353, 214)
        Me.ListaEmpleado.TabIndex = 0
        '
        'BtnImprimirLista
        '
        Me.BtnImprimirLista.BackColor = System.Drawing.SystemColors.Control
        Me.BtnImprimirLista.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnImprimirLista.Enabled = False
        Me.BtnImprimirLista.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnImprimirLista.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnImprimirLista.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnImprimirLista.Location = New System.Drawing.Point(656, 72)
        Me.BtnImprimirLista.Name = "BtnImprimirLista"
        Me.BtnImprimirLista.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnImprimirLista.Size = New System.Drawing.Size(97, 25)
        Me.BtnImprimirLista.TabIndex = 4
        Me.BtnImprimirLista.Text = "&Listado"
        Me.BtnImprimirLista.UseVisualStyleBackColor = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(688, 16)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 11
        Me.Image1.TabStop = False
        '
        'BtnCImpresion
        '
        Me.BtnCImpresion.Enabled = False
        Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCImpresion.Location = New System.Drawing.Point(656, 56)
        Me.BtnCImpresion.Name = "BtnCImpresion"
        Me.BtnCImpresion.Size = New System.Drawing.Size(97, 16)
        Me.BtnCImpresion.TabIndex = 4
        Me.BtnCImpresion.Text = "Config. Imp."
        '
        'ChcPrevisualizar
        '
        Me.ChcPrevisualizar.Enabled = False
        Me.ChcPrevisualizar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizar.Location = New System.Drawing.Point(662, 99)
        Me.ChcPrevisualizar.Name = "ChcPrevisualizar"
        Me.ChcPrevisualizar.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizar.TabIndex = 162
        Me.ChcPrevisualizar.Text = "&Previsualizar"
        '
        'DisExcel
        '
        Me.DisExcel.Controls.Add(Me.ProgressBar)
        Me.DisExcel.Controls.Add(Me.TblExportacion)
        Me.DisExcel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisExcel.Location = New System.Drawing.Point(552, 280)
        Me.DisExcel.Name = "DisExcel"
        Me.DisExcel.Size = New System.Drawing.Size(208, 224)
        Me.DisExcel.TabIndex = 163
        Me.DisExcel.TabStop = False
        Me.DisExcel.Text = "Exportar a Excel"
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(8, 200)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(192, 16)
        Me.ProgressBar.TabIndex = 1
        '
        'TblExportacion
        '
        Me.TblExportacion.Location = New System.Drawing.Point(8, 16)
        Me.TblExportacion.Name = "TblExportacion"
        Me.TblExportacion.Size = New System.Drawing.Size(192, 176)
        Me.TblExportacion.TabIndex = 0
        Me.TblExportacion.UseCompatibleStateImageBehavior = False
        Me.TblExportacion.View = System.Windows.Forms.View.Details
        '
        'BtnExportarExcel
        '
        Me.BtnExportarExcel.BackColor = System.Drawing.SystemColors.Control
        Me.BtnExportarExcel.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnExportarExcel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExportarExcel.Enabled = False
        Me.BtnExportarExcel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnExportarExcel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExportarExcel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnExportarExcel.Location = New System.Drawing.Point(656, 160)
        Me.BtnExportarExcel.Name = "BtnExportarExcel"
        Me.BtnExportarExcel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExportarExcel.Size = New System.Drawing.Size(97, 25)
        Me.BtnExportarExcel.TabIndex = 164
        Me.BtnExportarExcel.Text = "&Exportar XLS"
        Me.BtnExportarExcel.UseVisualStyleBackColor = False
        '
        'Imagen3
        '
        Me.Imagen3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen3.Image = CType(resources.GetObject("Imagen3.Image"), System.Drawing.Image)
        Me.Imagen3.Location = New System.Drawing.Point(688, 120)
        Me.Imagen3.Name = "Imagen3"
        Me.Imagen3.Size = New System.Drawing.Size(32, 32)
        Me.Imagen3.TabIndex = 165
        Me.Imagen3.TabStop = False
        '
        'LSueldos
        '
        Me.AcceptButton = Me.BtnImprimirLista
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(770, 517)
        Me.Controls.Add(Me.BtnExportarExcel)
        Me.Controls.Add(Me.Imagen3)
        Me.Controls.Add(Me.DisExcel)
        Me.Controls.Add(Me.ChcPrevisualizar)
        Me.Controls.Add(Me.BtnCImpresion)
        Me.Controls.Add(Me.DisOpn)
        Me.Controls.Add(Me.DisSueldos)
        Me.Controls.Add(Me.DisConcepto)
        Me.Controls.Add(Me.DisEmpleado)
        Me.Controls.Add(Me.BtnImprimirLista)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "LSueldos"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Listados de sueldos"
        Me.DisOpn.ResumeLayout(False)
        Me.DisSueldos.ResumeLayout(False)
        Me.DisConcepto.ResumeLayout(False)
        Me.DisTipo.ResumeLayout(False)
        Me.DisEmpleado.ResumeLayout(False)
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisExcel.ResumeLayout(False)
        CType(Me.Imagen3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
