<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Maestro
    Inherits System.Windows.Forms.Form
#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub
    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    Public WithEvents BtnEstructuraSIJP As System.Windows.Forms.Button
    Public WithEvents Image7 As System.Windows.Forms.PictureBox
    Public WithEvents Image6 As System.Windows.Forms.PictureBox
    Public WithEvents DisDatos2 As System.Windows.Forms.GroupBox
    Public WithEvents BtnLSueldo As System.Windows.Forms.Button
    Public WithEvents BtnISueldo As System.Windows.Forms.Button
    Public WithEvents BtnGSueldo As System.Windows.Forms.Button
    Public WithEvents Image11 As System.Windows.Forms.PictureBox
    Public WithEvents Image10 As System.Windows.Forms.PictureBox
    Public WithEvents DisAdmin As System.Windows.Forms.GroupBox
    Public WithEvents BtnNCategoria As System.Windows.Forms.Button
    Public WithEvents BtnMConcepto As System.Windows.Forms.Button
    Public WithEvents BtnNConcepto As System.Windows.Forms.Button
    Public WithEvents BtnMAConcepto As System.Windows.Forms.Button
    Public WithEvents BtnMEmpleado As System.Windows.Forms.Button
    Public WithEvents BtnNEmpleado As System.Windows.Forms.Button
    Public WithEvents Image9 As System.Windows.Forms.PictureBox
    Public WithEvents Image8 As System.Windows.Forms.PictureBox
    Public WithEvents Image5 As System.Windows.Forms.PictureBox
    Public WithEvents Image4 As System.Windows.Forms.PictureBox
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents DisDatos As System.Windows.Forms.GroupBox
    Public WithEvents EqtDiasPrueba As System.Windows.Forms.Label
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents BtnCamposSIJP As System.Windows.Forms.Button
    Friend WithEvents VnlEmailTelteRix As System.Windows.Forms.LinkLabel
    Friend WithEvents WebComunicacion As System.Windows.Forms.WebBrowser
    Public WithEvents EqtNota As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Maestro))
        Me.DisDatos2 = New System.Windows.Forms.GroupBox
        Me.BtnEstructuraSIJP = New System.Windows.Forms.Button
        Me.BtnCamposSIJP = New System.Windows.Forms.Button
        Me.Image7 = New System.Windows.Forms.PictureBox
        Me.Image6 = New System.Windows.Forms.PictureBox
        Me.DisAdmin = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.BtnLSueldo = New System.Windows.Forms.Button
        Me.BtnISueldo = New System.Windows.Forms.Button
        Me.BtnGSueldo = New System.Windows.Forms.Button
        Me.Image11 = New System.Windows.Forms.PictureBox
        Me.Image10 = New System.Windows.Forms.PictureBox
        Me.DisDatos = New System.Windows.Forms.GroupBox
        Me.BtnNCategoria = New System.Windows.Forms.Button
        Me.BtnMConcepto = New System.Windows.Forms.Button
        Me.BtnNConcepto = New System.Windows.Forms.Button
        Me.BtnMAConcepto = New System.Windows.Forms.Button
        Me.BtnMEmpleado = New System.Windows.Forms.Button
        Me.BtnNEmpleado = New System.Windows.Forms.Button
        Me.Image9 = New System.Windows.Forms.PictureBox
        Me.Image8 = New System.Windows.Forms.PictureBox
        Me.Image5 = New System.Windows.Forms.PictureBox
        Me.Image4 = New System.Windows.Forms.PictureBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.EqtDiasPrueba = New System.Windows.Forms.Label
        Me.EqtNota = New System.Windows.Forms.Label
        Me.VnlEmailTelteRix = New System.Windows.Forms.LinkLabel
        Me.WebComunicacion = New System.Windows.Forms.WebBrowser
        Me.DisDatos2.SuspendLayout()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisAdmin.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisDatos.SuspendLayout()
        CType(Me.Image9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DisDatos2
        '
        Me.DisDatos2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisDatos2.BackColor = System.Drawing.SystemColors.Control
        Me.DisDatos2.Controls.Add(Me.BtnEstructuraSIJP)
        Me.DisDatos2.Controls.Add(Me.BtnCamposSIJP)
        Me.DisDatos2.Controls.Add(Me.Image7)
        Me.DisDatos2.Controls.Add(Me.Image6)
        Me.DisDatos2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisDatos2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisDatos2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisDatos2.Location = New System.Drawing.Point(276, 226)
        Me.DisDatos2.Name = "DisDatos2"
        Me.DisDatos2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisDatos2.Size = New System.Drawing.Size(262, 129)
        Me.DisDatos2.TabIndex = 13
        Me.DisDatos2.TabStop = False
        Me.DisDatos2.Text = "Datos"
        '
        'BtnEstructuraSIJP
        '
        Me.BtnEstructuraSIJP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEstructuraSIJP.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEstructuraSIJP.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEstructuraSIJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEstructuraSIJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEstructuraSIJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEstructuraSIJP.Location = New System.Drawing.Point(56, 72)
        Me.BtnEstructuraSIJP.Name = "BtnEstructuraSIJP"
        Me.BtnEstructuraSIJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEstructuraSIJP.Size = New System.Drawing.Size(193, 33)
        Me.BtnEstructuraSIJP.TabIndex = 11
        Me.BtnEstructuraSIJP.Text = "Estructura de datos de Archivos S&ICOSS"
        Me.BtnEstructuraSIJP.UseVisualStyleBackColor = False
        '
        'BtnCamposSIJP
        '
        Me.BtnCamposSIJP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCamposSIJP.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCamposSIJP.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCamposSIJP.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCamposSIJP.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCamposSIJP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCamposSIJP.Location = New System.Drawing.Point(56, 24)
        Me.BtnCamposSIJP.Name = "BtnCamposSIJP"
        Me.BtnCamposSIJP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCamposSIJP.Size = New System.Drawing.Size(193, 33)
        Me.BtnCamposSIJP.TabIndex = 10
        Me.BtnCamposSIJP.Text = "Maestro &de campos SICOSS"
        Me.BtnCamposSIJP.UseVisualStyleBackColor = False
        '
        'Image7
        '
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Image = CType(resources.GetObject("Image7.Image"), System.Drawing.Image)
        Me.Image7.Location = New System.Drawing.Point(8, 24)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.TabIndex = 12
        Me.Image7.TabStop = False
        '
        'Image6
        '
        Me.Image6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image6.Image = CType(resources.GetObject("Image6.Image"), System.Drawing.Image)
        Me.Image6.Location = New System.Drawing.Point(8, 72)
        Me.Image6.Name = "Image6"
        Me.Image6.Size = New System.Drawing.Size(32, 32)
        Me.Image6.TabIndex = 13
        Me.Image6.TabStop = False
        '
        'DisAdmin
        '
        Me.DisAdmin.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisAdmin.BackColor = System.Drawing.SystemColors.Control
        Me.DisAdmin.Controls.Add(Me.PictureBox1)
        Me.DisAdmin.Controls.Add(Me.BtnLSueldo)
        Me.DisAdmin.Controls.Add(Me.BtnISueldo)
        Me.DisAdmin.Controls.Add(Me.BtnGSueldo)
        Me.DisAdmin.Controls.Add(Me.Image11)
        Me.DisAdmin.Controls.Add(Me.Image10)
        Me.DisAdmin.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisAdmin.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisAdmin.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisAdmin.Location = New System.Drawing.Point(276, 42)
        Me.DisAdmin.Name = "DisAdmin"
        Me.DisAdmin.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisAdmin.Size = New System.Drawing.Size(262, 169)
        Me.DisAdmin.TabIndex = 12
        Me.DisAdmin.TabStop = False
        Me.DisAdmin.Text = "Administración"
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 120)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'BtnLSueldo
        '
        Me.BtnLSueldo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnLSueldo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnLSueldo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnLSueldo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnLSueldo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLSueldo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnLSueldo.Location = New System.Drawing.Point(56, 120)
        Me.BtnLSueldo.Name = "BtnLSueldo"
        Me.BtnLSueldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnLSueldo.Size = New System.Drawing.Size(193, 33)
        Me.BtnLSueldo.TabIndex = 9
        Me.BtnLSueldo.Text = "&Listados de sueldos"
        Me.BtnLSueldo.UseVisualStyleBackColor = False
        '
        'BtnISueldo
        '
        Me.BtnISueldo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnISueldo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnISueldo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnISueldo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnISueldo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnISueldo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnISueldo.Location = New System.Drawing.Point(56, 72)
        Me.BtnISueldo.Name = "BtnISueldo"
        Me.BtnISueldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnISueldo.Size = New System.Drawing.Size(193, 33)
        Me.BtnISueldo.TabIndex = 8
        Me.BtnISueldo.Text = "&Consulta/Impresión de sueldos"
        Me.BtnISueldo.UseVisualStyleBackColor = False
        '
        'BtnGSueldo
        '
        Me.BtnGSueldo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGSueldo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGSueldo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGSueldo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGSueldo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGSueldo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGSueldo.Location = New System.Drawing.Point(56, 24)
        Me.BtnGSueldo.Name = "BtnGSueldo"
        Me.BtnGSueldo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGSueldo.Size = New System.Drawing.Size(193, 33)
        Me.BtnGSueldo.TabIndex = 7
        Me.BtnGSueldo.Text = "&Generación de sueldos"
        Me.BtnGSueldo.UseVisualStyleBackColor = False
        '
        'Image11
        '
        Me.Image11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image11.Location = New System.Drawing.Point(8, 72)
        Me.Image11.Name = "Image11"
        Me.Image11.Size = New System.Drawing.Size(32, 32)
        Me.Image11.TabIndex = 11
        Me.Image11.TabStop = False
        '
        'Image10
        '
        Me.Image10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image10.Image = CType(resources.GetObject("Image10.Image"), System.Drawing.Image)
        Me.Image10.Location = New System.Drawing.Point(8, 24)
        Me.Image10.Name = "Image10"
        Me.Image10.Size = New System.Drawing.Size(32, 32)
        Me.Image10.TabIndex = 12
        Me.Image10.TabStop = False
        '
        'DisDatos
        '
        Me.DisDatos.BackColor = System.Drawing.SystemColors.Control
        Me.DisDatos.Controls.Add(Me.BtnNCategoria)
        Me.DisDatos.Controls.Add(Me.BtnMConcepto)
        Me.DisDatos.Controls.Add(Me.BtnNConcepto)
        Me.DisDatos.Controls.Add(Me.BtnMAConcepto)
        Me.DisDatos.Controls.Add(Me.BtnMEmpleado)
        Me.DisDatos.Controls.Add(Me.BtnNEmpleado)
        Me.DisDatos.Controls.Add(Me.Image9)
        Me.DisDatos.Controls.Add(Me.Image8)
        Me.DisDatos.Controls.Add(Me.Image5)
        Me.DisDatos.Controls.Add(Me.Image4)
        Me.DisDatos.Controls.Add(Me.Image3)
        Me.DisDatos.Controls.Add(Me.Image1)
        Me.DisDatos.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisDatos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisDatos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisDatos.Location = New System.Drawing.Point(12, 42)
        Me.DisDatos.Name = "DisDatos"
        Me.DisDatos.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisDatos.Size = New System.Drawing.Size(258, 313)
        Me.DisDatos.TabIndex = 0
        Me.DisDatos.TabStop = False
        Me.DisDatos.Text = "Datos"
        '
        'BtnNCategoria
        '
        Me.BtnNCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNCategoria.Location = New System.Drawing.Point(48, 272)
        Me.BtnNCategoria.Name = "BtnNCategoria"
        Me.BtnNCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNCategoria.Size = New System.Drawing.Size(193, 33)
        Me.BtnNCategoria.TabIndex = 6
        Me.BtnNCategoria.Text = "N&ueva categoría"
        Me.BtnNCategoria.UseVisualStyleBackColor = False
        '
        'BtnMConcepto
        '
        Me.BtnMConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.BtnMConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnMConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnMConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnMConcepto.Location = New System.Drawing.Point(48, 224)
        Me.BtnMConcepto.Name = "BtnMConcepto"
        Me.BtnMConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnMConcepto.Size = New System.Drawing.Size(193, 33)
        Me.BtnMConcepto.TabIndex = 5
        Me.BtnMConcepto.Text = "M&odificar/Eliminar concepto"
        Me.BtnMConcepto.UseVisualStyleBackColor = False
        '
        'BtnNConcepto
        '
        Me.BtnNConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNConcepto.Location = New System.Drawing.Point(48, 176)
        Me.BtnNConcepto.Name = "BtnNConcepto"
        Me.BtnNConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNConcepto.Size = New System.Drawing.Size(193, 33)
        Me.BtnNConcepto.TabIndex = 4
        Me.BtnNConcepto.Text = "Nuevo conce&pto"
        Me.BtnNConcepto.UseVisualStyleBackColor = False
        '
        'BtnMAConcepto
        '
        Me.BtnMAConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.BtnMAConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnMAConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnMAConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMAConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnMAConcepto.Location = New System.Drawing.Point(48, 120)
        Me.BtnMAConcepto.Name = "BtnMAConcepto"
        Me.BtnMAConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnMAConcepto.Size = New System.Drawing.Size(193, 33)
        Me.BtnMAConcepto.TabIndex = 3
        Me.BtnMAConcepto.Text = "&Maestro de conceptos de empleados"
        Me.BtnMAConcepto.UseVisualStyleBackColor = False
        '
        'BtnMEmpleado
        '
        Me.BtnMEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.BtnMEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnMEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnMEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnMEmpleado.Location = New System.Drawing.Point(48, 72)
        Me.BtnMEmpleado.Name = "BtnMEmpleado"
        Me.BtnMEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnMEmpleado.Size = New System.Drawing.Size(193, 33)
        Me.BtnMEmpleado.TabIndex = 2
        Me.BtnMEmpleado.Text = "Modificar/&Eliminar empleado"
        Me.BtnMEmpleado.UseVisualStyleBackColor = False
        '
        'BtnNEmpleado
        '
        Me.BtnNEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNEmpleado.Location = New System.Drawing.Point(48, 24)
        Me.BtnNEmpleado.Name = "BtnNEmpleado"
        Me.BtnNEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNEmpleado.Size = New System.Drawing.Size(193, 33)
        Me.BtnNEmpleado.TabIndex = 1
        Me.BtnNEmpleado.Text = "&Nuevo empleado"
        Me.BtnNEmpleado.UseVisualStyleBackColor = False
        '
        'Image9
        '
        Me.Image9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image9.Location = New System.Drawing.Point(8, 272)
        Me.Image9.Name = "Image9"
        Me.Image9.Size = New System.Drawing.Size(32, 32)
        Me.Image9.TabIndex = 7
        Me.Image9.TabStop = False
        '
        'Image8
        '
        Me.Image8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image8.Image = CType(resources.GetObject("Image8.Image"), System.Drawing.Image)
        Me.Image8.Location = New System.Drawing.Point(8, 224)
        Me.Image8.Name = "Image8"
        Me.Image8.Size = New System.Drawing.Size(32, 32)
        Me.Image8.TabIndex = 8
        Me.Image8.TabStop = False
        '
        'Image5
        '
        Me.Image5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image5.Location = New System.Drawing.Point(8, 176)
        Me.Image5.Name = "Image5"
        Me.Image5.Size = New System.Drawing.Size(32, 32)
        Me.Image5.TabIndex = 9
        Me.Image5.TabStop = False
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
        Me.Image4.Location = New System.Drawing.Point(8, 120)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(32, 32)
        Me.Image4.TabIndex = 10
        Me.Image4.TabStop = False
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
        Me.Image3.Location = New System.Drawing.Point(8, 72)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 11
        Me.Image3.TabStop = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(8, 24)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 12
        Me.Image1.TabStop = False
        '
        'EqtDiasPrueba
        '
        Me.EqtDiasPrueba.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtDiasPrueba.AutoSize = True
        Me.EqtDiasPrueba.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDiasPrueba.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDiasPrueba.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDiasPrueba.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDiasPrueba.Location = New System.Drawing.Point(31, 370)
        Me.EqtDiasPrueba.Name = "EqtDiasPrueba"
        Me.EqtDiasPrueba.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDiasPrueba.Size = New System.Drawing.Size(0, 14)
        Me.EqtDiasPrueba.TabIndex = 18
        Me.EqtDiasPrueba.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EqtNota
        '
        Me.EqtNota.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtNota.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNota.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNota.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNota.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNota.Location = New System.Drawing.Point(31, 9)
        Me.EqtNota.Name = "EqtNota"
        Me.EqtNota.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNota.Size = New System.Drawing.Size(511, 33)
        Me.EqtNota.TabIndex = 15
        Me.EqtNota.Text = "Puede adquirir el ""estado Profesional"" del software enviando un e-mail a info@em" & _
            "presa.example con el ""Código de estado"" indicado en el formulario ""Activación s" & _
            "oftware LanbeRen 2010"" del menú Datos."
        '
        'VnlEmailTelteRix
        '
        Me.VnlEmailTelteRix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VnlEmailTelteRix.BackColor = System.Drawing.Color.Transparent
        Me.VnlEmailTelteRix.Location = New System.Drawing.Point(381, 9)
        Me.VnlEmailTelteRix.Name = "VnlEmailTelteRix"
        Me.VnlEmailTelteRix.Size = New System.Drawing.Size(119, 15)
        Me.VnlEmailTelteRix.TabIndex = 33
        Me.VnlEmailTelteRix.TabStop = True
        Me.VnlEmailTelteRix.Text = "info@empresa.example"
        Me.VnlEmailTelteRix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WebComunicacion
        '
        Me.WebComunicacion.Location = New System.Drawing.Point(12, 396)
        Me.WebComunicacion.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebComunicacion.Name = "WebComunicacion"
        Me.WebComunicacion.ScrollBarsEnabled = False
        Me.WebComunicacion.Size = New System.Drawing.Size(526, 68)
        Me.WebComunicacion.TabIndex = 34
        Me.WebComunicacion.Url = New System.Uri("", System.UriKind.Relative)
        '
        'Maestro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(550, 390)
        Me.Controls.Add(Me.WebComunicacion)
        Me.Controls.Add(Me.VnlEmailTelteRix)
        Me.Controls.Add(Me.DisDatos2)
        Me.Controls.Add(Me.DisAdmin)
        Me.Controls.Add(Me.DisDatos)
        Me.Controls.Add(Me.EqtDiasPrueba)
        Me.Controls.Add(Me.EqtNota)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "Maestro"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Maestro de formularios"
        Me.DisDatos2.ResumeLayout(False)
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisAdmin.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisDatos.ResumeLayout(False)
        CType(Me.Image9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
