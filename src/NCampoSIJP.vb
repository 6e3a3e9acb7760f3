''' <summary>
''' A form that defines a new export field, with a name and either an alphanumeric or a numeric
''' value, and saves it. Saving adds one row to SCampoSIJP and one row to SEmpleadosCampoSIJP for
''' each row of Variable.TTbl4. The save uses the tables and adapters held in Variable after the
''' Operacion routines open them. Any edit to the name, the value or the type option sets an
''' unsaved-changes flag. The closing handler checks that flag, and a successful save clears it.
''' </summary>
Friend Class NCampoSIJP
	Inherits System.Windows.Forms.Form
#Region " Declaración de objetos "
	''' <summary>
	''' Created once with the form and reused by every click of the formula button.
	''' </summary>
	Dim frmEformula As New EFormula
	''' <summary>
	''' Becomes True after any edit and is checked when the form closes.
	''' </summary>
	Dim DatosNoGuardados As Boolean
#End Region

    Private Sub BtnFormula_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnFormula.Click
        ' Loads the editor with the numeric text already typed, so the formula starts from it.
        frmEformula.TexExpresionFormula.Text = Me.TexValorNumerico.Text
        Operacion.SubLlamarEFormula(Me.TexValorNumerico, frmEformula)
    End Sub
	
    Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click

        Try
            Me.Cursor = Cursors.WaitCursor
            Call Operacion.SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")
            Call Operacion.SubAbrirTblBD2("SELECT * FROM SEmpleadosCampoSIJP")
            Call Operacion.SubAbrirTblBD3("SELECT * FROM SCampoSIJP")
            Call Operacion.SubAbrirTblBD4("SELECT * FROM SEmpleados ORDER BY Legajo")

            'Inserta datos del nuevo campo de exportación en la tabla SCampoSIJP
            Dim TFil3 As DataRow = Variable.TTbl3.NewRow
            Dim RegistroDBt4 As DataRow = Variable.TTbl3.Rows(0)
            ' Empleador is copied from the first existing row of TTbl3. If that table is empty,
            ' Rows(0) throws and the Catch shows the error, so nothing is saved.
            Dim RegistroDBt3 As DataRow = Variable.TTbl3.Rows(0)

            TFil3("Empleador") = RegistroDBt3("Empleador").ToString()
            TFil3("NombreCampo") = Me.TexNombre.Text
            TFil3("Tipo") = "V"
            ' Expresion records "A" or "N", and Valor takes the text of whichever box matches the
            ' checked option.
            If Me.OpnAlfanumerico.Checked = True Then
                TFil3("Expresion") = "A"
                TFil3("Valor") = Me.TexValorAlfanumerico.Text
            Else
                TFil3("Expresion") = "N"
                TFil3("Valor") = Me.TexValorNumerico.Text
            End If
            Variable.TTbl3.Rows.Add(TFil3)
            ' Update writes the added row, and AcceptChanges then marks it unchanged so a later
            ' Update does not insert it again.
            Variable.BDTbl3.Update(Variable.TTbl3)
            Variable.TTbl3.AcceptChanges()

            MsgBox("Los datos se guardaron en las BDs.", MsgBoxStyle.Information)

            'Inserta datos en los campos de la tabla SEmpleadosCampoSIJP
            For Variable.Ciclo = 0 To Variable.TTbl4.Rows.Count - 1
                Dim TFil2 As DataRow = Variable.TTbl2.NewRow
                Dim RegistroDBt2 As DataRow = Variable.TTbl4.Rows(Variable.Ciclo)
                TFil2("Empleador") = RegistroDBt2("Empleador").ToString()
                ' A Legajo that is not numeric makes CInt throw and stops the loop. Rows from
                ' earlier passes are already written, because Update runs on every pass.
                TFil2("Legajo") = CInt(RegistroDBt2("Legajo").ToString())
                TFil2("Apellido") = RegistroDBt2("Apellido").ToString()
                TFil2("Nombre") = RegistroDBt2("Nombre").ToString()
                TFil2("NombreCampo") = Me.TexNombre.Text
                If Me.OpnAlfanumerico.Checked = True Then
                    TFil2("Expresion") = "A"
                    TFil2("Valor") = Me.TexValorAlfanumerico.Text
                Else
                    TFil2("Expresion") = "N"
                    TFil2("Valor") = Me.TexValorNumerico.Text
                End If
                Variable.TTbl2.Rows.Add(TFil2)
                Variable.BDTbl2.Update(Variable.TTbl2)
                Variable.TTbl2.AcceptChanges()
            Next

            MessageBox.Show("El ""campo de exportación"" ha sido enlazado a todos los empleados.", "TelteRix LanbeRen 2010", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)

            If Variable.BorrarDatoNuevoRegistro = True Then
                Call Me.SubLimpiarTex()
            End If
            ' This is set after SubLimpiarTex because clearing the numeric box fires TextChanged,
            ' which would set the flag to True again.
            Me.DatosNoGuardados = False
            Me.Cursor = Cursors.Default

        Catch excp As Exception
            ' The cursor is reset here because the reset in the Try is skipped. DatosNoGuardados
            ' stays True, so closing still prompts.
            Me.Cursor = Cursors.Default
            System.Windows.Forms.MessageBox.Show(excp.Message, "TelteRix LanbeRen 2010", _
                System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try

    End Sub
	
    Private Sub NCampoSIJP_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DatosNoGuardados = True Then
            If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", _
                      MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                ' Answering Yes cancels the close so the user can save. Answering No lets the
                ' close go ahead.
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' These resets run only when the close goes ahead.
        My.Forms.LanbeRen.MainMenu.MenuItems(2).MenuItems(9).MenuItems(0).Enabled = True
        Variable.CancelarOperacion = False
    End Sub
	
    Private Sub NCampoSIJP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call Icono.SubIconGuarDat(Me.Image3)
        Me.Width = 690
        Me.Height = 240
        ' The form starts with no pending changes.
        Me.DatosNoGuardados = False
    End Sub
	
    Private Sub OpnAlfanumerico_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnAlfanumerico.CheckedChanged
        Me.DatosNoGuardados = True
        ' Only the option that becomes checked calls SubActivarDesactivar, so the pair of handlers
        ' toggles the controls once per switch.
        If Me.OpnAlfanumerico.Checked = True Then Me.SubActivarDesactivar(True, False)
    End Sub
	
    Private Sub OpnNumerico_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnNumerico.CheckedChanged
        Me.DatosNoGuardados = True
        If Me.OpnNumerico.Checked = True Then Me.SubActivarDesactivar(False, True)
    End Sub
	
    ''' <summary>
    ''' Enables the entry controls for the chosen type and disables the others. BtnFormula follows
    ''' the numeric option.
    ''' </summary>
    Private Sub SubActivarDesactivar(ByRef Alfanumerico As Boolean, ByRef Numerico As Boolean)
        Me.EqtValorAlfanumerico.Enabled = Alfanumerico
        Me.TexValorAlfanumerico.Enabled = Alfanumerico

        Me.TexValorNumerico.Enabled = Numerico
        Me.EqtValorNumerico.Enabled = Numerico
        Me.BtnFormula.Enabled = Numerico
    End Sub
	
    Private Sub TexNombre_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombre.KeyPress
        Me.DatosNoGuardados = True
    End Sub
	
    Private Sub TexValorAlfanumerico_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorAlfanumerico.KeyPress
        Me.DatosNoGuardados = True
    End Sub
	
    ''' <summary>
    ''' This box uses TextChanged, unlike the name and alphanumeric boxes, which use KeyPress. So
    ''' changes here that are not made by typing still count as unsaved.
    ''' </summary>
    Private Sub TexValorNumerico_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexValorNumerico.TextChanged
        Me.DatosNoGuardados = True
    End Sub
	
    Private Sub TexValorNumerico_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorNumerico.KeyPress
        'Condiciona para abrir la ventana eFormula
        Call Operacion.SubCondicionVentanaEcuacion()
    End Sub
	
    Private Sub SubLimpiarTex()
        ' Only direct children of the form are visited. Text boxes inside containers keep their
        ' text.
        For Each c As Control In Me.Controls
            If TypeOf c Is TextBox Then
                c.Text = ""
            End If
        Next
    End Sub
End Class
