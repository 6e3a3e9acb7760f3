<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IAConcepto
    Inherits System.Windows.Forms.Form
#Region "CODIGO GENERADO POR EL DISEÑADOR DE WINDOWS FORMS "
	Public Sub New()
		MyBase.New()
		'El Diseñador de Windows Forms requiere esta llamada.
		InitializeComponent()
        Me.lvwColumnSorter = New ListViewColumnSorter
        Me.TblConceptoDisponible.ListViewItemSorter = lvwColumnSorter
    End Sub
	'Form invalida a dispose para limpiar la lista de componentes.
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
	Public WithEvents BtnAceptar As System.Windows.Forms.Button
	Public WithEvents BtnCancelar As System.Windows.Forms.Button
	Public WithEvents BtnFormula0 As System.Windows.Forms.Button
	Public WithEvents BtnFormula1 As System.Windows.Forms.Button
    Public WithEvents TexMulti As System.Windows.Forms.TextBox
    Public WithEvents TexValor As System.Windows.Forms.TextBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents EqtMultiplicador As System.Windows.Forms.Label
	Public WithEvents EqtConceptoDisponible As System.Windows.Forms.Label
	Public WithEvents EqtValor As System.Windows.Forms.Label
	'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
	'Puede modificarse utilizando el Diseñador de Windows Forms.
	'No lo modifique con el editor de código.

    Friend WithEvents TblConceptoDisponible As System.Windows.Forms.ListView
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IAConcepto))
        Me.BtnAceptar = New System.Windows.Forms.Button()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.BtnFormula0 = New System.Windows.Forms.Button()
        Me.BtnFormula1 = New System.Windows.Forms.Button()
        Me.TexMulti = New System.Windows.Forms.TextBox()
        Me.TexValor = New System.Windows.Forms.TextBox()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.Image2 = New System.Windows.Forms.PictureBox()
        Me.EqtMultiplicador = New System.Windows.Forms.Label()
        Me.EqtConceptoDisponible = New System.Windows.Forms.Label()
        Me.EqtValor = New System.Windows.Forms.Label()
        Me.TblConceptoDisponible = New System.Windows.Forms.ListView()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnAceptar
        '
        Me.BtnAceptar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAceptar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAceptar.Enabled = False
        Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAceptar.Location = New System.Drawing.Point(512, 48)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAceptar.Size = New System.Drawing.Size(97, 25)
        Me.BtnAceptar.TabIndex = 5
        Me.BtnAceptar.Text = "&Aceptar"
        Me.BtnAceptar.UseVisualStyleBackColor = False
        '
        'BtnCancelar
        '
        Me.BtnCancelar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancelar.Location = New System.Drawing.Point(512, 128)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancelar.Size = New System.Drawing.Size(97, 25)
        Me.BtnCancelar.TabIndex = 6
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'BtnFormula0
        '
        Me.BtnFormula0.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormula0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormula0.Enabled = False
        Me.BtnFormula0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormula0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormula0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormula0.Location = New System.Drawing.Point(480, 232)
        Me.BtnFormula0.Name = "BtnFormula0"
        Me.BtnFormula0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormula0.Size = New System.Drawing.Size(129, 25)
        Me.BtnFormula0.TabIndex = 2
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
        Me.BtnFormula1.Location = New System.Drawing.Point(480, 304)
        Me.BtnFormula1.Name = "BtnFormula1"
        Me.BtnFormula1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnFormula1.Size = New System.Drawing.Size(129, 25)
        Me.BtnFormula1.TabIndex = 4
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
        Me.TexMulti.Location = New System.Drawing.Point(16, 240)
        Me.TexMulti.MaxLength = 200
        Me.TexMulti.Name = "TexMulti"
        Me.TexMulti.ReadOnly = True
        Me.TexMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexMulti.Size = New System.Drawing.Size(457, 20)
        Me.TexMulti.TabIndex = 1
        '
        'TexValor
        '
        Me.TexValor.AcceptsReturn = True
        Me.TexValor.BackColor = System.Drawing.SystemColors.Window
        Me.TexValor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValor.Location = New System.Drawing.Point(16, 312)
        Me.TexValor.MaxLength = 200
        Me.TexValor.Name = "TexValor"
        Me.TexValor.ReadOnly = True
        Me.TexValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValor.Size = New System.Drawing.Size(457, 20)
        Me.TexValor.TabIndex = 3
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(544, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 11
        Me.Image1.TabStop = False
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Location = New System.Drawing.Point(544, 88)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(32, 32)
        Me.Image2.TabIndex = 12
        Me.Image2.TabStop = False
        '
        'EqtMultiplicador
        '
        Me.EqtMultiplicador.AutoSize = True
        Me.EqtMultiplicador.BackColor = System.Drawing.SystemColors.Control
        Me.EqtMultiplicador.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtMultiplicador.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtMultiplicador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtMultiplicador.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtMultiplicador.Location = New System.Drawing.Point(16, 224)
        Me.EqtMultiplicador.Name = "EqtMultiplicador"
        Me.EqtMultiplicador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtMultiplicador.Size = New System.Drawing.Size(122, 14)
        Me.EqtMultiplicador.TabIndex = 9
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
        Me.EqtConceptoDisponible.Location = New System.Drawing.Point(16, 8)
        Me.EqtConceptoDisponible.Name = "EqtConceptoDisponible"
        Me.EqtConceptoDisponible.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtConceptoDisponible.Size = New System.Drawing.Size(115, 14)
        Me.EqtConceptoDisponible.TabIndex = 8
        Me.EqtConceptoDisponible.Text = "Conceptos a agregar :"
        '
        'EqtValor
        '
        Me.EqtValor.AutoSize = True
        Me.EqtValor.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValor.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValor.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtValor.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValor.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValor.Location = New System.Drawing.Point(16, 296)
        Me.EqtValor.Name = "EqtValor"
        Me.EqtValor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValor.Size = New System.Drawing.Size(103, 14)
        Me.EqtValor.TabIndex = 7
        Me.EqtValor.Text = "Valor a agregar en :"
        '
        'TblConceptoDisponible
        '
        Me.TblConceptoDisponible.HideSelection = False
        Me.TblConceptoDisponible.Location = New System.Drawing.Point(16, 24)
        Me.TblConceptoDisponible.MultiSelect = False
        Me.TblConceptoDisponible.Name = "TblConceptoDisponible"
        Me.TblConceptoDisponible.Size = New System.Drawing.Size(456, 192)
        Me.TblConceptoDisponible.TabIndex = 13
        Me.TblConceptoDisponible.UseCompatibleStateImageBehavior = False
        Me.TblConceptoDisponible.View = System.Windows.Forms.View.Details
        '
        'IAConcepto
        '
        Me.AcceptButton = Me.BtnAceptar
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(626, 421)
        Me.Controls.Add(Me.TblConceptoDisponible)
        Me.Controls.Add(Me.BtnAceptar)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnFormula0)
        Me.Controls.Add(Me.BtnFormula1)
        Me.Controls.Add(Me.TexMulti)
        Me.Controls.Add(Me.TexValor)
        Me.Controls.Add(Me.EqtMultiplicador)
        Me.Controls.Add(Me.EqtConceptoDisponible)
        Me.Controls.Add(Me.EqtValor)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Image2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IAConcepto"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Adicionar concepto"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
