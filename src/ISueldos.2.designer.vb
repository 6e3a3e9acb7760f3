Partial Class ISueldos
    Inherits System.Windows.Forms.Form

#Region "Código generado por el Diseñador de Windows Forms"

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ISueldos))
        Me.BtnExportacionSIJP = New System.Windows.Forms.Button()
        Me.BtnHijoSueldo = New System.Windows.Forms.Button()
        Me.BtnLibro = New System.Windows.Forms.Button()
        Me.ListaSueldo = New System.Windows.Forms.ListBox()
        Me.TexObservacion = New System.Windows.Forms.TextBox()
        Me.TexLiqInvisible = New System.Windows.Forms.TextBox()
        Me.ChcConfirmada = New System.Windows.Forms.CheckBox()
        Me.TexFechaPeriodo = New System.Windows.Forms.TextBox()
        Me.TexFecha = New System.Windows.Forms.TextBox()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.TexLiqNeto = New System.Windows.Forms.TextBox()
        Me.TexLiqDeduccion = New System.Windows.Forms.TextBox()
        Me.TexLiqAdicional = New System.Windows.Forms.TextBox()
        Me.TexLiqBruto = New System.Windows.Forms.TextBox()
        Me.DisValor = New System.Windows.Forms.GroupBox()
        Me.TblConcepto = New System.Windows.Forms.ListView()
        Me.BtnCalculo = New System.Windows.Forms.Button()
        Me.BtnEliminarConcepto = New System.Windows.Forms.Button()
        Me.TexInvisible = New System.Windows.Forms.TextBox()
        Me.BtnAdicion = New System.Windows.Forms.Button()
        Me.BtnModificar = New System.Windows.Forms.Button()
        Me.TexHistorico = New System.Windows.Forms.TextBox()
        Me.TexNeto = New System.Windows.Forms.TextBox()
        Me.TexDeduccion = New System.Windows.Forms.TextBox()
        Me.TexAdicional = New System.Windows.Forms.TextBox()
        Me.TexBruto = New System.Windows.Forms.TextBox()
        Me.ListaEmpleado = New System.Windows.Forms.ListBox()
        Me.EqtInvisible = New System.Windows.Forms.Label()
        Me.EqtHistorico = New System.Windows.Forms.Label()
        Me.EqtNeto = New System.Windows.Forms.Label()
        Me.EqtDeduccion = New System.Windows.Forms.Label()
        Me.EqtAdicional = New System.Windows.Forms.Label()
        Me.EqtBruto = New System.Windows.Forms.Label()
        Me.EqtConcepto = New System.Windows.Forms.Label()
        Me.EqtEmpleado = New System.Windows.Forms.Label()
        Me.Image6 = New System.Windows.Forms.PictureBox()
        Me.Image5 = New System.Windows.Forms.PictureBox()
        Me.Image4 = New System.Windows.Forms.PictureBox()
        Me.EqtObservacion = New System.Windows.Forms.Label()
        Me.EqtLiqInvesible = New System.Windows.Forms.Label()
        Me.EqtFechaPeriodo = New System.Windows.Forms.Label()
        Me.EqtFecha = New System.Windows.Forms.Label()
        Me.Image7 = New System.Windows.Forms.PictureBox()
        Me.EqtLiqNeto = New System.Windows.Forms.Label()
        Me.EqtLiqDeduccion = New System.Windows.Forms.Label()
        Me.EqtLiqAdicional = New System.Windows.Forms.Label()
        Me.EqtLiqBruto = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.EqtLiquidacion = New System.Windows.Forms.Label()
        Me.BtnRecibos = New System.Windows.Forms.Button()
        Me.BtnCImpresionR = New System.Windows.Forms.Button()
        Me.ChcPrevisualizar = New System.Windows.Forms.CheckBox()
        Me.SaveFileDialogo = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDocumento2R = New System.Drawing.Printing.PrintDocument()
        Me.Chc2Recibos = New System.Windows.Forms.CheckBox()
        Me.DisValor.SuspendLayout()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnExportacionSIJP
        '
        Me.BtnExportacionSIJP.BackColor = System.Drawing.SystemColors.Control
        Me.BtnExportacionSIJP.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnExportacionSIJP.Enabled = False
        Me.BtnExportacionSIJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnExportacionSIJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExportacionSIJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnExportacionSIJP.Location = New System.Drawing.Point(663, 304)
        Me.BtnExportacionSIJP.Name = "BtnExportacionSIJP"
        Me.BtnExportacionSIJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnExportacionSIJP.Size = New System.Drawing.Size(89, 32)
        Me.BtnExportacionSIJP.TabIndex = 46
        Me.BtnExportacionSIJP.Text = "Exportación SIC&OSS"
        Me.BtnExportacionSIJP.UseVisualStyleBackColor = False
        '
        'BtnHijoSueldo
        '
        Me.BtnHijoSueldo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnHijoSueldo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnHijoSueldo.Enabled = False
        Me.BtnHijoSueldo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnHijoSueldo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHijoSueldo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnHijoSueldo.Location = New System.Drawing.Point(663, 240)
        Me.BtnHijoSueldo.Name = "BtnHijoSueldo"
        Me.BtnHijoSueldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnHijoSueldo.Size = New System.Drawing.Size(89, 25)
        Me.BtnHijoSueldo.TabIndex = 10
        Me.BtnHijoSueldo.Text = "&Datos de hijos"
        Me.BtnHijoSueldo.UseVisualStyleBackColor = False
        '
        'BtnLibro
        '
        Me.BtnLibro.BackColor = System.Drawing.SystemColors.Control
        Me.BtnLibro.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnLibro.Enabled = False
        Me.BtnLibro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnLibro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLibro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnLibro.Location = New System.Drawing.Point(663, 168)
        Me.BtnLibro.Name = "BtnLibro"
        Me.BtnLibro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnLibro.Size = New System.Drawing.Size(89, 32)
        Me.BtnLibro.TabIndex = 9
        Me.BtnLibro.Text = "Imprimir &Libro de sueldos"
        Me.BtnLibro.UseVisualStyleBackColor = False
        '
        'ListaSueldo
        '
        Me.ListaSueldo.BackColor = System.Drawing.SystemColors.Window
        Me.ListaSueldo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaSueldo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaSueldo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaSueldo.ItemHeight = 14
        Me.ListaSueldo.Location = New System.Drawing.Point(8, 32)
        Me.ListaSueldo.Name = "ListaSueldo"
        Me.ListaSueldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaSueldo.Size = New System.Drawing.Size(209, 102)
        Me.ListaSueldo.TabIndex = 0
        '
        'TexObservacion
        '
        Me.TexObservacion.AcceptsReturn = True
        Me.TexObservacion.BackColor = System.Drawing.SystemColors.Window
        Me.TexObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacion.Location = New System.Drawing.Point(344, 120)
        Me.TexObservacion.MaxLength = 0
        Me.TexObservacion.Name = "TexObservacion"
        Me.TexObservacion.ReadOnly = True
        Me.TexObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacion.Size = New System.Drawing.Size(305, 20)
        Me.TexObservacion.TabIndex = 44
        '
        'TexLiqInvisible
        '
        Me.TexLiqInvisible.AcceptsReturn = True
        Me.TexLiqInvisible.BackColor = System.Drawing.SystemColors.Window
        Me.TexLiqInvisible.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLiqInvisible.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLiqInvisible.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLiqInvisible.Location = New System.Drawing.Point(344, 95)
        Me.TexLiqInvisible.MaxLength = 0
        Me.TexLiqInvisible.Name = "TexLiqInvisible"
        Me.TexLiqInvisible.ReadOnly = True
        Me.TexLiqInvisible.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLiqInvisible.Size = New System.Drawing.Size(77, 22)
        Me.TexLiqInvisible.TabIndex = 42
        '
        'ChcConfirmada
        '
        Me.ChcConfirmada.BackColor = System.Drawing.SystemColors.Control
        Me.ChcConfirmada.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcConfirmada.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcConfirmada.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcConfirmada.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcConfirmada.Location = New System.Drawing.Point(414, 4)
        Me.ChcConfirmada.Name = "ChcConfirmada"
        Me.ChcConfirmada.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcConfirmada.Size = New System.Drawing.Size(243, 18)
        Me.ChcConfirmada.TabIndex = 39
        Me.ChcConfirmada.Text = "Valores de liquidación de sueldos confirmados"
        Me.ChcConfirmada.UseVisualStyleBackColor = False
        '
        'TexFechaPeriodo
        '
        Me.TexFechaPeriodo.AcceptsReturn = True
        Me.TexFechaPeriodo.BackColor = System.Drawing.SystemColors.Window
        Me.TexFechaPeriodo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexFechaPeriodo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexFechaPeriodo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexFechaPeriodo.Location = New System.Drawing.Point(571, 66)
        Me.TexFechaPeriodo.MaxLength = 0
        Me.TexFechaPeriodo.Name = "TexFechaPeriodo"
        Me.TexFechaPeriodo.ReadOnly = True
        Me.TexFechaPeriodo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexFechaPeriodo.Size = New System.Drawing.Size(77, 20)
        Me.TexFechaPeriodo.TabIndex = 36
        '
        'TexFecha
        '
        Me.TexFecha.AcceptsReturn = True
        Me.TexFecha.BackColor = System.Drawing.SystemColors.Window
        Me.TexFecha.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexFecha.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexFecha.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexFecha.Location = New System.Drawing.Point(571, 42)
        Me.TexFecha.MaxLength = 0
        Me.TexFecha.Name = "TexFecha"
        Me.TexFecha.ReadOnly = True
        Me.TexFecha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexFecha.Size = New System.Drawing.Size(77, 20)
        Me.TexFecha.TabIndex = 33
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.Enabled = False
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEliminar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEliminar.Location = New System.Drawing.Point(663, 376)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(89, 25)
        Me.BtnEliminar.TabIndex = 11
        Me.BtnEliminar.Text = "Elimi&nar"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'TexLiqNeto
        '
        Me.TexLiqNeto.AcceptsReturn = True
        Me.TexLiqNeto.BackColor = System.Drawing.SystemColors.Window
        Me.TexLiqNeto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLiqNeto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLiqNeto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLiqNeto.Location = New System.Drawing.Point(571, 89)
        Me.TexLiqNeto.MaxLength = 0
        Me.TexLiqNeto.Name = "TexLiqNeto"
        Me.TexLiqNeto.ReadOnly = True
        Me.TexLiqNeto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLiqNeto.Size = New System.Drawing.Size(77, 22)
        Me.TexLiqNeto.TabIndex = 28
        '
        'TexLiqDeduccion
        '
        Me.TexLiqDeduccion.AcceptsReturn = True
        Me.TexLiqDeduccion.BackColor = System.Drawing.SystemColors.Window
        Me.TexLiqDeduccion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLiqDeduccion.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLiqDeduccion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLiqDeduccion.Location = New System.Drawing.Point(344, 70)
        Me.TexLiqDeduccion.MaxLength = 0
        Me.TexLiqDeduccion.Name = "TexLiqDeduccion"
        Me.TexLiqDeduccion.ReadOnly = True
        Me.TexLiqDeduccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLiqDeduccion.Size = New System.Drawing.Size(77, 22)
        Me.TexLiqDeduccion.TabIndex = 27
        '
        'TexLiqAdicional
        '
        Me.TexLiqAdicional.AcceptsReturn = True
        Me.TexLiqAdicional.BackColor = System.Drawing.SystemColors.Window
        Me.TexLiqAdicional.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLiqAdicional.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLiqAdicional.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLiqAdicional.Location = New System.Drawing.Point(344, 48)
        Me.TexLiqAdicional.MaxLength = 0
        Me.TexLiqAdicional.Name = "TexLiqAdicional"
        Me.TexLiqAdicional.ReadOnly = True
        Me.TexLiqAdicional.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLiqAdicional.Size = New System.Drawing.Size(77, 20)
        Me.TexLiqAdicional.TabIndex = 14
        '
        'TexLiqBruto
        '
        Me.TexLiqBruto.AcceptsReturn = True
        Me.TexLiqBruto.BackColor = System.Drawing.SystemColors.Window
        Me.TexLiqBruto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLiqBruto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLiqBruto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLiqBruto.Location = New System.Drawing.Point(344, 24)
        Me.TexLiqBruto.MaxLength = 0
        Me.TexLiqBruto.Name = "TexLiqBruto"
        Me.TexLiqBruto.ReadOnly = True
        Me.TexLiqBruto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLiqBruto.Size = New System.Drawing.Size(77, 20)
        Me.TexLiqBruto.TabIndex = 13
        '
        'DisValor
        '
        Me.DisValor.BackColor = System.Drawing.SystemColors.Control
        Me.DisValor.Controls.Add(Me.TblConcepto)
        Me.DisValor.Controls.Add(Me.BtnCalculo)
        Me.DisValor.Controls.Add(Me.BtnEliminarConcepto)
        Me.DisValor.Controls.Add(Me.TexInvisible)
        Me.DisValor.Controls.Add(Me.BtnAdicion)
        Me.DisValor.Controls.Add(Me.BtnModificar)
        Me.DisValor.Controls.Add(Me.TexHistorico)
        Me.DisValor.Controls.Add(Me.TexNeto)
        Me.DisValor.Controls.Add(Me.TexDeduccion)
        Me.DisValor.Controls.Add(Me.TexAdicional)
        Me.DisValor.Controls.Add(Me.TexBruto)
        Me.DisValor.Controls.Add(Me.ListaEmpleado)
        Me.DisValor.Controls.Add(Me.EqtInvisible)
        Me.DisValor.Controls.Add(Me.EqtHistorico)
        Me.DisValor.Controls.Add(Me.EqtNeto)
        Me.DisValor.Controls.Add(Me.EqtDeduccion)
        Me.DisValor.Controls.Add(Me.EqtAdicional)
        Me.DisValor.Controls.Add(Me.EqtBruto)
        Me.DisValor.Controls.Add(Me.EqtConcepto)
        Me.DisValor.Controls.Add(Me.EqtEmpleado)
        Me.DisValor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisValor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisValor.Location = New System.Drawing.Point(8, 152)
        Me.DisValor.Name = "DisValor"
        Me.DisValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisValor.Size = New System.Drawing.Size(649, 353)
        Me.DisValor.TabIndex = 16
        Me.DisValor.TabStop = False
        Me.DisValor.Text = "Valores liquidados"
        '
        'TblConcepto
        '
        Me.TblConcepto.HideSelection = False
        Me.TblConcepto.Location = New System.Drawing.Point(8, 168)
        Me.TblConcepto.MultiSelect = False
        Me.TblConcepto.Name = "TblConcepto"
        Me.TblConcepto.Size = New System.Drawing.Size(624, 144)
        Me.TblConcepto.TabIndex = 42
        Me.TblConcepto.UseCompatibleStateImageBehavior = False
        Me.TblConcepto.View = System.Windows.Forms.View.Details
        '
        'BtnCalculo
        '
        Me.BtnCalculo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCalculo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCalculo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCalculo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCalculo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCalculo.Location = New System.Drawing.Point(8, 320)
        Me.BtnCalculo.Name = "BtnCalculo"
        Me.BtnCalculo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCalculo.Size = New System.Drawing.Size(137, 25)
        Me.BtnCalculo.TabIndex = 3
        Me.BtnCalculo.Text = "&Revalorizar"
        Me.BtnCalculo.UseVisualStyleBackColor = False
        '
        'BtnEliminarConcepto
        '
        Me.BtnEliminarConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEliminarConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminarConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEliminarConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminarConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEliminarConcepto.Location = New System.Drawing.Point(192, 320)
        Me.BtnEliminarConcepto.Name = "BtnEliminarConcepto"
        Me.BtnEliminarConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminarConcepto.Size = New System.Drawing.Size(137, 25)
        Me.BtnEliminarConcepto.TabIndex = 4
        Me.BtnEliminarConcepto.Text = "&Eliminar concepto"
        Me.BtnEliminarConcepto.UseVisualStyleBackColor = False
        '
        'TexInvisible
        '
        Me.TexInvisible.AcceptsReturn = True
        Me.TexInvisible.BackColor = System.Drawing.SystemColors.Window
        Me.TexInvisible.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexInvisible.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexInvisible.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexInvisible.Location = New System.Drawing.Point(536, 80)
        Me.TexInvisible.MaxLength = 0
        Me.TexInvisible.Name = "TexInvisible"
        Me.TexInvisible.ReadOnly = True
        Me.TexInvisible.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexInvisible.Size = New System.Drawing.Size(97, 20)
        Me.TexInvisible.TabIndex = 40
        '
        'BtnAdicion
        '
        Me.BtnAdicion.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAdicion.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAdicion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAdicion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAdicion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAdicion.Location = New System.Drawing.Point(336, 320)
        Me.BtnAdicion.Name = "BtnAdicion"
        Me.BtnAdicion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAdicion.Size = New System.Drawing.Size(137, 25)
        Me.BtnAdicion.TabIndex = 5
        Me.BtnAdicion.Text = "&Adicionar concepto"
        Me.BtnAdicion.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnModificar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnModificar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnModificar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnModificar.Location = New System.Drawing.Point(480, 320)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnModificar.Size = New System.Drawing.Size(153, 25)
        Me.BtnModificar.TabIndex = 6
        Me.BtnModificar.Text = "&Modificar concepto"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'TexHistorico
        '
        Me.TexHistorico.AcceptsReturn = True
        Me.TexHistorico.BackColor = System.Drawing.SystemColors.Window
        Me.TexHistorico.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexHistorico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexHistorico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexHistorico.Location = New System.Drawing.Point(536, 48)
        Me.TexHistorico.MaxLength = 0
        Me.TexHistorico.Name = "TexHistorico"
        Me.TexHistorico.ReadOnly = True
        Me.TexHistorico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexHistorico.Size = New System.Drawing.Size(41, 20)
        Me.TexHistorico.TabIndex = 38
        '
        'TexNeto
        '
        Me.TexNeto.AcceptsReturn = True
        Me.TexNeto.BackColor = System.Drawing.SystemColors.Window
        Me.TexNeto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNeto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNeto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNeto.Location = New System.Drawing.Point(536, 112)
        Me.TexNeto.MaxLength = 0
        Me.TexNeto.Name = "TexNeto"
        Me.TexNeto.ReadOnly = True
        Me.TexNeto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNeto.Size = New System.Drawing.Size(97, 20)
        Me.TexNeto.TabIndex = 26
        '
        'TexDeduccion
        '
        Me.TexDeduccion.AcceptsReturn = True
        Me.TexDeduccion.BackColor = System.Drawing.SystemColors.Window
        Me.TexDeduccion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDeduccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDeduccion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDeduccion.Location = New System.Drawing.Point(336, 112)
        Me.TexDeduccion.MaxLength = 0
        Me.TexDeduccion.Name = "TexDeduccion"
        Me.TexDeduccion.ReadOnly = True
        Me.TexDeduccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDeduccion.Size = New System.Drawing.Size(97, 20)
        Me.TexDeduccion.TabIndex = 25
        '
        'TexAdicional
        '
        Me.TexAdicional.AcceptsReturn = True
        Me.TexAdicional.BackColor = System.Drawing.SystemColors.Window
        Me.TexAdicional.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexAdicional.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexAdicional.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexAdicional.Location = New System.Drawing.Point(336, 80)
        Me.TexAdicional.MaxLength = 0
        Me.TexAdicional.Name = "TexAdicional"
        Me.TexAdicional.ReadOnly = True
        Me.TexAdicional.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexAdicional.Size = New System.Drawing.Size(97, 20)
        Me.TexAdicional.TabIndex = 24
        '
        'TexBruto
        '
        Me.TexBruto.AcceptsReturn = True
        Me.TexBruto.BackColor = System.Drawing.SystemColors.Window
        Me.TexBruto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexBruto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexBruto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexBruto.Location = New System.Drawing.Point(336, 48)
        Me.TexBruto.MaxLength = 0
        Me.TexBruto.Name = "TexBruto"
        Me.TexBruto.ReadOnly = True
        Me.TexBruto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexBruto.Size = New System.Drawing.Size(97, 20)
        Me.TexBruto.TabIndex = 23
        '
        'ListaEmpleado
        '
        Me.ListaEmpleado.BackColor = System.Drawing.SystemColors.Window
        Me.ListaEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaEmpleado.ItemHeight = 14
        Me.ListaEmpleado.Location = New System.Drawing.Point(8, 32)
        Me.ListaEmpleado.Name = "ListaEmpleado"
        Me.ListaEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaEmpleado.Size = New System.Drawing.Size(233, 116)
        Me.ListaEmpleado.TabIndex = 1
        '
        'EqtInvisible
        '
        Me.EqtInvisible.AutoSize = True
        Me.EqtInvisible.BackColor = System.Drawing.SystemColors.Control
        Me.EqtInvisible.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtInvisible.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtInvisible.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtInvisible.Location = New System.Drawing.Point(448, 80)
        Me.EqtInvisible.Name = "EqtInvisible"
        Me.EqtInvisible.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtInvisible.Size = New System.Drawing.Size(76, 14)
        Me.EqtInvisible.TabIndex = 41
        Me.EqtInvisible.Text = "Total Invisible :"
        '
        'EqtHistorico
        '
        Me.EqtHistorico.AutoSize = True
        Me.EqtHistorico.BackColor = System.Drawing.SystemColors.Control
        Me.EqtHistorico.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtHistorico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtHistorico.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtHistorico.Location = New System.Drawing.Point(448, 48)
        Me.EqtHistorico.Name = "EqtHistorico"
        Me.EqtHistorico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtHistorico.Size = New System.Drawing.Size(55, 14)
        Me.EqtHistorico.TabIndex = 37
        Me.EqtHistorico.Text = "Histórico :"
        '
        'EqtNeto
        '
        Me.EqtNeto.AutoSize = True
        Me.EqtNeto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNeto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNeto.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNeto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNeto.Location = New System.Drawing.Point(448, 112)
        Me.EqtNeto.Name = "EqtNeto"
        Me.EqtNeto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNeto.Size = New System.Drawing.Size(67, 14)
        Me.EqtNeto.TabIndex = 22
        Me.EqtNeto.Text = "Total neto :"
        '
        'EqtDeduccion
        '
        Me.EqtDeduccion.AutoSize = True
        Me.EqtDeduccion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDeduccion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDeduccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDeduccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDeduccion.Location = New System.Drawing.Point(248, 112)
        Me.EqtDeduccion.Name = "EqtDeduccion"
        Me.EqtDeduccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDeduccion.Size = New System.Drawing.Size(88, 14)
        Me.EqtDeduccion.TabIndex = 21
        Me.EqtDeduccion.Text = "Total deducción :"
        '
        'EqtAdicional
        '
        Me.EqtAdicional.AutoSize = True
        Me.EqtAdicional.BackColor = System.Drawing.SystemColors.Control
        Me.EqtAdicional.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtAdicional.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtAdicional.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtAdicional.Location = New System.Drawing.Point(248, 80)
        Me.EqtAdicional.Name = "EqtAdicional"
        Me.EqtAdicional.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtAdicional.Size = New System.Drawing.Size(80, 14)
        Me.EqtAdicional.TabIndex = 20
        Me.EqtAdicional.Text = "Total adicional :"
        '
        'EqtBruto
        '
        Me.EqtBruto.AutoSize = True
        Me.EqtBruto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtBruto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtBruto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtBruto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtBruto.Location = New System.Drawing.Point(248, 48)
        Me.EqtBruto.Name = "EqtBruto"
        Me.EqtBruto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtBruto.Size = New System.Drawing.Size(63, 14)
        Me.EqtBruto.TabIndex = 19
        Me.EqtBruto.Text = "Total bruto :"
        '
        'EqtConcepto
        '
        Me.EqtConcepto.AutoSize = True
        Me.EqtConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtConcepto.Location = New System.Drawing.Point(16, 152)
        Me.EqtConcepto.Name = "EqtConcepto"
        Me.EqtConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtConcepto.Size = New System.Drawing.Size(133, 14)
        Me.EqtConcepto.TabIndex = 18
        Me.EqtConcepto.Text = "Conceptos de liquidación :"
        '
        'EqtEmpleado
        '
        Me.EqtEmpleado.AutoSize = True
        Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleado.Location = New System.Drawing.Point(16, 16)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleado.Size = New System.Drawing.Size(65, 14)
        Me.EqtEmpleado.TabIndex = 17
        Me.EqtEmpleado.Text = "Empleados :"
        '
        'Image6
        '
        Me.Image6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.Image = CType(resources.GetObject("Image6.Image"), System.Drawing.Image)
        Me.Image6.Location = New System.Drawing.Point(695, 269)
        Me.Image6.Name = "Image6"
        Me.Image6.Size = New System.Drawing.Size(32, 32)
        Me.Image6.TabIndex = 47
        Me.Image6.TabStop = False
        '
        'Image5
        '
        Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image5.Image = CType(resources.GetObject("Image5.Image"), System.Drawing.Image)
        Me.Image5.Location = New System.Drawing.Point(695, 206)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(32, 32)
        Me.Image5.TabIndex = 48
        Me.Image5.TabStop = False
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Location = New System.Drawing.Point(696, 130)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(32, 32)
        Me.Image4.TabIndex = 49
        Me.Image4.TabStop = False
        '
        'EqtObservacion
        '
        Me.EqtObservacion.AutoSize = True
        Me.EqtObservacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacion.Location = New System.Drawing.Point(224, 120)
        Me.EqtObservacion.Name = "EqtObservacion"
        Me.EqtObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacion.Size = New System.Drawing.Size(75, 14)
        Me.EqtObservacion.TabIndex = 45
        Me.EqtObservacion.Text = "Observación :"
        '
        'EqtLiqInvesible
        '
        Me.EqtLiqInvesible.AutoSize = True
        Me.EqtLiqInvesible.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLiqInvesible.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLiqInvesible.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLiqInvesible.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLiqInvesible.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLiqInvesible.Location = New System.Drawing.Point(224, 96)
        Me.EqtLiqInvesible.Name = "EqtLiqInvesible"
        Me.EqtLiqInvesible.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLiqInvesible.Size = New System.Drawing.Size(101, 14)
        Me.EqtLiqInvesible.TabIndex = 43
        Me.EqtLiqInvesible.Text = "Gran total invisible :"
        '
        'EqtFechaPeriodo
        '
        Me.EqtFechaPeriodo.AutoSize = True
        Me.EqtFechaPeriodo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFechaPeriodo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFechaPeriodo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFechaPeriodo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFechaPeriodo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFechaPeriodo.Location = New System.Drawing.Point(447, 66)
        Me.EqtFechaPeriodo.Name = "EqtFechaPeriodo"
        Me.EqtFechaPeriodo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFechaPeriodo.Size = New System.Drawing.Size(49, 14)
        Me.EqtFechaPeriodo.TabIndex = 35
        Me.EqtFechaPeriodo.Text = "Período :"
        '
        'EqtFecha
        '
        Me.EqtFecha.AutoSize = True
        Me.EqtFecha.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFecha.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFecha.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFecha.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFecha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFecha.Location = New System.Drawing.Point(447, 42)
        Me.EqtFecha.Name = "EqtFecha"
        Me.EqtFecha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFecha.Size = New System.Drawing.Size(70, 14)
        Me.EqtFecha.TabIndex = 34
        Me.EqtFecha.Text = "Fecha pago :"
        '
        'Image7
        '
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Location = New System.Drawing.Point(695, 342)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.TabIndex = 51
        Me.Image7.TabStop = False
        '
        'EqtLiqNeto
        '
        Me.EqtLiqNeto.AutoSize = True
        Me.EqtLiqNeto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLiqNeto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLiqNeto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLiqNeto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLiqNeto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLiqNeto.Location = New System.Drawing.Point(447, 90)
        Me.EqtLiqNeto.Name = "EqtLiqNeto"
        Me.EqtLiqNeto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLiqNeto.Size = New System.Drawing.Size(111, 16)
        Me.EqtLiqNeto.TabIndex = 32
        Me.EqtLiqNeto.Text = "Gran total neto :"
        '
        'EqtLiqDeduccion
        '
        Me.EqtLiqDeduccion.AutoSize = True
        Me.EqtLiqDeduccion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLiqDeduccion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLiqDeduccion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLiqDeduccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLiqDeduccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLiqDeduccion.Location = New System.Drawing.Point(224, 72)
        Me.EqtLiqDeduccion.Name = "EqtLiqDeduccion"
        Me.EqtLiqDeduccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLiqDeduccion.Size = New System.Drawing.Size(113, 14)
        Me.EqtLiqDeduccion.TabIndex = 31
        Me.EqtLiqDeduccion.Text = "Gran total deducción :"
        '
        'EqtLiqAdicional
        '
        Me.EqtLiqAdicional.AutoSize = True
        Me.EqtLiqAdicional.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLiqAdicional.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLiqAdicional.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLiqAdicional.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLiqAdicional.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLiqAdicional.Location = New System.Drawing.Point(224, 48)
        Me.EqtLiqAdicional.Name = "EqtLiqAdicional"
        Me.EqtLiqAdicional.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLiqAdicional.Size = New System.Drawing.Size(105, 14)
        Me.EqtLiqAdicional.TabIndex = 30
        Me.EqtLiqAdicional.Text = "Gran total adicional :"
        '
        'EqtLiqBruto
        '
        Me.EqtLiqBruto.AutoSize = True
        Me.EqtLiqBruto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLiqBruto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLiqBruto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLiqBruto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLiqBruto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLiqBruto.Location = New System.Drawing.Point(224, 24)
        Me.EqtLiqBruto.Name = "EqtLiqBruto"
        Me.EqtLiqBruto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLiqBruto.Size = New System.Drawing.Size(88, 14)
        Me.EqtLiqBruto.TabIndex = 29
        Me.EqtLiqBruto.Text = "Gran total bruto :"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(696, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 52
        Me.Image1.TabStop = False
        '
        'EqtLiquidacion
        '
        Me.EqtLiquidacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLiquidacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLiquidacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLiquidacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLiquidacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLiquidacion.Location = New System.Drawing.Point(8, 16)
        Me.EqtLiquidacion.Name = "EqtLiquidacion"
        Me.EqtLiquidacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLiquidacion.Size = New System.Drawing.Size(129, 17)
        Me.EqtLiquidacion.TabIndex = 15
        Me.EqtLiquidacion.Text = "Liquidaciones de sueldos :"
        '
        'BtnRecibos
        '
        Me.BtnRecibos.Enabled = False
        Me.BtnRecibos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnRecibos.Location = New System.Drawing.Point(664, 56)
        Me.BtnRecibos.Name = "BtnRecibos"
        Me.BtnRecibos.Size = New System.Drawing.Size(88, 36)
        Me.BtnRecibos.TabIndex = 56
        Me.BtnRecibos.Text = "Imprimir &Recibos de sueldos"
        '
        'BtnCImpresionR
        '
        Me.BtnCImpresionR.Enabled = False
        Me.BtnCImpresionR.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCImpresionR.Location = New System.Drawing.Point(664, 40)
        Me.BtnCImpresionR.Name = "BtnCImpresionR"
        Me.BtnCImpresionR.Size = New System.Drawing.Size(88, 16)
        Me.BtnCImpresionR.TabIndex = 57
        Me.BtnCImpresionR.Text = "Config. Imp."
        '
        'ChcPrevisualizar
        '
        Me.ChcPrevisualizar.Enabled = False
        Me.ChcPrevisualizar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizar.Location = New System.Drawing.Point(666, 92)
        Me.ChcPrevisualizar.Name = "ChcPrevisualizar"
        Me.ChcPrevisualizar.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizar.TabIndex = 162
        Me.ChcPrevisualizar.Text = "&Previsualizar"
        '
        'Chc2Recibos
        '
        Me.Chc2Recibos.Checked = True
        Me.Chc2Recibos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chc2Recibos.Enabled = False
        Me.Chc2Recibos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Chc2Recibos.Location = New System.Drawing.Point(666, 109)
        Me.Chc2Recibos.Name = "Chc2Recibos"
        Me.Chc2Recibos.Size = New System.Drawing.Size(88, 16)
        Me.Chc2Recibos.TabIndex = 163
        Me.Chc2Recibos.Text = "&2 recibos/hoja"
        '
        'ISueldos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(766, 517)
        Me.Controls.Add(Me.Chc2Recibos)
        Me.Controls.Add(Me.ChcPrevisualizar)
        Me.Controls.Add(Me.BtnCImpresionR)
        Me.Controls.Add(Me.BtnRecibos)
        Me.Controls.Add(Me.TexObservacion)
        Me.Controls.Add(Me.TexLiqInvisible)
        Me.Controls.Add(Me.TexFechaPeriodo)
        Me.Controls.Add(Me.TexFecha)
        Me.Controls.Add(Me.TexLiqNeto)
        Me.Controls.Add(Me.TexLiqDeduccion)
        Me.Controls.Add(Me.TexLiqAdicional)
        Me.Controls.Add(Me.TexLiqBruto)
        Me.Controls.Add(Me.EqtObservacion)
        Me.Controls.Add(Me.EqtLiqInvesible)
        Me.Controls.Add(Me.EqtFechaPeriodo)
        Me.Controls.Add(Me.EqtFecha)
        Me.Controls.Add(Me.EqtLiqNeto)
        Me.Controls.Add(Me.EqtLiqDeduccion)
        Me.Controls.Add(Me.EqtLiqAdicional)
        Me.Controls.Add(Me.EqtLiqBruto)
        Me.Controls.Add(Me.BtnExportacionSIJP)
        Me.Controls.Add(Me.BtnHijoSueldo)
        Me.Controls.Add(Me.BtnLibro)
        Me.Controls.Add(Me.ListaSueldo)
        Me.Controls.Add(Me.ChcConfirmada)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.DisValor)
        Me.Controls.Add(Me.Image6)
        Me.Controls.Add(Me.Image5)
        Me.Controls.Add(Me.Image4)
        Me.Controls.Add(Me.Image7)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.EqtLiquidacion)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "ISueldos"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Consulta/Impresión de sueldos"
        Me.DisValor.ResumeLayout(False)
        Me.DisValor.PerformLayout()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
