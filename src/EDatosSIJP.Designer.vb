<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class EDatosSIJP
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Public WithEvents BtnListado As System.Windows.Forms.Button
    Public WithEvents BtnModificar As System.Windows.Forms.Button
    Public WithEvents BtnFormula As System.Windows.Forms.Button
    Public WithEvents TexValorNumerico As System.Windows.Forms.TextBox
    Public WithEvents TexValorAlfanumerico As System.Windows.Forms.TextBox
    Public WithEvents TexLargo As System.Windows.Forms.TextBox
    Public WithEvents TexInicio As System.Windows.Forms.TextBox
    Public WithEvents BtnSalir As System.Windows.Forms.Button
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents EqtValorNumerico As System.Windows.Forms.Label
    Public WithEvents EqtValorAlfanumerico As System.Windows.Forms.Label
    Public WithEvents EqtLargo As System.Windows.Forms.Label
    Public WithEvents EqtIncio As System.Windows.Forms.Label
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents BtnCImpresion As System.Windows.Forms.Button
    Friend WithEvents TblDato As System.Windows.Forms.ListView
    Friend WithEvents ChcPrevisualizar As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EDatosSIJP))
        Me.BtnListado = New System.Windows.Forms.Button
        Me.BtnModificar = New System.Windows.Forms.Button
        Me.BtnFormula = New System.Windows.Forms.Button
        Me.TexValorNumerico = New System.Windows.Forms.TextBox
        Me.TexValorAlfanumerico = New System.Windows.Forms.TextBox
        Me.TexLargo = New System.Windows.Forms.TextBox
        Me.TexInicio = New System.Windows.Forms.TextBox
        Me.BtnSalir = New System.Windows.Forms.Button
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.EqtValorNumerico = New System.Windows.Forms.Label
        Me.EqtValorAlfanumerico = New System.Windows.Forms.Label
        Me.EqtLargo = New System.Windows.Forms.Label
        Me.EqtIncio = New System.Windows.Forms.Label
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.PrintDocumento = New System.Drawing.Printing.PrintDocument
        Me.BtnCImpresion = New System.Windows.Forms.Button
        Me.TblDato = New System.Windows.Forms.ListView
        Me.ChcPrevisualizar = New System.Windows.Forms.CheckBox
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnListado
        '
        Me.BtnListado.BackColor = System.Drawing.SystemColors.Control
        Me.BtnListado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnListado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnListado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnListado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnListado.Location = New System.Drawing.Point(648, 136)
        Me.BtnListado.Name = "BtnListado"
        Me.BtnListado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnListado.Size = New System.Drawing.Size(97, 25)
        Me.BtnListado.TabIndex = 12
        Me.BtnListado.Text = "&Listados"
        Me.BtnListado.UseVisualStyleBackColor = False
        '
        'BtnModificar
        '
        Me.BtnModificar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnModificar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnModificar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnModificar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnModificar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnModificar.Location = New System.Drawing.Point(648, 48)
        Me.BtnModificar.Name = "BtnModificar"
        Me.BtnModificar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnModificar.Size = New System.Drawing.Size(97, 25)
        Me.BtnModificar.TabIndex = 11
        Me.BtnModificar.Text = "&Modificar datos"
        Me.BtnModificar.UseVisualStyleBackColor = False
        '
        'BtnFormula
        '
        Me.BtnFormula.BackColor = System.Drawing.SystemColors.Control
        Me.BtnFormula.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnFormula.Enabled = False
        Me.BtnFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFormula.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnFormula.Location = New System.Drawing.Point(536, 331)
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
        Me.TexValorNumerico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValorNumerico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValorNumerico.Location = New System.Drawing.Point(176, 336)
        Me.TexValorNumerico.MaxLength = 0
        Me.TexValorNumerico.Name = "TexValorNumerico"
        Me.TexValorNumerico.ReadOnly = True
        Me.TexValorNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValorNumerico.Size = New System.Drawing.Size(353, 20)
        Me.TexValorNumerico.TabIndex = 8
        '
        'TexValorAlfanumerico
        '
        Me.TexValorAlfanumerico.AcceptsReturn = True
        Me.TexValorAlfanumerico.BackColor = System.Drawing.SystemColors.Window
        Me.TexValorAlfanumerico.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexValorAlfanumerico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexValorAlfanumerico.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexValorAlfanumerico.Location = New System.Drawing.Point(176, 304)
        Me.TexValorAlfanumerico.MaxLength = 0
        Me.TexValorAlfanumerico.Name = "TexValorAlfanumerico"
        Me.TexValorAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexValorAlfanumerico.Size = New System.Drawing.Size(353, 20)
        Me.TexValorAlfanumerico.TabIndex = 4
        '
        'TexLargo
        '
        Me.TexLargo.AcceptsReturn = True
        Me.TexLargo.BackColor = System.Drawing.SystemColors.Window
        Me.TexLargo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexLargo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexLargo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexLargo.Location = New System.Drawing.Point(176, 272)
        Me.TexLargo.MaxLength = 0
        Me.TexLargo.Name = "TexLargo"
        Me.TexLargo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexLargo.Size = New System.Drawing.Size(129, 20)
        Me.TexLargo.TabIndex = 3
        '
        'TexInicio
        '
        Me.TexInicio.AcceptsReturn = True
        Me.TexInicio.BackColor = System.Drawing.SystemColors.Window
        Me.TexInicio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexInicio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexInicio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexInicio.Location = New System.Drawing.Point(176, 240)
        Me.TexInicio.MaxLength = 0
        Me.TexInicio.Name = "TexInicio"
        Me.TexInicio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexInicio.Size = New System.Drawing.Size(129, 20)
        Me.TexInicio.TabIndex = 2
        '
        'BtnSalir
        '
        Me.BtnSalir.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSalir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSalir.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnSalir.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnSalir.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSalir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSalir.Location = New System.Drawing.Point(648, 229)
        Me.BtnSalir.Name = "BtnSalir"
        Me.BtnSalir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSalir.Size = New System.Drawing.Size(97, 25)
        Me.BtnSalir.TabIndex = 1
        Me.BtnSalir.Text = "&Verificar y Salir"
        Me.BtnSalir.UseVisualStyleBackColor = False
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(679, 83)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 14
        Me.Image1.TabStop = False
        '
        'Image3
        '
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(680, 8)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 33)
        Me.Image3.TabIndex = 15
        Me.Image3.TabStop = False
        '
        'EqtValorNumerico
        '
        Me.EqtValorNumerico.AutoSize = True
        Me.EqtValorNumerico.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValorNumerico.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValorNumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtValorNumerico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValorNumerico.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValorNumerico.Location = New System.Drawing.Point(24, 336)
        Me.EqtValorNumerico.Name = "EqtValorNumerico"
        Me.EqtValorNumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValorNumerico.Size = New System.Drawing.Size(127, 14)
        Me.EqtValorNumerico.TabIndex = 9
        Me.EqtValorNumerico.Text = "Expresión Numérico (R) :"
        '
        'EqtValorAlfanumerico
        '
        Me.EqtValorAlfanumerico.AutoSize = True
        Me.EqtValorAlfanumerico.BackColor = System.Drawing.SystemColors.Control
        Me.EqtValorAlfanumerico.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtValorAlfanumerico.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtValorAlfanumerico.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtValorAlfanumerico.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtValorAlfanumerico.Location = New System.Drawing.Point(24, 304)
        Me.EqtValorAlfanumerico.Name = "EqtValorAlfanumerico"
        Me.EqtValorAlfanumerico.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtValorAlfanumerico.Size = New System.Drawing.Size(148, 14)
        Me.EqtValorAlfanumerico.TabIndex = 7
        Me.EqtValorAlfanumerico.Text = "Expresión Alfa numérico (R) :"
        '
        'EqtLargo
        '
        Me.EqtLargo.AutoSize = True
        Me.EqtLargo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtLargo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLargo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtLargo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLargo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLargo.Location = New System.Drawing.Point(24, 272)
        Me.EqtLargo.Name = "EqtLargo"
        Me.EqtLargo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLargo.Size = New System.Drawing.Size(41, 14)
        Me.EqtLargo.TabIndex = 6
        Me.EqtLargo.Text = "Largo :"
        '
        'EqtIncio
        '
        Me.EqtIncio.AutoSize = True
        Me.EqtIncio.BackColor = System.Drawing.SystemColors.Control
        Me.EqtIncio.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtIncio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtIncio.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtIncio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtIncio.Location = New System.Drawing.Point(24, 240)
        Me.EqtIncio.Name = "EqtIncio"
        Me.EqtIncio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtIncio.Size = New System.Drawing.Size(37, 14)
        Me.EqtIncio.TabIndex = 5
        Me.EqtIncio.Text = "Inicio :"
        '
        'Image2
        '
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Location = New System.Drawing.Point(680, 189)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(32, 32)
        Me.Image2.TabIndex = 16
        Me.Image2.TabStop = False
        '
        'BtnCImpresion
        '
        Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCImpresion.Location = New System.Drawing.Point(648, 120)
        Me.BtnCImpresion.Name = "BtnCImpresion"
        Me.BtnCImpresion.Size = New System.Drawing.Size(97, 16)
        Me.BtnCImpresion.TabIndex = 55
        Me.BtnCImpresion.Text = "Config. Imp."
        '
        'TblDato
        '
        Me.TblDato.HideSelection = False
        Me.TblDato.Location = New System.Drawing.Point(16, 16)
        Me.TblDato.MultiSelect = False
        Me.TblDato.Name = "TblDato"
        Me.TblDato.Size = New System.Drawing.Size(616, 208)
        Me.TblDato.TabIndex = 56
        Me.TblDato.UseCompatibleStateImageBehavior = False
        Me.TblDato.View = System.Windows.Forms.View.Details
        '
        'ChcPrevisualizar
        '
        Me.ChcPrevisualizar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizar.Location = New System.Drawing.Point(654, 163)
        Me.ChcPrevisualizar.Name = "ChcPrevisualizar"
        Me.ChcPrevisualizar.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizar.TabIndex = 163
        Me.ChcPrevisualizar.Text = "&Previsualizar"
        '
        'EDatosSIJP
        '
        Me.AcceptButton = Me.BtnModificar
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.BtnSalir
        Me.ClientSize = New System.Drawing.Size(772, 378)
        Me.Controls.Add(Me.ChcPrevisualizar)
        Me.Controls.Add(Me.TblDato)
        Me.Controls.Add(Me.BtnCImpresion)
        Me.Controls.Add(Me.BtnListado)
        Me.Controls.Add(Me.BtnModificar)
        Me.Controls.Add(Me.BtnFormula)
        Me.Controls.Add(Me.TexValorNumerico)
        Me.Controls.Add(Me.TexValorAlfanumerico)
        Me.Controls.Add(Me.TexLargo)
        Me.Controls.Add(Me.TexInicio)
        Me.Controls.Add(Me.EqtValorNumerico)
        Me.Controls.Add(Me.EqtValorAlfanumerico)
        Me.Controls.Add(Me.EqtLargo)
        Me.Controls.Add(Me.EqtIncio)
        Me.Controls.Add(Me.BtnSalir)
        Me.Controls.Add(Me.Image1)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.Image2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.Name = "EDatosSIJP"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Estructura de datos en archivo SICOSS"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
