<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Partial Class IClave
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

    Public WithEvents BtnCancelar As System.Windows.Forms.Button
    Public WithEvents BtnNumero9 As System.Windows.Forms.Button
    Public WithEvents BtnNumero8 As System.Windows.Forms.Button
    Public WithEvents BtnNumero7 As System.Windows.Forms.Button
    Public WithEvents BtnNumero6 As System.Windows.Forms.Button
    Public WithEvents BtnNumero5 As System.Windows.Forms.Button
    Public WithEvents BtnNumero4 As System.Windows.Forms.Button
    Public WithEvents BtnNumero3 As System.Windows.Forms.Button
    Public WithEvents BtnNumero2 As System.Windows.Forms.Button
    Public WithEvents BtnNumero1 As System.Windows.Forms.Button
    Public WithEvents BtnNumero0 As System.Windows.Forms.Button
    Public WithEvents BtnAceptar As System.Windows.Forms.Button
    Public WithEvents TexClave As System.Windows.Forms.TextBox
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    Public WithEvents EqtClaveDefecto As System.Windows.Forms.Label
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Public WithEvents EqtClave As System.Windows.Forms.Label
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents EqtNumero As System.Windows.Forms.Label
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IClave))
        Me.BtnCancelar = New System.Windows.Forms.Button
        Me.BtnNumero9 = New System.Windows.Forms.Button
        Me.BtnNumero8 = New System.Windows.Forms.Button
        Me.BtnNumero7 = New System.Windows.Forms.Button
        Me.BtnNumero6 = New System.Windows.Forms.Button
        Me.BtnNumero5 = New System.Windows.Forms.Button
        Me.BtnNumero4 = New System.Windows.Forms.Button
        Me.BtnNumero3 = New System.Windows.Forms.Button
        Me.BtnNumero2 = New System.Windows.Forms.Button
        Me.BtnNumero1 = New System.Windows.Forms.Button
        Me.BtnNumero0 = New System.Windows.Forms.Button
        Me.BtnAceptar = New System.Windows.Forms.Button
        Me.TexClave = New System.Windows.Forms.TextBox
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.EqtClaveDefecto = New System.Windows.Forms.Label
        Me.Image2 = New System.Windows.Forms.PictureBox
        Me.EqtClave = New System.Windows.Forms.Label
        Me.Image1 = New System.Windows.Forms.PictureBox
        Me.EqtNumero = New System.Windows.Forms.Label
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancelar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancelar.Location = New System.Drawing.Point(250, 120)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancelar.Size = New System.Drawing.Size(97, 25)
        Me.BtnCancelar.TabIndex = 14
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'BtnNumero9
        '
        Me.BtnNumero9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero9.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero9.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero9.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero9.Location = New System.Drawing.Point(168, 112)
        Me.BtnNumero9.Name = "BtnNumero9"
        Me.BtnNumero9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero9.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero9.TabIndex = 13
        Me.BtnNumero9.Text = "&9"
        Me.BtnNumero9.UseVisualStyleBackColor = False
        '
        'BtnNumero8
        '
        Me.BtnNumero8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero8.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero8.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero8.Location = New System.Drawing.Point(152, 112)
        Me.BtnNumero8.Name = "BtnNumero8"
        Me.BtnNumero8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero8.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero8.TabIndex = 12
        Me.BtnNumero8.Text = "&8"
        Me.BtnNumero8.UseVisualStyleBackColor = False
        '
        'BtnNumero7
        '
        Me.BtnNumero7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero7.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero7.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero7.Location = New System.Drawing.Point(136, 112)
        Me.BtnNumero7.Name = "BtnNumero7"
        Me.BtnNumero7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero7.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero7.TabIndex = 11
        Me.BtnNumero7.Text = "&7"
        Me.BtnNumero7.UseVisualStyleBackColor = False
        '
        'BtnNumero6
        '
        Me.BtnNumero6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero6.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero6.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero6.Location = New System.Drawing.Point(120, 112)
        Me.BtnNumero6.Name = "BtnNumero6"
        Me.BtnNumero6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero6.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero6.TabIndex = 10
        Me.BtnNumero6.Text = "&6"
        Me.BtnNumero6.UseVisualStyleBackColor = False
        '
        'BtnNumero5
        '
        Me.BtnNumero5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero5.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero5.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero5.Location = New System.Drawing.Point(104, 112)
        Me.BtnNumero5.Name = "BtnNumero5"
        Me.BtnNumero5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero5.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero5.TabIndex = 9
        Me.BtnNumero5.Text = "&5"
        Me.BtnNumero5.UseVisualStyleBackColor = False
        '
        'BtnNumero4
        '
        Me.BtnNumero4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero4.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero4.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero4.Location = New System.Drawing.Point(88, 112)
        Me.BtnNumero4.Name = "BtnNumero4"
        Me.BtnNumero4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero4.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero4.TabIndex = 8
        Me.BtnNumero4.Text = "&4"
        Me.BtnNumero4.UseVisualStyleBackColor = False
        '
        'BtnNumero3
        '
        Me.BtnNumero3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero3.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero3.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero3.Location = New System.Drawing.Point(72, 112)
        Me.BtnNumero3.Name = "BtnNumero3"
        Me.BtnNumero3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero3.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero3.TabIndex = 7
        Me.BtnNumero3.Text = "&3"
        Me.BtnNumero3.UseVisualStyleBackColor = False
        '
        'BtnNumero2
        '
        Me.BtnNumero2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero2.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero2.Location = New System.Drawing.Point(56, 112)
        Me.BtnNumero2.Name = "BtnNumero2"
        Me.BtnNumero2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero2.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero2.TabIndex = 6
        Me.BtnNumero2.Text = "&2"
        Me.BtnNumero2.UseVisualStyleBackColor = False
        '
        'BtnNumero1
        '
        Me.BtnNumero1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero1.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero1.Location = New System.Drawing.Point(40, 112)
        Me.BtnNumero1.Name = "BtnNumero1"
        Me.BtnNumero1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero1.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero1.TabIndex = 5
        Me.BtnNumero1.Text = "&1"
        Me.BtnNumero1.UseVisualStyleBackColor = False
        '
        'BtnNumero0
        '
        Me.BtnNumero0.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnNumero0.BackColor = System.Drawing.SystemColors.Control
        Me.BtnNumero0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnNumero0.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnNumero0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNumero0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnNumero0.Location = New System.Drawing.Point(24, 112)
        Me.BtnNumero0.Name = "BtnNumero0"
        Me.BtnNumero0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnNumero0.Size = New System.Drawing.Size(17, 25)
        Me.BtnNumero0.TabIndex = 4
        Me.BtnNumero0.Text = "&0"
        Me.BtnNumero0.UseVisualStyleBackColor = False
        '
        'BtnAceptar
        '
        Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAceptar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAceptar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAceptar.Location = New System.Drawing.Point(250, 48)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAceptar.Size = New System.Drawing.Size(97, 25)
        Me.BtnAceptar.TabIndex = 2
        Me.BtnAceptar.Text = "&Aceptar"
        Me.BtnAceptar.UseVisualStyleBackColor = False
        '
        'TexClave
        '
        Me.TexClave.AcceptsReturn = True
        Me.TexClave.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexClave.BackColor = System.Drawing.SystemColors.Window
        Me.TexClave.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexClave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexClave.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexClave.Location = New System.Drawing.Point(168, 32)
        Me.TexClave.MaxLength = 4
        Me.TexClave.Name = "TexClave"
        Me.TexClave.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.TexClave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexClave.Size = New System.Drawing.Size(67, 20)
        Me.TexClave.TabIndex = 0
        '
        'Image3
        '
        Me.Image3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(282, 80)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(32, 32)
        Me.Image3.TabIndex = 15
        Me.Image3.TabStop = False
        '
        'EqtClaveDefecto
        '
        Me.EqtClaveDefecto.AutoSize = True
        Me.EqtClaveDefecto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtClaveDefecto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtClaveDefecto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtClaveDefecto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtClaveDefecto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtClaveDefecto.Location = New System.Drawing.Point(48, 68)
        Me.EqtClaveDefecto.Name = "EqtClaveDefecto"
        Me.EqtClaveDefecto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtClaveDefecto.Size = New System.Drawing.Size(182, 14)
        Me.EqtClaveDefecto.TabIndex = 3
        Me.EqtClaveDefecto.Text = "Contraseña predeterminada : ""2222"""
        '
        'Image2
        '
        Me.Image2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image2.Location = New System.Drawing.Point(282, 8)
        Me.Image2.Name = "Image2"
        Me.Image2.Size = New System.Drawing.Size(32, 32)
        Me.Image2.TabIndex = 16
        Me.Image2.TabStop = False
        '
        'EqtClave
        '
        Me.EqtClave.AutoSize = True
        Me.EqtClave.BackColor = System.Drawing.SystemColors.Control
        Me.EqtClave.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtClave.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtClave.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtClave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtClave.Location = New System.Drawing.Point(48, 32)
        Me.EqtClave.Name = "EqtClave"
        Me.EqtClave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtClave.Size = New System.Drawing.Size(116, 14)
        Me.EqtClave.TabIndex = 1
        Me.EqtClave.Text = "Contraseña numérica :"
        '
        'Image1
        '
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
        Me.Image1.Location = New System.Drawing.Point(8, 24)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 17
        Me.Image1.TabStop = False
        '
        'EqtNumero
        '
        Me.EqtNumero.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.EqtNumero.AutoSize = True
        Me.EqtNumero.Location = New System.Drawing.Point(25, 96)
        Me.EqtNumero.Name = "EqtNumero"
        Me.EqtNumero.Size = New System.Drawing.Size(161, 14)
        Me.EqtNumero.TabIndex = 43
        Me.EqtNumero.Text = "Números contraseña numérica :"
        '
        'IClave
        '
        Me.AcceptButton = Me.BtnAceptar
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.CancelButton = Me.BtnCancelar
        Me.ClientSize = New System.Drawing.Size(364, 158)
        Me.Controls.Add(Me.EqtNumero)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.BtnNumero9)
        Me.Controls.Add(Me.BtnNumero8)
        Me.Controls.Add(Me.BtnNumero7)
        Me.Controls.Add(Me.BtnNumero6)
        Me.Controls.Add(Me.BtnNumero5)
        Me.Controls.Add(Me.BtnNumero4)
        Me.Controls.Add(Me.BtnNumero3)
        Me.Controls.Add(Me.BtnNumero2)
        Me.Controls.Add(Me.BtnNumero1)
        Me.Controls.Add(Me.BtnNumero0)
        Me.Controls.Add(Me.BtnAceptar)
        Me.Controls.Add(Me.TexClave)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.EqtClaveDefecto)
        Me.Controls.Add(Me.Image2)
        Me.Controls.Add(Me.EqtClave)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "IClave"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ingresar contraseña de acceso"
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
