Partial Class LanbeRen
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer
    Public MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents Ayuda As System.Windows.Forms.HelpProvider
    Friend WithEvents BarraEstado As System.Windows.Forms.StatusBar
    Friend WithEvents TmrBloqueo As System.Windows.Forms.Timer
    Friend WithEvents Seccion1 As System.Windows.Forms.StatusBarPanel

    'NOTA: el Diseñador de Windows Forms requiere el siguiente procedimiento
    'Puede modificarse utilizando el Diseñador de Windows Forms. 
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LanbeRen))
        Me.MainMenu = New System.Windows.Forms.MainMenu(Me.components)
        Me.Ayuda = New System.Windows.Forms.HelpProvider
        Me.BarraEstado = New System.Windows.Forms.StatusBar
        Me.Seccion1 = New System.Windows.Forms.StatusBarPanel
        Me.TmrBloqueo = New System.Windows.Forms.Timer(Me.components)
        CType(Me.Seccion1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarraEstado
        '
        Me.BarraEstado.Location = New System.Drawing.Point(0, 357)
        Me.BarraEstado.Name = "BarraEstado"
        Me.BarraEstado.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Seccion1})
        Me.BarraEstado.ShowPanels = True
        Me.BarraEstado.Size = New System.Drawing.Size(586, 24)
        Me.BarraEstado.TabIndex = 4
        '
        'Seccion1
        '
        Me.Seccion1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.Seccion1.Name = "Seccion1"
        Me.Seccion1.Width = 569
        '
        'LanbeRen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(586, 381)
        Me.Controls.Add(Me.BarraEstado)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.Location = New System.Drawing.Point(11, 30)
        Me.Menu = Me.MainMenu
        Me.Name = "LanbeRen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.Seccion1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
