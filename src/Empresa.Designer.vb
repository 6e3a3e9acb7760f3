<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Empresa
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
    Public WithEvents TexRaiz As System.Windows.Forms.TextBox
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents BtnCrear As System.Windows.Forms.Button
    Public WithEvents CmbEmpleador As System.Windows.Forms.ComboBox
    Public WithEvents BtnDeposito As System.Windows.Forms.Button
    Public WithEvents TexBancoDeposito As System.Windows.Forms.TextBox
    Public WithEvents TexFechaDeposito As System.Windows.Forms.TextBox
    Public WithEvents TexPeriodoDeposito As System.Windows.Forms.TextBox
    Public WithEvents EqtFormatoIngreso As System.Windows.Forms.Label
    Public WithEvents Image5 As System.Windows.Forms.PictureBox
    Public WithEvents EqtBanco As System.Windows.Forms.Label
    Public WithEvents EqtFecha As System.Windows.Forms.Label
    Public WithEvents EqtPeriodo As System.Windows.Forms.Label
    Public WithEvents DisUltimoDeposito As System.Windows.Forms.GroupBox
    Public WithEvents TexCUIT As System.Windows.Forms.TextBox
    Public WithEvents TexInscripcion As System.Windows.Forms.TextBox
    Public WithEvents TexCaja As System.Windows.Forms.TextBox
    Public WithEvents EqtRequerido As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents EqtCUIT As System.Windows.Forms.Label
    Public WithEvents EqtInscripcion As System.Windows.Forms.Label
    Public WithEvents EqtCaja As System.Windows.Forms.Label
    Public WithEvents DisEmpresaDVariables As System.Windows.Forms.GroupBox
    Public WithEvents TexActividad As System.Windows.Forms.TextBox
    Public WithEvents TexPago As System.Windows.Forms.TextBox
    Public WithEvents TexEmpleador As System.Windows.Forms.TextBox
    Public WithEvents TexDireccion As System.Windows.Forms.TextBox
    Public WithEvents EqtActividad As System.Windows.Forms.Label
    Public WithEvents EqtPago As System.Windows.Forms.Label
    Public WithEvents EqtEmpleador As System.Windows.Forms.Label
    Public WithEvents EqtDireccion As System.Windows.Forms.Label
    Public WithEvents DiseñoEmpresa As System.Windows.Forms.GroupBox
    Public WithEvents BtnGuarDat As System.Windows.Forms.Button
    Public WithEvents Image4 As System.Windows.Forms.PictureBox
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents EqtCmbEmpleador As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents TexDirectorio As System.Windows.Forms.TextBox
    Public WithEvents EqtDirectorio As System.Windows.Forms.Label
    Friend WithEvents BtnValidar As System.Windows.Forms.Button
    ' NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    ' Se puede modificar usando el Diseñador de Windows Forms.  
    ' No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Empresa))
        Me.TexRaiz = New System.Windows.Forms.TextBox
        Me.BtnEliminar = New System.Windows.Forms.Button
        Me.BtnCrear = New System.Windows.Forms.Button
        Me.CmbEmpleador = New System.Windows.Forms.ComboBox
        Me.DisUltimoDeposito = New System.Windows.Forms.GroupBox
        Me.BtnDeposito = New System.Windows.Forms.Button
        Me.TexBancoDeposito = New System.Windows.Forms.TextBox
        Me.TexFechaDeposito = New System.Windows.Forms.TextBox
        Me.TexPeriodoDeposito = New System.Windows.Forms.TextBox
        Me.EqtFormatoIngreso = New System.Windows.Forms.Label
        Me.Image5 = New System.Windows.Forms.PictureBox
        Me.EqtBanco = New System.Windows.Forms.Label
        Me.EqtFecha = New System.Windows.Forms.Label
        Me.EqtPeriodo = New System.Windows.Forms.Label
        Me.DisEmpresaDVariables = New System.Windows.Forms.GroupBox
        Me.BtnValidar = New System.Windows.Forms.Button
        Me.TexCUIT = New System.Windows.Forms.TextBox
        Me.TexInscripcion = New System.Windows.Forms.TextBox
        Me.TexCaja = New System.Windows.Forms.TextBox
        Me.EqtRequerido = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EqtCUIT = New System.Windows.Forms.Label
        Me.EqtInscripcion = New System.Windows.Forms.Label
        Me.EqtCaja = New System.Windows.Forms.Label
        Me.DiseñoEmpresa = New System.Windows.Forms.GroupBox
        Me.TexActividad = New System.Windows.Forms.TextBox
        Me.TexPago = New System.Windows.Forms.TextBox
        Me.TexEmpleador = New System.Windows.Forms.TextBox
        Me.TexDireccion = New System.Windows.Forms.TextBox
        Me.EqtActividad = New System.Windows.Forms.Label
        Me.EqtPago = New System.Windows.Forms.Label
        Me.EqtEmpleador = New System.Windows.Forms.Label
        Me.EqtDireccion = New System.Windows.Forms.Label
        Me.BtnGuarDat = New System.Windows.Forms.Button
        Me.Image4 = New System.Windows.Forms.PictureBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.EqtCmbEmpleador = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.TexDirectorio = New System.Windows.Forms.TextBox
        Me.EqtDirectorio = New System.Windows.Forms.Label
        Me.DisUltimoDeposito.SuspendLayout()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisEmpresaDVariables.SuspendLayout()
        Me.DiseñoEmpresa.SuspendLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TexRaiz
        '
        Me.TexRaiz.AcceptsReturn = True
        Me.TexRaiz.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexRaiz.BackColor = System.Drawing.SystemColors.Control
        Me.TexRaiz.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexRaiz.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexRaiz.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexRaiz.Location = New System.Drawing.Point(544, 82)
        Me.TexRaiz.MaxLength = 0
        Me.TexRaiz.Name = "TexRaiz"
        Me.TexRaiz.ReadOnly = True
        Me.TexRaiz.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexRaiz.Size = New System.Drawing.Size(97, 20)
        Me.TexRaiz.TabIndex = 2
        Me.TexRaiz.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.Enabled = False
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEliminar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEliminar.Location = New System.Drawing.Point(544, 272)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(97, 40)
        Me.BtnEliminar.TabIndex = 4
        Me.BtnEliminar.Text = "&Baja de datos de la empresa"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnCrear
        '
        Me.BtnCrear.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCrear.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCrear.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCrear.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCrear.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCrear.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCrear.Location = New System.Drawing.Point(544, 184)
        Me.BtnCrear.Name = "BtnCrear"
        Me.BtnCrear.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCrear.Size = New System.Drawing.Size(97, 42)
        Me.BtnCrear.TabIndex = 3
        Me.BtnCrear.Text = "&Alta de datos de la empresa"
        Me.BtnCrear.UseVisualStyleBackColor = False
        '
        'CmbEmpleador
        '
        Me.CmbEmpleador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbEmpleador.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleador.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleador.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleador.Location = New System.Drawing.Point(184, 24)
        Me.CmbEmpleador.Name = "CmbEmpleador"
        Me.CmbEmpleador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleador.Size = New System.Drawing.Size(345, 22)
        Me.CmbEmpleador.Sorted = True
        Me.CmbEmpleador.TabIndex = 0
        '
        'DisUltimoDeposito
        '
        Me.DisUltimoDeposito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisUltimoDeposito.BackColor = System.Drawing.SystemColors.Control
        Me.DisUltimoDeposito.Controls.Add(Me.BtnDeposito)
        Me.DisUltimoDeposito.Controls.Add(Me.TexBancoDeposito)
        Me.DisUltimoDeposito.Controls.Add(Me.TexFechaDeposito)
        Me.DisUltimoDeposito.Controls.Add(Me.TexPeriodoDeposito)
        Me.DisUltimoDeposito.Controls.Add(Me.EqtFormatoIngreso)
        Me.DisUltimoDeposito.Controls.Add(Me.Image5)
        Me.DisUltimoDeposito.Controls.Add(Me.EqtBanco)
        Me.DisUltimoDeposito.Controls.Add(Me.EqtFecha)
        Me.DisUltimoDeposito.Controls.Add(Me.EqtPeriodo)
        Me.DisUltimoDeposito.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisUltimoDeposito.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisUltimoDeposito.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisUltimoDeposito.Location = New System.Drawing.Point(112, 216)
        Me.DisUltimoDeposito.Name = "DisUltimoDeposito"
        Me.DisUltimoDeposito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisUltimoDeposito.Size = New System.Drawing.Size(417, 121)
        Me.DisUltimoDeposito.TabIndex = 21
        Me.DisUltimoDeposito.TabStop = False
        Me.DisUltimoDeposito.Text = "Ultimo depósito"
        '
        'BtnDeposito
        '
        Me.BtnDeposito.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnDeposito.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDeposito.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDeposito.Enabled = False
        Me.BtnDeposito.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnDeposito.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDeposito.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDeposito.Location = New System.Drawing.Point(296, 56)
        Me.BtnDeposito.Name = "BtnDeposito"
        Me.BtnDeposito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDeposito.Size = New System.Drawing.Size(113, 32)
        Me.BtnDeposito.TabIndex = 12
        Me.BtnDeposito.Text = "Guardar datos de &depósito"
        Me.BtnDeposito.UseVisualStyleBackColor = False
        '
        'TexBancoDeposito
        '
        Me.TexBancoDeposito.AcceptsReturn = True
        Me.TexBancoDeposito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexBancoDeposito.BackColor = System.Drawing.SystemColors.Window
        Me.TexBancoDeposito.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexBancoDeposito.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexBancoDeposito.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexBancoDeposito.Location = New System.Drawing.Point(112, 24)
        Me.TexBancoDeposito.MaxLength = 0
        Me.TexBancoDeposito.Name = "TexBancoDeposito"
        Me.TexBancoDeposito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexBancoDeposito.Size = New System.Drawing.Size(169, 20)
        Me.TexBancoDeposito.TabIndex = 9
        '
        'TexFechaDeposito
        '
        Me.TexFechaDeposito.AcceptsReturn = True
        Me.TexFechaDeposito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexFechaDeposito.BackColor = System.Drawing.SystemColors.Window
        Me.TexFechaDeposito.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexFechaDeposito.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexFechaDeposito.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexFechaDeposito.Location = New System.Drawing.Point(112, 88)
        Me.TexFechaDeposito.MaxLength = 10
        Me.TexFechaDeposito.Name = "TexFechaDeposito"
        Me.TexFechaDeposito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexFechaDeposito.Size = New System.Drawing.Size(169, 20)
        Me.TexFechaDeposito.TabIndex = 11
        '
        'TexPeriodoDeposito
        '
        Me.TexPeriodoDeposito.AcceptsReturn = True
        Me.TexPeriodoDeposito.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexPeriodoDeposito.BackColor = System.Drawing.SystemColors.Window
        Me.TexPeriodoDeposito.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexPeriodoDeposito.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexPeriodoDeposito.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexPeriodoDeposito.Location = New System.Drawing.Point(112, 56)
        Me.TexPeriodoDeposito.MaxLength = 25
        Me.TexPeriodoDeposito.Name = "TexPeriodoDeposito"
        Me.TexPeriodoDeposito.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexPeriodoDeposito.Size = New System.Drawing.Size(169, 20)
        Me.TexPeriodoDeposito.TabIndex = 10
        '
        'EqtFormatoIngreso
        '
        Me.EqtFormatoIngreso.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtFormatoIngreso.AutoSize = True
        Me.EqtFormatoIngreso.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoIngreso.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoIngreso.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoIngreso.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoIngreso.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoIngreso.Location = New System.Drawing.Point(288, 92)
        Me.EqtFormatoIngreso.Name = "EqtFormatoIngreso"
        Me.EqtFormatoIngreso.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoIngreso.Size = New System.Drawing.Size(113, 14)
        Me.EqtFormatoIngreso.TabIndex = 36
        Me.EqtFormatoIngreso.Text = "Formato : dd/mm/aaaa"
        '
        'Image5
        '
        Me.Image5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image5.Location = New System.Drawing.Point(336, 16)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(32, 32)
        Me.Image5.TabIndex = 37
        Me.Image5.TabStop = False
        '
        'EqtBanco
        '
        Me.EqtBanco.AutoSize = True
        Me.EqtBanco.BackColor = System.Drawing.SystemColors.Control
        Me.EqtBanco.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtBanco.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtBanco.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtBanco.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtBanco.Location = New System.Drawing.Point(8, 24)
        Me.EqtBanco.Name = "EqtBanco"
        Me.EqtBanco.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtBanco.Size = New System.Drawing.Size(44, 14)
        Me.EqtBanco.TabIndex = 24
        Me.EqtBanco.Text = "Banco :"
        '
        'EqtFecha
        '
        Me.EqtFecha.AutoSize = True
        Me.EqtFecha.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFecha.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFecha.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFecha.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFecha.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFecha.Location = New System.Drawing.Point(8, 88)
        Me.EqtFecha.Name = "EqtFecha"
        Me.EqtFecha.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFecha.Size = New System.Drawing.Size(87, 14)
        Me.EqtFecha.TabIndex = 23
        Me.EqtFecha.Text = "Fecha depósito :"
        '
        'EqtPeriodo
        '
        Me.EqtPeriodo.AutoSize = True
        Me.EqtPeriodo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtPeriodo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtPeriodo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtPeriodo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtPeriodo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtPeriodo.Location = New System.Drawing.Point(8, 56)
        Me.EqtPeriodo.Name = "EqtPeriodo"
        Me.EqtPeriodo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtPeriodo.Size = New System.Drawing.Size(49, 14)
        Me.EqtPeriodo.TabIndex = 22
        Me.EqtPeriodo.Text = "Período :"
        '
        'DisEmpresaDVariables
        '
        Me.DisEmpresaDVariables.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisEmpresaDVariables.BackColor = System.Drawing.SystemColors.Control
        Me.DisEmpresaDVariables.Controls.Add(Me.BtnValidar)
        Me.DisEmpresaDVariables.Controls.Add(Me.TexCUIT)
        Me.DisEmpresaDVariables.Controls.Add(Me.TexInscripcion)
        Me.DisEmpresaDVariables.Controls.Add(Me.TexCaja)
        Me.DisEmpresaDVariables.Controls.Add(Me.EqtRequerido)
        Me.DisEmpresaDVariables.Controls.Add(Me.Label1)
        Me.DisEmpresaDVariables.Controls.Add(Me.EqtCUIT)
        Me.DisEmpresaDVariables.Controls.Add(Me.EqtInscripcion)
        Me.DisEmpresaDVariables.Controls.Add(Me.EqtCaja)
        Me.DisEmpresaDVariables.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisEmpresaDVariables.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisEmpresaDVariables.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisEmpresaDVariables.Location = New System.Drawing.Point(112, 344)
        Me.DisEmpresaDVariables.Name = "DisEmpresaDVariables"
        Me.DisEmpresaDVariables.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisEmpresaDVariables.Size = New System.Drawing.Size(417, 121)
        Me.DisEmpresaDVariables.TabIndex = 16
        Me.DisEmpresaDVariables.TabStop = False
        Me.DisEmpresaDVariables.Text = "Empresa datos variables"
        '
        'BtnValidar
        '
        Me.BtnValidar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnValidar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnValidar.Location = New System.Drawing.Point(296, 16)
        Me.BtnValidar.Name = "BtnValidar"
        Me.BtnValidar.Size = New System.Drawing.Size(88, 24)
        Me.BtnValidar.TabIndex = 14
        Me.BtnValidar.Text = "&Validar C.U.I.T."
        '
        'TexCUIT
        '
        Me.TexCUIT.AcceptsReturn = True
        Me.TexCUIT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexCUIT.BackColor = System.Drawing.SystemColors.Window
        Me.TexCUIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCUIT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCUIT.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCUIT.Location = New System.Drawing.Point(136, 24)
        Me.TexCUIT.MaxLength = 15
        Me.TexCUIT.Name = "TexCUIT"
        Me.TexCUIT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCUIT.Size = New System.Drawing.Size(145, 20)
        Me.TexCUIT.TabIndex = 13
        '
        'TexInscripcion
        '
        Me.TexInscripcion.AcceptsReturn = True
        Me.TexInscripcion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexInscripcion.BackColor = System.Drawing.SystemColors.Window
        Me.TexInscripcion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexInscripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexInscripcion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexInscripcion.Location = New System.Drawing.Point(136, 56)
        Me.TexInscripcion.MaxLength = 15
        Me.TexInscripcion.Name = "TexInscripcion"
        Me.TexInscripcion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexInscripcion.Size = New System.Drawing.Size(145, 20)
        Me.TexInscripcion.TabIndex = 14
        '
        'TexCaja
        '
        Me.TexCaja.AcceptsReturn = True
        Me.TexCaja.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexCaja.BackColor = System.Drawing.SystemColors.Window
        Me.TexCaja.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCaja.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCaja.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCaja.Location = New System.Drawing.Point(136, 88)
        Me.TexCaja.MaxLength = 15
        Me.TexCaja.Name = "TexCaja"
        Me.TexCaja.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCaja.Size = New System.Drawing.Size(145, 20)
        Me.TexCaja.TabIndex = 15
        '
        'EqtRequerido
        '
        Me.EqtRequerido.AutoSize = True
        Me.EqtRequerido.BackColor = System.Drawing.SystemColors.Control
        Me.EqtRequerido.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtRequerido.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtRequerido.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtRequerido.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtRequerido.Location = New System.Drawing.Point(112, 24)
        Me.EqtRequerido.Name = "EqtRequerido"
        Me.EqtRequerido.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtRequerido.Size = New System.Drawing.Size(22, 14)
        Me.EqtRequerido.TabIndex = 31
        Me.EqtRequerido.Text = "(R)"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(288, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(121, 72)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Estos datos se llaman variables porque sus nombres pueden ser modificados en el m" & _
            "enú ""Datos>Documentación""."
        '
        'EqtCUIT
        '
        Me.EqtCUIT.AutoSize = True
        Me.EqtCUIT.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCUIT.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCUIT.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCUIT.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCUIT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCUIT.Location = New System.Drawing.Point(8, 24)
        Me.EqtCUIT.Name = "EqtCUIT"
        Me.EqtCUIT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCUIT.Size = New System.Drawing.Size(0, 14)
        Me.EqtCUIT.TabIndex = 19
        '
        'EqtInscripcion
        '
        Me.EqtInscripcion.AutoSize = True
        Me.EqtInscripcion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtInscripcion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtInscripcion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtInscripcion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtInscripcion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtInscripcion.Location = New System.Drawing.Point(8, 56)
        Me.EqtInscripcion.Name = "EqtInscripcion"
        Me.EqtInscripcion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtInscripcion.Size = New System.Drawing.Size(0, 14)
        Me.EqtInscripcion.TabIndex = 18
        '
        'EqtCaja
        '
        Me.EqtCaja.AutoSize = True
        Me.EqtCaja.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCaja.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCaja.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCaja.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCaja.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCaja.Location = New System.Drawing.Point(8, 88)
        Me.EqtCaja.Name = "EqtCaja"
        Me.EqtCaja.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCaja.Size = New System.Drawing.Size(0, 14)
        Me.EqtCaja.TabIndex = 17
        '
        'DiseñoEmpresa
        '
        Me.DiseñoEmpresa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DiseñoEmpresa.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoEmpresa.Controls.Add(Me.TexActividad)
        Me.DiseñoEmpresa.Controls.Add(Me.TexPago)
        Me.DiseñoEmpresa.Controls.Add(Me.TexEmpleador)
        Me.DiseñoEmpresa.Controls.Add(Me.TexDireccion)
        Me.DiseñoEmpresa.Controls.Add(Me.EqtActividad)
        Me.DiseñoEmpresa.Controls.Add(Me.EqtPago)
        Me.DiseñoEmpresa.Controls.Add(Me.EqtEmpleador)
        Me.DiseñoEmpresa.Controls.Add(Me.EqtDireccion)
        Me.DiseñoEmpresa.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoEmpresa.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoEmpresa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoEmpresa.Location = New System.Drawing.Point(112, 58)
        Me.DiseñoEmpresa.Name = "DiseñoEmpresa"
        Me.DiseñoEmpresa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoEmpresa.Size = New System.Drawing.Size(417, 152)
        Me.DiseñoEmpresa.TabIndex = 12
        Me.DiseñoEmpresa.TabStop = False
        Me.DiseñoEmpresa.Text = "Empresa datos fijos"
        '
        'TexActividad
        '
        Me.TexActividad.AcceptsReturn = True
        Me.TexActividad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexActividad.BackColor = System.Drawing.SystemColors.Window
        Me.TexActividad.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexActividad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexActividad.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexActividad.Location = New System.Drawing.Point(112, 88)
        Me.TexActividad.MaxLength = 50
        Me.TexActividad.Name = "TexActividad"
        Me.TexActividad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexActividad.Size = New System.Drawing.Size(297, 20)
        Me.TexActividad.TabIndex = 7
        '
        'TexPago
        '
        Me.TexPago.AcceptsReturn = True
        Me.TexPago.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexPago.BackColor = System.Drawing.SystemColors.Window
        Me.TexPago.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexPago.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexPago.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexPago.Location = New System.Drawing.Point(112, 120)
        Me.TexPago.MaxLength = 35
        Me.TexPago.Name = "TexPago"
        Me.TexPago.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexPago.Size = New System.Drawing.Size(169, 20)
        Me.TexPago.TabIndex = 8
        '
        'TexEmpleador
        '
        Me.TexEmpleador.AcceptsReturn = True
        Me.TexEmpleador.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexEmpleador.BackColor = System.Drawing.SystemColors.Window
        Me.TexEmpleador.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexEmpleador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexEmpleador.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexEmpleador.Location = New System.Drawing.Point(112, 24)
        Me.TexEmpleador.MaxLength = 40
        Me.TexEmpleador.Name = "TexEmpleador"
        Me.TexEmpleador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexEmpleador.Size = New System.Drawing.Size(297, 20)
        Me.TexEmpleador.TabIndex = 5
        '
        'TexDireccion
        '
        Me.TexDireccion.AcceptsReturn = True
        Me.TexDireccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexDireccion.BackColor = System.Drawing.SystemColors.Window
        Me.TexDireccion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDireccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDireccion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDireccion.Location = New System.Drawing.Point(112, 56)
        Me.TexDireccion.MaxLength = 50
        Me.TexDireccion.Name = "TexDireccion"
        Me.TexDireccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDireccion.Size = New System.Drawing.Size(297, 20)
        Me.TexDireccion.TabIndex = 6
        '
        'EqtActividad
        '
        Me.EqtActividad.AutoSize = True
        Me.EqtActividad.BackColor = System.Drawing.SystemColors.Control
        Me.EqtActividad.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtActividad.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtActividad.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtActividad.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtActividad.Location = New System.Drawing.Point(8, 88)
        Me.EqtActividad.Name = "EqtActividad"
        Me.EqtActividad.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtActividad.Size = New System.Drawing.Size(76, 14)
        Me.EqtActividad.TabIndex = 25
        Me.EqtActividad.Text = "Actividad (R) :"
        '
        'EqtPago
        '
        Me.EqtPago.AutoSize = True
        Me.EqtPago.BackColor = System.Drawing.SystemColors.Control
        Me.EqtPago.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtPago.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtPago.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtPago.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtPago.Location = New System.Drawing.Point(8, 120)
        Me.EqtPago.Name = "EqtPago"
        Me.EqtPago.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtPago.Size = New System.Drawing.Size(101, 14)
        Me.EqtPago.TabIndex = 15
        Me.EqtPago.Text = "Lugar de pago (R) :"
        '
        'EqtEmpleador
        '
        Me.EqtEmpleador.AutoSize = True
        Me.EqtEmpleador.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleador.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleador.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleador.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleador.Location = New System.Drawing.Point(8, 24)
        Me.EqtEmpleador.Name = "EqtEmpleador"
        Me.EqtEmpleador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleador.Size = New System.Drawing.Size(81, 14)
        Me.EqtEmpleador.TabIndex = 14
        Me.EqtEmpleador.Text = "Empleador (R) :"
        '
        'EqtDireccion
        '
        Me.EqtDireccion.AutoSize = True
        Me.EqtDireccion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDireccion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDireccion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDireccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDireccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDireccion.Location = New System.Drawing.Point(8, 56)
        Me.EqtDireccion.Name = "EqtDireccion"
        Me.EqtDireccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDireccion.Size = New System.Drawing.Size(72, 14)
        Me.EqtDireccion.TabIndex = 13
        Me.EqtDireccion.Text = "Domicilio (R) :"
        '
        'BtnGuarDat
        '
        Me.BtnGuarDat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGuarDat.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDat.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDat.Enabled = False
        Me.BtnGuarDat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDat.Location = New System.Drawing.Point(544, 48)
        Me.BtnGuarDat.Name = "BtnGuarDat"
        Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDat.Size = New System.Drawing.Size(96, 32)
        Me.BtnGuarDat.TabIndex = 1
        Me.BtnGuarDat.Text = "&Guardar datos"
        Me.BtnGuarDat.UseVisualStyleBackColor = False
        '
        'Image4
        '
        Me.Image4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Location = New System.Drawing.Point(576, 232)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(33, 33)
        Me.Image4.TabIndex = 38
        Me.Image4.TabStop = False
        '
        'Image3
        '
        Me.Image3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(576, 144)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 39
        Me.Image3.TabStop = False
        '
        'EqtCmbEmpleador
        '
        Me.EqtCmbEmpleador.AutoSize = True
        Me.EqtCmbEmpleador.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCmbEmpleador.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCmbEmpleador.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCmbEmpleador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCmbEmpleador.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCmbEmpleador.Location = New System.Drawing.Point(112, 24)
        Me.EqtCmbEmpleador.Name = "EqtCmbEmpleador"
        Me.EqtCmbEmpleador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCmbEmpleador.Size = New System.Drawing.Size(63, 14)
        Me.EqtCmbEmpleador.TabIndex = 27
        Me.EqtCmbEmpleador.Text = "Empleador :"
        '
        'Image1
        '
        Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(576, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 41
        Me.Image1.TabStop = False
        '
        'TexDirectorio
        '
        Me.TexDirectorio.AcceptsReturn = True
        Me.TexDirectorio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexDirectorio.BackColor = System.Drawing.SystemColors.Control
        Me.TexDirectorio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDirectorio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDirectorio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDirectorio.Location = New System.Drawing.Point(572, 106)
        Me.TexDirectorio.MaxLength = 0
        Me.TexDirectorio.Name = "TexDirectorio"
        Me.TexDirectorio.ReadOnly = True
        Me.TexDirectorio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDirectorio.Size = New System.Drawing.Size(69, 20)
        Me.TexDirectorio.TabIndex = 127
        Me.TexDirectorio.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'EqtDirectorio
        '
        Me.EqtDirectorio.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtDirectorio.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDirectorio.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDirectorio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDirectorio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDirectorio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDirectorio.Location = New System.Drawing.Point(545, 108)
        Me.EqtDirectorio.Name = "EqtDirectorio"
        Me.EqtDirectorio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDirectorio.Size = New System.Drawing.Size(22, 15)
        Me.EqtDirectorio.TabIndex = 128
        Me.EqtDirectorio.Text = "Dir :"
        '
        'Empresa
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(656, 473)
        Me.Controls.Add(Me.EqtDirectorio)
        Me.Controls.Add(Me.TexDirectorio)
        Me.Controls.Add(Me.TexRaiz)
        Me.Controls.Add(Me.EqtCmbEmpleador)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnCrear)
        Me.Controls.Add(Me.CmbEmpleador)
        Me.Controls.Add(Me.DisUltimoDeposito)
        Me.Controls.Add(Me.DisEmpresaDVariables)
        Me.Controls.Add(Me.DiseñoEmpresa)
        Me.Controls.Add(Me.BtnGuarDat)
        Me.Controls.Add(Me.Image4)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Empresa"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Empresa"
        Me.DisUltimoDeposito.ResumeLayout(False)
        Me.DisUltimoDeposito.PerformLayout()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisEmpresaDVariables.ResumeLayout(False)
        Me.DisEmpresaDVariables.PerformLayout()
        Me.DiseñoEmpresa.ResumeLayout(False)
        Me.DiseñoEmpresa.PerformLayout()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
