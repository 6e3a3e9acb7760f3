<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MACampoSIJP
#Region "Código generado por el Diseñador de Windows Forms "
    Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
        lvwColumnSorter = New ListViewColumnSorter

        'Asignar un objeto ListViewColumnSorter al control ListView.
        TblCampo.ListViewItemSorter = lvwColumnSorter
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
    Public WithEvents TexNombreCampo As System.Windows.Forms.TextBox
    Public WithEvents TexTipo As System.Windows.Forms.TextBox
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents BtnListado As System.Windows.Forms.Button
    Public WithEvents BtnFormula As System.Windows.Forms.Button
    Public WithEvents TexValorNumerico As System.Windows.Forms.TextBox
    Public WithEvents TexValorAlfanumerico As System.Windows.Forms.TextBox
    Public WithEvents TexEmpleado As System.Windows.Forms.TextBox
    Public WithEvents BtnModificar As System.Windows.Forms.Button
    Public WithEvents CmbCampo As System.Windows.Forms.ComboBox
    Public WithEvents EqtNombreCampo As System.Windows.Forms.Label
    Public WithEvents EqtTipo As System.Windows.Forms.Label
    Public WithEvents Image7 As System.Windows.Forms.PictureBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents EqtNumerico As System.Windows.Forms.Label
    Public WithEvents EqtAlfanumerico As System.Windows.Forms.Label
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents EqtCampo As System.Windows.Forms.Label
    '-----Declaración de la variable WithEvents del objeto PrintDocument-----
    Friend WithEvents PrintDocumento As System.Drawing.Printing.PrintDocument
    '-------------------------Nombre del Botón--------------------------------------
    Friend WithEvents BtnCImpresion As System.Windows.Forms.Button
    '--------------------------------------------------------------------------
    Friend WithEvents TblCampo As System.Windows.Forms.ListView
    Friend WithEvents ChcPrevisualizar As System.Windows.Forms.CheckBox
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms.
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MACampoSIJP))
Me.TexNombreCampo = New System.Windows.Forms.TextBox
Me.TexTipo = New System.Windows.Forms.TextBox
Me.BtnEliminar = New System.Windows.Forms.Button
Me.BtnListado = New System.Windows.Forms.Button
Me.BtnFormula = New System.Windows.Forms.Button
Me.TexValorNumerico = New System.Windows.Forms.TextBox
Me.TexValorAlfanumerico = New System.Windows.Forms.TextBox
Me.TexEmpleado = New System.Windows.Forms.TextBox
Me.BtnModificar = New System.Windows.Forms.Button
Me.CmbCampo = New System.Windows.Forms.ComboBox
Me.EqtNombreCampo = New System.Windows.Forms.Label
Me.EqtTipo = New System.Windows.Forms.Label
Me.Image7 = New System.Windows.Forms.PictureBox
Me.Image1 = New System.Windows.Forms.PictureBox
Me.EqtNumerico = New System.Windows.Forms.Label
Me.EqtAlfanumerico = New System.Windows.Forms.Label
Me.EqtEmpleado = New System.Windows.Forms.Label
Me.Image3 = New System.Windows.Forms.PictureBox
Me.EqtCampo = New System.Windows.Forms.Label
Me.PrintDocumento = New System.Drawing.Printing.PrintDocument
Me.BtnCImpresion = New System.Windows.Forms.Button
Me.TblCampo = New System.Windows.Forms.ListView
Me.ChcPrevisualizar = New System.Windows.Forms.CheckBox
CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'TexNombreCampo
'
Me.TexNombreCampo.AcceptsReturn = True
Me.TexNombreCampo.BackColor = System.Drawing.SystemColors.Window
Me.TexNombreCampo.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TexNombreCampo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TexNombreCampo.ForeColor = System.Drawing.SystemColors.WindowText
Me.TexNombreCampo.Location = New System.Drawing.Point(136, 296)
Me.TexNombreCampo.MaxLength = 50
Me.TexNombreCampo.Name = "TexNombreCampo"
Me.TexNombreCampo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TexNombreCampo.Size = New System.Drawing.Size(361, 20)
Me.TexNombreCampo.TabIndex = 16
'
'TexTipo
'
Me.TexTipo.AcceptsReturn = True
Me.TexTipo.BackColor = System.Drawing.SystemColors.Control
Me.TexTipo.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TexTipo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TexTipo.ForeColor = System.Drawing.SystemColors.WindowText
Me.TexTipo.Location = New System.Drawing.Point(136, 48)
Me.TexTipo.MaxLength = 0
Me.TexTipo.Name = "TexTipo"
Me.TexTipo.ReadOnly = True
Me.TexTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TexTipo.Size = New System.Drawing.Size(121, 20)
Me.TexTipo.TabIndex = 14
'
'BtnEliminar
'
Me.BtnEliminar.BackColor = System.Drawing.SystemColors.Control
Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
Me.BtnEliminar.Enabled = False
Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.BtnEliminar.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlText
Me.BtnEliminar.Location = New System.Drawing.Point(512, 120)
Me.BtnEliminar.Name = "BtnEliminar"
Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.BtnEliminar.Size = New System.Drawing.Size(97, 25)
Me.BtnEliminar.TabIndex = 12
Me.BtnEliminar.Text = "&Eliminar datos"
Me.BtnEliminar.UseVisualStyleBackColor = False
'
'BtnListado
'
Me.BtnListado.BackColor = System.Drawing.SystemColors.Control
Me.BtnListado.Cursor = System.Windows.Forms.Cursors.Default
Me.BtnListado.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.BtnListado.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BtnListado.ForeColor = System.Drawing.SystemColors.ControlText
Me.BtnListado.Location = New System.Drawing.Point(512, 208)
Me.BtnListado.Name = "BtnListado"
Me.BtnListado.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.BtnListado.Size = New System.Drawing.Size(97, 25)
Me.BtnListado.TabIndex = 11
Me.BtnListado.Text = "&Listados"
Me.BtnListado.UseVisualStyleBackColor = False
'
'BtnFormula
'
Me.BtnFormula.BackColor = System.Drawing.SystemColors.Control
Me.BtnFormula.Cursor = System.Windows.Forms.Cursors.Default
Me.BtnFormula.Enabled = False
Me.BtnFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.BtnFormula.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BtnFormula.ForeColor = System.Drawing.SystemColors.ControlText
Me.BtnFormula.Location = New System.Drawing.Point(400, 384)
Me.BtnFormula.Name = "BtnFormula"
Me.BtnFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.BtnFormula.Size = New System.Drawing.Size(97, 25)
Me.BtnFormula.TabIndex = 10
Me.BtnFormula.Text = "&Editar fórmula"
Me.BtnFormula.UseVisualStyleBackColor = False
'
'TexValorNumerico
'
Me.TexValorNumerico.AcceptsReturn = True
Me.TexValorNumerico.BackColor = System.Drawing.SystemColors.Window
Me.TexValorNumerico.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TexValorNumerico.Enabled = False
Me.TexValorNumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TexValorNumerico.ForeColor = System.Drawing.SystemColors.WindowText
Me.TexValorNumerico.Location = New System.Drawing.Point(136, 360)
Me.TexValorNumerico.MaxLength = 200
Me.TexValorNumerico.Name = "TexValorNumerico"
Me.TexValorNumerico.ReadOnly = True
Me.TexValorNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TexValorNumerico.Size = New System.Drawing.Size(361, 20)
Me.TexValorNumerico.TabIndex = 7
'
'TexValorAlfanumerico
'
Me.TexValorAlfanumerico.AcceptsReturn = True
Me.TexValorAlfanumerico.BackColor = System.Drawing.SystemColors.Window
Me.TexValorAlfanumerico.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TexValorAlfanumerico.Enabled = False
Me.TexValorAlfanumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TexValorAlfanumerico.ForeColor = System.Drawing.SystemColors.WindowText
Me.TexValorAlfanumerico.Location = New System.Drawing.Point(136, 328)
Me.TexValorAlfanumerico.MaxLength = 200
Me.TexValorAlfanumerico.Name = "TexValorAlfanumerico"
Me.TexValorAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TexValorAlfanumerico.Size = New System.Drawing.Size(361, 20)
Me.TexValorAlfanumerico.TabIndex = 6
'
'TexEmpleado
'
Me.TexEmpleado.AcceptsReturn = True
Me.TexEmpleado.BackColor = System.Drawing.SystemColors.Menu
Me.TexEmpleado.Cursor = System.Windows.Forms.Cursors.IBeam
Me.TexEmpleado.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.TexEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
Me.TexEmpleado.Location = New System.Drawing.Point(80, 264)
Me.TexEmpleado.MaxLength = 0
Me.TexEmpleado.Name = "TexEmpleado"
Me.TexEmpleado.ReadOnly = True
Me.TexEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.TexEmpleado.Size = New System.Drawing.Size(289, 20)
Me.TexEmpleado.TabIndex = 5
'
'BtnModificar
'
Me.BtnModificar.BackColor = System.Drawing.SystemColors.Control
Me.BtnModificar.Cursor = System.Windows.Forms.Cursors.Default
Me.BtnModificar.Enabled = False
Me.BtnModificar.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.BtnModificar.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlText
Me.BtnModificar.Location = New System.Drawing.Point(512, 48)
Me.BtnModificar.Name = "BtnModificar"
Me.BtnModificar.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.BtnModificar.Size = New System.Drawing.Size(97, 25)
Me.BtnModificar.TabIndex = 2
Me.BtnModificar.Text = "&Modificar datos"
Me.BtnModificar.UseVisualStyleBackColor = False
'
'CmbCampo
'
Me.CmbCampo.BackColor = System.Drawing.SystemColors.Window
Me.CmbCampo.Cursor = System.Windows.Forms.Cursors.Default
Me.CmbCampo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
Me.CmbCampo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.CmbCampo.ForeColor = System.Drawing.SystemColors.WindowText
Me.CmbCampo.Location = New System.Drawing.Point(136, 16)
Me.CmbCampo.Name = "CmbCampo"
Me.CmbCampo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.CmbCampo.Size = New System.Drawing.Size(361, 22)
Me.CmbCampo.TabIndex = 1
'
'EqtNombreCampo
'
Me.EqtNombreCampo.AutoSize = True
Me.EqtNombreCampo.BackColor = System.Drawing.SystemColors.Control
Me.EqtNombreCampo.Cursor = System.Windows.Forms.Cursors.Default
Me.EqtNombreCampo.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.EqtNombreCampo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.EqtNombreCampo.ForeColor = System.Drawing.SystemColors.ControlText
Me.EqtNombreCampo.Location = New System.Drawing.Point(16, 296)
Me.EqtNombreCampo.Name = "EqtNombreCampo"
Me.EqtNombreCampo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.EqtNombreCampo.Size = New System.Drawing.Size(64, 14)
Me.EqtNombreCampo.TabIndex = 17
Me.EqtNombreCampo.Text = "Campo (R) :"
'
'EqtTipo
'
Me.EqtTipo.AutoSize = True
Me.EqtTipo.BackColor = System.Drawing.SystemColors.Control
Me.EqtTipo.Cursor = System.Windows.Forms.Cursors.Default
Me.EqtTipo.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.EqtTipo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.EqtTipo.ForeColor = System.Drawing.SystemColors.ControlText
Me.EqtTipo.Location = New System.Drawing.Point(16, 48)
Me.EqtTipo.Name = "EqtTipo"
Me.EqtTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.EqtTipo.Size = New System.Drawing.Size(113, 14)
Me.EqtTipo.TabIndex = 15
Me.EqtTipo.Text = "Expresión del campo :"
'
'Image7
'
Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
Me.Image7.Location = New System.Drawing.Point(544, 80)
Me.Image7.Name = "Image7"
Me.Image7.Size = New System.Drawing.Size(32, 32)
Me.Image7.TabIndex = 19
Me.Image7.TabStop = False
'
'Image1
'
Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
Me.Image1.Location = New System.Drawing.Point(544, 152)
Me.Image1.Name = "Image1"
Me.Image1.Size = New System.Drawing.Size(32, 32)
Me.Image1.TabIndex = 20
Me.Image1.TabStop = False
'
'EqtNumerico
'
Me.EqtNumerico.AutoSize = True
Me.EqtNumerico.BackColor = System.Drawing.SystemColors.Control
Me.EqtNumerico.Cursor = System.Windows.Forms.Cursors.Default
Me.EqtNumerico.Enabled = False
Me.EqtNumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.EqtNumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.EqtNumerico.ForeColor = System.Drawing.SystemColors.ControlText
Me.EqtNumerico.Location = New System.Drawing.Point(16, 360)
Me.EqtNumerico.Name = "EqtNumerico"
Me.EqtNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.EqtNumerico.Size = New System.Drawing.Size(103, 14)
Me.EqtNumerico.TabIndex = 9
Me.EqtNumerico.Text = "Valor numérico (R) :"
'
'EqtAlfanumerico
'
Me.EqtAlfanumerico.AutoSize = True
Me.EqtAlfanumerico.BackColor = System.Drawing.SystemColors.Control
Me.EqtAlfanumerico.Cursor = System.Windows.Forms.Cursors.Default
Me.EqtAlfanumerico.Enabled = False
Me.EqtAlfanumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.EqtAlfanumerico.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.EqtAlfanumerico.ForeColor = System.Drawing.SystemColors.ControlText
Me.EqtAlfanumerico.Location = New System.Drawing.Point(16, 328)
Me.EqtAlfanumerico.Name = "EqtAlfanumerico"
Me.EqtAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.EqtAlfanumerico.Size = New System.Drawing.Size(124, 14)
Me.EqtAlfanumerico.TabIndex = 8
Me.EqtAlfanumerico.Text = "Valor alfa numérico (R) :"
'
'EqtEmpleado
'
Me.EqtEmpleado.AutoSize = True
Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
Me.EqtEmpleado.Location = New System.Drawing.Point(16, 264)
Me.EqtEmpleado.Name = "EqtEmpleado"
Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.EqtEmpleado.Size = New System.Drawing.Size(59, 14)
Me.EqtEmpleado.TabIndex = 4
Me.EqtEmpleado.Text = "Empleado :"
'
'Image3
'
Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
Me.Image3.Location = New System.Drawing.Point(544, 8)
Me.Image3.Name = "Image3"
Me.Image3.Size = New System.Drawing.Size(32, 32)
Me.Image3.TabIndex = 22
Me.Image3.TabStop = False
'
'EqtCampo
'
Me.EqtCampo.AutoSize = True
Me.EqtCampo.BackColor = System.Drawing.SystemColors.Control
Me.EqtCampo.Cursor = System.Windows.Forms.Cursors.Default
Me.EqtCampo.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.EqtCampo.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.EqtCampo.ForeColor = System.Drawing.SystemColors.ControlText
Me.EqtCampo.Location = New System.Drawing.Point(16, 16)
Me.EqtCampo.Name = "EqtCampo"
Me.EqtCampo.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.EqtCampo.Size = New System.Drawing.Size(113, 14)
Me.EqtCampo.TabIndex = 0
Me.EqtCampo.Text = "Campo seleccionado :"
'
'BtnCImpresion
'
Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.BtnCImpresion.Location = New System.Drawing.Point(512, 192)
Me.BtnCImpresion.Name = "BtnCImpresion"
Me.BtnCImpresion.Size = New System.Drawing.Size(97, 16)
Me.BtnCImpresion.TabIndex = 55
Me.BtnCImpresion.Text = "Config. Imp."
'
'TblCampo
'
Me.TblCampo.HideSelection = False
Me.TblCampo.Location = New System.Drawing.Point(16, 80)
Me.TblCampo.MultiSelect = False
Me.TblCampo.Name = "TblCampo"
Me.TblCampo.Size = New System.Drawing.Size(480, 168)
Me.TblCampo.TabIndex = 56
Me.TblCampo.UseCompatibleStateImageBehavior = False
Me.TblCampo.View = System.Windows.Forms.View.Details
'
'ChcPrevisualizar
'
Me.ChcPrevisualizar.FlatStyle = System.Windows.Forms.FlatStyle.System
Me.ChcPrevisualizar.Location = New System.Drawing.Point(518, 235)
Me.ChcPrevisualizar.Name = "ChcPrevisualizar"
Me.ChcPrevisualizar.Size = New System.Drawing.Size(88, 16)
Me.ChcPrevisualizar.TabIndex = 163
Me.ChcPrevisualizar.Text = "&Previsualizar"
'
'MACampoSIJP
'
Me.AcceptButton = Me.BtnModificar
Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
Me.BackColor = System.Drawing.SystemColors.Control
Me.ClientSize = New System.Drawing.Size(626, 420)
Me.Controls.Add(Me.ChcPrevisualizar)
Me.Controls.Add(Me.TblCampo)
Me.Controls.Add(Me.BtnCImpresion)
Me.Controls.Add(Me.TexNombreCampo)
Me.Controls.Add(Me.TexTipo)
Me.Controls.Add(Me.TexValorNumerico)
Me.Controls.Add(Me.TexValorAlfanumerico)
Me.Controls.Add(Me.TexEmpleado)
Me.Controls.Add(Me.EqtNombreCampo)
Me.Controls.Add(Me.EqtTipo)
Me.Controls.Add(Me.EqtNumerico)
Me.Controls.Add(Me.EqtAlfanumerico)
Me.Controls.Add(Me.EqtEmpleado)
Me.Controls.Add(Me.EqtCampo)
Me.Controls.Add(Me.BtnEliminar)
Me.Controls.Add(Me.BtnListado)
Me.Controls.Add(Me.BtnFormula)
Me.Controls.Add(Me.BtnModificar)
Me.Controls.Add(Me.CmbCampo)
Me.Controls.Add(Me.Image7)
Me.Controls.Add(Me.Image1)
Me.Controls.Add(Me.Image3)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
Me.Location = New System.Drawing.Point(4, 30)
Me.MaximizeBox = False
Me.Name = "MACampoSIJP"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
Me.Text = "Maestro de campos SICOSS"
CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
#End Region 
End Class
