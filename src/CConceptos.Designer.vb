<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CConcepto
#Region "Código generado por el Diseñador de Windows Forms "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CConcepto))
		Me.BtnListado = New System.Windows.Forms.Button
		Me.CmbConcepto = New System.Windows.Forms.ComboBox
		Me.Frame1 = New System.Windows.Forms.GroupBox
		Me.DisAtributos = New System.Windows.Forms.GroupBox
		Me.ChcGeneralFormula = New System.Windows.Forms.CheckBox
		Me.ChcAlternativo = New System.Windows.Forms.CheckBox
		Me.TexCategoriaHorario = New System.Windows.Forms.TextBox
		Me.TexFormulaObservacion = New System.Windows.Forms.TextBox
		Me.TexMultiFormula = New System.Windows.Forms.TextBox
		Me.TexExpresionFormula = New System.Windows.Forms.TextBox
		Me.TexNombreFormula = New System.Windows.Forms.TextBox
		Me.DiseñoTipo = New System.Windows.Forms.GroupBox
		Me.OpnFDeduccion = New System.Windows.Forms.RadioButton
		Me.OpnFInvisible = New System.Windows.Forms.RadioButton
		Me.OpnFAdicional = New System.Windows.Forms.RadioButton
		Me.OpnFMHorario = New System.Windows.Forms.RadioButton
		Me.OpnFFijo = New System.Windows.Forms.RadioButton
		Me.OpnFHorario = New System.Windows.Forms.RadioButton
		Me.TexOrden = New System.Windows.Forms.TextBox
		Me.EqtFormulaObservacion = New System.Windows.Forms.Label
		Me.EqtMultiFormula = New System.Windows.Forms.Label
		Me.EqtExpresionValorFormula = New System.Windows.Forms.Label
		Me.EqtNombreFormula = New System.Windows.Forms.Label
		Me.EqtOrden = New System.Windows.Forms.Label
		Me.EqtCategoria = New System.Windows.Forms.Label
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.EqtNombre = New System.Windows.Forms.Label
		Me.PrintDocumento = New System.Drawing.Printing.PrintDocument
		Me.BtnCImpresion = New System.Windows.Forms.Button
		Me.ChcPrevisualizar = New System.Windows.Forms.CheckBox
		Me.Frame1.SuspendLayout()
		Me.DisAtributos.SuspendLayout()
		Me.DiseñoTipo.SuspendLayout()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'BtnListado
		'
		Me.BtnListado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnListado.BackColor = System.Drawing.SystemColors.Control
		Me.BtnListado.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnListado.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnListado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnListado.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnListado.Location = New System.Drawing.Point(600, 72)
		Me.BtnListado.Name = "BtnListado"
		Me.BtnListado.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnListado.Size = New System.Drawing.Size(89, 25)
		Me.BtnListado.TabIndex = 24
		Me.BtnListado.Text = "&Listados"
		Me.BtnListado.UseVisualStyleBackColor = False
		'
		'CmbConcepto
		'
		Me.CmbConcepto.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.CmbConcepto.BackColor = System.Drawing.SystemColors.Window
		Me.CmbConcepto.Cursor = System.Windows.Forms.Cursors.Default
		Me.CmbConcepto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.CmbConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CmbConcepto.ForeColor = System.Drawing.SystemColors.WindowText
		Me.CmbConcepto.Location = New System.Drawing.Point(144, 13)
		Me.CmbConcepto.Name = "CmbConcepto"
		Me.CmbConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CmbConcepto.Size = New System.Drawing.Size(361, 22)
		Me.CmbConcepto.Sorted = True
		Me.CmbConcepto.TabIndex = 0
		'
		'Frame1
		'
		Me.Frame1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Frame1.BackColor = System.Drawing.SystemColors.Control
		Me.Frame1.Controls.Add(Me.DisAtributos)
		Me.Frame1.Controls.Add(Me.TexCategoriaHorario)
		Me.Frame1.Controls.Add(Me.TexFormulaObservacion)
		Me.Frame1.Controls.Add(Me.TexMultiFormula)
		Me.Frame1.Controls.Add(Me.TexExpresionFormula)
		Me.Frame1.Controls.Add(Me.TexNombreFormula)
		Me.Frame1.Controls.Add(Me.DiseñoTipo)
		Me.Frame1.Controls.Add(Me.TexOrden)
		Me.Frame1.Controls.Add(Me.EqtFormulaObservacion)
		Me.Frame1.Controls.Add(Me.EqtMultiFormula)
		Me.Frame1.Controls.Add(Me.EqtExpresionValorFormula)
		Me.Frame1.Controls.Add(Me.EqtNombreFormula)
		Me.Frame1.Controls.Add(Me.EqtOrden)
		Me.Frame1.Controls.Add(Me.EqtCategoria)
		Me.Frame1.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame1.Location = New System.Drawing.Point(8, 48)
		Me.Frame1.Name = "Frame1"
		Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame1.Size = New System.Drawing.Size(577, 297)
		Me.Frame1.TabIndex = 13
		Me.Frame1.TabStop = False
		Me.Frame1.Text = "Concepto"
		'
		'DisAtributos
		'
		Me.DisAtributos.BackColor = System.Drawing.SystemColors.Control
		Me.DisAtributos.Controls.Add(Me.ChcGeneralFormula)
		Me.DisAtributos.Controls.Add(Me.ChcAlternativo)
		Me.DisAtributos.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.DisAtributos.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DisAtributos.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DisAtributos.Location = New System.Drawing.Point(192, 152)
		Me.DisAtributos.Name = "DisAtributos"
		Me.DisAtributos.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DisAtributos.Size = New System.Drawing.Size(113, 97)
		Me.DisAtributos.TabIndex = 26
		Me.DisAtributos.TabStop = False
		Me.DisAtributos.Text = "Atributo"
		'
		'ChcGeneralFormula
		'
		Me.ChcGeneralFormula.AutoCheck = False
		Me.ChcGeneralFormula.BackColor = System.Drawing.SystemColors.Control
		Me.ChcGeneralFormula.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChcGeneralFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.ChcGeneralFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ChcGeneralFormula.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChcGeneralFormula.Location = New System.Drawing.Point(16, 56)
		Me.ChcGeneralFormula.Name = "ChcGeneralFormula"
		Me.ChcGeneralFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChcGeneralFormula.Size = New System.Drawing.Size(88, 17)
		Me.ChcGeneralFormula.TabIndex = 28
		Me.ChcGeneralFormula.Text = "Automático"
		Me.ChcGeneralFormula.UseVisualStyleBackColor = False
		'
		'ChcAlternativo
		'
		Me.ChcAlternativo.AutoCheck = False
		Me.ChcAlternativo.BackColor = System.Drawing.SystemColors.Control
		Me.ChcAlternativo.Cursor = System.Windows.Forms.Cursors.Default
		Me.ChcAlternativo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.ChcAlternativo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ChcAlternativo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChcAlternativo.Location = New System.Drawing.Point(16, 24)
		Me.ChcAlternativo.Name = "ChcAlternativo"
		Me.ChcAlternativo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ChcAlternativo.Size = New System.Drawing.Size(88, 17)
		Me.ChcAlternativo.TabIndex = 27
		Me.ChcAlternativo.Text = "Alternativo"
		Me.ChcAlternativo.UseVisualStyleBackColor = False
		'
		'TexCategoriaHorario
		'
		Me.TexCategoriaHorario.AcceptsReturn = True
		Me.TexCategoriaHorario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexCategoriaHorario.BackColor = System.Drawing.SystemColors.Control
		Me.TexCategoriaHorario.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexCategoriaHorario.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexCategoriaHorario.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexCategoriaHorario.Location = New System.Drawing.Point(192, 128)
		Me.TexCategoriaHorario.MaxLength = 0
		Me.TexCategoriaHorario.Name = "TexCategoriaHorario"
		Me.TexCategoriaHorario.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexCategoriaHorario.Size = New System.Drawing.Size(377, 20)
		Me.TexCategoriaHorario.TabIndex = 23
		'
		'TexFormulaObservacion
		'
		Me.TexFormulaObservacion.AcceptsReturn = True
		Me.TexFormulaObservacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexFormulaObservacion.BackColor = System.Drawing.SystemColors.Control
		Me.TexFormulaObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexFormulaObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexFormulaObservacion.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexFormulaObservacion.Location = New System.Drawing.Point(208, 256)
		Me.TexFormulaObservacion.MaxLength = 50
		Me.TexFormulaObservacion.Name = "TexFormulaObservacion"
		Me.TexFormulaObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexFormulaObservacion.Size = New System.Drawing.Size(361, 20)
		Me.TexFormulaObservacion.TabIndex = 11
		'
		'TexMultiFormula
		'
		Me.TexMultiFormula.AcceptsReturn = True
		Me.TexMultiFormula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexMultiFormula.BackColor = System.Drawing.SystemColors.Control
		Me.TexMultiFormula.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexMultiFormula.Enabled = False
		Me.TexMultiFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexMultiFormula.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexMultiFormula.Location = New System.Drawing.Point(112, 56)
		Me.TexMultiFormula.MaxLength = 200
		Me.TexMultiFormula.Name = "TexMultiFormula"
		Me.TexMultiFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexMultiFormula.Size = New System.Drawing.Size(457, 20)
		Me.TexMultiFormula.TabIndex = 3
		'
		'TexExpresionFormula
		'
		Me.TexExpresionFormula.AcceptsReturn = True
		Me.TexExpresionFormula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexExpresionFormula.BackColor = System.Drawing.SystemColors.Control
		Me.TexExpresionFormula.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexExpresionFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexExpresionFormula.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexExpresionFormula.Location = New System.Drawing.Point(112, 88)
		Me.TexExpresionFormula.MaxLength = 200
		Me.TexExpresionFormula.Name = "TexExpresionFormula"
		Me.TexExpresionFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexExpresionFormula.Size = New System.Drawing.Size(457, 20)
		Me.TexExpresionFormula.TabIndex = 4
		'
		'TexNombreFormula
		'
		Me.TexNombreFormula.AcceptsReturn = True
		Me.TexNombreFormula.BackColor = System.Drawing.SystemColors.Control
		Me.TexNombreFormula.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexNombreFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexNombreFormula.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexNombreFormula.Location = New System.Drawing.Point(112, 24)
		Me.TexNombreFormula.MaxLength = 20
		Me.TexNombreFormula.Name = "TexNombreFormula"
		Me.TexNombreFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexNombreFormula.Size = New System.Drawing.Size(209, 20)
		Me.TexNombreFormula.TabIndex = 1
		'
		'DiseñoTipo
		'
		Me.DiseñoTipo.BackColor = System.Drawing.SystemColors.Control
		Me.DiseñoTipo.Controls.Add(Me.OpnFDeduccion)
		Me.DiseñoTipo.Controls.Add(Me.OpnFInvisible)
		Me.DiseñoTipo.Controls.Add(Me.OpnFAdicional)
		Me.DiseñoTipo.Controls.Add(Me.OpnFMHorario)
		Me.DiseñoTipo.Controls.Add(Me.OpnFFijo)
		Me.DiseñoTipo.Controls.Add(Me.OpnFHorario)
		Me.DiseñoTipo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.DiseñoTipo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DiseñoTipo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.DiseñoTipo.Location = New System.Drawing.Point(8, 112)
		Me.DiseñoTipo.Name = "DiseñoTipo"
		Me.DiseñoTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.DiseñoTipo.Size = New System.Drawing.Size(105, 169)
		Me.DiseñoTipo.TabIndex = 14
		Me.DiseñoTipo.TabStop = False
		Me.DiseñoTipo.Text = "Tipo de concepto"
		'
		'OpnFDeduccion
		'
		Me.OpnFDeduccion.AutoCheck = False
		Me.OpnFDeduccion.BackColor = System.Drawing.SystemColors.Control
		Me.OpnFDeduccion.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnFDeduccion.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnFDeduccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnFDeduccion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnFDeduccion.Location = New System.Drawing.Point(8, 120)
		Me.OpnFDeduccion.Name = "OpnFDeduccion"
		Me.OpnFDeduccion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnFDeduccion.Size = New System.Drawing.Size(89, 17)
		Me.OpnFDeduccion.TabIndex = 9
		Me.OpnFDeduccion.TabStop = True
		Me.OpnFDeduccion.Text = "F&Deductivo"
		Me.OpnFDeduccion.UseVisualStyleBackColor = False
		'
		'OpnFInvisible
		'
		Me.OpnFInvisible.AutoCheck = False
		Me.OpnFInvisible.BackColor = System.Drawing.SystemColors.Control
		Me.OpnFInvisible.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnFInvisible.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnFInvisible.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnFInvisible.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnFInvisible.Location = New System.Drawing.Point(8, 144)
		Me.OpnFInvisible.Name = "OpnFInvisible"
		Me.OpnFInvisible.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnFInvisible.Size = New System.Drawing.Size(89, 17)
		Me.OpnFInvisible.TabIndex = 10
		Me.OpnFInvisible.TabStop = True
		Me.OpnFInvisible.Text = "F&Invisible"
		Me.OpnFInvisible.UseVisualStyleBackColor = False
		'
		'OpnFAdicional
		'
		Me.OpnFAdicional.AutoCheck = False
		Me.OpnFAdicional.BackColor = System.Drawing.SystemColors.Control
		Me.OpnFAdicional.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnFAdicional.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnFAdicional.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnFAdicional.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnFAdicional.Location = New System.Drawing.Point(8, 96)
		Me.OpnFAdicional.Name = "OpnFAdicional"
		Me.OpnFAdicional.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnFAdicional.Size = New System.Drawing.Size(89, 17)
		Me.OpnFAdicional.TabIndex = 8
		Me.OpnFAdicional.TabStop = True
		Me.OpnFAdicional.Text = "F&Adicional"
		Me.OpnFAdicional.UseVisualStyleBackColor = False
		'
		'OpnFMHorario
		'
		Me.OpnFMHorario.AutoCheck = False
		Me.OpnFMHorario.BackColor = System.Drawing.SystemColors.Control
		Me.OpnFMHorario.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnFMHorario.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnFMHorario.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnFMHorario.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnFMHorario.Location = New System.Drawing.Point(8, 72)
		Me.OpnFMHorario.Name = "OpnFMHorario"
		Me.OpnFMHorario.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnFMHorario.Size = New System.Drawing.Size(89, 17)
		Me.OpnFMHorario.TabIndex = 7
		Me.OpnFMHorario.TabStop = True
		Me.OpnFMHorario.Text = "F&MHorario"
		Me.OpnFMHorario.UseVisualStyleBackColor = False
		'
		'OpnFFijo
		'
		Me.OpnFFijo.AutoCheck = False
		Me.OpnFFijo.BackColor = System.Drawing.SystemColors.Control
		Me.OpnFFijo.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnFFijo.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnFFijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnFFijo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnFFijo.Location = New System.Drawing.Point(8, 24)
		Me.OpnFFijo.Name = "OpnFFijo"
		Me.OpnFFijo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnFFijo.Size = New System.Drawing.Size(89, 13)
		Me.OpnFFijo.TabIndex = 5
		Me.OpnFFijo.TabStop = True
		Me.OpnFFijo.Text = "F&Fijo"
		Me.OpnFFijo.UseVisualStyleBackColor = False
		'
		'OpnFHorario
		'
		Me.OpnFHorario.AutoCheck = False
		Me.OpnFHorario.BackColor = System.Drawing.SystemColors.Control
		Me.OpnFHorario.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpnFHorario.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.OpnFHorario.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpnFHorario.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpnFHorario.Location = New System.Drawing.Point(8, 48)
		Me.OpnFHorario.Name = "OpnFHorario"
		Me.OpnFHorario.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpnFHorario.Size = New System.Drawing.Size(89, 17)
		Me.OpnFHorario.TabIndex = 6
		Me.OpnFHorario.TabStop = True
		Me.OpnFHorario.Text = "&Horario"
		Me.OpnFHorario.UseVisualStyleBackColor = False
		'
		'TexOrden
		'
		Me.TexOrden.AcceptsReturn = True
		Me.TexOrden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.TexOrden.BackColor = System.Drawing.SystemColors.Control
		Me.TexOrden.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TexOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TexOrden.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TexOrden.Location = New System.Drawing.Point(448, 24)
		Me.TexOrden.MaxLength = 0
		Me.TexOrden.Name = "TexOrden"
		Me.TexOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TexOrden.Size = New System.Drawing.Size(121, 20)
		Me.TexOrden.TabIndex = 2
		'
		'EqtFormulaObservacion
		'
		Me.EqtFormulaObservacion.AutoSize = True
		Me.EqtFormulaObservacion.BackColor = System.Drawing.SystemColors.Control
		Me.EqtFormulaObservacion.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtFormulaObservacion.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtFormulaObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtFormulaObservacion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtFormulaObservacion.Location = New System.Drawing.Point(120, 256)
		Me.EqtFormulaObservacion.Name = "EqtFormulaObservacion"
		Me.EqtFormulaObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtFormulaObservacion.Size = New System.Drawing.Size(87, 14)
		Me.EqtFormulaObservacion.TabIndex = 20
		Me.EqtFormulaObservacion.Text = "Observaciones :"
		'
		'EqtMultiFormula
		'
		Me.EqtMultiFormula.AutoSize = True
		Me.EqtMultiFormula.BackColor = System.Drawing.SystemColors.Control
		Me.EqtMultiFormula.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtMultiFormula.Enabled = False
		Me.EqtMultiFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtMultiFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtMultiFormula.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtMultiFormula.Location = New System.Drawing.Point(8, 56)
		Me.EqtMultiFormula.Name = "EqtMultiFormula"
		Me.EqtMultiFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtMultiFormula.Size = New System.Drawing.Size(96, 14)
		Me.EqtMultiFormula.TabIndex = 19
		Me.EqtMultiFormula.Text = "Exp. multiplicador :"
		'
		'EqtExpresionValorFormula
		'
		Me.EqtExpresionValorFormula.AutoSize = True
		Me.EqtExpresionValorFormula.BackColor = System.Drawing.SystemColors.Control
		Me.EqtExpresionValorFormula.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtExpresionValorFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtExpresionValorFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtExpresionValorFormula.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtExpresionValorFormula.Location = New System.Drawing.Point(8, 88)
		Me.EqtExpresionValorFormula.Name = "EqtExpresionValorFormula"
		Me.EqtExpresionValorFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtExpresionValorFormula.Size = New System.Drawing.Size(106, 14)
		Me.EqtExpresionValorFormula.TabIndex = 18
		Me.EqtExpresionValorFormula.Text = "Expresión valor (R) :"
		'
		'EqtNombreFormula
		'
		Me.EqtNombreFormula.AutoSize = True
		Me.EqtNombreFormula.BackColor = System.Drawing.SystemColors.Control
		Me.EqtNombreFormula.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtNombreFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtNombreFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtNombreFormula.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtNombreFormula.Location = New System.Drawing.Point(16, 24)
		Me.EqtNombreFormula.Name = "EqtNombreFormula"
		Me.EqtNombreFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtNombreFormula.Size = New System.Drawing.Size(68, 14)
		Me.EqtNombreFormula.TabIndex = 17
		Me.EqtNombreFormula.Text = "Nombre (R) :"
		'
		'EqtOrden
		'
		Me.EqtOrden.AutoSize = True
		Me.EqtOrden.BackColor = System.Drawing.SystemColors.Control
		Me.EqtOrden.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtOrden.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtOrden.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtOrden.Location = New System.Drawing.Point(352, 24)
		Me.EqtOrden.Name = "EqtOrden"
		Me.EqtOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtOrden.Size = New System.Drawing.Size(89, 14)
		Me.EqtOrden.TabIndex = 16
		Me.EqtOrden.Text = "Nº de órden (R) :"
		'
		'EqtCategoria
		'
		Me.EqtCategoria.AutoSize = True
		Me.EqtCategoria.BackColor = System.Drawing.SystemColors.Control
		Me.EqtCategoria.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtCategoria.Enabled = False
		Me.EqtCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtCategoria.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtCategoria.Location = New System.Drawing.Point(128, 128)
		Me.EqtCategoria.Name = "EqtCategoria"
		Me.EqtCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtCategoria.Size = New System.Drawing.Size(59, 14)
		Me.EqtCategoria.TabIndex = 15
		Me.EqtCategoria.Text = "Categoría :"
		'
		'Image1
		'
		Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Location = New System.Drawing.Point(632, 16)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(32, 32)
		Me.Image1.TabIndex = 26
		Me.Image1.TabStop = False
		'
		'EqtNombre
		'
		Me.EqtNombre.AutoSize = True
		Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
		Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
		Me.EqtNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
		Me.EqtNombre.Location = New System.Drawing.Point(24, 16)
		Me.EqtNombre.Name = "EqtNombre"
		Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EqtNombre.Size = New System.Drawing.Size(115, 14)
		Me.EqtNombre.TabIndex = 21
		Me.EqtNombre.Text = "Nombre del concepto :"
		'
		'PrintDocumento
		'
		'
		'BtnCImpresion
		'
		Me.BtnCImpresion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.BtnCImpresion.Location = New System.Drawing.Point(600, 56)
		Me.BtnCImpresion.Name = "BtnCImpresion"
		Me.BtnCImpresion.Size = New System.Drawing.Size(89, 16)
		Me.BtnCImpresion.TabIndex = 56
		Me.BtnCImpresion.Text = "Config. Imp."
		'
		'ChcPrevisualizar
		'
		Me.ChcPrevisualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.ChcPrevisualizar.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.ChcPrevisualizar.Location = New System.Drawing.Point(608, 96)
		Me.ChcPrevisualizar.Name = "ChcPrevisualizar"
		Me.ChcPrevisualizar.Size = New System.Drawing.Size(88, 16)
		Me.ChcPrevisualizar.TabIndex = 162
		Me.ChcPrevisualizar.Text = "&Previsualizar"
		'
		'CConcepto
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(704, 359)
		Me.Controls.Add(Me.ChcPrevisualizar)
		Me.Controls.Add(Me.BtnCImpresion)
		Me.Controls.Add(Me.BtnListado)
		Me.Controls.Add(Me.CmbConcepto)
		Me.Controls.Add(Me.Frame1)
		Me.Controls.Add(Me.Image1)
		Me.Controls.Add(Me.EqtNombre)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(4, 23)
		Me.MaximizeBox = False
		Me.Name = "CConcepto"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.Text = "Consultar concepto"
		Me.Frame1.ResumeLayout(False)
		Me.Frame1.PerformLayout()
		Me.DisAtributos.ResumeLayout(False)
		Me.DiseñoTipo.ResumeLayout(False)
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents PrintDocumento As System.Drawing.Printing.PrintDocument
	Friend WithEvents BtnCImpresion As System.Windows.Forms.Button
	Friend WithEvents ChcPrevisualizar As System.Windows.Forms.CheckBox
	Public WithEvents BtnListado As System.Windows.Forms.Button
	Public WithEvents CmbConcepto As System.Windows.Forms.ComboBox
	Public WithEvents ChcGeneralFormula As System.Windows.Forms.CheckBox
	Public WithEvents ChcAlternativo As System.Windows.Forms.CheckBox
	Public WithEvents DisAtributos As System.Windows.Forms.GroupBox
	Public WithEvents TexCategoriaHorario As System.Windows.Forms.TextBox
	Public WithEvents TexFormulaObservacion As System.Windows.Forms.TextBox
	Public WithEvents TexMultiFormula As System.Windows.Forms.TextBox
	Public WithEvents TexExpresionFormula As System.Windows.Forms.TextBox
	Public WithEvents TexNombreFormula As System.Windows.Forms.TextBox
	Public WithEvents OpnFDeduccion As System.Windows.Forms.RadioButton
	Public WithEvents OpnFInvisible As System.Windows.Forms.RadioButton
	Public WithEvents OpnFAdicional As System.Windows.Forms.RadioButton
	Public WithEvents OpnFMHorario As System.Windows.Forms.RadioButton
	Public WithEvents OpnFFijo As System.Windows.Forms.RadioButton
	Public WithEvents OpnFHorario As System.Windows.Forms.RadioButton
	Public WithEvents DiseñoTipo As System.Windows.Forms.GroupBox
	Public WithEvents TexOrden As System.Windows.Forms.TextBox
	Public WithEvents EqtFormulaObservacion As System.Windows.Forms.Label
	Public WithEvents EqtMultiFormula As System.Windows.Forms.Label
	Public WithEvents EqtExpresionValorFormula As System.Windows.Forms.Label
	Public WithEvents EqtNombreFormula As System.Windows.Forms.Label
	Public WithEvents EqtOrden As System.Windows.Forms.Label
	Public WithEvents EqtCategoria As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents EqtNombre As System.Windows.Forms.Label
#End Region
End Class
