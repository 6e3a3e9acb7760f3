<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Version
#Region "Código generado por el Diseñador de Windows Forms "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Version))
        Me.aceptar = New System.Windows.Forms.Button
        Me.EqtEmpresa = New System.Windows.Forms.Label
        Me.EqtEstado = New System.Windows.Forms.Label
        Me.EqtLugar = New System.Windows.Forms.Label
        Me.EqtVersion = New System.Windows.Forms.Label
        Me.EqtDerecho = New System.Windows.Forms.Label
        Me.EqtNombre = New System.Windows.Forms.Label
        Me.EqtCopy = New System.Windows.Forms.Label
        Me.EqtPrograma = New System.Windows.Forms.Label
        Me.EqtLeyendaMSN = New System.Windows.Forms.Label
        Me.VnlURL = New System.Windows.Forms.LinkLabel
        Me.VnlURLVentaTec = New System.Windows.Forms.LinkLabel
        Me.VnlEmailPropio = New System.Windows.Forms.LinkLabel
        Me.VnlEmailTelteRix = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'aceptar
        '
        Me.aceptar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.aceptar.BackColor = System.Drawing.SystemColors.Control
        Me.aceptar.Cursor = System.Windows.Forms.Cursors.Default
        Me.aceptar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.aceptar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aceptar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.aceptar.Location = New System.Drawing.Point(160, 296)
        Me.aceptar.Name = "aceptar"
        Me.aceptar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.aceptar.Size = New System.Drawing.Size(81, 25)
        Me.aceptar.TabIndex = 0
        Me.aceptar.Text = "&Aceptar"
        Me.aceptar.UseVisualStyleBackColor = False
        '
        'EqtEmpresa
        '
        Me.EqtEmpresa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtEmpresa.BackColor = System.Drawing.Color.Transparent
        Me.EqtEmpresa.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEmpresa.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEmpresa.ForeColor = System.Drawing.Color.Black
        Me.EqtEmpresa.Location = New System.Drawing.Point(8, 8)
        Me.EqtEmpresa.Name = "EqtEmpresa"
        Me.EqtEmpresa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEmpresa.Size = New System.Drawing.Size(384, 25)
        Me.EqtEmpresa.TabIndex = 12
        Me.EqtEmpresa.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EqtEstado
        '
        Me.EqtEstado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtEstado.BackColor = System.Drawing.Color.Transparent
        Me.EqtEstado.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtEstado.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtEstado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtEstado.Location = New System.Drawing.Point(0, 80)
        Me.EqtEstado.Name = "EqtEstado"
        Me.EqtEstado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtEstado.Size = New System.Drawing.Size(392, 17)
        Me.EqtEstado.TabIndex = 9
        Me.EqtEstado.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EqtLugar
        '
        Me.EqtLugar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtLugar.BackColor = System.Drawing.Color.Transparent
        Me.EqtLugar.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLugar.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLugar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtLugar.Location = New System.Drawing.Point(8, 280)
        Me.EqtLugar.Name = "EqtLugar"
        Me.EqtLugar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLugar.Size = New System.Drawing.Size(384, 17)
        Me.EqtLugar.TabIndex = 7
        Me.EqtLugar.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EqtVersion
        '
        Me.EqtVersion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtVersion.BackColor = System.Drawing.Color.Transparent
        Me.EqtVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtVersion.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtVersion.Location = New System.Drawing.Point(8, 104)
        Me.EqtVersion.Name = "EqtVersion"
        Me.EqtVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtVersion.Size = New System.Drawing.Size(384, 17)
        Me.EqtVersion.TabIndex = 6
        Me.EqtVersion.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EqtDerecho
        '
        Me.EqtDerecho.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtDerecho.BackColor = System.Drawing.Color.Transparent
        Me.EqtDerecho.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtDerecho.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtDerecho.ForeColor = System.Drawing.Color.Black
        Me.EqtDerecho.Location = New System.Drawing.Point(8, 256)
        Me.EqtDerecho.Name = "EqtDerecho"
        Me.EqtDerecho.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtDerecho.Size = New System.Drawing.Size(384, 17)
        Me.EqtDerecho.TabIndex = 5
        Me.EqtDerecho.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EqtNombre
        '
        Me.EqtNombre.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtNombre.BackColor = System.Drawing.Color.Transparent
        Me.EqtNombre.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtNombre.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtNombre.ForeColor = System.Drawing.Color.Black
        Me.EqtNombre.Location = New System.Drawing.Point(8, 144)
        Me.EqtNombre.Name = "EqtNombre"
        Me.EqtNombre.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtNombre.Size = New System.Drawing.Size(384, 17)
        Me.EqtNombre.TabIndex = 3
        Me.EqtNombre.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EqtCopy
        '
        Me.EqtCopy.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtCopy.BackColor = System.Drawing.Color.Transparent
        Me.EqtCopy.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtCopy.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtCopy.ForeColor = System.Drawing.Color.Black
        Me.EqtCopy.Location = New System.Drawing.Point(8, 128)
        Me.EqtCopy.Name = "EqtCopy"
        Me.EqtCopy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtCopy.Size = New System.Drawing.Size(384, 17)
        Me.EqtCopy.TabIndex = 2
        Me.EqtCopy.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EqtPrograma
        '
        Me.EqtPrograma.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtPrograma.BackColor = System.Drawing.Color.Transparent
        Me.EqtPrograma.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtPrograma.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtPrograma.ForeColor = System.Drawing.Color.Black
        Me.EqtPrograma.Location = New System.Drawing.Point(8, 48)
        Me.EqtPrograma.Name = "EqtPrograma"
        Me.EqtPrograma.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtPrograma.Size = New System.Drawing.Size(384, 25)
        Me.EqtPrograma.TabIndex = 1
        Me.EqtPrograma.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'EqtLeyendaMSN
        '
        Me.EqtLeyendaMSN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtLeyendaMSN.AutoSize = True
        Me.EqtLeyendaMSN.BackColor = System.Drawing.Color.Transparent
        Me.EqtLeyendaMSN.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtLeyendaMSN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtLeyendaMSN.ForeColor = System.Drawing.Color.Black
        Me.EqtLeyendaMSN.Location = New System.Drawing.Point(50, 184)
        Me.EqtLeyendaMSN.Name = "EqtLeyendaMSN"
        Me.EqtLeyendaMSN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtLeyendaMSN.Size = New System.Drawing.Size(0, 14)
        Me.EqtLeyendaMSN.TabIndex = 14
        Me.EqtLeyendaMSN.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'VnlURL
        '
        Me.VnlURL.BackColor = System.Drawing.Color.Transparent
        Me.VnlURL.Location = New System.Drawing.Point(8, 200)
        Me.VnlURL.Name = "VnlURL"
        Me.VnlURL.Size = New System.Drawing.Size(384, 13)
        Me.VnlURL.TabIndex = 16
        Me.VnlURL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VnlURLVentaTec
        '
        Me.VnlURLVentaTec.BackColor = System.Drawing.Color.Transparent
        Me.VnlURLVentaTec.Location = New System.Drawing.Point(8, 232)
        Me.VnlURLVentaTec.Name = "VnlURLVentaTec"
        Me.VnlURLVentaTec.Size = New System.Drawing.Size(384, 13)
        Me.VnlURLVentaTec.TabIndex = 17
        Me.VnlURLVentaTec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VnlEmailPropio
        '
        Me.VnlEmailPropio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VnlEmailPropio.AutoSize = True
        Me.VnlEmailPropio.BackColor = System.Drawing.Color.Transparent
        Me.VnlEmailPropio.Location = New System.Drawing.Point(200, 184)
        Me.VnlEmailPropio.Name = "VnlEmailPropio"
        Me.VnlEmailPropio.Size = New System.Drawing.Size(0, 14)
        Me.VnlEmailPropio.TabIndex = 29
        Me.VnlEmailPropio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VnlEmailTelteRix
        '
        Me.VnlEmailTelteRix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VnlEmailTelteRix.BackColor = System.Drawing.Color.Transparent
        Me.VnlEmailTelteRix.Location = New System.Drawing.Point(8, 168)
        Me.VnlEmailTelteRix.Name = "VnlEmailTelteRix"
        Me.VnlEmailTelteRix.Size = New System.Drawing.Size(384, 13)
        Me.VnlEmailTelteRix.TabIndex = 30
        Me.VnlEmailTelteRix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Version
        '
        Me.AcceptButton = Me.aceptar
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(395, 324)
        Me.ControlBox = False
        Me.Controls.Add(Me.VnlEmailTelteRix)
        Me.Controls.Add(Me.VnlEmailPropio)
        Me.Controls.Add(Me.VnlURLVentaTec)
        Me.Controls.Add(Me.VnlURL)
        Me.Controls.Add(Me.EqtLeyendaMSN)
        Me.Controls.Add(Me.aceptar)
        Me.Controls.Add(Me.EqtEmpresa)
        Me.Controls.Add(Me.EqtEstado)
        Me.Controls.Add(Me.EqtLugar)
        Me.Controls.Add(Me.EqtVersion)
        Me.Controls.Add(Me.EqtDerecho)
        Me.Controls.Add(Me.EqtNombre)
        Me.Controls.Add(Me.EqtCopy)
        Me.Controls.Add(Me.EqtPrograma)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(191, 175)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Version"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Acerca de TelteRix LanbeRen.."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    Private components As System.ComponentModel.IContainer
    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Whindows Forms. No lo modifique
    'con el editor de código.
    Public WithEvents aceptar As System.Windows.Forms.Button
    Public WithEvents EqtEmpresa As System.Windows.Forms.Label
    Public WithEvents EqtEstado As System.Windows.Forms.Label
    Public WithEvents EqtLugar As System.Windows.Forms.Label
    Public WithEvents EqtVersion As System.Windows.Forms.Label
    Public WithEvents EqtDerecho As System.Windows.Forms.Label
    Public WithEvents EqtNombre As System.Windows.Forms.Label
    Public WithEvents EqtCopy As System.Windows.Forms.Label
    Public WithEvents EqtPrograma As System.Windows.Forms.Label
    Friend WithEvents VnlURL As System.Windows.Forms.LinkLabel
    Friend WithEvents VnlURLVentaTec As System.Windows.Forms.LinkLabel
    Friend WithEvents VnlEmailPropio As System.Windows.Forms.LinkLabel
    Friend WithEvents VnlEmailTelteRix As System.Windows.Forms.LinkLabel
    Public WithEvents EqtLeyendaMSN As System.Windows.Forms.Label
#End Region
End Class
