<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TDEmpresa
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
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
        Me.EqtEmpleadorOrigen = New System.Windows.Forms.Label()
        Me.CmbEmpleadorOrigen = New System.Windows.Forms.ComboBox()
        Me.EqtEmpleadorDestino = New System.Windows.Forms.Label()
        Me.CmbEmpleadorDestino = New System.Windows.Forms.ComboBox()
        Me.ListaTbl = New System.Windows.Forms.ListBox()
        Me.EqtTbl = New System.Windows.Forms.Label()
        Me.BtnTransferir = New System.Windows.Forms.Button()
        Me.Imagen1 = New System.Windows.Forms.PictureBox()
        CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EqtEmpleadorOrigen
        '
        Me.EqtEmpleadorOrigen.AutoSize = True
        Me.EqtEmpleadorOrigen.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleadorOrigen.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleadorOrigen.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleadorOrigen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleadorOrigen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleadorOrigen.Location = New System.Drawing.Point(24, 16)
        Me.EqtEmpleadorOrigen.Name = "EqtEmpleadorOrigen"
        Me.EqtEmpleadorOrigen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleadorOrigen.Size = New System.Drawing.Size(88, 14)
        Me.EqtEmpleadorOrigen.TabIndex = 29
        Me.EqtEmpleadorOrigen.Text = "Empresa origen :"
        '
        'CmbEmpleadorOrigen
        '
        Me.CmbEmpleadorOrigen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbEmpleadorOrigen.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleadorOrigen.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleadorOrigen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleadorOrigen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleadorOrigen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleadorOrigen.Location = New System.Drawing.Point(16, 32)
        Me.CmbEmpleadorOrigen.Name = "CmbEmpleadorOrigen"
        Me.CmbEmpleadorOrigen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleadorOrigen.Size = New System.Drawing.Size(272, 22)
        Me.CmbEmpleadorOrigen.Sorted = True
        Me.CmbEmpleadorOrigen.TabIndex = 0
        '
        'EqtEmpleadorDestino
        '
        Me.EqtEmpleadorDestino.AutoSize = True
        Me.EqtEmpleadorDestino.BackColor = System.Drawing.SystemColors.Control
        Me.EqtEmpleadorDestino.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpleadorDestino.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtEmpleadorDestino.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpleadorDestino.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEmpleadorDestino.Location = New System.Drawing.Point(24, 64)
        Me.EqtEmpleadorDestino.Name = "EqtEmpleadorDestino"
        Me.EqtEmpleadorDestino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpleadorDestino.Size = New System.Drawing.Size(93, 14)
        Me.EqtEmpleadorDestino.TabIndex = 31
        Me.EqtEmpleadorDestino.Text = "Empresa destino :"
        '
        'CmbEmpleadorDestino
        '
        Me.CmbEmpleadorDestino.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CmbEmpleadorDestino.BackColor = System.Drawing.SystemColors.Window
        Me.CmbEmpleadorDestino.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbEmpleadorDestino.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbEmpleadorDestino.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbEmpleadorDestino.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbEmpleadorDestino.Location = New System.Drawing.Point(16, 80)
        Me.CmbEmpleadorDestino.Name = "CmbEmpleadorDestino"
        Me.CmbEmpleadorDestino.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbEmpleadorDestino.Size = New System.Drawing.Size(272, 22)
        Me.CmbEmpleadorDestino.Sorted = True
        Me.CmbEmpleadorDestino.TabIndex = 1
        '
        'ListaTbl
        '
        Me.ListaTbl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListaTbl.HorizontalScrollbar = True
        Me.ListaTbl.Items.AddRange(New Object() {"Campos variables SICOSS", "Categorías", "Conceptos", "Empleados"})
        Me.ListaTbl.Location = New System.Drawing.Point(16, 128)
        Me.ListaTbl.Name = "ListaTbl"
        Me.ListaTbl.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListaTbl.Size = New System.Drawing.Size(272, 160)
        Me.ListaTbl.Sorted = True
        Me.ListaTbl.TabIndex = 2
        '
        'EqtTbl
        '
        Me.EqtTbl.AutoSize = True
        Me.EqtTbl.BackColor = System.Drawing.SystemColors.Control
        Me.EqtTbl.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtTbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtTbl.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtTbl.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtTbl.Location = New System.Drawing.Point(24, 112)
        Me.EqtTbl.Name = "EqtTbl"
        Me.EqtTbl.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtTbl.Size = New System.Drawing.Size(172, 14)
        Me.EqtTbl.TabIndex = 33
        Me.EqtTbl.Text = "Tipo de datos completos a copiar :"
        '
        'BtnTransferir
        '
        Me.BtnTransferir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnTransferir.BackColor = System.Drawing.SystemColors.Control
        Me.BtnTransferir.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnTransferir.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnTransferir.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTransferir.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnTransferir.Location = New System.Drawing.Point(304, 48)
        Me.BtnTransferir.Name = "BtnTransferir"
        Me.BtnTransferir.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnTransferir.Size = New System.Drawing.Size(96, 32)
        Me.BtnTransferir.TabIndex = 3
        Me.BtnTransferir.Text = "&Transferir datos"
        Me.BtnTransferir.UseVisualStyleBackColor = False
        '
        'Imagen1
        '
        Me.Imagen1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Imagen1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Imagen1.Location = New System.Drawing.Point(336, 8)
        Me.Imagen1.Name = "Imagen1"
        Me.Imagen1.Size = New System.Drawing.Size(32, 32)
        Me.Imagen1.TabIndex = 59
        Me.Imagen1.TabStop = False
        '
        'TDEmpresa
        '
        Me.AcceptButton = Me.BtnTransferir
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(416, 302)
        Me.Controls.Add(Me.BtnTransferir)
        Me.Controls.Add(Me.Imagen1)
        Me.Controls.Add(Me.EqtTbl)
        Me.Controls.Add(Me.EqtEmpleadorDestino)
        Me.Controls.Add(Me.EqtEmpleadorOrigen)
        Me.Controls.Add(Me.ListaTbl)
        Me.Controls.Add(Me.CmbEmpleadorDestino)
        Me.Controls.Add(Me.CmbEmpleadorOrigen)
        Me.Name = "TDEmpresa"
        Me.Text = "Transferir datos entre empresas"
        CType(Me.Imagen1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents EqtEmpleadorOrigen As System.Windows.Forms.Label
    Public WithEvents CmbEmpleadorOrigen As System.Windows.Forms.ComboBox
    Public WithEvents EqtEmpleadorDestino As System.Windows.Forms.Label
    Public WithEvents CmbEmpleadorDestino As System.Windows.Forms.ComboBox
    Public WithEvents EqtTbl As System.Windows.Forms.Label
    Friend WithEvents ListaTbl As System.Windows.Forms.ListBox
    Public WithEvents Imagen1 As System.Windows.Forms.PictureBox
    Public WithEvents BtnTransferir As System.Windows.Forms.Button
End Class
