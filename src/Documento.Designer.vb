<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Documento
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Public WithEvents BtnGuarDat As System.Windows.Forms.Button
    Public WithEvents TexDocumento8 As System.Windows.Forms.TextBox
    Public WithEvents TexDocumento7 As System.Windows.Forms.TextBox
    Public WithEvents TexDocumento6 As System.Windows.Forms.TextBox
    Public WithEvents EqtDoc3E As System.Windows.Forms.Label
    Public WithEvents EqtDoc2E As System.Windows.Forms.Label
    Public WithEvents EqtDoc1E As System.Windows.Forms.Label
    Public WithEvents DisEmpleador As System.Windows.Forms.GroupBox
    Public WithEvents TexDocumento5 As System.Windows.Forms.TextBox
    Public WithEvents TexDocumento4 As System.Windows.Forms.TextBox
    Public WithEvents TexDocumento3 As System.Windows.Forms.TextBox
    Public WithEvents TexDocumento2 As System.Windows.Forms.TextBox
    Public WithEvents TexDocumento1 As System.Windows.Forms.TextBox
    Public WithEvents EqtDocA As System.Windows.Forms.Label
    Public WithEvents EqtDoc4 As System.Windows.Forms.Label
    Public WithEvents EqtDoc3 As System.Windows.Forms.Label
    Public WithEvents EqtDoc2 As System.Windows.Forms.Label
    Public WithEvents EqtDoc1 As System.Windows.Forms.Label
    Public WithEvents DisEmpleado As System.Windows.Forms.GroupBox
    Public WithEvents Image7 As System.Windows.Forms.PictureBox
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Documento))
        Me.BtnGuarDat = New System.Windows.Forms.Button
        Me.DisEmpleador = New System.Windows.Forms.GroupBox
        Me.TexDocumento8 = New System.Windows.Forms.TextBox
        Me.TexDocumento7 = New System.Windows.Forms.TextBox
        Me.TexDocumento6 = New System.Windows.Forms.TextBox
        Me.EqtDoc3E = New System.Windows.Forms.Label
        Me.EqtDoc2E = New System.Windows.Forms.Label
        Me.EqtDoc1E = New System.Windows.Forms.Label
        Me.DisEmpleado = New System.Windows.Forms.GroupBox
        Me.TexDocumento5 = New System.Windows.Forms.TextBox
        Me.TexDocumento4 = New System.Windows.Forms.TextBox
        Me.TexDocumento3 = New System.Windows.Forms.TextBox
        Me.TexDocumento2 = New System.Windows.Forms.TextBox
        Me.TexDocumento1 = New System.Windows.Forms.TextBox
        Me.EqtDocA = New System.Windows.Forms.Label
        Me.EqtDoc4 = New System.Windows.Forms.Label
        Me.EqtDoc3 = New System.Windows.Forms.Label
        Me.EqtDoc2 = New System.Windows.Forms.Label
        Me.EqtDoc1 = New System.Windows.Forms.Label
        Me.Image7 = New System.Windows.Forms.PictureBox
        Me.DisEmpleador.SuspendLayout()
        Me.DisEmpleado.SuspendLayout()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnGuarDat
        '
        Me.BtnGuarDat.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnGuarDat.BackColor = System.Drawing.SystemColors.Control
        Me.BtnGuarDat.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnGuarDat.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnGuarDat.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGuarDat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnGuarDat.Location = New System.Drawing.Point(474, 61)
        Me.BtnGuarDat.Name = "BtnGuarDat"
        Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDat.Size = New System.Drawing.Size(105, 33)
        Me.BtnGuarDat.TabIndex = 2
        Me.BtnGuarDat.Text = "&Guardar datos"
        Me.BtnGuarDat.UseVisualStyleBackColor = False
        '
        'DisEmpleador
        '
        Me.DisEmpleador.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisEmpleador.BackColor = System.Drawing.SystemColors.Control
        Me.DisEmpleador.Controls.Add(Me.TexDocumento8)
        Me.DisEmpleador.Controls.Add(Me.TexDocumento7)
        Me.DisEmpleador.Controls.Add(Me.TexDocumento6)
        Me.DisEmpleador.Controls.Add(Me.EqtDoc3E)
        Me.DisEmpleador.Controls.Add(Me.EqtDoc2E)
        Me.DisEmpleador.Controls.Add(Me.EqtDoc1E)
        Me.DisEmpleador.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisEmpleador.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisEmpleador.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisEmpleador.Location = New System.Drawing.Point(200, 8)
        Me.DisEmpleador.Name = "DisEmpleador"
        Me.DisEmpleador.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisEmpleador.Size = New System.Drawing.Size(258, 217)
        Me.DisEmpleador.TabIndex = 1
        Me.DisEmpleador.TabStop = False
        Me.DisEmpleador.Text = "Empleador"
        '
        'TexDocumento8
        '
        Me.TexDocumento8.AcceptsReturn = True
        Me.TexDocumento8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexDocumento8.BackColor = System.Drawing.SystemColors.Window
        Me.TexDocumento8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDocumento8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDocumento8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDocumento8.Location = New System.Drawing.Point(88, 136)
        Me.TexDocumento8.MaxLength = 20
        Me.TexDocumento8.Name = "TexDocumento8"
        Me.TexDocumento8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDocumento8.Size = New System.Drawing.Size(154, 20)
        Me.TexDocumento8.TabIndex = 17
        '
        'TexDocumento7
        '
        Me.TexDocumento7.AcceptsReturn = True
        Me.TexDocumento7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexDocumento7.BackColor = System.Drawing.SystemColors.Window
        Me.TexDocumento7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDocumento7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDocumento7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDocumento7.Location = New System.Drawing.Point(88, 104)
        Me.TexDocumento7.MaxLength = 20
        Me.TexDocumento7.Name = "TexDocumento7"
        Me.TexDocumento7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDocumento7.Size = New System.Drawing.Size(154, 20)
        Me.TexDocumento7.TabIndex = 16
        '
        'TexDocumento6
        '
        Me.TexDocumento6.AcceptsReturn = True
        Me.TexDocumento6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexDocumento6.BackColor = System.Drawing.SystemColors.Window
        Me.TexDocumento6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDocumento6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDocumento6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDocumento6.Location = New System.Drawing.Point(88, 72)
        Me.TexDocumento6.MaxLength = 20
        Me.TexDocumento6.Name = "TexDocumento6"
        Me.TexDocumento6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDocumento6.Size = New System.Drawing.Size(154, 20)
        Me.TexDocumento6.TabIndex = 15
        '
        'EqtDoc3E
        '
        Me.EqtDoc3E.AutoSize = True
        Me.EqtDoc3E.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDoc3E.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDoc3E.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDoc3E.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDoc3E.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDoc3E.Location = New System.Drawing.Point(8, 136)
        Me.EqtDoc3E.Name = "EqtDoc3E"
        Me.EqtDoc3E.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDoc3E.Size = New System.Drawing.Size(76, 14)
        Me.EqtDoc3E.TabIndex = 14
        Me.EqtDoc3E.Text = "Documento 3 :"
        '
        'EqtDoc2E
        '
        Me.EqtDoc2E.AutoSize = True
        Me.EqtDoc2E.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDoc2E.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDoc2E.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDoc2E.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDoc2E.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDoc2E.Location = New System.Drawing.Point(8, 104)
        Me.EqtDoc2E.Name = "EqtDoc2E"
        Me.EqtDoc2E.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDoc2E.Size = New System.Drawing.Size(76, 14)
        Me.EqtDoc2E.TabIndex = 13
        Me.EqtDoc2E.Text = "Documento 2 :"
        '
        'EqtDoc1E
        '
        Me.EqtDoc1E.AutoSize = True
        Me.EqtDoc1E.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDoc1E.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDoc1E.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDoc1E.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDoc1E.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDoc1E.Location = New System.Drawing.Point(8, 72)
        Me.EqtDoc1E.Name = "EqtDoc1E"
        Me.EqtDoc1E.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDoc1E.Size = New System.Drawing.Size(76, 14)
        Me.EqtDoc1E.TabIndex = 12
        Me.EqtDoc1E.Text = "Documento 1 :"
        '
        'DisEmpleado
        '
        Me.DisEmpleado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DisEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.DisEmpleado.Controls.Add(Me.TexDocumento5)
        Me.DisEmpleado.Controls.Add(Me.TexDocumento4)
        Me.DisEmpleado.Controls.Add(Me.TexDocumento3)
        Me.DisEmpleado.Controls.Add(Me.TexDocumento2)
        Me.DisEmpleado.Controls.Add(Me.TexDocumento1)
        Me.DisEmpleado.Controls.Add(Me.EqtDocA)
        Me.DisEmpleado.Controls.Add(Me.EqtDoc4)
        Me.DisEmpleado.Controls.Add(Me.EqtDoc3)
        Me.DisEmpleado.Controls.Add(Me.EqtDoc2)
        Me.DisEmpleado.Controls.Add(Me.EqtDoc1)
        Me.DisEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisEmpleado.Location = New System.Drawing.Point(8, 8)
        Me.DisEmpleado.Name = "DisEmpleado"
        Me.DisEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisEmpleado.Size = New System.Drawing.Size(177, 217)
        Me.DisEmpleado.TabIndex = 0
        Me.DisEmpleado.TabStop = False
        Me.DisEmpleado.Text = "Empleado"
        '
        'TexDocumento5
        '
        Me.TexDocumento5.AcceptsReturn = True
        Me.TexDocumento5.BackColor = System.Drawing.SystemColors.Window
        Me.TexDocumento5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDocumento5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDocumento5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDocumento5.Location = New System.Drawing.Point(88, 184)
        Me.TexDocumento5.MaxLength = 6
        Me.TexDocumento5.Name = "TexDocumento5"
        Me.TexDocumento5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDocumento5.Size = New System.Drawing.Size(73, 20)
        Me.TexDocumento5.TabIndex = 18
        '
        'TexDocumento4
        '
        Me.TexDocumento4.AcceptsReturn = True
        Me.TexDocumento4.BackColor = System.Drawing.SystemColors.Window
        Me.TexDocumento4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDocumento4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDocumento4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDocumento4.Location = New System.Drawing.Point(88, 136)
        Me.TexDocumento4.MaxLength = 6
        Me.TexDocumento4.Name = "TexDocumento4"
        Me.TexDocumento4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDocumento4.Size = New System.Drawing.Size(73, 20)
        Me.TexDocumento4.TabIndex = 11
        '
        'TexDocumento3
        '
        Me.TexDocumento3.AcceptsReturn = True
        Me.TexDocumento3.BackColor = System.Drawing.SystemColors.Window
        Me.TexDocumento3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDocumento3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDocumento3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDocumento3.Location = New System.Drawing.Point(88, 104)
        Me.TexDocumento3.MaxLength = 6
        Me.TexDocumento3.Name = "TexDocumento3"
        Me.TexDocumento3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDocumento3.Size = New System.Drawing.Size(73, 20)
        Me.TexDocumento3.TabIndex = 10
        '
        'TexDocumento2
        '
        Me.TexDocumento2.AcceptsReturn = True
        Me.TexDocumento2.BackColor = System.Drawing.SystemColors.Window
        Me.TexDocumento2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDocumento2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDocumento2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDocumento2.Location = New System.Drawing.Point(88, 72)
        Me.TexDocumento2.MaxLength = 6
        Me.TexDocumento2.Name = "TexDocumento2"
        Me.TexDocumento2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDocumento2.Size = New System.Drawing.Size(73, 20)
        Me.TexDocumento2.TabIndex = 9
        '
        'TexDocumento1
        '
        Me.TexDocumento1.AcceptsReturn = True
        Me.TexDocumento1.BackColor = System.Drawing.SystemColors.Window
        Me.TexDocumento1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexDocumento1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexDocumento1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexDocumento1.Location = New System.Drawing.Point(88, 40)
        Me.TexDocumento1.MaxLength = 6
        Me.TexDocumento1.Name = "TexDocumento1"
        Me.TexDocumento1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexDocumento1.Size = New System.Drawing.Size(73, 20)
        Me.TexDocumento1.TabIndex = 8
        '
        'EqtDocA
        '
        Me.EqtDocA.AutoSize = True
        Me.EqtDocA.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDocA.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDocA.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDocA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDocA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDocA.Location = New System.Drawing.Point(8, 184)
        Me.EqtDocA.Name = "EqtDocA"
        Me.EqtDocA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDocA.Size = New System.Drawing.Size(76, 14)
        Me.EqtDocA.TabIndex = 19
        Me.EqtDocA.Text = "Documento A :"
        '
        'EqtDoc4
        '
        Me.EqtDoc4.AutoSize = True
        Me.EqtDoc4.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDoc4.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDoc4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDoc4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDoc4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDoc4.Location = New System.Drawing.Point(8, 136)
        Me.EqtDoc4.Name = "EqtDoc4"
        Me.EqtDoc4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDoc4.Size = New System.Drawing.Size(76, 14)
        Me.EqtDoc4.TabIndex = 7
        Me.EqtDoc4.Text = "Documento 4 :"
        '
        'EqtDoc3
        '
        Me.EqtDoc3.AutoSize = True
        Me.EqtDoc3.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDoc3.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDoc3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDoc3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDoc3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDoc3.Location = New System.Drawing.Point(8, 104)
        Me.EqtDoc3.Name = "EqtDoc3"
        Me.EqtDoc3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDoc3.Size = New System.Drawing.Size(76, 14)
        Me.EqtDoc3.TabIndex = 6
        Me.EqtDoc3.Text = "Documento 3 :"
        '
        'EqtDoc2
        '
        Me.EqtDoc2.AutoSize = True
        Me.EqtDoc2.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDoc2.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDoc2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDoc2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDoc2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDoc2.Location = New System.Drawing.Point(8, 72)
        Me.EqtDoc2.Name = "EqtDoc2"
        Me.EqtDoc2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDoc2.Size = New System.Drawing.Size(76, 14)
        Me.EqtDoc2.TabIndex = 5
        Me.EqtDoc2.Text = "Documento 2 :"
        '
        'EqtDoc1
        '
        Me.EqtDoc1.AutoSize = True
        Me.EqtDoc1.BackColor = System.Drawing.SystemColors.Control
        Me.EqtDoc1.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDoc1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtDoc1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDoc1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtDoc1.Location = New System.Drawing.Point(8, 40)
        Me.EqtDoc1.Name = "EqtDoc1"
        Me.EqtDoc1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDoc1.Size = New System.Drawing.Size(76, 14)
        Me.EqtDoc1.TabIndex = 4
        Me.EqtDoc1.Text = "Documento 1 :"
        '
        'Image7
        '
        Me.Image7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Location = New System.Drawing.Point(508, 23)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.TabIndex = 22
        Me.Image7.TabStop = False
        '
        'Documento
        '
        Me.AcceptButton = Me.BtnGuarDat
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(600, 264)
        Me.Controls.Add(Me.BtnGuarDat)
        Me.Controls.Add(Me.DisEmpleador)
        Me.Controls.Add(Me.DisEmpleado)
        Me.Controls.Add(Me.Image7)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "Documento"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Documentación"
        Me.DisEmpleador.ResumeLayout(False)
        Me.DisEmpleador.PerformLayout()
        Me.DisEmpleado.ResumeLayout(False)
        Me.DisEmpleado.PerformLayout()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#Region "Enventos que generaba el formulario"
    Sub New()
        MyBase.New()

        'Esta llamada es necesaria para el diseñador.
        InitializeComponent()
    End Sub

#End Region

End Class
