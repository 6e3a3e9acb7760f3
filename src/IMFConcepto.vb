' Edits the order, value formula and multiplier of the concept selected in the salary form's
' concept list, for the current salary name and employee. On load, the matching Parcial row is
' read into the text boxes. The multiplier box is enabled only for concepts typed FMHorario, whose
' multiplier is a formula edited through the EFormula window, or FHorario, whose multiplier is
' typed directly. On accept, the Parcial row is queried again and written back, an FHorario
' multiplier is also copied to the Valores row, and the salary form's calculation handler is
' rerun. Any exception is shown in a message box and leaves the form open.
Option Strict Off
Option Explicit On
#Region "Modificar Formula"
Friend Class IMFConcepto
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' One EFormula instance is reused for every formula edit, so its expression box is reset to
	''' the current text before each call.
	''' </summary>
	Private frmEformula As New EFormula
	Dim ResultadoFormulaCondicional As Boolean
	Dim ResultadoFormula As Single
	Dim EcuacionMulti As String
	Dim EcuacionValor As String
	Dim PosicionNumero As Integer
	Dim EcuacionesFormulaCondicional As String
	Dim LongitudEcuacionesFormulaCondicional As Integer
	Dim NumeroFormulaMultiplicador As Single
	Dim ResultadoFuncion As Single
	
	
    Private Sub BtnAceptar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnAceptar.Click
        Dim FilaParcial As DataRow
        Dim FilaValores As DataRow
        Try
            With Variable.frmISueldos
                ' The employee number is taken here as the list text up to and including its
                ' first space.
                Call Operacion.SubAbrirTblBDSueldo2("SELECT * FROM Parcial WHERE NombreSueldo = '" & .ListaSueldo.Text.Replace("'", "''") & "' AND Legajo = " & .ListaEmpleado.Text.Substring(0, InStr(.ListaEmpleado.Text, " ")) & " And Concepto = '" & .TblConcepto.SelectedItems(0).SubItems(1).Text.Replace("'", "''") & "'")
                ' Only the first matching row is edited; if the query matches nothing, Rows(0)
                ' throws and the catch below reports it without saving.
                FilaParcial = Variable.TTblSueldo2.Rows(0)
                'Actualizo el orden de la formula 
                FilaParcial.Item("Orden") = TexOrden.Text
                ' The list's first column mirrors the saved order so the salary form shows the new
                ' value without reloading.
                .TblConcepto.SelectedItems(0).SubItems(0).Text = TexOrden.Text
                'Actualizo el valor de la formula
                FilaParcial.Item("FormulaValor") = TexValor.Text
                'Actualizo el Multiplicador de la formula
                If .TblConcepto.SelectedItems(0).SubItems(2).Text = "FMHorario" Then
                    FilaParcial.Item("FormulaMulti") = TexMulti.Text
                ElseIf .TblConcepto.SelectedItems(0).SubItems(2).Text = "FHorario" Then
                    ' For FHorario the multiplier is stored in two places, the Valores row and the
                    ' Parcial row, and both are written here.
                    Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Valores WHERE NombreSueldo = '" & .ListaSueldo.Text.Replace("'", "''") & "' AND Legajo = " & .ListaEmpleado.Text.Substring(0, InStr(.ListaEmpleado.Text, " ")) & " And Concepto = '" & .TblConcepto.SelectedItems(0).SubItems(1).Text.Replace("'", "''") & "'")
                    FilaValores = Variable.TTblSueldo.Rows(0)
                    FilaValores.Item("Multiplicador") = TexMulti.Text
                    ' Update pushes the edited row to the database before AcceptChanges marks it
                    ' unchanged; reversing them would leave nothing for Update to send.
                    Variable.BDTblSueldo.Update(Variable.TTblSueldo)
                    Variable.TTblSueldo.AcceptChanges()
                    FilaParcial.Item("Multiplicador") = TexMulti.Text
                End If
                Variable.BDTblSueldo2.Update(Variable.TTblSueldo2)
                Variable.TTblSueldo2.AcceptChanges()
                ' Recalculation runs only after both tables are saved, so it reads the new values.
                Call Variable.frmISueldos.BtnCalculo_Click(My.Forms.ISueldos.BtnCalculo, New System.EventArgs())
            End With
            ' Reached only when every step succeeded, so a failed save keeps the form open with
            ' the user's input.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub
	
	
	Private Sub BtnCancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancelar.Click
		Me.Close()
	End Sub
	
	
	Private Sub BtnFormula_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
		LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para editar la ecuación seleccionada"
	End Sub
	
	Private Sub IMFConcepto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim Fila As DataRow
		Try
			Call Icono.SubIconSalir(Image2)
			Call Icono.SubIconGuarDat(Image1)
			Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" & Variable.frmISueldos.ListaSueldo.Text.Replace("'", "''") & "' AND Legajo = " & Variable.frmISueldos.ListaEmpleado.Text.Substring(0, InStr(Variable.frmISueldos.ListaEmpleado.Text, " ")) & " And Concepto = '" & Variable.frmISueldos.TblConcepto.SelectedItems(0).SubItems(1).Text.Replace("'", "''") & "'")
			Fila = Variable.TTblSueldo.Rows(0)
			' Multiplier controls start disabled and read-only, and are opened below only for the
			' two horario concept types; any other type shows an empty, locked multiplier.
			Me.TexMulti.Text = ""
			Me.EqtMultiplicador.Enabled = False
			Me.TexMulti.Enabled = False
			Me.BtnFormula0.Enabled = False
			Me.TexMulti.ReadOnly = True
			Me.TexValor.Text = Fila.Item("FormulaValor").ToString()
			Me.TexOrden.Text = Fila.Item("Orden").ToString()
			With Variable.frmISueldos.TblConcepto
				' FMHorario multipliers are formulas, so the box stays read-only and is edited
				' only through the formula button.
				If .SelectedItems(0).SubItems(2).Text = "FMHorario" Then
					Me.TexMulti.Text = Fila.Item("FormulaMulti").ToString()
					Call SubActivarControlHorario()
					Me.BtnFormula0.Enabled = True
				' FHorario multipliers are plain numbers typed directly, so the box becomes
				' editable but the formula button stays off.
				ElseIf .SelectedItems(0).SubItems(2).Text = "FHorario" Then
					Me.TexMulti.Text = Fila.Item("Multiplicador").ToString()
					Call SubActivarControlHorario()
					Me.TexMulti.ReadOnly = False
				End If
			End With
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
		End Try
	End Sub
	
	Private Sub SubActivarControlHorario()
		EqtMultiplicador.Enabled = True
		TexMulti.Enabled = True
	End Sub
	
    Private Sub TexMulti_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMulti.KeyPress
        ' Each keystroke is handed, with the box, to Operacion.SubCondicionNumeroConDecimal.
        Call Operacion.SubCondicionNumeroConDecimal(TexMulti, eventArgs.KeyChar)
    End Sub
 
    Private Sub TexValor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValor.KeyPress
        ' The pressed key is not passed on; only SubCondicionVentanaEcuacion is called.
        Call Operacion.SubCondicionVentanaEcuacion()
    End Sub
    Private Sub BtnFormula0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFormula1.Click, BtnFormula0.Click
        ' A Button's ToString ends with its caption, so the last five characters choose the
        ' target, e.g. a caption ending "Multi." gives "ulti." and edits the multiplier.
        Select Case sender.ToString.Substring(sender.ToString.Length - 5)
            Case "ulti."
                frmEformula.TexExpresionFormula.Text = TexMulti.Text
                Call Operacion.SubLlamarEFormula(TexMulti, Me.frmEformula)
            Case "Valor"
                frmEformula.TexExpresionFormula.Text = TexValor.Text
                Call Operacion.SubLlamarEFormula(TexValor, Me.frmEformula)
        End Select
    End Sub
End Class
#End Region
