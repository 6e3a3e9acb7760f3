<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class MCategoria
#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub
    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents CmbCategoria As System.Windows.Forms.ComboBox
    Public WithEvents TexObservacion As System.Windows.Forms.TextBox
    Public WithEvents TexNombre As System.Windows.Forms.TextBox
    Public WithEvents EqtObservacion As System.Windows.Forms.Label
    Public WithEvents EqtNombre As System.Windows.Forms.Label
    Public WithEvents DiseñoCategoria As System.Windows.Forms.GroupBox
    Public WithEvents BtnGuarDat As System.Windows.Forms.Button
    Public WithEvents Image7 As System.Windows.Forms.PictureBox
    Public WithEvents EqtCategoria As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MCategoria))
        Me.BtnEliminar = New System.Windows.Forms.Button
        Me.CmbCategoria = New System.Windows.Forms.ComboBox
        Me.DiseñoCategoria = New System.Windows.Forms.GroupBox
        Me.TexObservacion = New System.Windows.Forms.TextBox
        Me.TexNombre = New System.Windows.Forms.TextBox
        Me.EqtObservacion = New System.Windows.Forms.Label
        Me.EqtNombre = New System.Windows.Forms.Label
        Me.BtnGuarDat = New System.Windows.Forms.Button
        Me.Image7 = New System.Windows.Forms.PictureBox
        Me.EqtCategoria = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.DiseñoCategoria.SuspendLayout()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.BtnEliminar.Location = New System.Drawing.Point(384, 120)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(97, 25)
        Me.BtnEliminar.TabIndex = 9
        Me.BtnEliminar.Text = "&Eliminar datos"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'CmbCategoria
        '
        Me.CmbCategoria.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbCategoria.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCategoria.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCategoria.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCategoria.Location = New System.Drawing.Point(152, 16)
        Me.CmbCategoria.Name = "CmbCategoria"
        Me.CmbCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCategoria.Size = New System.Drawing.Size(193, 22)
        Me.CmbCategoria.TabIndex = 8
        '
        'DiseñoCategoria
        '
        Me.DiseñoCategoria.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DiseñoCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoCategoria.Controls.Add(Me.TexObservacion)
        Me.DiseñoCategoria.Controls.Add(Me.TexNombre)
        Me.DiseñoCategoria.Controls.Add(Me.EqtObservacion)
        Me.DiseñoCategoria.Controls.Add(Me.EqtNombre)
        Me.DiseñoCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoCategoria.Location = New System.Drawing.Point(8, 40)
        Me.DiseñoCategoria.Name = "DiseñoCategoria"
        Me.DiseñoCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoCategoria.Size = New System.Drawing.Size(361, 193)
        Me.DiseñoCategoria.TabIndex = 2
        Me.DiseñoCategoria.TabStop = False
        Me.DiseñoCategoria.Text = "Categoría"
        '
        'TexObservacion
        '
        Me.TexObservacion.AcceptsReturn = True
        Me.TexObservacion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexObservacion.BackColor = System.Drawing.SystemColors.Window
        Me.TexObservacion.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacion.Location = New System.Drawing.Point(16, 88)
        Me.TexObservacion.MaxLength = 50
        Me.TexObservacion.Name = "TexObservacion"
        Me.TexObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacion.Size = New System.Drawing.Size(329, 20)
        Me.TexObservacion.TabIndex = 4
        '
        'TexNombre
        '
        Me.TexNombre.AcceptsReturn = True
        Me.TexNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexNombre.BackColor = System.Drawing.SystemColors.Window
        Me.TexNombre.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombre.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombre.Location = New System.Drawing.Point(96, 32)
        Me.TexNombre.MaxLength = 20
        Me.TexNombre.Name = "TexNombre"
        Me.TexNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombre.Size = New System.Drawing.Size(248, 20)
        Me.TexNombre.TabIndex = 3
        '
        'EqtObservacion
        '
        Me.EqtObservacion.AutoSize = True
        Me.EqtObservacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacion.Location = New System.Drawing.Point(16, 72)
        Me.EqtObservacion.Name = "EqtObservacion"
        Me.EqtObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacion.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacion.TabIndex = 6
        Me.EqtObservacion.Text = "Observaciones :"
        '
        'EqtNombre
        '
        Me.EqtNombre.AutoSize = True
        Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombre.Location = New System.Drawing.Point(16, 32)
        Me.EqtNombre.Name = "EqtNombre"
        Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombre.Size = New System.Drawing.Size(68, 14)
        Me.EqtNombre.TabIndex = 5
        Me.EqtNombre.Text = "Nombre (R) :"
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
        Me.BtnGuarDat.Location = New System.Drawing.Point(384, 48)
        Me.BtnGuarDat.Name = "BtnGuarDat"
        Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDat.Size = New System.Drawing.Size(97, 25)
        Me.BtnGuarDat.TabIndex = 0
        Me.BtnGuarDat.Text = "&Modificar datos"
        Me.BtnGuarDat.UseVisualStyleBackColor = False
        '
        'Image7
        '
        Me.Image7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Location = New System.Drawing.Point(416, 80)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.TabIndex = 11
        Me.Image7.TabStop = False
        '
        'EqtCategoria
        '
        Me.EqtCategoria.AutoSize = True
        Me.EqtCategoria.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCategoria.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCategoria.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCategoria.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCategoria.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCategoria.Location = New System.Drawing.Point(8, 16)
        Me.EqtCategoria.Name = "EqtCategoria"
        Me.EqtCategoria.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCategoria.Size = New System.Drawing.Size(133, 14)
        Me.EqtCategoria.TabIndex = 7
        Me.EqtCategoria.Text = "Categorías a seleccionar :"
        '
        'Image1
        '
        Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(416, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 13
        Me.Image1.TabStop = False
        '
        'MCategoria
        '
        Me.AcceptButton = Me.BtnGuarDat
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(491, 252)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.CmbCategoria)
        Me.Controls.Add(Me.DiseñoCategoria)
        Me.Controls.Add(Me.BtnGuarDat)
        Me.Controls.Add(Me.Image7)
        Me.Controls.Add(Me.EqtCategoria)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "MCategoria"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Modificar/Eliminar categorías"
        Me.DiseñoCategoria.ResumeLayout(False)
        Me.DiseñoCategoria.PerformLayout()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
