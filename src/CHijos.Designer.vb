<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CHijos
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

    Public WithEvents TexNacimientoHijo As System.Windows.Forms.TextBox
    Public WithEvents TexNombreHijo As System.Windows.Forms.TextBox
    Public WithEvents TexObservacionHijo As System.Windows.Forms.TextBox
    Public WithEvents EqtNacimientoHijo As System.Windows.Forms.Label
    Public WithEvents EqtNombreHijo As System.Windows.Forms.Label
    Public WithEvents EqtFormatoNacimientoHijo As System.Windows.Forms.Label
    Public WithEvents EqtObservacionHijo As System.Windows.Forms.Label
    Public WithEvents DiseñoHijo As System.Windows.Forms.GroupBox
    Public WithEvents CmbEmpleado As System.Windows.Forms.ComboBox
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Public WithEvents DiseñoDocumentoHijo As System.Windows.Forms.GroupBox
    Public WithEvents TexNumeroHijo As System.Windows.Forms.TextBox
    Public WithEvents TexTipo As System.Windows.Forms.TextBox
    Public WithEvents EqtTipoDocumentoHijo As System.Windows.Forms.Label
    Public WithEvents EqtNumeroHijo As System.Windows.Forms.Label
    Friend WithEvents TblHijo As System.Windows.Forms.ListView
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CHijos))
        Me.DiseñoHijo = New System.Windows.Forms.GroupBox
        Me.TblHijo = New System.Windows.Forms.ListView
        Me.TexNacimientoHijo = New System.Windows.Forms.TextBox
        Me.TexNombreHijo = New System.Windows.Forms.TextBox
        Me.TexObservacionHijo = New System.Windows.Forms.TextBox
        Me.EqtNacimientoHijo = New System.Windows.Forms.Label
        Me.EqtNombreHijo = New System.Windows.Forms.Label
        Me.EqtFormatoNacimientoHijo = New System.Windows.Forms.Label
        Me.EqtObservacionHijo = New System.Windows.Forms.Label
        Me.CmbEmpleado = New System.Windows.Forms.ComboBox
        Me.EqtEmpleado = New System.Windows.Forms.Label
        Me.DiseñoDocumentoHijo = New System.Windows.Forms.GroupBox
        Me.TexNumeroHijo = New System.Windows.Forms.TextBox
        Me.TexTipo = New System.Windows.Forms.TextBox
        Me.EqtTipoDocumentoHijo = New System.Windows.Forms.Label
        Me.EqtNumeroHijo = New System.Windows.Forms.Label
        Me.DiseñoHijo.SuspendLayout()
        Me.DiseñoDocumentoHijo.SuspendLayout()
        Me.SuspendLayout()
        '
        'DiseñoHijo
        '
        Me.DiseñoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoHijo.Controls.Add(Me.DiseñoDocumentoHijo)
        Me.DiseñoHijo.Controls.Add(Me.TblHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.TexObservacionHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtNombreHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtFormatoNacimientoHijo)
        Me.DiseñoHijo.Controls.Add(Me.EqtObservacionHijo)
        Me.DiseñoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoHijo.Location = New System.Drawing.Point(8, 32)
        Me.DiseñoHijo.Name = "DiseñoHijo"
        Me.DiseñoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoHijo.Size = New System.Drawing.Size(609, 309)
        Me.DiseñoHijo.TabIndex = 2
        Me.DiseñoHijo.TabStop = False
        Me.DiseñoHijo.Text = "Hijos"
        '
        'TblHijo
        '
        Me.TblHijo.HideSelection = False
        Me.TblHijo.Location = New System.Drawing.Point(8, 32)
        Me.TblHijo.MultiSelect = False
        Me.TblHijo.Name = "TblHijo"
        Me.TblHijo.Size = New System.Drawing.Size(592, 120)
        Me.TblHijo.TabIndex = 12
        Me.TblHijo.UseCompatibleStateImageBehavior = False
        Me.TblHijo.View = System.Windows.Forms.View.Details
        '
        'TexNacimientoHijo
        '
        Me.TexNacimientoHijo.AcceptsReturn = True
        Me.TexNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexNacimientoHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNacimientoHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNacimientoHijo.Location = New System.Drawing.Point(248, 208)
        Me.TexNacimientoHijo.MaxLength = 10
        Me.TexNacimientoHijo.Name = "TexNacimientoHijo"
        Me.TexNacimientoHijo.ReadOnly = True
        Me.TexNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNacimientoHijo.Size = New System.Drawing.Size(65, 20)
        Me.TexNacimientoHijo.TabIndex = 3
        '
        'TexNombreHijo
        '
        Me.TexNombreHijo.AcceptsReturn = True
        Me.TexNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexNombreHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNombreHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNombreHijo.Location = New System.Drawing.Point(248, 176)
        Me.TexNombreHijo.MaxLength = 35
        Me.TexNombreHijo.Name = "TexNombreHijo"
        Me.TexNombreHijo.ReadOnly = True
        Me.TexNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNombreHijo.Size = New System.Drawing.Size(233, 20)
        Me.TexNombreHijo.TabIndex = 2
        '
        'TexObservacionHijo
        '
        Me.TexObservacionHijo.AcceptsReturn = True
        Me.TexObservacionHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexObservacionHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexObservacionHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexObservacionHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexObservacionHijo.Location = New System.Drawing.Point(152, 272)
        Me.TexObservacionHijo.MaxLength = 0
        Me.TexObservacionHijo.Name = "TexObservacionHijo"
        Me.TexObservacionHijo.ReadOnly = True
        Me.TexObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexObservacionHijo.Size = New System.Drawing.Size(449, 20)
        Me.TexObservacionHijo.TabIndex = 6
        '
        'EqtNacimientoHijo
        '
        Me.EqtNacimientoHijo.AutoSize = True
        Me.EqtNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNacimientoHijo.Location = New System.Drawing.Point(152, 208)
        Me.EqtNacimientoHijo.Name = "EqtNacimientoHijo"
        Me.EqtNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNacimientoHijo.Size = New System.Drawing.Size(97, 14)
        Me.EqtNacimientoHijo.TabIndex = 11
        Me.EqtNacimientoHijo.Text = "Fecha nacimiento :"
        '
        'EqtNombreHijo
        '
        Me.EqtNombreHijo.AutoSize = True
        Me.EqtNombreHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombreHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombreHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombreHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombreHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombreHijo.Location = New System.Drawing.Point(152, 176)
        Me.EqtNombreHijo.Name = "EqtNombreHijo"
        Me.EqtNombreHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombreHijo.Size = New System.Drawing.Size(86, 14)
        Me.EqtNombreHijo.TabIndex = 10
        Me.EqtNombreHijo.Text = "Nombre del hijo :"
        '
        'EqtFormatoNacimientoHijo
        '
        Me.EqtFormatoNacimientoHijo.AutoSize = True
        Me.EqtFormatoNacimientoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFormatoNacimientoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFormatoNacimientoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFormatoNacimientoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFormatoNacimientoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFormatoNacimientoHijo.Location = New System.Drawing.Point(320, 208)
        Me.EqtFormatoNacimientoHijo.Name = "EqtFormatoNacimientoHijo"
        Me.EqtFormatoNacimientoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFormatoNacimientoHijo.Size = New System.Drawing.Size(162, 14)
        Me.EqtFormatoNacimientoHijo.TabIndex = 9
        Me.EqtFormatoNacimientoHijo.Text = "Formato requerido : dd/mm/aaaa"
        '
        'EqtObservacionHijo
        '
        Me.EqtObservacionHijo.AutoSize = True
        Me.EqtObservacionHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtObservacionHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtObservacionHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtObservacionHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtObservacionHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtObservacionHijo.Location = New System.Drawing.Point(152, 256)
        Me.EqtObservacionHijo.Name = "EqtObservacionHijo"
        Me.EqtObservacionHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtObservacionHijo.Size = New System.Drawing.Size(87, 14)
        Me.EqtObservacionHijo.TabIndex = 7
        Me.EqtObservacionHijo.Text = "Observaciones :"
        '
        'CmbEmpleado
        '
        Me.CmbEmpleado.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleado.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleado.Location = New System.Drawing.Point(160, 8)
        Me.CmbEmpleado.Name = "CmbEmpleado"
        Me.CmbEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleado.Size = New System.Drawing.Size(313, 22)
        Me.CmbEmpleado.TabIndex = 0
        '
        'EqtEmpleado
        '
        Me.EqtEmpleado.AutoSize = True
        Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleado.Location = New System.Drawing.Point(16, 8)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleado.Size = New System.Drawing.Size(126, 14)
        Me.EqtEmpleado.TabIndex = 12
        Me.EqtEmpleado.Text = "Empleado seleccionado :"
        '
        'DiseñoDocumentoHijo
        '
        Me.DiseñoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.DiseñoDocumentoHijo.Controls.Add(Me.TexNumeroHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.TexTipo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtTipoDocumentoHijo)
        Me.DiseñoDocumentoHijo.Controls.Add(Me.EqtNumeroHijo)
        Me.DiseñoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DiseñoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DiseñoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DiseñoDocumentoHijo.Location = New System.Drawing.Point(6, 163)
        Me.DiseñoDocumentoHijo.Name = "DiseñoDocumentoHijo"
        Me.DiseñoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DiseñoDocumentoHijo.Size = New System.Drawing.Size(137, 129)
        Me.DiseñoDocumentoHijo.TabIndex = 13
        Me.DiseñoDocumentoHijo.TabStop = False
        Me.DiseñoDocumentoHijo.Text = "Documento"
        '
        'TexNumeroHijo
        '
        Me.TexNumeroHijo.AcceptsReturn = True
        Me.TexNumeroHijo.BackColor = System.Drawing.SystemColors.Control
        Me.TexNumeroHijo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexNumeroHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexNumeroHijo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexNumeroHijo.Location = New System.Drawing.Point(8, 96)
        Me.TexNumeroHijo.MaxLength = 12
        Me.TexNumeroHijo.Name = "TexNumeroHijo"
        Me.TexNumeroHijo.ReadOnly = True
        Me.TexNumeroHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexNumeroHijo.Size = New System.Drawing.Size(113, 20)
        Me.TexNumeroHijo.TabIndex = 5
        '
        'TexTipo
        '
        Me.TexTipo.AcceptsReturn = True
        Me.TexTipo.BackColor = System.Drawing.SystemColors.Control
        Me.TexTipo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexTipo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexTipo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexTipo.Location = New System.Drawing.Point(8, 48)
        Me.TexTipo.MaxLength = 0
        Me.TexTipo.Name = "TexTipo"
        Me.TexTipo.ReadOnly = True
        Me.TexTipo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexTipo.Size = New System.Drawing.Size(49, 20)
        Me.TexTipo.TabIndex = 4
        '
        'EqtTipoDocumentoHijo
        '
        Me.EqtTipoDocumentoHijo.AutoSize = True
        Me.EqtTipoDocumentoHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTipoDocumentoHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTipoDocumentoHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTipoDocumentoHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTipoDocumentoHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTipoDocumentoHijo.Location = New System.Drawing.Point(8, 32)
        Me.EqtTipoDocumentoHijo.Name = "EqtTipoDocumentoHijo"
        Me.EqtTipoDocumentoHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTipoDocumentoHijo.Size = New System.Drawing.Size(33, 14)
        Me.EqtTipoDocumentoHijo.TabIndex = 18
        Me.EqtTipoDocumentoHijo.Text = "Tipo :"
        '
        'EqtNumeroHijo
        '
        Me.EqtNumeroHijo.AutoSize = True
        Me.EqtNumeroHijo.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNumeroHijo.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNumeroHijo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNumeroHijo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNumeroHijo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNumeroHijo.Location = New System.Drawing.Point(16, 80)
        Me.EqtNumeroHijo.Name = "EqtNumeroHijo"
        Me.EqtNumeroHijo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNumeroHijo.Size = New System.Drawing.Size(50, 14)
        Me.EqtNumeroHijo.TabIndex = 17
        Me.EqtNumeroHijo.Text = "Número :"
        '
        'CHijos
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(634, 356)
        Me.Controls.Add(Me.DiseñoHijo)
        Me.Controls.Add(Me.CmbEmpleado)
        Me.Controls.Add(Me.EqtEmpleado)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.MaximizeBox = False
        Me.Name = "CHijos"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = "Consultar hijos"
        Me.DiseñoHijo.ResumeLayout(False)
        Me.DiseñoHijo.PerformLayout()
        Me.DiseñoDocumentoHijo.ResumeLayout(False)
        Me.DiseñoDocumentoHijo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
