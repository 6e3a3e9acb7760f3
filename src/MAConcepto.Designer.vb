<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MAConcepto
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents TexOrden As System.Windows.Forms.TextBox
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents BtnListado As System.Windows.Forms.Button
    Public WithEvents ChcDesactivado As System.Windows.Forms.CheckBox
    Public WithEvents ChcAlternativo As System.Windows.Forms.CheckBox
    Public WithEvents BtnFormulaA As System.Windows.Forms.Button
    Public WithEvents BtnFormulaB As System.Windows.Forms.Button
    Public WithEvents BtnGuarDat As System.Windows.Forms.Button
    Public WithEvents TexMulti As System.Windows.Forms.TextBox
    Public WithEvents ChcModificarValor As System.Windows.Forms.CheckBox
    Public WithEvents ChcModificarMulti As System.Windows.Forms.CheckBox
    Public WithEvents ChcDesactivadoCambiar As System.Windows.Forms.CheckBox
    Public WithEvents ChcAlternativoCambiar As System.Windows.Forms.CheckBox
    Public WithEvents BtnFormula0 As System.Windows.Forms.Button
    Public WithEvents BtnFormula1 As System.Windows.Forms.Button
    Public WithEvents TexMultiCambiar As System.Windows.Forms.TextBox
    Public WithEvents CmbCambioCategoria As System.Windows.Forms.ComboBox
    Public WithEvents TexValorCambiar As System.Windows.Forms.TextBox
    Public WithEvents BtnMacroModificar As System.Windows.Forms.Button
    Public WithEvents CmbCambioConcepto As System.Windows.Forms.ComboBox
    Public WithEvents EqtMultiCambiar As System.Windows.Forms.Label
    Public WithEvents EqtCambioCategoria As System.Windows.Forms.Label
    Public WithEvents EqtValorCambiar As System.Windows.Forms.Label
    Public WithEvents EqtCambioConcepto As System.Windows.Forms.Label
    Public WithEvents DiseñoCambio As System.Windows.Forms.GroupBox
    Public WithEvents TexConcepto As System.Windows.Forms.TextBox
    Public WithEvents TexValor As System.Windows.Forms.TextBox
    Public WithEvents TexEmpleado As System.Windows.Forms.TextBox
    Public WithEvents EqtOrden As System.Windows.Forms.Label
    Public WithEvents Image7 As System.Windows.Forms.PictureBox
    Public WithEvents Image4 As System.Windows.Forms.PictureBox
    Public WithEvents EqtMulti As System.Windows.Forms.Label
    Public WithEvents EqtConcepto As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents EqtValor As System.Windows.Forms.Label
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Friend WithEvents PrintDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents BtnCImpresion As System.Windows.Forms.Button
    Friend WithEvents ChcPrevisualizar As System.Windows.Forms.CheckBox
    Friend WithEvents TblConcepto As System.Windows.Forms.ListView
    Friend WithEvents DisComentario As System.Windows.Forms.GroupBox
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Friend WithEvents EqtComentario As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MAConcepto))
        Me.TexOrden = New System.Windows.Forms.TextBox()
        Me.BtnEliminar = New System.Windows.Forms.Button()
        Me.BtnListado = New System.Windows.Forms.Button()
        Me.ChcDesactivado = New System.Windows.Forms.CheckBox()
        Me.ChcAlternativo = New System.Windows.Forms.CheckBox()
        Me.BtnFormulaA = New System.Windows.Forms.Button()
        Me.BtnFormulaB = New System.Windows.Forms.Button()
        Me.BtnGuarDat = New System.Windows.Forms.Button()
        Me.TexMulti = New System.Windows.Forms.TextBox()
        Me.DiseñoCambio = New System.Windows.Forms.GroupBox()
        Me.Image3 = New System.Windows.Forms.PictureBox()
        Me.ChcModificarValor = New System.Windows.Forms.CheckBox()
        Me.ChcModificarMulti = New System.Windows.Forms.CheckBox()
        Me.ChcDesactivadoCambiar = New System.Windows.Forms.CheckBox()
        Me.ChcAlternativoCambiar = New System.Windows.Forms.CheckBox()
        Me.BtnFormula0 = New System.Windows.Forms.Button()
        Me.BtnFormula1 = New System.Windows.Forms.Button()
        Me.TexMultiCambiar = New System.Windows.Forms.TextBox()
        Me.CmbCambioCategoria = New System.Windows.Forms.ComboBox()
        Me.TexValorCambiar = New System.Windows.Forms.TextBox()
        Me.BtnMacroModificar = New System.Windows.Forms.Button()
        Me.CmbCambioConcepto = New System.Windows.Forms.ComboBox()
        Me.EqtMultiCambiar = New System.Windows.Forms.Label()
        Me.EqtCambioCategoria = New System.Windows.Forms.Label()
        Me.EqtValorCambiar = New System.Windows.Forms.Label()
        Me.EqtCambioConcepto = New System.Windows.Forms.Label()
        Me.TexConcepto = New System.Windows.Forms.TextBox()
        Me.TexValor = New System.Windows.Forms.TextBox()
        Me.TexEmpleado = New System.Windows.Forms.TextBox()
        Me.EqtOrden = New System.Windows.Forms.Label()
        Me.Image7 = New System.Windows.Forms.PictureBox()
        Me.Image4 = New System.Windows.Forms.PictureBox()
        Me.EqtMulti = New System.Windows.Forms.Label()
        Me.EqtConcepto = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.EqtValor = New System.Windows.Forms.Label()
        Me.EqtEmpleado = New System.Windows.Forms.Label()
        Me.PrintDocumento = New System.Drawing.Printing.PrintDocument()
        Me.BtnCImpresion = New System.Windows.Forms.Button()
        Me.ChcPrevisualizar = New System.Windows.Forms.CheckBox()
        Me.TblConcepto = New System.Windows.Forms.ListView()
        Me.DisComentario = New System.Windows.Forms.GroupBox()
        Me.EqtComentario = New System.Windows.Forms.Label()
        Me.DiseñoCambio.SuspendLayout()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisComentario.SuspendLayout()
        Me.SuspendLayout()
        '
        'TexOrden
        '
        Me.TexOrden.AcceptsReturn = True
        Me.TexOrden.BackColor = System.Drawing.SystemColors.Window
        Me.TexOrden.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexOrden.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexOrden.Location = New System.Drawing.Point(328, 392)
        Me.TexOrden.MaxLength = 0
        Me.TexOrden.Name = "TexOrden"
        Me.TexOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexOrden.Size = New System.Drawing.Size(81, 20)
        Me.TexOrden.TabIndex = 33
        '
        'BtnEliminar
        '
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEliminar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEliminar.Location = New System.Drawing.Point(536, 384)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(113, 39)
        Me.BtnEliminar.TabIndex = 30
        Me.BtnEliminar.Text = "&Desenlazar concepto"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'BtnListado
        '
        Me.BtnListado.BackColor = System.Drawing.SystemColors.Control
        Me.BtnListado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnListado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnListado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnListado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnListado.Location = New System.Drawing.Point(664, 400)
        Me.BtnListado.Name = "BtnListado"
        Me.BtnListado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnListado.Size = New System.Drawing.Size(89, 23)
        Me.BtnListado.TabIndex = 29
        Me.BtnListado.Text = "&Listado"
        Me.BtnListado.UseVisualStyleBackColor = False
        '
        'ChcDesactivado
        '
        Me.ChcDesactivado.BackColor = System.Drawing.SystemColors.Control
        Me.ChcDesactivado.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcDesactivado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcDesactivado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcDesactivado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcDesactivado.Location = New System.Drawing.Point(432, 392)
        Me.ChcDesactivado.Name = "ChcDesactivado"
        Me.ChcDesactivado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcDesactivado.Size = New System.Drawing.Size(89, 17)
        Me.ChcDesactivado.TabIndex = 28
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
        Me.ChcAlternativo.Location = New System.Drawing.Point(432, 360)
        Me.ChcAlternativo.Name = "ChcAlternativo"
        Me.ChcAlternativo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcAlternativo.Size = New System.Drawing.Size(89, 17)
        Me.ChcAlternativo.TabIndex = 27
        Me.ChcAlternativo.Text = "Alternativo"
        Me.ChcAlternativo.UseVisualStyleBackColor = False
        '
        'BtnFormulaA
        '
        Me.BtnFormulaA.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormulaA.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormulaA.Enabled = False
        Me.BtnFormulaA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormulaA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormulaA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormulaA.Location = New System.Drawing.Point(416, 419)
        Me.BtnFormulaA.Name = "BtnFormulaA"
        Me.BtnFormulaA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormulaA.Size = New System.Drawing.Size(105, 25)
        Me.BtnFormulaA.TabIndex = 24
        Me.BtnFormulaA.Text = "Editar fórmula Multi."
        Me.BtnFormulaA.UseVisualStyleBackColor = False
        '
        'BtnFormulaB
        '
        Me.BtnFormulaB.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormulaB.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormulaB.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormulaB.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormulaB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormulaB.Location = New System.Drawing.Point(416, 451)
        Me.BtnFormulaB.Name = "BtnFormulaB"
        Me.BtnFormulaB.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormulaB.Size = New System.Drawing.Size(105, 25)
        Me.BtnFormulaB.TabIndex = 23
        Me.BtnFormulaB.Text = "Editar fórmula &Valor"
        Me.BtnFormulaB.UseVisualStyleBackColor = False
        '
        'BtnGuarDat
        '
        Me.BtnGuarDat.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDat.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDat.Location = New System.Drawing.Point(536, 470)
        Me.BtnGuarDat.Name = "BtnGuarDat"
        Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDat.Size = New System.Drawing.Size(113, 27)
        Me.BtnGuarDat.TabIndex = 20
        Me.BtnGuarDat.Text = "&Modificar datos"
        Me.BtnGuarDat.UseVisualStyleBackColor = False
        '
        'TexMulti
        '
        Me.TexMulti.AcceptsReturn = True
        Me.TexMulti.BackColor = System.Drawing.SystemColors.Window
        Me.TexMulti.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexMulti.Enabled = False
        Me.TexMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexMulti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexMulti.Location = New System.Drawing.Point(80, 424)
        Me.TexMulti.MaxLength = 0
        Me.TexMulti.Name = "TexMulti"
        Me.TexMulti.ReadOnly = True
        Me.TexMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexMulti.Size = New System.Drawing.Size(329, 20)
        Me.TexMulti.TabIndex = 19
        '
        'DiseñoCambio
        '
        Me.DiseñoCambio.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoCambio.Controls.Add(Me.Image3)
        Me.DiseñoCambio.Controls.Add(Me.ChcModificarValor)
        Me.DiseñoCambio.Controls.Add(Me.ChcModificarMulti)
        Me.DiseñoCambio.Controls.Add(Me.ChcDesactivadoCambiar)
        Me.DiseñoCambio.Controls.Add(Me.ChcAlternativoCambiar)
        Me.DiseñoCambio.Controls.Add(Me.BtnFormula0)
        Me.DiseñoCambio.Controls.Add(Me.BtnFormula1)
        Me.DiseñoCambio.Controls.Add(Me.TexMultiCambiar)
        Me.DiseñoCambio.Controls.Add(Me.CmbCambioCategoria)
        Me.DiseñoCambio.Controls.Add(Me.TexValorCambiar)
        Me.DiseñoCambio.Controls.Add(Me.BtnMacroModificar)
        Me.DiseñoCambio.Controls.Add(Me.CmbCambioConcepto)
        Me.DiseñoCambio.Controls.Add(Me.EqtMultiCambiar)
        Me.DiseñoCambio.Controls.Add(Me.EqtCambioCategoria)
        Me.DiseñoCambio.Controls.Add(Me.EqtValorCambiar)
        Me.DiseñoCambio.Controls.Add(Me.EqtCambioConcepto)
        Me.DiseñoCambio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoCambio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoCambio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoCambio.Location = New System.Drawing.Point(8, 8)
        Me.DiseñoCambio.Name = "DiseñoCambio"
        Me.DiseñoCambio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoCambio.Size = New System.Drawing.Size(745, 129)
        Me.DiseñoCambio.TabIndex = 8
        Me.DiseñoCambio.TabStop = False
        Me.DiseñoCambio.Text = "Cambios macro"
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(665, 11)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 34
        Me.Image3.TabStop = False
        '
        'ChcModificarValor
        '
        Me.ChcModificarValor.BackColor = System.Drawing.SystemColors.Control
        Me.ChcModificarValor.Checked = True
        Me.ChcModificarValor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChcModificarValor.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcModificarValor.Enabled = False
        Me.ChcModificarValor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcModificarValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcModificarValor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcModificarValor.Location = New System.Drawing.Point(568, 104)
        Me.ChcModificarValor.Name = "ChcModificarValor"
        Me.ChcModificarValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcModificarValor.Size = New System.Drawing.Size(97, 13)
        Me.ChcModificarValor.TabIndex = 32
        Me.ChcModificarValor.Text = "Modificar Valor"
        Me.ChcModificarValor.UseVisualStyleBackColor = False
        '
        'ChcModificarMulti
        '
        Me.ChcModificarMulti.BackColor = System.Drawing.SystemColors.Control
        Me.ChcModificarMulti.Checked = True
        Me.ChcModificarMulti.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChcModificarMulti.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcModificarMulti.Enabled = False
        Me.ChcModificarMulti.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcModificarMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcModificarMulti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcModificarMulti.Location = New System.Drawing.Point(568, 80)
        Me.ChcModificarMulti.Name = "ChcModificarMulti"
        Me.ChcModificarMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcModificarMulti.Size = New System.Drawing.Size(129, 13)
        Me.ChcModificarMulti.TabIndex = 31
        Me.ChcModificarMulti.Text = "Modificar Multiplicador"
        Me.ChcModificarMulti.UseVisualStyleBackColor = False
        '
        'ChcDesactivadoCambiar
        '
        Me.ChcDesactivadoCambiar.BackColor = System.Drawing.SystemColors.Control
        Me.ChcDesactivadoCambiar.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcDesactivadoCambiar.Enabled = False
        Me.ChcDesactivadoCambiar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcDesactivadoCambiar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcDesactivadoCambiar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcDesactivadoCambiar.Location = New System.Drawing.Point(496, 24)
        Me.ChcDesactivadoCambiar.Name = "ChcDesactivadoCambiar"
        Me.ChcDesactivadoCambiar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcDesactivadoCambiar.Size = New System.Drawing.Size(97, 17)
        Me.ChcDesactivadoCambiar.TabIndex = 26
        Me.ChcDesactivadoCambiar.Text = "Desactivado"
        Me.ChcDesactivadoCambiar.UseVisualStyleBackColor = False
        '
        'ChcAlternativoCambiar
        '
        Me.ChcAlternativoCambiar.BackColor = System.Drawing.SystemColors.Control
        Me.ChcAlternativoCambiar.Cursor = System.Windows.Forms.Cursors.Default
        Me.ChcAlternativoCambiar.Enabled = False
        Me.ChcAlternativoCambiar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcAlternativoCambiar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChcAlternativoCambiar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ChcAlternativoCambiar.Location = New System.Drawing.Point(400, 24)
        Me.ChcAlternativoCambiar.Name = "ChcAlternativoCambiar"
        Me.ChcAlternativoCambiar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ChcAlternativoCambiar.Size = New System.Drawing.Size(89, 17)
        Me.ChcAlternativoCambiar.TabIndex = 25
        Me.ChcAlternativoCambiar.Text = "Alternativo"
        Me.ChcAlternativoCambiar.UseVisualStyleBackColor = False
        '
        'BtnFormula0
        '
        Me.BtnFormula0.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormula0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormula0.Enabled = False
        Me.BtnFormula0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormula0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormula0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormula0.Location = New System.Drawing.Point(448, 67)
        Me.BtnFormula0.Name = "BtnFormula0"
        Me.BtnFormula0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormula0.Size = New System.Drawing.Size(105, 25)
        Me.BtnFormula0.TabIndex = 22
        Me.BtnFormula0.Text = "Editar fórmula M&ulti."
        Me.BtnFormula0.UseVisualStyleBackColor = False
        '
        'BtnFormula1
        '
        Me.BtnFormula1.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormula1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormula1.Enabled = False
        Me.BtnFormula1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormula1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormula1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormula1.Location = New System.Drawing.Point(448, 99)
        Me.BtnFormula1.Name = "BtnFormula1"
        Me.BtnFormula1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormula1.Size = New System.Drawing.Size(105, 25)
        Me.BtnFormula1.TabIndex = 21
        Me.BtnFormula1.Text = "Editar fórmula V&alor"
        Me.BtnFormula1.UseVisualStyleBackColor = False
        '
        'TexMultiCambiar
        '
        Me.TexMultiCambiar.AcceptsReturn = True
        Me.TexMultiCambiar.BackColor = System.Drawing.SystemColors.Window
        Me.TexMultiCambiar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexMultiCambiar.Enabled = False
        Me.TexMultiCambiar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexMultiCambiar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexMultiCambiar.Location = New System.Drawing.Point(80, 72)
        Me.TexMultiCambiar.MaxLength = 0
        Me.TexMultiCambiar.Name = "TexMultiCambiar"
        Me.TexMultiCambiar.ReadOnly = True
        Me.TexMultiCambiar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexMultiCambiar.Size = New System.Drawing.Size(353, 20)
        Me.TexMultiCambiar.TabIndex = 17
        '
        'CmbCambioCategoria
        '
        Me.CmbCambioCategoria.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCambioCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCambioCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCambioCategoria.Enabled = False
        Me.CmbCambioCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCambioCategoria.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCambioCategoria.Location = New System.Drawing.Point(120, 40)
        Me.CmbCambioCategoria.Name = "CmbCambioCategoria"
        Me.CmbCambioCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCambioCategoria.Size = New System.Drawing.Size(257, 22)
        Me.CmbCambioCategoria.TabIndex = 15
        '
        'TexValorCambiar
        '
        Me.TexValorCambiar.AcceptsReturn = True
        Me.TexValorCambiar.BackColor = System.Drawing.SystemColors.Window
        Me.TexValorCambiar.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValorCambiar.Enabled = False
        Me.TexValorCambiar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValorCambiar.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValorCambiar.Location = New System.Drawing.Point(80, 104)
        Me.TexValorCambiar.MaxLength = 0
        Me.TexValorCambiar.Name = "TexValorCambiar"
        Me.TexValorCambiar.ReadOnly = True
        Me.TexValorCambiar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValorCambiar.Size = New System.Drawing.Size(353, 20)
        Me.TexValorCambiar.TabIndex = 12
        '
        'BtnMacroModificar
        '
        Me.BtnMacroModificar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnMacroModificar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnMacroModificar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnMacroModificar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMacroModificar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnMacroModificar.Location = New System.Drawing.Point(632, 48)
        Me.BtnMacroModificar.Name = "BtnMacroModificar"
        Me.BtnMacroModificar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnMacroModificar.Size = New System.Drawing.Size(97, 25)
        Me.BtnMacroModificar.TabIndex = 11
        Me.BtnMacroModificar.Text = "&Macro-modificar"
        Me.BtnMacroModificar.UseVisualStyleBackColor = False
        '
        'CmbCambioConcepto
        '
        Me.CmbCambioConcepto.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCambioConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCambioConcepto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCambioConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCambioConcepto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCambioConcepto.Location = New System.Drawing.Point(120, 16)
        Me.CmbCambioConcepto.Name = "CmbCambioConcepto"
        Me.CmbCambioConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCambioConcepto.Size = New System.Drawing.Size(257, 22)
        Me.CmbCambioConcepto.Sorted = True
        Me.CmbCambioConcepto.TabIndex = 10
        '
        'EqtMultiCambiar
        '
        Me.EqtMultiCambiar.AutoSize = True
        Me.EqtMultiCambiar.BackColor = System.Drawing.SystemColors.Control
        Me.EqtMultiCambiar.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtMultiCambiar.Enabled = False
        Me.EqtMultiCambiar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtMultiCambiar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtMultiCambiar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtMultiCambiar.Location = New System.Drawing.Point(8, 72)
        Me.EqtMultiCambiar.Name = "EqtMultiCambiar"
        Me.EqtMultiCambiar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtMultiCambiar.Size = New System.Drawing.Size(72, 14)
        Me.EqtMultiCambiar.TabIndex = 16
        Me.EqtMultiCambiar.Text = "Multiplicador :"
        '
        'EqtCambioCategoria
        '
        Me.EqtCambioCategoria.AutoSize = True
        Me.EqtCambioCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCambioCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCambioCategoria.Enabled = False
        Me.EqtCambioCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCambioCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCambioCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCambioCategoria.Location = New System.Drawing.Point(8, 40)
        Me.EqtCambioCategoria.Name = "EqtCambioCategoria"
        Me.EqtCambioCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCambioCategoria.Size = New System.Drawing.Size(98, 14)
        Me.EqtCambioCategoria.TabIndex = 14
        Me.EqtCambioCategoria.Text = "Categoria a tomar :"
        '
        'EqtValorCambiar
        '
        Me.EqtValorCambiar.AutoSize = True
        Me.EqtValorCambiar.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValorCambiar.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValorCambiar.Enabled = False
        Me.EqtValorCambiar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValorCambiar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValorCambiar.Location = New System.Drawing.Point(8, 104)
        Me.EqtValorCambiar.Name = "EqtValorCambiar"
        Me.EqtValorCambiar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValorCambiar.Size = New System.Drawing.Size(38, 14)
        Me.EqtValorCambiar.TabIndex = 13
        Me.EqtValorCambiar.Text = "Valor :"
        '
        'EqtCambioConcepto
        '
        Me.EqtCambioConcepto.AutoSize = True
        Me.EqtCambioConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCambioConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCambioConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCambioConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCambioConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCambioConcepto.Location = New System.Drawing.Point(8, 16)
        Me.EqtCambioConcepto.Name = "EqtCambioConcepto"
        Me.EqtCambioConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCambioConcepto.Size = New System.Drawing.Size(104, 14)
        Me.EqtCambioConcepto.TabIndex = 9
        Me.EqtCambioConcepto.Text = "Conceptos a tomar :"
        '
        'TexConcepto
        '
        Me.TexConcepto.AcceptsReturn = True
        Me.TexConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.TexConcepto.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexConcepto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexConcepto.Location = New System.Drawing.Point(80, 392)
        Me.TexConcepto.MaxLength = 0
        Me.TexConcepto.Name = "TexConcepto"
        Me.TexConcepto.ReadOnly = True
        Me.TexConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexConcepto.Size = New System.Drawing.Size(153, 20)
        Me.TexConcepto.TabIndex = 6
        '
        'TexValor
        '
        Me.TexValor.AcceptsReturn = True
        Me.TexValor.BackColor = System.Drawing.SystemColors.Window
        Me.TexValor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValor.Location = New System.Drawing.Point(80, 456)
        Me.TexValor.MaxLength = 0
        Me.TexValor.Name = "TexValor"
        Me.TexValor.ReadOnly = True
        Me.TexValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValor.Size = New System.Drawing.Size(329, 20)
        Me.TexValor.TabIndex = 5
        '
        'TexEmpleado
        '
        Me.TexEmpleado.AcceptsReturn = True
        Me.TexEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.TexEmpleado.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexEmpleado.Location = New System.Drawing.Point(80, 360)
        Me.TexEmpleado.MaxLength = 0
        Me.TexEmpleado.Name = "TexEmpleado"
        Me.TexEmpleado.ReadOnly = True
        Me.TexEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexEmpleado.Size = New System.Drawing.Size(329, 20)
        Me.TexEmpleado.TabIndex = 3
        '
        'EqtOrden
        '
        Me.EqtOrden.AutoSize = True
        Me.EqtOrden.BackColor = System.Drawing.SystemColors.Control
        Me.EqtOrden.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtOrden.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtOrden.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtOrden.Location = New System.Drawing.Point(280, 392)
        Me.EqtOrden.Name = "EqtOrden"
        Me.EqtOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtOrden.Size = New System.Drawing.Size(43, 14)
        Me.EqtOrden.TabIndex = 34
        Me.EqtOrden.Text = "Orden :"
        '
        'Image7
        '
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Location = New System.Drawing.Point(576, 352)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.TabIndex = 35
        Me.Image7.TabStop = False
        '
        'Image4
        '
        Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image4.Location = New System.Drawing.Point(694, 352)
        Me.Image4.Name = "Image4"
        Me.Image4.Size = New System.Drawing.Size(32, 32)
        Me.Image4.TabIndex = 36
        Me.Image4.TabStop = False
        '
        'EqtMulti
        '
        Me.EqtMulti.AutoSize = True
        Me.EqtMulti.BackColor = System.Drawing.SystemColors.Control
        Me.EqtMulti.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtMulti.Enabled = False
        Me.EqtMulti.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtMulti.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtMulti.Location = New System.Drawing.Point(8, 424)
        Me.EqtMulti.Name = "EqtMulti"
        Me.EqtMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtMulti.Size = New System.Drawing.Size(75, 14)
        Me.EqtMulti.TabIndex = 18
        Me.EqtMulti.Text = "Multiplicador : "
        '
        'EqtConcepto
        '
        Me.EqtConcepto.AutoSize = True
        Me.EqtConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtConcepto.Location = New System.Drawing.Point(8, 392)
        Me.EqtConcepto.Name = "EqtConcepto"
        Me.EqtConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtConcepto.Size = New System.Drawing.Size(59, 14)
        Me.EqtConcepto.TabIndex = 7
        Me.EqtConcepto.Text = "Concepto :"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(576, 433)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 37
        Me.Image1.TabStop = False
        '
        'EqtValor
        '
        Me.EqtValor.AutoSize = True
        Me.EqtValor.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValor.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValor.Location = New System.Drawing.Point(8, 456)
        Me.EqtValor.Name = "EqtValor"
        Me.EqtValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValor.Size = New System.Drawing.Size(38, 14)
        Me.EqtValor.TabIndex = 4
        Me.EqtValor.Text = "Valor :"
        '
        'EqtEmpleado
        '
        Me.EqtEmpleado.AutoSize = True
        Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleado.Location = New System.Drawing.Point(8, 360)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleado.Size = New System.Drawing.Size(59, 14)
        Me.EqtEmpleado.TabIndex = 2
        Me.EqtEmpleado.Text = "Empleado :"
        '
        'PrintDocumento
        '
        '
        'BtnCImpresion
        '
        Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCImpresion.Location = New System.Drawing.Point(664, 384)
        Me.BtnCImpresion.Name = "BtnCImpresion"
        Me.BtnCImpresion.Size = New System.Drawing.Size(89, 16)
        Me.BtnCImpresion.TabIndex = 55
        Me.BtnCImpresion.Text = "Config. Imp."
        '
        'ChcPrevisualizar
        '
        Me.ChcPrevisualizar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizar.Location = New System.Drawing.Point(665, 424)
        Me.ChcPrevisualizar.Name = "ChcPrevisualizar"
        Me.ChcPrevisualizar.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizar.TabIndex = 162
        Me.ChcPrevisualizar.Text = "&Previsualizar"
        '
        'TblConcepto
        '
        Me.TblConcepto.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.TblConcepto.HideSelection = False
        Me.TblConcepto.Location = New System.Drawing.Point(8, 152)
        Me.TblConcepto.Name = "TblConcepto"
        Me.TblConcepto.Size = New System.Drawing.Size(744, 192)
        Me.TblConcepto.TabIndex = 163
        Me.TblConcepto.UseCompatibleStateImageBehavior = False
        Me.TblConcepto.View = System.Windows.Forms.View.Details
        '
        'DisComentario
        '
        Me.DisComentario.Controls.Add(Me.EqtComentario)
        Me.DisComentario.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisComentario.Location = New System.Drawing.Point(8, 480)
        Me.DisComentario.Name = "DisComentario"
        Me.DisComentario.Size = New System.Drawing.Size(512, 43)
        Me.DisComentario.TabIndex = 164
        Me.DisComentario.TabStop = False
        '
        'EqtComentario
        '
        Me.EqtComentario.Location = New System.Drawing.Point(8, 10)
        Me.EqtComentario.Name = "EqtComentario"
        Me.EqtComentario.Size = New System.Drawing.Size(498, 29)
        Me.EqtComentario.TabIndex = 143
        Me.EqtComentario.Text = "Al modificar ""Alternativo"" y ""Desactivado"" en forma instantánea se guardan los dat" & _
    "os, en cambio ""Orden"" con Enter, y al editar las ecuaciones, al aceptarlas en el " & _
    """Editor de fórmulas""."
        '
        'MAConcepto
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(781, 531)
        Me.Controls.Add(Me.DisComentario)
        Me.Controls.Add(Me.TblConcepto)
        Me.Controls.Add(Me.ChcPrevisualizar)
        Me.Controls.Add(Me.BtnCImpresion)
        Me.Controls.Add(Me.TexOrden)
        Me.Controls.Add(Me.TexMulti)
        Me.Controls.Add(Me.TexConcepto)
        Me.Controls.Add(Me.TexValor)
        Me.Controls.Add(Me.TexEmpleado)
        Me.Controls.Add(Me.EqtOrden)
        Me.Controls.Add(Me.EqtMulti)
        Me.Controls.Add(Me.EqtConcepto)
        Me.Controls.Add(Me.EqtValor)
        Me.Controls.Add(Me.EqtEmpleado)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.BtnListado)
        Me.Controls.Add(Me.ChcDesactivado)
        Me.Controls.Add(Me.ChcAlternativo)
        Me.Controls.Add(Me.BtnFormulaA)
        Me.Controls.Add(Me.BtnFormulaB)
        Me.Controls.Add(Me.BtnGuarDat)
        Me.Controls.Add(Me.DiseñoCambio)
        Me.Controls.Add(Me.Image7)
        Me.Controls.Add(Me.Image4)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "MAConcepto"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Maestro de conceptos de empleados"
        Me.DiseñoCambio.ResumeLayout(False)
        Me.DiseñoCambio.PerformLayout()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisComentario.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
