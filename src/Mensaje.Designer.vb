<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Mensaje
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

    Friend WithEvents BtnAceptar As System.Windows.Forms.Button
    Friend WithEvents EqtMensaje As System.Windows.Forms.Label
    Friend WithEvents VnlEmailTelteRix As System.Windows.Forms.LinkLabel
    Public WithEvents Image3 As System.Windows.Forms.PictureBox
    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Mensaje))
        Me.BtnAceptar = New System.Windows.Forms.Button
        Me.EqtMensaje = New System.Windows.Forms.Label
        Me.Image3 = New System.Windows.Forms.PictureBox
        Me.VnlEmailTelteRix = New System.Windows.Forms.LinkLabel
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnAceptar
        '
        Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAceptar.Location = New System.Drawing.Point(176, 96)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.Size = New System.Drawing.Size(120, 24)
        Me.BtnAceptar.TabIndex = 0
        Me.BtnAceptar.Text = "&Aceptar"
        '
        'EqtMensaje
        '
        Me.EqtMensaje.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtMensaje.Location = New System.Drawing.Point(80, 16)
        Me.EqtMensaje.Name = "EqtMensaje"
        Me.EqtMensaje.Size = New System.Drawing.Size(392, 56)
        Me.EqtMensaje.TabIndex = 1
        Me.EqtMensaje.Text = "Finalizaron los 30 días de evaluación del software. El software se iniciará en ""es" & _
            "tado Demo"". Si desea seguir utilizando LanbeRen 2010 en ""estado Profesional"", deb" & _
            "erá contactarse a:"
        '
        'Image3
        '
        Me.Image3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image3.Location = New System.Drawing.Point(8, 16)
        Me.Image3.Name = "Image3"
        Me.Image3.Size = New System.Drawing.Size(64, 64)
        Me.Image3.TabIndex = 13
        Me.Image3.TabStop = False
        '
        'VnlEmailTelteRix
        '
        Me.VnlEmailTelteRix.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VnlEmailTelteRix.BackColor = System.Drawing.Color.Transparent
        Me.VnlEmailTelteRix.Location = New System.Drawing.Point(176, 80)
        Me.VnlEmailTelteRix.Name = "VnlEmailTelteRix"
        Me.VnlEmailTelteRix.Size = New System.Drawing.Size(119, 14)
        Me.VnlEmailTelteRix.TabIndex = 31
        Me.VnlEmailTelteRix.TabStop = True
        Me.VnlEmailTelteRix.Text = "info@soporte.example"
        Me.VnlEmailTelteRix.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Mensaje
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 126)
        Me.Controls.Add(Me.VnlEmailTelteRix)
        Me.Controls.Add(Me.Image3)
        Me.Controls.Add(Me.EqtMensaje)
        Me.Controls.Add(Me.BtnAceptar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Mensaje"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanbeRen 2010"
        CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
