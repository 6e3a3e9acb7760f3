<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EFormula
    Inherits System.Windows.Forms.Form
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public WithEvents BtnAceptar As System.Windows.Forms.Button
    Public WithEvents TexExpresionFormula As System.Windows.Forms.TextBox
    Public WithEvents ListaConcepto As System.Windows.Forms.ListBox
    Public WithEvents ListaFuncion As System.Windows.Forms.ListBox
    Public WithEvents EqtConcepto As System.Windows.Forms.Label
    Public WithEvents EqtFuncion As System.Windows.Forms.Label
    Public WithEvents DisInsertar As System.Windows.Forms.GroupBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents EqtExpresionValorFormula As System.Windows.Forms.Label
    Friend WithEvents BarraEditor As System.Windows.Forms.StatusBar
    Public WithEvents BtnCancelar As System.Windows.Forms.Button
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Seccion1 As System.Windows.Forms.StatusBarPanel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EFormula))
        Me.BtnAceptar = New System.Windows.Forms.Button()
        Me.TexExpresionFormula = New System.Windows.Forms.TextBox()
        Me.DisInsertar = New System.Windows.Forms.GroupBox()
        Me.ListaConcepto = New System.Windows.Forms.ListBox()
        Me.ListaFuncion = New System.Windows.Forms.ListBox()
        Me.EqtConcepto = New System.Windows.Forms.Label()
        Me.EqtFuncion = New System.Windows.Forms.Label()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.EqtExpresionValorFormula = New System.Windows.Forms.Label()
        Me.BarraEditor = New System.Windows.Forms.StatusBar()
        Me.Seccion1 = New System.Windows.Forms.StatusBarPanel()
        Me.BtnCancelar = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DisInsertar.SuspendLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Seccion1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BtnAceptar
        '
        Me.BtnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAceptar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAceptar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAceptar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnAceptar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAceptar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAceptar.Location = New System.Drawing.Point(496, 48)
        Me.BtnAceptar.Name = "BtnAceptar"
        Me.BtnAceptar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnAceptar.Size = New System.Drawing.Size(89, 25)
        Me.BtnAceptar.TabIndex = 8
        Me.BtnAceptar.Text = "&Aceptar"
        Me.BtnAceptar.UseVisualStyleBackColor = False
        '
        'TexExpresionFormula
        '
        Me.TexExpresionFormula.AcceptsReturn = True
        Me.TexExpresionFormula.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TexExpresionFormula.BackColor = System.Drawing.SystemColors.Window
        Me.TexExpresionFormula.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TexExpresionFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TexExpresionFormula.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TexExpresionFormula.Location = New System.Drawing.Point(80, 24)
        Me.TexExpresionFormula.MaxLength = 200
        Me.TexExpresionFormula.Name = "TexExpresionFormula"
        Me.TexExpresionFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TexExpresionFormula.Size = New System.Drawing.Size(385, 20)
        Me.TexExpresionFormula.TabIndex = 0
        '
        'DisInsertar
        '
        Me.DisInsertar.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisInsertar.BackColor = System.Drawing.SystemColors.Control
        Me.DisInsertar.Controls.Add(Me.ListaConcepto)
        Me.DisInsertar.Controls.Add(Me.ListaFuncion)
        Me.DisInsertar.Controls.Add(Me.EqtConcepto)
        Me.DisInsertar.Controls.Add(Me.EqtFuncion)
        Me.DisInsertar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisInsertar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisInsertar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.DisInsertar.Location = New System.Drawing.Point(8, 56)
        Me.DisInsertar.Name = "DisInsertar"
        Me.DisInsertar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DisInsertar.Size = New System.Drawing.Size(457, 185)
        Me.DisInsertar.TabIndex = 1
        Me.DisInsertar.TabStop = False
        Me.DisInsertar.Text = "Insertar conceptos como variable y funciones en expresión"
        '
        'ListaConcepto
        '
        Me.ListaConcepto.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListaConcepto.BackColor = System.Drawing.SystemColors.Window
        Me.ListaConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaConcepto.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaConcepto.ItemHeight = 14
        Me.ListaConcepto.Location = New System.Drawing.Point(8, 40)
        Me.ListaConcepto.Name = "ListaConcepto"
        Me.ListaConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaConcepto.Size = New System.Drawing.Size(249, 130)
        Me.ListaConcepto.Sorted = True
        Me.ListaConcepto.TabIndex = 3
        '
        'ListaFuncion
        '
        Me.ListaFuncion.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListaFuncion.BackColor = System.Drawing.SystemColors.Window
        Me.ListaFuncion.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListaFuncion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListaFuncion.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListaFuncion.ItemHeight = 14
        Me.ListaFuncion.Items.AddRange(New Object() {"#MAYOR[   ]", "#MENOR[   ]", "#SI[  ;  ;  ]", "Antigüedad", "FechaActual", "Indemnizacion[   ]", "IndemnizacionSAC[   ]", "IndemnizacionVAC[   ]", "Integracion[   " & _
                    "]", "Preaviso[   ]", "ProporcionalSAC[   ]", "ProporcionalSACIn[   ]", "TotalAdicional", "TotalBruto", "TotalDeduccion", "TotalInvisible", "TotalNeto", "VACOrdinaria[   ]", "VACProporcional[   ]"})
        Me.ListaFuncion.Location = New System.Drawing.Point(288, 40)
        Me.ListaFuncion.Name = "ListaFuncion"
        Me.ListaFuncion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListaFuncion.Size = New System.Drawing.Size(145, 130)
        Me.ListaFuncion.Sorted = True
        Me.ListaFuncion.TabIndex = 2
        '
        'EqtConcepto
        '
        Me.EqtConcepto.AutoSize = True
        Me.EqtConcepto.BackColor = System.Drawing.SystemColors.Control
        Me.EqtConcepto.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtConcepto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtConcepto.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtConcepto.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtConcepto.Location = New System.Drawing.Point(16, 24)
        Me.EqtConcepto.Name = "EqtConcepto"
        Me.EqtConcepto.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtConcepto.Size = New System.Drawing.Size(65, 14)
        Me.EqtConcepto.TabIndex = 5
        Me.EqtConcepto.Text = "Conceptos :"
        '
        'EqtFuncion
        '
        Me.EqtFuncion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EqtFuncion.AutoSize = True
        Me.EqtFuncion.BackColor = System.Drawing.SystemColors.Control
        Me.EqtFuncion.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtFuncion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtFuncion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtFuncion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtFuncion.Location = New System.Drawing.Point(296, 24)
        Me.EqtFuncion.Name = "EqtFuncion"
        Me.EqtFuncion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtFuncion.Size = New System.Drawing.Size(63, 14)
        Me.EqtFuncion.TabIndex = 4
        Me.EqtFuncion.Text = "Funciones :"
        '
        'Image1
        '
        Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(528, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 10
        Me.Image1.TabStop = False
        '
        'EqtExpresionValorFormula
        '
        Me.EqtExpresionValorFormula.AutoSize = True
        Me.EqtExpresionValorFormula.BackColor = System.Drawing.SystemColors.Control
        Me.EqtExpresionValorFormula.Cursor = System.Windows.Forms.Cursors.Default
        Me.EqtExpresionValorFormula.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EqtExpresionValorFormula.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EqtExpresionValorFormula.ForeColor = System.Drawing.SystemColors.ControlText
        Me.EqtExpresionValorFormula.Location = New System.Drawing.Point(8, 24)
        Me.EqtExpresionValorFormula.Name = "EqtExpresionValorFormula"
        Me.EqtExpresionValorFormula.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EqtExpresionValorFormula.Size = New System.Drawing.Size(64, 14)
        Me.EqtExpresionValorFormula.TabIndex = 6
        Me.EqtExpresionValorFormula.Text = "Expresión  :"
        '
        'BarraEditor
        '
        Me.BarraEditor.Location = New System.Drawing.Point(0, 259)
        Me.BarraEditor.Name = "BarraEditor"
        Me.BarraEditor.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.Seccion1})
        Me.BarraEditor.ShowPanels = True
        Me.BarraEditor.Size = New System.Drawing.Size(604, 16)
        Me.BarraEditor.TabIndex = 12
        '
        'Seccion1
        '
        Me.Seccion1.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.Seccion1.Name = "Seccion1"
        Me.Seccion1.Width = 587
        '
        'BtnCancelar
        '
        Me.BtnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCancelar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnCancelar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCancelar.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancelar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnCancelar.Location = New System.Drawing.Point(496, 125)
        Me.BtnCancelar.Name = "BtnCancelar"
        Me.BtnCancelar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnCancelar.Size = New System.Drawing.Size(89, 25)
        Me.BtnCancelar.TabIndex = 13
        Me.BtnCancelar.Text = "&Cancelar"
        Me.BtnCancelar.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Location = New System.Drawing.Point(528, 85)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'EFormula
        '
        Me.AcceptButton = Me.BtnAceptar
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(604, 275)
        Me.Controls.Add(Me.BtnCancelar)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BarraEditor)
        Me.Controls.Add(Me.BtnAceptar)
        Me.Controls.Add(Me.TexExpresionFormula)
        Me.Controls.Add(Me.EqtExpresionValorFormula)
        Me.Controls.Add(Me.DisInsertar)
        Me.Controls.Add(Me.Image1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(3, 22)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EFormula"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editor de fórmulas"
        Me.DisInsertar.ResumeLayout(False)
        Me.DisInsertar.PerformLayout()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Seccion1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
