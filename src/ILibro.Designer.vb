<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ILibro
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DisEncabezado = New System.Windows.Forms.GroupBox
        Me.ChcPrevisualizarEncabezado = New System.Windows.Forms.CheckBox
        Me.EqtHoja = New System.Windows.Forms.Label
        Me.TexHoja = New System.Windows.Forms.TextBox
        Me.EqtNumeracionEncabezado = New System.Windows.Forms.Label
        Me.TexNumeracionEncabezado = New System.Windows.Forms.TextBox
        Me.ChcNumeracionEncabezado = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.BtnEncabezado = New System.Windows.Forms.Button
        Me.Imagen1 = New System.Windows.Forms.PictureBox
        Me.DisLibro = New System.Windows.Forms.GroupBox
        Me.ChcPrevisualizarLibro = New System.Windows.Forms.CheckBox
        Me.DisNumeracion = New System.Windows.Forms.GroupBox
        Me.EqtNumeracion = New System.Windows.Forms.Label
        Me.TexNumeracion = New System.Windows.Forms.TextBox
        Me.ChcNumeracion = New System.Windows.Forms.CheckBox
        Me.ChcEncabezado = New System.Windows.Forms.CheckBox
        Me.BtnCImpresion = New System.Windows.Forms.Button
        Me.BtnLibro = New System.Windows.Forms.Button
        Me.Imagen2 = New System.Windows.Forms.PictureBox
        Me.PrintDocumento = New System.Drawing.Printing.PrintDocument
        Me.PrintDocumentoEncabezado = New System.Drawing.Printing.PrintDocument
        Me.DisEncabezado.SuspendLayout()
        CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisLibro.SuspendLayout()
        Me.DisNumeracion.SuspendLayout()
        CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DisEncabezado
        '
        Me.DisEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DisEncabezado.Controls.Add(Me.ChcPrevisualizarEncabezado)
        Me.DisEncabezado.Controls.Add(Me.EqtHoja)
        Me.DisEncabezado.Controls.Add(Me.TexHoja)
        Me.DisEncabezado.Controls.Add(Me.EqtNumeracionEncabezado)
        Me.DisEncabezado.Controls.Add(Me.TexNumeracionEncabezado)
        Me.DisEncabezado.Controls.Add(Me.ChcNumeracionEncabezado)
        Me.DisEncabezado.Controls.Add(Me.Button1)
        Me.DisEncabezado.Controls.Add(Me.BtnEncabezado)
        Me.DisEncabezado.Controls.Add(Me.Imagen1)
        Me.DisEncabezado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisEncabezado.Location = New System.Drawing.Point(16, 16)
        Me.DisEncabezado.Name = "DisEncabezado"
        Me.DisEncabezado.Size = New System.Drawing.Size(120, 264)
        Me.DisEncabezado.TabIndex = 56
        Me.DisEncabezado.TabStop = False
        Me.DisEncabezado.Text = "Impresión encabezado"
        '
        'ChcPrevisualizarEncabezado
        '
        Me.ChcPrevisualizarEncabezado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChcPrevisualizarEncabezado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizarEncabezado.Location = New System.Drawing.Point(24, 104)
        Me.ChcPrevisualizarEncabezado.Name = "ChcPrevisualizarEncabezado"
        Me.ChcPrevisualizarEncabezado.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizarEncabezado.TabIndex = 162
        Me.ChcPrevisualizarEncabezado.Text = "&Previsualizar"
        '
        'EqtHoja
        '
        Me.EqtHoja.AutoSize = True
        Me.EqtHoja.BackColor = System.Drawing.SystemColors.Control
        Me.EqtHoja.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtHoja.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtHoja.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtHoja.Location = New System.Drawing.Point(16, 200)
        Me.EqtHoja.Name = "EqtHoja"
        Me.EqtHoja.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtHoja.Size = New System.Drawing.Size(84, 14)
        Me.EqtHoja.TabIndex = 76
        Me.EqtHoja.Text = "Cantidad hojas :"
        '
        'TexHoja
        '
        Me.TexHoja.AcceptsReturn = True
        Me.TexHoja.BackColor = System.Drawing.SystemColors.Window
        Me.TexHoja.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexHoja.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexHoja.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexHoja.Location = New System.Drawing.Point(16, 216)
        Me.TexHoja.MaxLength = 5
        Me.TexHoja.Name = "TexHoja"
        Me.TexHoja.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexHoja.Size = New System.Drawing.Size(88, 20)
        Me.TexHoja.TabIndex = 4
        Me.TexHoja.Text = "1"
        Me.TexHoja.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'EqtNumeracionEncabezado
        '
        Me.EqtNumeracionEncabezado.AutoSize = True
        Me.EqtNumeracionEncabezado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumeracionEncabezado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumeracionEncabezado.Enabled = False
        Me.EqtNumeracionEncabezado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumeracionEncabezado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumeracionEncabezado.Location = New System.Drawing.Point(16, 168)
        Me.EqtNumeracionEncabezado.Name = "EqtNumeracionEncabezado"
        Me.EqtNumeracionEncabezado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumeracionEncabezado.Size = New System.Drawing.Size(48, 14)
        Me.EqtNumeracionEncabezado.TabIndex = 74
        Me.EqtNumeracionEncabezado.Text = "A partir :"
        '
        'TexNumeracionEncabezado
        '
        Me.TexNumeracionEncabezado.AcceptsReturn = True
        Me.TexNumeracionEncabezado.BackColor = System.Drawing.SystemColors.Window
        Me.TexNumeracionEncabezado.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumeracionEncabezado.Enabled = False
        Me.TexNumeracionEncabezado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumeracionEncabezado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumeracionEncabezado.Location = New System.Drawing.Point(64, 168)
        Me.TexNumeracionEncabezado.MaxLength = 5
        Me.TexNumeracionEncabezado.Name = "TexNumeracionEncabezado"
        Me.TexNumeracionEncabezado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumeracionEncabezado.Size = New System.Drawing.Size(41, 20)
        Me.TexNumeracionEncabezado.TabIndex = 3
        Me.TexNumeracionEncabezado.Text = "1"
        Me.TexNumeracionEncabezado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChcNumeracionEncabezado
        '
        Me.ChcNumeracionEncabezado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcNumeracionEncabezado.Location = New System.Drawing.Point(8, 144)
        Me.ChcNumeracionEncabezado.Name = "ChcNumeracionEncabezado"
        Me.ChcNumeracionEncabezado.Size = New System.Drawing.Size(104, 16)
        Me.ChcNumeracionEncabezado.TabIndex = 2
        Me.ChcNumeracionEncabezado.Text = "Con numeración"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button1.Location = New System.Drawing.Point(16, 56)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 16)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Config. Imp."
        '
        'BtnEncabezado
        '
        Me.BtnEncabezado.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEncabezado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEncabezado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEncabezado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEncabezado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEncabezado.Location = New System.Drawing.Point(16, 72)
        Me.BtnEncabezado.Name = "BtnEncabezado"
        Me.BtnEncabezado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEncabezado.Size = New System.Drawing.Size(89, 32)
        Me.BtnEncabezado.TabIndex = 1
        Me.BtnEncabezado.Text = "Imprimir &Encabezado"
        Me.BtnEncabezado.UseVisualStyleBackColor = False
        '
        'Imagen1
        '
        Me.Imagen1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen1.Location = New System.Drawing.Point(48, 24)
        Me.Imagen1.Name = "Imagen1"
        Me.Imagen1.Size = New System.Drawing.Size(32, 32)
        Me.Imagen1.TabIndex = 65
        Me.Imagen1.TabStop = False
        '
        'DisLibro
        '
        Me.DisLibro.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisLibro.Controls.Add(Me.ChcPrevisualizarLibro)
        Me.DisLibro.Controls.Add(Me.DisNumeracion)
        Me.DisLibro.Controls.Add(Me.BtnCImpresion)
        Me.DisLibro.Controls.Add(Me.BtnLibro)
        Me.DisLibro.Controls.Add(Me.Imagen2)
        Me.DisLibro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisLibro.Location = New System.Drawing.Point(152, 16)
        Me.DisLibro.Name = "DisLibro"
        Me.DisLibro.Size = New System.Drawing.Size(154, 264)
        Me.DisLibro.TabIndex = 57
        Me.DisLibro.TabStop = False
        Me.DisLibro.Text = "Impresión Libro de sueldos"
        '
        'ChcPrevisualizarLibro
        '
        Me.ChcPrevisualizarLibro.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChcPrevisualizarLibro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizarLibro.Location = New System.Drawing.Point(42, 104)
        Me.ChcPrevisualizarLibro.Name = "ChcPrevisualizarLibro"
        Me.ChcPrevisualizarLibro.Size = New System.Drawing.Size(88, 16)
        Me.ChcPrevisualizarLibro.TabIndex = 162
        Me.ChcPrevisualizarLibro.Text = "&Previsualizar"
        '
        'DisNumeracion
        '
        Me.DisNumeracion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisNumeracion.Controls.Add(Me.EqtNumeracion)
        Me.DisNumeracion.Controls.Add(Me.TexNumeracion)
        Me.DisNumeracion.Controls.Add(Me.ChcNumeracion)
        Me.DisNumeracion.Controls.Add(Me.ChcEncabezado)
        Me.DisNumeracion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisNumeracion.Location = New System.Drawing.Point(16, 144)
        Me.DisNumeracion.Name = "DisNumeracion"
        Me.DisNumeracion.Size = New System.Drawing.Size(122, 88)
        Me.DisNumeracion.TabIndex = 68
        Me.DisNumeracion.TabStop = False
        '
        'EqtNumeracion
        '
        Me.EqtNumeracion.AutoSize = True
        Me.EqtNumeracion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumeracion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumeracion.Enabled = False
        Me.EqtNumeracion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumeracion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumeracion.Location = New System.Drawing.Point(16, 48)
        Me.EqtNumeracion.Name = "EqtNumeracion"
        Me.EqtNumeracion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumeracion.Size = New System.Drawing.Size(48, 14)
        Me.EqtNumeracion.TabIndex = 71
        Me.EqtNumeracion.Text = "A partir :"
        '
        'TexNumeracion
        '
        Me.TexNumeracion.AcceptsReturn = True
        Me.TexNumeracion.BackColor = System.Drawing.SystemColors.Window
        Me.TexNumeracion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumeracion.Enabled = False
        Me.TexNumeracion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumeracion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumeracion.Location = New System.Drawing.Point(64, 48)
        Me.TexNumeracion.MaxLength = 5
        Me.TexNumeracion.Name = "TexNumeracion"
        Me.TexNumeracion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumeracion.Size = New System.Drawing.Size(41, 20)
        Me.TexNumeracion.TabIndex = 9
        Me.TexNumeracion.Text = "1"
        Me.TexNumeracion.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ChcNumeracion
        '
        Me.ChcNumeracion.Enabled = False
        Me.ChcNumeracion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcNumeracion.Location = New System.Drawing.Point(16, 24)
        Me.ChcNumeracion.Name = "ChcNumeracion"
        Me.ChcNumeracion.Size = New System.Drawing.Size(104, 16)
        Me.ChcNumeracion.TabIndex = 8
        Me.ChcNumeracion.Text = "Con numeración"
        '
        'ChcEncabezado
        '
        Me.ChcEncabezado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcEncabezado.Location = New System.Drawing.Point(8, 0)
        Me.ChcEncabezado.Name = "ChcEncabezado"
        Me.ChcEncabezado.Size = New System.Drawing.Size(104, 16)
        Me.ChcEncabezado.TabIndex = 7
        Me.ChcEncabezado.Text = "Con encabezado"
        '
        'BtnCImpresion
        '
        Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCImpresion.Location = New System.Drawing.Point(32, 56)
        Me.BtnCImpresion.Name = "BtnCImpresion"
        Me.BtnCImpresion.Size = New System.Drawing.Size(89, 16)
        Me.BtnCImpresion.TabIndex = 5
        Me.BtnCImpresion.Text = "Config. Imp."
        '
        'BtnLibro
        '
        Me.BtnLibro.BackColor = System.Drawing.SystemColors.Control
        Me.BtnLibro.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnLibro.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnLibro.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLibro.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnLibro.Location = New System.Drawing.Point(32, 72)
        Me.BtnLibro.Name = "BtnLibro"
        Me.BtnLibro.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnLibro.Size = New System.Drawing.Size(89, 32)
        Me.BtnLibro.TabIndex = 6
        Me.BtnLibro.Text = "Imprimir &Libro de sueldos"
        Me.BtnLibro.UseVisualStyleBackColor = False
        '
        'Imagen2
        '
        Me.Imagen2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen2.Location = New System.Drawing.Point(64, 24)
        Me.Imagen2.Name = "Imagen2"
        Me.Imagen2.Size = New System.Drawing.Size(32, 32)
        Me.Imagen2.TabIndex = 62
        Me.Imagen2.TabStop = False
        '
        'ILibro
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(318, 294)
        Me.Controls.Add(Me.DisLibro)
        Me.Controls.Add(Me.DisEncabezado)
        Me.MaximizeBox = False
        Me.Name = "ILibro"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Impresión Libro de sueldos"
        Me.DisEncabezado.ResumeLayout(False)
        Me.DisEncabezado.PerformLayout()
        CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisLibro.ResumeLayout(False)
        Me.DisNumeracion.ResumeLayout(False)
        Me.DisNumeracion.PerformLayout()
        CType(Me.Imagen2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DisEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents DisLibro As System.Windows.Forms.GroupBox
    Friend WithEvents BtnCImpresion As System.Windows.Forms.Button
    Public WithEvents BtnLibro As System.Windows.Forms.Button
    Friend WithEvents DisNumeracion As System.Windows.Forms.GroupBox
    Friend WithEvents ChcEncabezado As System.Windows.Forms.CheckBox
    Public WithEvents EqtNumeracion As System.Windows.Forms.Label
    Public WithEvents TexNumeracion As System.Windows.Forms.TextBox
    Friend WithEvents ChcNumeracion As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents BtnEncabezado As System.Windows.Forms.Button
    Public WithEvents EqtHoja As System.Windows.Forms.Label
    Public WithEvents TexHoja As System.Windows.Forms.TextBox
    Public WithEvents EqtNumeracionEncabezado As System.Windows.Forms.Label
    Public WithEvents TexNumeracionEncabezado As System.Windows.Forms.TextBox
    Friend WithEvents ChcNumeracionEncabezado As System.Windows.Forms.CheckBox
    Public WithEvents Imagen2 As System.Windows.Forms.PictureBox
    Public WithEvents Imagen1 As System.Windows.Forms.PictureBox
    Friend WithEvents PrintDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocumentoEncabezado As System.Drawing.Printing.PrintDocument
    Friend WithEvents ChcPrevisualizarLibro As System.Windows.Forms.CheckBox
    Friend WithEvents ChcPrevisualizarEncabezado As System.Windows.Forms.CheckBox
End Class
