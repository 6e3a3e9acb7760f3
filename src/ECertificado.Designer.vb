<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ECertificado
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ChcPrevisualizar = New System.Windows.Forms.CheckBox()
        Me.BtnCImpresion = New System.Windows.Forms.Button()
        Me.BtnListado = New System.Windows.Forms.Button()
        Me.Image1 = New System.Windows.Forms.PictureBox()
        Me.ListaEmpleado = New System.Windows.Forms.ListBox()
        Me.EqtEmpleado = New System.Windows.Forms.Label()
        Me.EqtSueldo = New System.Windows.Forms.Label()
        Me.ListaSueldo = New System.Windows.Forms.ListBox()
        Me.PrintDocumento = New System.Drawing.Printing.PrintDocument()
        Me.DisComentario = New System.Windows.Forms.GroupBox()
        Me.EqtComentario = New System.Windows.Forms.Label()
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DisComentario.SuspendLayout()
        Me.SuspendLayout()
        Me.ChcPrevisualizar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChcPrevisualizar.AutoSize = True
        Me.ChcPrevisualizar.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ChcPrevisualizar.Location = New System.Drawing.Point(418, 92)
        Me.ChcPrevisualizar.Name = "ChcPrevisualizar"
        Me.ChcPrevisualizar.Size = New System.Drawing.Size(91, 18)
        Me.ChcPrevisualizar.TabIndex = 4
        Me.ChcPrevisualizar.Text = "&Previsualizar"
        Me.BtnCImpresion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnCImpresion.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnCImpresion.Location = New System.Drawing.Point(416, 48)
        Me.BtnCImpresion.Name = "BtnCImpresion"
        Me.BtnCImpresion.Size = New System.Drawing.Size(96, 16)
        Me.BtnCImpresion.TabIndex = 2
        Me.BtnCImpresion.Text = "Config. Imp."
        Me.BtnListado.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnListado.BackColor = System.Drawing.SystemColors.Control
        Me.BtnListado.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnListado.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BtnListado.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnListado.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnListado.Location = New System.Drawing.Point(416, 64)
        Me.BtnListado.Name = "BtnListado"
        Me.BtnListado.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnListado.Size = New System.Drawing.Size(97, 25)
        Me.BtnListado.TabIndex = 3
        Me.BtnListado.Text = "&Emitir certif."
        Me.BtnListado.UseVisualStyleBackColor = False
        Me.Image1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Image1.Location = New System.Drawing.Point(448, 8)
        Me.Image1.Name = "Image1"
        Me.Image1.Size = New System.Drawing.Size(32, 32)
        Me.Image1.TabIndex = 164
        Me.Image1.TabStop = False
        Me.ListaEmpleado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ListaEmpleado.HorizontalScrollbar = True
        Me.ListaEmpleado.Location = New System.Drawing.Point(16, 32)
        Me.ListaEmpleado.Name = "ListaEmpleado"
        Me.ListaEmpleado.Size = New System.Drawing.Size(184, 147)
        Me.ListaEmpleado.TabIndex = 0
        Me.EqtEmpleado.AutoSize = True
        Me.EqtEmpleado.Location = New System.Drawing.Point(24, 16)
        Me.EqtEmpleado.Name = "EqtEmpleado"
        Me.EqtEmpleado.Size = New System.Drawing.Size(118, 13)
        Me.EqtEmpleado.TabIndex = 169
        Me.EqtEmpleado.Text = "Seleccionar empleado :"
        Me.EqtSueldo.AutoSize = True
        Me.EqtSueldo.Location = New System.Drawing.Point(224, 16)
        Me.EqtSueldo.Name = "EqtSueldo"
        Me.EqtSueldo.Size = New System.Drawing.Size(152, 13)
        Me.EqtSueldo.TabIndex = 171
        Me.EqtSueldo.Text = "Seleccionar última liquidación :"
        Me.ListaSueldo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListaSueldo.HorizontalScrollbar = True
        Me.ListaSueldo.Location = New System.Drawing.Point(216, 32)
        Me.ListaSueldo.Name = "ListaSueldo"
        Me.ListaSueldo.Size = New System.Drawing.Size(184, 147)
        Me.ListaSueldo.TabIndex = 1
        Me.DisComentario.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DisComentario.Controls.Add(Me.EqtComentario)
        Me.DisComentario.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DisComentario.Location = New System.Drawing.Point(16, 200)
        Me.DisComentario.Name = "DisComentario"
        Me.DisComentario.Size = New System.Drawing.Size(496, 56)
        Me.DisComentario.TabIndex = 172
        Me.DisComentario.TabStop = False
        Me.EqtComentario.Location = New System.Drawing.Point(5, 16)
        Me.EqtComentario.Name = "EqtComentario"
        Me.EqtComentario.Size = New System.Drawing.Size(483, 32)
        Me.EqtComentario.TabIndex = 143
        Me.EqtComentario.Text = "Con doble clic de mouse en la liquidación de sueldos seleccionada se abrirá la ventana ""Consulta/Impresión de sueldos"" con sus datos."
        Me.AcceptButton = Me.BtnListado
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(528, 270)
        Me.Controls.Add(Me.DisComentario)
        Me.Controls.Add(Me.EqtSueldo)
        Me.Controls.Add(Me.ListaSueldo)
        Me.Controls.Add(Me.EqtEmpleado)
        Me.Controls.Add(Me.ListaEmpleado)
        Me.Controls.Add(Me.ChcPrevisualizar)
        Me.Controls.Add(Me.BtnCImpresion)
        Me.Controls.Add(Me.BtnListado)
        Me.Controls.Add(Me.Image1)
        Me.Name = "ECertificado"
        Me.Text = "Emitir Certificado de trabajo"
        CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DisComentario.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents ChcPrevisualizar As System.Windows.Forms.CheckBox
    Friend WithEvents BtnCImpresion As System.Windows.Forms.Button
    Public WithEvents BtnListado As System.Windows.Forms.Button
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Friend WithEvents ListaEmpleado As System.Windows.Forms.ListBox
    Friend WithEvents EqtEmpleado As System.Windows.Forms.Label
    Friend WithEvents EqtSueldo As System.Windows.Forms.Label
    Friend WithEvents ListaSueldo As System.Windows.Forms.ListBox
    Friend WithEvents PrintDocumento As System.Drawing.Printing.PrintDocument
    Friend WithEvents DisComentario As System.Windows.Forms.GroupBox
    Friend WithEvents EqtComentario As System.Windows.Forms.Label
End Class
