<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NConcepto
#Region "Código generado por el Diseñador de Windows Forms "
    Inherits System.Windows.Forms.Form

  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Me.CmbCategoriaHorario = New System.Windows.Forms.ComboBox()
    Me.TexOrden = New System.Windows.Forms.TextBox()
    Me.DiseñoTipo = New System.Windows.Forms.GroupBox()
    Me.OpnFHorario = New System.Windows.Forms.RadioButton()
    Me.OpnFFijo = New System.Windows.Forms.RadioButton()
    Me.OpnFMHorario = New System.Windows.Forms.RadioButton()
    Me.OpnFAdicional = New System.Windows.Forms.RadioButton()
    Me.OpnFInvisible = New System.Windows.Forms.RadioButton()
    Me.OpnFDeduccion = New System.Windows.Forms.RadioButton()
    Me.TexNombreFormula = New System.Windows.Forms.TextBox()
    Me.TexExpresionFormula = New System.Windows.Forms.TextBox()
    Me.TexMultiFormula = New System.Windows.Forms.TextBox()
    Me.ChcGeneralFormula = New System.Windows.Forms.CheckBox()
    Me.DisInsertar = New System.Windows.Forms.GroupBox()
    Me.OpnValor = New System.Windows.Forms.RadioButton()
    Me.OpnMulti = New System.Windows.Forms.RadioButton()
    Me.ListaConcepto = New System.Windows.Forms.ListBox()
    Me.ListaFuncion = New System.Windows.Forms.ListBox()
    Me.EqtConcepto = New System.Windows.Forms.Label()
    Me.EqtFuncion = New System.Windows.Forms.Label()
    Me.TexFormulaObservacion = New System.Windows.Forms.TextBox()
    Me.ChcAlternativo = New System.Windows.Forms.CheckBox()
    Me.BtnGuarDat = New System.Windows.Forms.Button()
    Me.EqtCategoria = New System.Windows.Forms.Label()
    Me.EqtOrden = New System.Windows.Forms.Label()
    Me.EqtNombreFormula = New System.Windows.Forms.Label()
    Me.EqtExpresionValorFormula = New System.Windows.Forms.Label()
    Me.EqtMultiFormula = New System.Windows.Forms.Label()
    Me.EqtFormulaObservacion = New System.Windows.Forms.Label()
    Me.Image1 = New System.Windows.Forms.PictureBox()
    Me.DiseñoTipo.SuspendLayout()
    Me.DisInsertar.SuspendLayout()
    CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'CmbCategoriaHorario
    '
    Me.CmbCategoriaHorario.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.CmbCategoriaHorario.BackColor = System.Drawing.SystemColors.Window
    Me.CmbCategoriaHorario.Cursor = System.Windows.Forms.Cursors.Default
    Me.CmbCategoriaHorario.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.CmbCategoriaHorario.Enabled = False
    Me.CmbCategoriaHorario.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.CmbCategoriaHorario.ForeColor = System.Drawing.SystemColors.WindowText
    Me.CmbCategoriaHorario.Location = New System.Drawing.Point(208, 112)
    Me.CmbCategoriaHorario.Name = "CmbCategoriaHorario"
    Me.CmbCategoriaHorario.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.CmbCategoriaHorario.Size = New System.Drawing.Size(369, 22)
    Me.CmbCategoriaHorario.Sorted = True
    Me.CmbCategoriaHorario.TabIndex = 4
    '
    'TexOrden
    '
    Me.TexOrden.AcceptsReturn = True
    Me.TexOrden.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.TexOrden.BackColor = System.Drawing.SystemColors.Window
    Me.TexOrden.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TexOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TexOrden.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TexOrden.Location = New System.Drawing.Point(456, 16)
    Me.TexOrden.MaxLength = 0
    Me.TexOrden.Name = "TexOrden"
    Me.TexOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TexOrden.Size = New System.Drawing.Size(121, 20)
    Me.TexOrden.TabIndex = 1
    '
    'DiseñoTipo
    '
    Me.DiseñoTipo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.DiseñoTipo.BackColor = System.Drawing.SystemColors.Control
    Me.DiseñoTipo.Controls.Add(Me.OpnFHorario)
    Me.DiseñoTipo.Controls.Add(Me.OpnFFijo)
    Me.DiseñoTipo.Controls.Add(Me.OpnFMHorario)
    Me.DiseñoTipo.Controls.Add(Me.OpnFAdicional)
    Me.DiseñoTipo.Controls.Add(Me.OpnFInvisible)
    Me.DiseñoTipo.Controls.Add(Me.OpnFDeduccion)
    Me.DiseñoTipo.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.DiseñoTipo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DiseñoTipo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.DiseñoTipo.Location = New System.Drawing.Point(8, 104)
    Me.DiseñoTipo.Name = "DiseñoTipo"
    Me.DiseñoTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.DiseñoTipo.Size = New System.Drawing.Size(97, 169)
    Me.DiseñoTipo.TabIndex = 23
    Me.DiseñoTipo.TabStop = False
    Me.DiseñoTipo.Text = "Tipo concepto"
    '
    'OpnFHorario
    '
    Me.OpnFHorario.BackColor = System.Drawing.SystemColors.Control
    Me.OpnFHorario.Cursor = System.Windows.Forms.Cursors.Default
    Me.OpnFHorario.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.OpnFHorario.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OpnFHorario.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OpnFHorario.Location = New System.Drawing.Point(8, 48)
    Me.OpnFHorario.Name = "OpnFHorario"
    Me.OpnFHorario.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OpnFHorario.Size = New System.Drawing.Size(81, 17)
    Me.OpnFHorario.TabIndex = 6
    Me.OpnFHorario.TabStop = True
    Me.OpnFHorario.Text = "F&Horario"
    Me.OpnFHorario.UseVisualStyleBackColor = False
    '
    'OpnFFijo
    '
    Me.OpnFFijo.BackColor = System.Drawing.SystemColors.Control
    Me.OpnFFijo.Checked = True
    Me.OpnFFijo.Cursor = System.Windows.Forms.Cursors.Default
    Me.OpnFFijo.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.OpnFFijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OpnFFijo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OpnFFijo.Location = New System.Drawing.Point(8, 24)
    Me.OpnFFijo.Name = "OpnFFijo"
    Me.OpnFFijo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OpnFFijo.Size = New System.Drawing.Size(81, 13)
    Me.OpnFFijo.TabIndex = 5
    Me.OpnFFijo.TabStop = True
    Me.OpnFFijo.Text = "F&Fijo"
    Me.OpnFFijo.UseVisualStyleBackColor = False
    '
    'OpnFMHorario
    '
    Me.OpnFMHorario.BackColor = System.Drawing.SystemColors.Control
    Me.OpnFMHorario.Cursor = System.Windows.Forms.Cursors.Default
    Me.OpnFMHorario.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.OpnFMHorario.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OpnFMHorario.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OpnFMHorario.Location = New System.Drawing.Point(8, 72)
    Me.OpnFMHorario.Name = "OpnFMHorario"
    Me.OpnFMHorario.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OpnFMHorario.Size = New System.Drawing.Size(81, 17)
    Me.OpnFMHorario.TabIndex = 7
    Me.OpnFMHorario.TabStop = True
    Me.OpnFMHorario.Text = "F&MHorario"
    Me.OpnFMHorario.UseVisualStyleBackColor = False
    '
    'OpnFAdicional
    '
    Me.OpnFAdicional.BackColor = System.Drawing.SystemColors.Control
    Me.OpnFAdicional.Cursor = System.Windows.Forms.Cursors.Default
    Me.OpnFAdicional.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.OpnFAdicional.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OpnFAdicional.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OpnFAdicional.Location = New System.Drawing.Point(8, 96)
    Me.OpnFAdicional.Name = "OpnFAdicional"
    Me.OpnFAdicional.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OpnFAdicional.Size = New System.Drawing.Size(81, 17)
    Me.OpnFAdicional.TabIndex = 8
    Me.OpnFAdicional.TabStop = True
    Me.OpnFAdicional.Text = "F&Adicional"
    Me.OpnFAdicional.UseVisualStyleBackColor = False
    '
    'OpnFInvisible
    '
    Me.OpnFInvisible.BackColor = System.Drawing.SystemColors.Control
    Me.OpnFInvisible.Cursor = System.Windows.Forms.Cursors.Default
    Me.OpnFInvisible.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.OpnFInvisible.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OpnFInvisible.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OpnFInvisible.Location = New System.Drawing.Point(8, 144)
    Me.OpnFInvisible.Name = "OpnFInvisible"
    Me.OpnFInvisible.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OpnFInvisible.Size = New System.Drawing.Size(81, 17)
    Me.OpnFInvisible.TabIndex = 10
    Me.OpnFInvisible.TabStop = True
    Me.OpnFInvisible.Text = "F&Invisible"
    Me.OpnFInvisible.UseVisualStyleBackColor = False
    '
    'OpnFDeduccion
    '
    Me.OpnFDeduccion.BackColor = System.Drawing.SystemColors.Control
    Me.OpnFDeduccion.Cursor = System.Windows.Forms.Cursors.Default
    Me.OpnFDeduccion.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.OpnFDeduccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OpnFDeduccion.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OpnFDeduccion.Location = New System.Drawing.Point(8, 120)
    Me.OpnFDeduccion.Name = "OpnFDeduccion"
    Me.OpnFDeduccion.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OpnFDeduccion.Size = New System.Drawing.Size(81, 17)
    Me.OpnFDeduccion.TabIndex = 9
    Me.OpnFDeduccion.TabStop = True
    Me.OpnFDeduccion.Text = "F&Deductivo"
    Me.OpnFDeduccion.UseVisualStyleBackColor = False
    '
    'TexNombreFormula
    '
    Me.TexNombreFormula.AcceptsReturn = True
    Me.TexNombreFormula.BackColor = System.Drawing.SystemColors.Window
    Me.TexNombreFormula.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TexNombreFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TexNombreFormula.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TexNombreFormula.Location = New System.Drawing.Point(120, 16)
    Me.TexNombreFormula.MaxLength = 20
    Me.TexNombreFormula.Name = "TexNombreFormula"
    Me.TexNombreFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TexNombreFormula.Size = New System.Drawing.Size(209, 20)
    Me.TexNombreFormula.TabIndex = 0
    '
    'TexExpresionFormula
    '
    Me.TexExpresionFormula.AcceptsReturn = True
    Me.TexExpresionFormula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.TexExpresionFormula.BackColor = System.Drawing.SystemColors.Window
    Me.TexExpresionFormula.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TexExpresionFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TexExpresionFormula.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TexExpresionFormula.Location = New System.Drawing.Point(120, 80)
    Me.TexExpresionFormula.MaxLength = 200
    Me.TexExpresionFormula.Name = "TexExpresionFormula"
    Me.TexExpresionFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TexExpresionFormula.Size = New System.Drawing.Size(457, 20)
    Me.TexExpresionFormula.TabIndex = 3
    '
    'TexMultiFormula
    '
    Me.TexMultiFormula.AcceptsReturn = True
    Me.TexMultiFormula.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
    Me.TexMultiFormula.BackColor = System.Drawing.SystemColors.Window
    Me.TexMultiFormula.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TexMultiFormula.Enabled = False
    Me.TexMultiFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TexMultiFormula.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TexMultiFormula.Location = New System.Drawing.Point(120, 48)
    Me.TexMultiFormula.MaxLength = 200
    Me.TexMultiFormula.Name = "TexMultiFormula"
    Me.TexMultiFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TexMultiFormula.Size = New System.Drawing.Size(457, 20)
    Me.TexMultiFormula.TabIndex = 2
    '
    'ChcGeneralFormula
    '
    Me.ChcGeneralFormula.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.ChcGeneralFormula.BackColor = System.Drawing.SystemColors.Control
    Me.ChcGeneralFormula.Cursor = System.Windows.Forms.Cursors.Default
    Me.ChcGeneralFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.ChcGeneralFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ChcGeneralFormula.ForeColor = System.Drawing.SystemColors.ControlText
    Me.ChcGeneralFormula.Location = New System.Drawing.Point(16, 304)
    Me.ChcGeneralFormula.Name = "ChcGeneralFormula"
    Me.ChcGeneralFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ChcGeneralFormula.Size = New System.Drawing.Size(80, 17)
    Me.ChcGeneralFormula.TabIndex = 15
    Me.ChcGeneralFormula.Text = "Automático"
    Me.ChcGeneralFormula.UseVisualStyleBackColor = False
    '
    'DisInsertar
    '
    Me.DisInsertar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DisInsertar.BackColor = System.Drawing.SystemColors.Control
    Me.DisInsertar.Controls.Add(Me.OpnValor)
    Me.DisInsertar.Controls.Add(Me.OpnMulti)
    Me.DisInsertar.Controls.Add(Me.ListaConcepto)
    Me.DisInsertar.Controls.Add(Me.ListaFuncion)
    Me.DisInsertar.Controls.Add(Me.EqtConcepto)
    Me.DisInsertar.Controls.Add(Me.EqtFuncion)
    Me.DisInsertar.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.DisInsertar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DisInsertar.ForeColor = System.Drawing.SystemColors.ControlText
    Me.DisInsertar.Location = New System.Drawing.Point(112, 144)
    Me.DisInsertar.Name = "DisInsertar"
    Me.DisInsertar.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.DisInsertar.Size = New System.Drawing.Size(465, 177)
    Me.DisInsertar.TabIndex = 20
    Me.DisInsertar.TabStop = False
    Me.DisInsertar.Text = "Insertar conceptos como variable y funciones en fórmula"
    '
    'OpnValor
    '
    Me.OpnValor.BackColor = System.Drawing.SystemColors.Control
    Me.OpnValor.Checked = True
    Me.OpnValor.Cursor = System.Windows.Forms.Cursors.Default
    Me.OpnValor.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.OpnValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OpnValor.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OpnValor.Location = New System.Drawing.Point(16, 16)
    Me.OpnValor.Name = "OpnValor"
    Me.OpnValor.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OpnValor.Size = New System.Drawing.Size(104, 17)
    Me.OpnValor.TabIndex = 11
    Me.OpnValor.TabStop = True
    Me.OpnValor.Text = "Expresión Valor"
    Me.OpnValor.UseVisualStyleBackColor = False
    '
    'OpnMulti
    '
    Me.OpnMulti.BackColor = System.Drawing.SystemColors.Control
    Me.OpnMulti.Cursor = System.Windows.Forms.Cursors.Default
    Me.OpnMulti.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.OpnMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.OpnMulti.ForeColor = System.Drawing.SystemColors.ControlText
    Me.OpnMulti.Location = New System.Drawing.Point(144, 16)
    Me.OpnMulti.Name = "OpnMulti"
    Me.OpnMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.OpnMulti.Size = New System.Drawing.Size(136, 17)
    Me.OpnMulti.TabIndex = 12
    Me.OpnMulti.TabStop = True
    Me.OpnMulti.Text = "Expresión Multiplicador"
    Me.OpnMulti.UseVisualStyleBackColor = False
    '
    'ListaConcepto
    '
    Me.ListaConcepto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ListaConcepto.BackColor = System.Drawing.SystemColors.Window
    Me.ListaConcepto.Cursor = System.Windows.Forms.Cursors.Default
    Me.ListaConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ListaConcepto.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ListaConcepto.ItemHeight = 14
    Me.ListaConcepto.Location = New System.Drawing.Point(8, 56)
    Me.ListaConcepto.Name = "ListaConcepto"
    Me.ListaConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ListaConcepto.Size = New System.Drawing.Size(273, 102)
    Me.ListaConcepto.Sorted = True
    Me.ListaConcepto.TabIndex = 13
    '
    'ListaFuncion
    '
    Me.ListaFuncion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.ListaFuncion.BackColor = System.Drawing.SystemColors.Window
    Me.ListaFuncion.Cursor = System.Windows.Forms.Cursors.Default
    Me.ListaFuncion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ListaFuncion.ForeColor = System.Drawing.SystemColors.WindowText
    Me.ListaFuncion.ItemHeight = 14
    Me.ListaFuncion.Items.AddRange(New Object() {"#MAYOR[   ]", "#MENOR[   ]", "#SI[  ;  ;  ]", "Antigüedad", "FechaActual", "Indemnizacion[   ]", "IndemnizacionSAC[   ]", "IndemnizacionVAC[   ]", "Integracion[   ]", "Preaviso[   ]", "ProporcionalSAC[   ]", "ProporcionalSACIn[   ]", "TotalAdicional", "TotalBruto", "TotalDeduccion", "TotalInvisible", "TotalNeto", "VACOrdinaria[   ]", "VACProporcional[   ]"})
    Me.ListaFuncion.Location = New System.Drawing.Point(304, 32)
    Me.ListaFuncion.Name = "ListaFuncion"
    Me.ListaFuncion.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ListaFuncion.Size = New System.Drawing.Size(145, 130)
    Me.ListaFuncion.Sorted = True
    Me.ListaFuncion.TabIndex = 14
    '
    'EqtConcepto
    '
    Me.EqtConcepto.BackColor = System.Drawing.SystemColors.Control
    Me.EqtConcepto.Cursor = System.Windows.Forms.Cursors.Default
    Me.EqtConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EqtConcepto.ForeColor = System.Drawing.SystemColors.ControlText
    Me.EqtConcepto.Location = New System.Drawing.Point(16, 40)
    Me.EqtConcepto.Name = "EqtConcepto"
    Me.EqtConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EqtConcepto.Size = New System.Drawing.Size(65, 17)
    Me.EqtConcepto.TabIndex = 22
    Me.EqtConcepto.Text = "Conceptos :"
    '
    'EqtFuncion
    '
    Me.EqtFuncion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.EqtFuncion.AutoSize = True
    Me.EqtFuncion.BackColor = System.Drawing.SystemColors.Control
    Me.EqtFuncion.Cursor = System.Windows.Forms.Cursors.Default
    Me.EqtFuncion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EqtFuncion.ForeColor = System.Drawing.SystemColors.ControlText
    Me.EqtFuncion.Location = New System.Drawing.Point(312, 16)
    Me.EqtFuncion.Name = "EqtFuncion"
    Me.EqtFuncion.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EqtFuncion.Size = New System.Drawing.Size(63, 14)
    Me.EqtFuncion.TabIndex = 21
    Me.EqtFuncion.Text = "Funciones :"
    '
    'TexFormulaObservacion
    '
    Me.TexFormulaObservacion.AcceptsReturn = True
    Me.TexFormulaObservacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TexFormulaObservacion.BackColor = System.Drawing.SystemColors.Window
    Me.TexFormulaObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.TexFormulaObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TexFormulaObservacion.ForeColor = System.Drawing.SystemColors.WindowText
    Me.TexFormulaObservacion.Location = New System.Drawing.Point(112, 336)
    Me.TexFormulaObservacion.MaxLength = 50
    Me.TexFormulaObservacion.Name = "TexFormulaObservacion"
    Me.TexFormulaObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.TexFormulaObservacion.Size = New System.Drawing.Size(465, 20)
    Me.TexFormulaObservacion.TabIndex = 17
    '
    'ChcAlternativo
    '
    Me.ChcAlternativo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.ChcAlternativo.BackColor = System.Drawing.SystemColors.Control
    Me.ChcAlternativo.Cursor = System.Windows.Forms.Cursors.Default
    Me.ChcAlternativo.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.ChcAlternativo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ChcAlternativo.ForeColor = System.Drawing.SystemColors.ControlText
    Me.ChcAlternativo.Location = New System.Drawing.Point(16, 280)
    Me.ChcAlternativo.Name = "ChcAlternativo"
    Me.ChcAlternativo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ChcAlternativo.Size = New System.Drawing.Size(80, 17)
    Me.ChcAlternativo.TabIndex = 16
    Me.ChcAlternativo.Text = "Alternativo"
    Me.ChcAlternativo.UseVisualStyleBackColor = False
    '
    'BtnGuarDat
    '
    Me.BtnGuarDat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.BtnGuarDat.BackColor = System.Drawing.SystemColors.Control
    Me.BtnGuarDat.Cursor = System.Windows.Forms.Cursors.Default
    Me.BtnGuarDat.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.BtnGuarDat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BtnGuarDat.ForeColor = System.Drawing.SystemColors.ControlText
    Me.BtnGuarDat.Location = New System.Drawing.Point(600, 56)
    Me.BtnGuarDat.Name = "BtnGuarDat"
    Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.BtnGuarDat.Size = New System.Drawing.Size(89, 25)
    Me.BtnGuarDat.TabIndex = 18
    Me.BtnGuarDat.Text = "&Guardar datos"
    Me.BtnGuarDat.UseVisualStyleBackColor = False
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
    Me.EqtCategoria.Location = New System.Drawing.Point(128, 112)
    Me.EqtCategoria.Name = "EqtCategoria"
    Me.EqtCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EqtCategoria.Size = New System.Drawing.Size(59, 14)
    Me.EqtCategoria.TabIndex = 29
    Me.EqtCategoria.Text = "Categoría :"
    '
    'EqtOrden
    '
    Me.EqtOrden.AutoSize = True
    Me.EqtOrden.BackColor = System.Drawing.SystemColors.Control
    Me.EqtOrden.Cursor = System.Windows.Forms.Cursors.Default
    Me.EqtOrden.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.EqtOrden.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EqtOrden.ForeColor = System.Drawing.SystemColors.ControlText
    Me.EqtOrden.Location = New System.Drawing.Point(360, 16)
    Me.EqtOrden.Name = "EqtOrden"
    Me.EqtOrden.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EqtOrden.Size = New System.Drawing.Size(89, 14)
    Me.EqtOrden.TabIndex = 28
    Me.EqtOrden.Text = "Nº de órden (R) :"
    '
    'EqtNombreFormula
    '
    Me.EqtNombreFormula.AutoSize = True
    Me.EqtNombreFormula.BackColor = System.Drawing.SystemColors.Control
    Me.EqtNombreFormula.Cursor = System.Windows.Forms.Cursors.Default
    Me.EqtNombreFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.EqtNombreFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EqtNombreFormula.ForeColor = System.Drawing.SystemColors.ControlText
    Me.EqtNombreFormula.Location = New System.Drawing.Point(16, 16)
    Me.EqtNombreFormula.Name = "EqtNombreFormula"
    Me.EqtNombreFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EqtNombreFormula.Size = New System.Drawing.Size(68, 14)
    Me.EqtNombreFormula.TabIndex = 27
    Me.EqtNombreFormula.Text = "Nombre (R) :"
    '
    'EqtExpresionValorFormula
    '
    Me.EqtExpresionValorFormula.AutoSize = True
    Me.EqtExpresionValorFormula.BackColor = System.Drawing.SystemColors.Control
    Me.EqtExpresionValorFormula.Cursor = System.Windows.Forms.Cursors.Default
    Me.EqtExpresionValorFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.EqtExpresionValorFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EqtExpresionValorFormula.ForeColor = System.Drawing.SystemColors.ControlText
    Me.EqtExpresionValorFormula.Location = New System.Drawing.Point(16, 80)
    Me.EqtExpresionValorFormula.Name = "EqtExpresionValorFormula"
    Me.EqtExpresionValorFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EqtExpresionValorFormula.Size = New System.Drawing.Size(106, 14)
    Me.EqtExpresionValorFormula.TabIndex = 26
    Me.EqtExpresionValorFormula.Text = "Expresión valor (R) :"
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
    Me.EqtMultiFormula.Location = New System.Drawing.Point(16, 48)
    Me.EqtMultiFormula.Name = "EqtMultiFormula"
    Me.EqtMultiFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EqtMultiFormula.Size = New System.Drawing.Size(96, 14)
    Me.EqtMultiFormula.TabIndex = 25
    Me.EqtMultiFormula.Text = "Exp. multiplicador :"
    '
    'EqtFormulaObservacion
    '
    Me.EqtFormulaObservacion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
    Me.EqtFormulaObservacion.AutoSize = True
    Me.EqtFormulaObservacion.BackColor = System.Drawing.SystemColors.Control
    Me.EqtFormulaObservacion.Cursor = System.Windows.Forms.Cursors.Default
    Me.EqtFormulaObservacion.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.EqtFormulaObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EqtFormulaObservacion.ForeColor = System.Drawing.SystemColors.ControlText
    Me.EqtFormulaObservacion.Location = New System.Drawing.Point(24, 336)
    Me.EqtFormulaObservacion.Name = "EqtFormulaObservacion"
    Me.EqtFormulaObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EqtFormulaObservacion.Size = New System.Drawing.Size(87, 14)
    Me.EqtFormulaObservacion.TabIndex = 24
    Me.EqtFormulaObservacion.Text = "Observaciones :"
    '
    'Image1
    '
    Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Image1.Location = New System.Drawing.Point(632, 16)
    Me.Image1.Name = "Image1"
    Me.Image1.Size = New System.Drawing.Size(32, 32)
    Me.Image1.TabIndex = 32
    Me.Image1.TabStop = False
    '
    'NConcepto
    '
    Me.AcceptButton = Me.BtnGuarDat
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ClientSize = New System.Drawing.Size(704, 370)
    Me.Controls.Add(Me.CmbCategoriaHorario)
    Me.Controls.Add(Me.TexOrden)
    Me.Controls.Add(Me.TexNombreFormula)
    Me.Controls.Add(Me.TexExpresionFormula)
    Me.Controls.Add(Me.TexMultiFormula)
    Me.Controls.Add(Me.TexFormulaObservacion)
    Me.Controls.Add(Me.EqtCategoria)
    Me.Controls.Add(Me.EqtOrden)
    Me.Controls.Add(Me.EqtNombreFormula)
    Me.Controls.Add(Me.EqtExpresionValorFormula)
    Me.Controls.Add(Me.EqtMultiFormula)
    Me.Controls.Add(Me.EqtFormulaObservacion)
    Me.Controls.Add(Me.DiseñoTipo)
    Me.Controls.Add(Me.ChcGeneralFormula)
    Me.Controls.Add(Me.DisInsertar)
    Me.Controls.Add(Me.ChcAlternativo)
    Me.Controls.Add(Me.BtnGuarDat)
    Me.Controls.Add(Me.Image1)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Location = New System.Drawing.Point(4, 23)
    Me.MaximizeBox = False
    Me.Name = "NConcepto"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
    Me.Text = "Nuevo concepto"
    Me.DiseñoTipo.ResumeLayout(False)
    Me.DisInsertar.ResumeLayout(False)
    Me.DisInsertar.PerformLayout()
    CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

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
  Public WithEvents CmbCategoriaHorario As System.Windows.Forms.ComboBox
  Public WithEvents TexOrden As System.Windows.Forms.TextBox
  Public WithEvents OpnFHorario As System.Windows.Forms.RadioButton
  Public WithEvents OpnFFijo As System.Windows.Forms.RadioButton
  Public WithEvents OpnFMHorario As System.Windows.Forms.RadioButton
  Public WithEvents OpnFAdicional As System.Windows.Forms.RadioButton
  Public WithEvents OpnFInvisible As System.Windows.Forms.RadioButton
  Public WithEvents OpnFDeduccion As System.Windows.Forms.RadioButton
  Public WithEvents DiseñoTipo As System.Windows.Forms.GroupBox
  Public WithEvents TexNombreFormula As System.Windows.Forms.TextBox
  Public WithEvents TexExpresionFormula As System.Windows.Forms.TextBox
  Public WithEvents TexMultiFormula As System.Windows.Forms.TextBox
  Public WithEvents ChcGeneralFormula As System.Windows.Forms.CheckBox
  Public WithEvents OpnValor As System.Windows.Forms.RadioButton
  Public WithEvents OpnMulti As System.Windows.Forms.RadioButton
  Public WithEvents ListaConcepto As System.Windows.Forms.ListBox
  Public WithEvents ListaFuncion As System.Windows.Forms.ListBox
  Public WithEvents EqtConcepto As System.Windows.Forms.Label
  Public WithEvents EqtFuncion As System.Windows.Forms.Label
  Public WithEvents DisInsertar As System.Windows.Forms.GroupBox
  Public WithEvents TexFormulaObservacion As System.Windows.Forms.TextBox
  Public WithEvents ChcAlternativo As System.Windows.Forms.CheckBox
  Public WithEvents BtnGuarDat As System.Windows.Forms.Button
  Public WithEvents EqtCategoria As System.Windows.Forms.Label
  Public WithEvents EqtOrden As System.Windows.Forms.Label
  Public WithEvents EqtNombreFormula As System.Windows.Forms.Label
  Public WithEvents EqtExpresionValorFormula As System.Windows.Forms.Label
  Public WithEvents EqtMultiFormula As System.Windows.Forms.Label
  Public WithEvents EqtFormulaObservacion As System.Windows.Forms.Label
  Public WithEvents Image1 As System.Windows.Forms.PictureBox
#End Region
End Class
