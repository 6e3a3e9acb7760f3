<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MCentroCosto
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

    Public WithEvents BtnGuarDat As System.Windows.Forms.Button
    Public WithEvents DiseñoCentroCosto As System.Windows.Forms.GroupBox
    Public WithEvents TexCodigo As System.Windows.Forms.TextBox
    Public WithEvents EqtCodigo As System.Windows.Forms.Label
    Public WithEvents TexNombre As System.Windows.Forms.TextBox
    Public WithEvents TexObservacion As System.Windows.Forms.TextBox
    Public WithEvents EqtNombre As System.Windows.Forms.Label
    Public WithEvents EqtObservacion As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents CmbSeleccion As System.Windows.Forms.ComboBox
    Public WithEvents EqtSeleccion As System.Windows.Forms.Label
    Public WithEvents BtnEliminar As System.Windows.Forms.Button
    Public WithEvents Image7 As System.Windows.Forms.PictureBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnGuarDat = New System.Windows.Forms.Button
        Me.DiseñoCentroCosto = New System.Windows.Forms.GroupBox
        Me.TexCodigo = New System.Windows.Forms.TextBox
        Me.EqtCodigo = New System.Windows.Forms.Label
        Me.TexNombre = New System.Windows.Forms.TextBox
        Me.TexObservacion = New System.Windows.Forms.TextBox
        Me.EqtNombre = New System.Windows.Forms.Label
        Me.EqtObservacion = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.CmbSeleccion = New System.Windows.Forms.ComboBox
        Me.EqtSeleccion = New System.Windows.Forms.Label
        Me.BtnEliminar = New System.Windows.Forms.Button
        Me.Image7 = New System.Windows.Forms.PictureBox
        Me.DiseñoCentroCosto.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.BtnGuarDat.Location = New System.Drawing.Point(384, 48)
        Me.BtnGuarDat.Name = "BtnGuarDat"
        Me.BtnGuarDat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnGuarDat.Size = New System.Drawing.Size(97, 25)
        Me.BtnGuarDat.TabIndex = 4
        Me.BtnGuarDat.Text = "&Modificar datos"
        Me.BtnGuarDat.UseVisualStyleBackColor = False
        '
        'DiseñoCentroCosto
        '
        Me.DiseñoCentroCosto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DiseñoCentroCosto.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoCentroCosto.Controls.Add(Me.TexCodigo)
        Me.DiseñoCentroCosto.Controls.Add(Me.EqtCodigo)
        Me.DiseñoCentroCosto.Controls.Add(Me.TexNombre)
        Me.DiseñoCentroCosto.Controls.Add(Me.TexObservacion)
        Me.DiseñoCentroCosto.Controls.Add(Me.EqtNombre)
        Me.DiseñoCentroCosto.Controls.Add(Me.EqtObservacion)
        Me.DiseñoCentroCosto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoCentroCosto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoCentroCosto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoCentroCosto.Location = New System.Drawing.Point(9, 48)
        Me.DiseñoCentroCosto.Name = "DiseñoCentroCosto"
        Me.DiseñoCentroCosto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoCentroCosto.Size = New System.Drawing.Size(361, 193)
        Me.DiseñoCentroCosto.TabIndex = 17
        Me.DiseñoCentroCosto.TabStop = False
        Me.DiseñoCentroCosto.Text = "Centro de costos"
        '
        'TexCodigo
        '
        Me.TexCodigo.AcceptsReturn = True
        Me.TexCodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexCodigo.BackColor = System.Drawing.SystemColors.Window
        Me.TexCodigo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexCodigo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexCodigo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexCodigo.Location = New System.Drawing.Point(184, 87)
        Me.TexCodigo.MaxLength = 10
        Me.TexCodigo.Name = "TexCodigo"
        Me.TexCodigo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexCodigo.Size = New System.Drawing.Size(128, 20)
        Me.TexCodigo.TabIndex = 2
        '
        'EqtCodigo
        '
        Me.EqtCodigo.AutoSize = True
        Me.EqtCodigo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtCodigo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCodigo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtCodigo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCodigo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtCodigo.Location = New System.Drawing.Point(16, 87)
        Me.EqtCodigo.Name = "EqtCodigo"
        Me.EqtCodigo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCodigo.Size = New System.Drawing.Size(132, 14)
        Me.EqtCodigo.TabIndex = 8
        Me.EqtCodigo.Text = "Código Centro de costos :"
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
        Me.TexNombre.Location = New System.Drawing.Point(184, 32)
        Me.TexNombre.MaxLength = 50
        Me.TexNombre.Name = "TexNombre"
        Me.TexNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombre.Size = New System.Drawing.Size(160, 20)
        Me.TexNombre.TabIndex = 1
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
        Me.TexObservacion.Location = New System.Drawing.Point(16, 144)
        Me.TexObservacion.MaxLength = 100
        Me.TexObservacion.Name = "TexObservacion"
        Me.TexObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacion.Size = New System.Drawing.Size(192, 20)
        Me.TexObservacion.TabIndex = 3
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
        Me.EqtNombre.Size = New System.Drawing.Size(154, 14)
        Me.EqtNombre.TabIndex = 6
        Me.EqtNombre.Text = "Nombre Centro de costos (R) :"
        '
        'EqtObservacion
        '
        Me.EqtObservacion.AutoSize = True
        Me.EqtObservacion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacion.Location = New System.Drawing.Point(16, 128)
        Me.EqtObservacion.Name = "EqtObservacion"
        Me.EqtObservacion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacion.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacion.TabIndex = 5
        Me.EqtObservacion.Text = "Observaciones :"
        '
        'Image1
        '
        Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(416, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 18
        Me.Image1.TabStop = False
        '
        'CmbSeleccion
        '
        Me.CmbSeleccion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbSeleccion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSeleccion.Location = New System.Drawing.Point(144, 8)
        Me.CmbSeleccion.Name = "CmbSeleccion"
        Me.CmbSeleccion.Size = New System.Drawing.Size(224, 21)
        Me.CmbSeleccion.TabIndex = 0
        '
        'EqtSeleccion
        '
        Me.EqtSeleccion.AutoSize = True
        Me.EqtSeleccion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtSeleccion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtSeleccion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtSeleccion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtSeleccion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtSeleccion.Location = New System.Drawing.Point(16, 12)
        Me.EqtSeleccion.Name = "EqtSeleccion"
        Me.EqtSeleccion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtSeleccion.Size = New System.Drawing.Size(113, 14)
        Me.EqtSeleccion.TabIndex = 21
        Me.EqtSeleccion.Text = "Centro a seleccionar :"
        '
        'BtnEliminar
        '
        Me.BtnEliminar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnEliminar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnEliminar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnEliminar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnEliminar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEliminar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnEliminar.Location = New System.Drawing.Point(384, 128)
        Me.BtnEliminar.Name = "BtnEliminar"
        Me.BtnEliminar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnEliminar.Size = New System.Drawing.Size(97, 25)
        Me.BtnEliminar.TabIndex = 5
        Me.BtnEliminar.Text = "&Eliminar datos"
        Me.BtnEliminar.UseVisualStyleBackColor = False
        '
        'Image7
        '
        Me.Image7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image7.Location = New System.Drawing.Point(416, 88)
        Me.Image7.Name = "Image7"
        Me.Image7.Size = New System.Drawing.Size(32, 32)
        Me.Image7.TabIndex = 23
        Me.Image7.TabStop = False
        '
        'MCentroCosto
        '
        Me.AcceptButton = Me.BtnGuarDat
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(491, 262)
        Me.Controls.Add(Me.BtnEliminar)
        Me.Controls.Add(Me.Image7)
        Me.Controls.Add(Me.EqtSeleccion)
        Me.Controls.Add(Me.CmbSeleccion)
        Me.Controls.Add(Me.BtnGuarDat)
        Me.Controls.Add(Me.DiseñoCentroCosto)
        Me.Controls.Add(Me.Image1)
        Me.Name = "MCentroCosto"
        Me.Text = "Modificar/Eliminar Centro de costos"
        Me.DiseñoCentroCosto.ResumeLayout(False)
        Me.DiseñoCentroCosto.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
