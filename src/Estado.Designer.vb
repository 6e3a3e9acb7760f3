<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Estado
#Region "Código generado por el Diseñador de Windows Forms "
    Public Sub New()
        MyBase.New()

        'Llamada requerida por el Diseñador de Windows Forms.
        InitializeComponent()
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
    Public WithEvents EqtNombre As System.Windows.Forms.Label
    Public WithEvents EqtEmpleado As System.Windows.Forms.Label
    Public WithEvents EqtEstado As System.Windows.Forms.Label
    Public WithEvents DisEstado As System.Windows.Forms.GroupBox
    Public WithEvents BtnCancelar As System.Windows.Forms.Button
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DisEstado = New System.Windows.Forms.GroupBox()
        Me.EqtNombre = New System.Windows.Forms.Label()
        Me.EqtEmpleado = New System.Windows.Forms.Label()
        Me.EqtEstado = New System.Windows.Forms.Label()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.DisEstado.SuspendLayout()
        Me.SuspendLayout()
        '
        'DisEstado
        '
        Me.DisEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DisEstado.BackColor = System.Drawing.SystemColors.Control
        Me.DisEstado.Controls.Add(Me.EqtNombre)
        Me.DisEstado.Controls.Add(Me.EqtEmpleado)
        Me.DisEstado.Controls.Add(Me.EqtEstado)
        Me.DisEstado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisEstado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisEstado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisEstado.Location = New System.Drawing.Point(8, 8)
        Me.DisEstado.Name = "DisEstado"
        Me.DisEstado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisEstado.Size = New System.Drawing.Size(313, 113)
        Me.DisEstado.TabIndex = 1
        Me.DisEstado.TabStop = False
        '
        'EqtNombre
        '
        Me.EqtNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtNombre.BackColor = System.Drawing.SystemColors.Control
        Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombre.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombre.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtNombre.Location = New System.Drawing.Point(88, 72)
        Me.EqtNombre.Name = "EqtNombre"
        Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombre.Size = New System.Drawing.Size(216, 23)
        Me.EqtNombre.TabIndex = 4
        '
        'EqtEmpleado
        '
        Me.EqtEmpleado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleado.Location = New System.Drawing.Point(16, 72)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleado.Size = New System.Drawing.Size(57, 17)
        Me.EqtEmpleado.TabIndex = 3
        Me.EqtEmpleado.Text = "Empleado :"
        '
        'EqtEstado
        '
        Me.EqtEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtEstado.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEstado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEstado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEstado.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEstado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEstado.Location = New System.Drawing.Point(16, 24)
        Me.EqtEstado.Name = "EqtEstado"
        Me.EqtEstado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEstado.Size = New System.Drawing.Size(288, 16)
        Me.EqtEstado.TabIndex = 2
        Me.EqtEstado.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancelar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancelar.Location = New System.Drawing.Point(120, 136)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancelar.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancelar.TabIndex = 0
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'Estado
        '
        Me.AcceptButton = Me.BtnCancelar
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(330, 172)
        Me.ControlBox = False
        Me.Controls.Add(Me.DisEstado)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Estado"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estado.."
        Me.DisEstado.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
