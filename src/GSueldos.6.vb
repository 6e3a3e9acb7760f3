' Windows Forms payroll screen handlers that check and evaluate conditional formulas, let the user
' edit or toggle rows of the concept list, switch employee-selection controls, and show status-bar
' hints. Double-click editing and the Leave handler share the IngresoRealizado flag: a
' double-click clears it to open an edit, and while it stays false the Leave handler keeps the
' edit controls enabled. Formula evaluation stops whenever Variable.Cancelar is set, either by the
' substitution step or here when no comparison operator is found.
Partial Friend Class GSueldos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only formulas containing at least one of &lt;, &gt; or = are evaluated. For example "A&gt;B"
    ''' goes on to substitution, while "A+B" or an empty formula shows the error and sets
    ''' Variable.Cancelar.
    ''' </summary>
    Private Sub InterpretacionFormulaCondicional(ByVal Formula As String)
        If InStr(Formula, "<") <> 0 Or _
           InStr(Formula, ">") <> 0 Or _
           InStr(Formula, "=") <> 0 _
           Then
            SubReemplazoVariableFuncion(Formula)
            ' The substitution step can set Cancelar itself, so the result is computed only when
            ' it did not fail.
            If Not Variable.Cancelar Then
                Operacion.SubCalculoEcuacionCondicional(Formula, ResultadoFormulaCondicional)
            End If
        Else
            MessageBox.Show("No tiene ""operadores lógicos"" la expresión condicional, o es nula. Expresión : " & Formula, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Variable.Cancelar = True
        End If
    End Sub

    ''' <summary>
    ''' Only TextBox controls placed directly in the two containers are cleared; text boxes inside
    ''' nested containers keep their text.
    ''' </summary>
    Private Sub SubLimpiarTex()
        Dim Ctrl As Control
        For Each Ctrl In Me.DiseñoNombre.Controls
            If TypeOf Ctrl Is TextBox Then Ctrl.Text = ""
        Next
        For Each Ctrl In Me.DiseñoDatos.Controls
            If TypeOf Ctrl Is TextBox Then Ctrl.Text = ""
        Next
    End Sub

    Private Sub TblConcepto_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblConcepto.DoubleClick
        ' Not binds tighter than Or, so editing is refused when no entry is in progress or when a
        ' calculation has already been done.
        If Not IngresoRealizado Or CalculoRealizado Then
            MessageBox.Show("No es posible cambiar los valores.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        With TblConcepto
            If .SelectedItems.Count > 0 Then
                ' A non-empty fourth column marks a yes/no row; a double-click flips it between
                ' "Sí" and "No" instead of opening the editor.
                If .SelectedItems(0).SubItems(3).Text <> "" Then
                    TexConcepto.Text = ""
                    If .SelectedItems(0).SubItems(3).Text = "Sí" Then
                        .SelectedItems(0).SubItems(3).Text = "No"
                    Else
                        .SelectedItems(0).SubItems(3).Text = "Sí"
                    End If
                ElseIf .SelectedItems(0).SubItems(1).Text <> "" Then
                    'Columna(2): concepto
                    EqtCorreccion.Visible = True
                    TexValorMulti.Enabled = True
                    TexEmpleadoValor.Enabled = True
                    EqtEmpleadoValor.Enabled = True
                    EqtValorMulti.Enabled = True
                    TexConcepto.Enabled = True
                    EqtConcepto.Enabled = True
                    ' Clearing the flag blocks further double-clicks until an entry completes, and
                    ' keeps the Leave handler from disabling the editor that is opened here.
                    IngresoRealizado = False
                    TexConcepto.Text = .SelectedItems(0).SubItems(1).Text
                    TexEmpleadoValor.Text = .SelectedItems(0).SubItems(0).Text
                    TexValorMulti.Focus()
                End If
            End If
        End With
    End Sub

    Private Sub TblConcepto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConcepto.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Realice doble clic para modificar la fila seleccionada"
    End Sub

    Private Sub TblConcepto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblConcepto.Leave
        ' The controls are reset only when no edit is pending, so leaving the list mid-edit keeps
        ' the opened fields usable.
        If IngresoRealizado Then
            EqtCorreccion.Visible = False
            TexValorMulti.Enabled = False
            TexConcepto.Enabled = False
            EqtConcepto.Enabled = False
            TexEmpleadoValor.Enabled = False
            EqtEmpleadoValor.Enabled = False
            EqtValorMulti.Enabled = False
            TexEmpleadoValor.Text = ""
            TexConcepto.Text = ""
        End If
    End Sub

    Private Sub TblConcepto_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConcepto.ColumnClick
        MessageBox.Show("La acción de ""orden de datos"" no es permitido en este tipo de datos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Private Sub OpnTodosEmpleado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnTodosEmpleado.CheckedChanged
        ' This runs only when the option becomes checked; when it is unchecked, re-enabling is
        ' left to OpnSeleccion's handler.
        If OpnTodosEmpleado.Checked Then
            ListaEmpleado.Enabled = False
            OpnSeleccionEmpleado.Enabled = False
            OpnNoSeleccionEmpleado.Enabled = False
        End If
    End Sub

    Private Sub ListaEmpleado_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListaEmpleado.KeyPress
        ' ChrW(13) is the Enter key, which triggers the same handler as clicking BtnDatos.
        If e.KeyChar = ChrW(13) Then
            Call BtnDatos_Click(BtnDatos, New System.EventArgs())
        End If
    End Sub

    Private Sub ListaEmpleado_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListaEmpleado.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Con la ""Lista de empleados"" activa, presione Enter para continuar con ""Valores de sueldo""."
    End Sub

    Private Sub OpnSeleccion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnSeleccion.CheckedChanged
        If OpnSeleccion.Checked Then
            ListaEmpleado.Enabled = True
            OpnSeleccionEmpleado.Enabled = True
            OpnNoSeleccionEmpleado.Enabled = True
        End If
    End Sub

    Private Sub DiseñoEmpleado_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoEmpleado.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub DiseñoNombre_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoNombre.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub DiseñoSeleccion_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoSeleccion.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub Boton_CForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonCForm.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' VisibleChanged fires both when the form is shown and when it is hidden, so the text boxes
    ''' and concept list are cleared each time.
    ''' </summary>
    Private Sub GSueldos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        SubLimpiarTex()
        TblConcepto.Items.Clear()
    End Sub

End Class
