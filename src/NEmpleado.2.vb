' Event handlers of the employee form: three save buttons write an employee, the employee's
' concept links and the employee's children as new database rows, combo and check handlers raise
' unsaved-data flags, and mouse-over handlers put hints in the status bar. Each save follows the
' same path: validate the controls, open the needed tables through the SubAbrirTblBD helpers, fill
' a new DataRow from the controls, then Add, Update and AcceptChanges. The concept and child saves
' look up the employee by Legajo, so the employee must be saved first. The employee save also
' copies the 'V' rows of SCampoSIJP into SEmpleadosCampoSIJP for the new Legajo.
Partial Friend Class NEmpleado
	Inherits System.Windows.Forms.Form

	Private Sub BtnFormula_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnFormula0.MouseMove, BtnFormula1.MouseMove
		' Sets the hint on panel 0 of LanbeRen.BarraEstado, the same panel every MouseMove handler
		' here writes to.
		LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para editar la ecuación seleccionada"
	End Sub

	Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
		Try
			' Demo mode blocks this save entirely; the concept and child saves below have no such
			' check.
			If EstadoPrograma = "Demo" Then
				MessageBox.Show("Disculpe, en el ""estado Demo"" del software no tiene permiso en este procedimiento.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			' With = binding tighter than Or, this reads as DatosNoGuardadosConcepto Or
			' (DatosNoGuardadosHijo = True), so the reminder shows when either flag is set, and
			' the save still continues.
			If DatosNoGuardadosConcepto Or DatosNoGuardadosHijo = True Then
				MessageBox.Show("Recuerde que los datos de ""Nuevo hijo"" y ""Enlace concepto"" se guardan con los botones individuales.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
			End If

			' Only surname, first name and Legajo are required; every other field may be blank.
			If TexApellido.Text = "" Or TexNombre.Text = "" Or TexLegajo.Text = "" Then
				MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End If

			Dim ITbl As DataRow, ITbl2 As DataRow

			Cursor = Cursors.WaitCursor

			' The code below relies on each SubAbrirTblBD call leaving its query's rows in the
			' matching TTbl table, with BDTbl as the adapter that writes them back.
			SubAbrirTblBD("SELECT * FROM SEmpleados")
			SubAbrirTblBD2("SELECT * FROM Empresa")

			ITbl = TTbl.NewRow
			' The first Empresa row supplies the employer; if Empresa has no rows this throws and
			' the Catch shows the message.
			ITbl2 = TTbl2.Rows(0)

			ITbl.Item("Empleador") = ITbl2.Item("Empleador").ToString
			' Val reads the leading number and gives 0 for empty text, so "12abc" is stored as 12
			' and "" as 0.
			ITbl.Item("Orden") = Val(TexOrden.Text)
			ITbl.Item("Legajo") = Val(TexLegajo.Text)
			ITbl.Item("Apellido") = TexApellido.Text
			ITbl.Item("Nombre") = TexNombre.Text
			' If no document option is checked, Documento is left unset on the new row.
			If OpnEmpleado0.Checked Then
				ITbl.Item("Documento") = OpnEmpleado0.Text
			ElseIf OpnEmpleado1.Checked Then
				ITbl.Item("Documento") = OpnEmpleado1.Text
			ElseIf OpnEmpleado2.Checked Then
				ITbl.Item("Documento") = OpnEmpleado2.Text
			ElseIf OpnEmpleado3.Checked Then
				ITbl.Item("Documento") = OpnEmpleado3.Text
			End If
			ITbl.Item("Numero") = Val(TexNumero.Text)
			ITbl.Item("Sector") = TexSector.Text
			ITbl.Item("Turno") = CmbTurno.Text
			ITbl.Item("Domicilio") = TexDomicilio.Text
			ITbl.Item("Localidad") = TexLocalidad.Text
			ITbl.Item("CP") = Val(TexCP.Text)
			ITbl.Item("Provincia") = CmbProvincia.Text
			ITbl.Item("Telefono") = TexTelefono.Text
			ITbl.Item("Email") = TexEmail.Text
			' FormatDateTime converts the text to a Date and stores it as a short-date string;
			' text that is not a date throws and the Catch reports it, so nothing is saved.
			If TexNacimiento.Text <> "" Then ITbl.Item("Nacimiento") = FormatDateTime(TexNacimiento.Text, DateFormat.ShortDate)
			ITbl.Item("Nacionalidad") = TexNacionalidad.Text
			ITbl.Item("EestadoCivil") = CmbCivil.Text
			If TexIngreso.Text <> "" Then ITbl.Item("Ingreso") = FormatDateTime(TexIngreso.Text, DateFormat.ShortDate)
			If TexEgreso.Text <> "" Then ITbl.Item("Egreso") = FormatDateTime(TexEgreso.Text, DateFormat.ShortDate)
			ITbl.Item("Categoria") = CmbCategoria.Text
			ITbl.Item("Cargo") = TexCargo.Text
			' Any value other than "JOR" is stored as "MEN".
			If ContratacionTipo = "JOR" Then
				ITbl.Item("Jornal/Mensual") = "JOR"
			Else
				ITbl.Item("Jornal/Mensual") = "MEN"
			End If
			ITbl.Item("Sindicato") = TexSindicato.Text
			ITbl.Item("ObraSocial") = TexObra.Text
			ITbl.Item("NombreConyuge") = TexNombreConyuge.Text
			ITbl.Item("CentroCosto") = CmbCentroCosto.Text
			' The spouse document type is written only when a spouse number was typed, while the
			' other spouse fields are written whether or not CmbCivil enabled them.
			If TexNumeroConyuge.Text <> "" Then
				If OpnConyuge0.Checked Then
					ITbl.Item("DocumentoConyuge") = OpnConyuge0.Text
				ElseIf OpnConyuge1.Checked Then
					ITbl.Item("DocumentoConyuge") = OpnConyuge1.Text
				ElseIf OpnConyuge2.Checked Then
					ITbl.Item("DocumentoConyuge") = OpnConyuge2.Text
				ElseIf OpnConyuge3.Checked Then
					ITbl.Item("DocumentoConyuge") = OpnConyuge3.Text
				End If
			End If
			ITbl.Item("NumeroConyuge") = Val(TexNumeroConyuge.Text)
			If TexNacimientoConyuge.Text <> "" Then ITbl.Item("NacimientoConyuge") = FormatDateTime(TexNacimientoConyuge.Text, DateFormat.ShortDate)
			ITbl.Item("NacionalidadConyuge") = TexNacionalidadConyuge.Text
			' AFJP is written only for the "PRI" option; an "EST" row leaves it unset.
			If JubilacionTipo = "EST" Then
				ITbl.Item("OpcionJubilacion") = "EST"
			Else
				ITbl.Item("OpcionJubilacion") = "PRI"
				ITbl.Item("AFJP") = TexAFJP.Text
			End If
			ITbl.Item("CUIL") = TexCUIL.Text
			ITbl.Item("SituacionSIJP") = CmbSituacion.Text
			ITbl.Item("CondicionSIJP") = CmbCondicion.Text
			ITbl.Item("ActividadSIJP") = CmbActividad.Text
			ITbl.Item("ZonaSIJP") = CmbZona.Text
			ITbl.Item("ContratacionSIJP") = CmbContratacion.Text
			ITbl.Item("OSocialSIJP") = CmbOSocial.Text
			ITbl.Item("Observacion") = TexObservacion.Text
			TTbl.Rows.Add(ITbl)
			' Update inserts the added row, and AcceptChanges then marks it unchanged so a later
			' Update on this table does not insert it again.
			BDTbl.Update(TTbl)
			TTbl.AcceptChanges()

			' The list of concepts saved for the current employee, filled by BtnGuarDatConcepto,
			' starts empty again for the next employee.
			TblConceptoNuevo.Items.Clear()

			MessageBox.Show("Los datos se guardaron. A continuación se enlazarán los campos genéricos si es necesario.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)

			Dim ITbl3 As DataRow, ITbl4 As DataRow
			SubAbrirTblBD3("SELECT * FROM SCampoSIJP WHERE Tipo = 'V'")
			SubAbrirTblBD4("SELECT * FROM SEmpleadosCampoSIJP")
			' For each 'V' template row, one link row is built for this Legajo and written at
			' once, so three templates give three Update calls; if there are none, no rows are
			' added. The employer here comes from each template row, not from Empresa as for the
			' employee row.
			For Ciclo = 0 To TTbl3.Rows.Count - 1
				ITbl3 = TTbl3.Rows(Ciclo)
				ITbl4 = TTbl4.NewRow
				ITbl4.Item("Empleador") = ITbl3.Item("Empleador").ToString
				ITbl4.Item("Legajo") = Val(TexLegajo.Text)
				ITbl4.Item("Apellido") = TexApellido.Text
				ITbl4.Item("Nombre") = TexNombre.Text
				ITbl4.Item("NombreCampo") = ITbl3.Item("NombreCampo").ToString
				ITbl4.Item("Expresion") = ITbl3.Item("Expresion").ToString
				ITbl4.Item("Valor") = ITbl3.Item("Valor").ToString
				TTbl4.Rows.Add(ITbl4)
				BDTbl4.Update(TTbl4)
				TTbl4.AcceptChanges()
			Next Ciclo
			MsgBox("Los campos SICOSS, si es necesario, se han enlazado.", MsgBoxStyle.Information)

			' The form is cleared only when BorrarDatoNuevoRegistro is set; the SIJP combos are
			' blanked here in addition to what SubLimpiarTex clears.
			If BorrarDatoNuevoRegistro = True Then
				SubLimpiarTex()
				CmbSituacion.Text = ""
				CmbCondicion.Text = ""
				CmbActividad.Text = ""
				CmbZona.Text = ""
				CmbContratacion.Text = ""
				CmbOSocial.Text = ""
			End If

			' Reached only when every step above succeeded; an exception leaves DatosNoGuardados
			' as it was.
			DatosNoGuardados = False

			Cursor = Cursors.Default
		Catch ex As Exception
			Cursor = Cursors.Default
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
		LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
	End Sub

	Private Sub BtnGuarDatConcepto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatConcepto.Click
		Try
			' A value and a Legajo are required; the selected concept is checked below.
			If TexValor.Text = "" Or TexLegajo.Text = "" Then
				MessageBox.Show("Debe existir un Empleado activo, y/o debe seleccionar un Concepto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
				Exit Sub
			End If

			Dim Guardado As Integer

			' The employee is looked up by numeric Legajo, so saving a concept needs the employee
			' row saved first.
			SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = " & Val(TexLegajo.Text))
			SubAbrirTblBD2("SELECT * FROM SEmpleadosConceptos")
			SubAbrirTblBD3("SELECT * FROM Empresa")
			If TTbl.Rows.Count = 0 Then
				MessageBox.Show("Antes de ingresar los datos de los conceptos de liquidación, se necesita guardar los datos del empleado.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End If

			Dim ITbl As DataRow = TTbl.Rows(0)
			' If no concept is selected, SelectedItems(0) throws and the Catch shows the message.
			' The columns used are 1 name, 2 type, 3 category. Only the FHorario and FMHorario
			' types must match the employee's category: an employee in "Cat A" with a selected
			' category of " Cat A " passes after Trim, and "Cat B" is rejected.
			If (TblConceptoDisponible.SelectedItems(0).SubItems(2).Text = "FHorario" Or TblConceptoDisponible.SelectedItems(0).SubItems(2).Text = "FMHorario") And ITbl.Item("Categoria").ToString <> Trim(TblConceptoDisponible.SelectedItems(0).SubItems(3).Text) Then
				MessageBox.Show("La categoría seleccionada no corresponde con el empleado activo.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End If

			Dim ITbl2 As DataRow
			ITbl2 = TTbl2.NewRow
			Dim ITbl4 As DataRow = TTbl3.Rows(0)
			ITbl2.Item("Empleador") = ITbl4.Item("Empleador").ToString
			ITbl2.Item("Legajo") = TexLegajo.Text
			ITbl2.Item("Orden") = TexOrdenConcepto.Text
			ITbl2.Item("Concepto") = TblConceptoDisponible.SelectedItems(0).SubItems(1).Text
			' Maps the type name to a two-letter code, with the category only for the hourly types
			' and Multiplicador only for FM; a type not listed leaves Tipo and Categoria unset.
			Select Case TblConceptoDisponible.SelectedItems(0).SubItems(2).Text
				Case "FHorario"
					ITbl2.Item("Tipo") = "FH"
					ITbl2.Item("Categoria") = Trim(TblConceptoDisponible.SelectedItems(0).SubItems(3).Text)

				Case "FFijo"
					ITbl2.Item("Tipo") = "FF"
					ITbl2.Item("Categoria") = "Sin Categoría"

				Case "FMHorario"
					ITbl2.Item("Tipo") = "FM"
					ITbl2.Item("Multiplicador") = TexMulti.Text
					ITbl2.Item("Categoria") = Trim(TblConceptoDisponible.SelectedItems(0).SubItems(3).Text)

				Case "FAdicional"
					ITbl2.Item("Tipo") = "FA"
					ITbl2.Item("Categoria") = "Sin Categoría"

				Case "FInvisible"
					ITbl2.Item("Tipo") = "FI"
					ITbl2.Item("Categoria") = "Sin Categoría"

				Case "FDeductivo"
					ITbl2.Item("Tipo") = "FD"
					ITbl2.Item("Categoria") = "Sin Categoría"
			End Select
			ITbl2.Item("Valor") = TexValor.Text
			' CheckState is stored as its enum value: Unchecked 0, Checked 1, Indeterminate 2.
			ITbl2.Item("Desactivado") = ChcDesactivado.CheckState
			ITbl2.Item("Alternativo") = ChcAlternativo.CheckState
			TTbl2.Rows.Add(ITbl2)
			BDTbl2.Update(TTbl2)
			TTbl2.AcceptChanges()

			With TblConceptoNuevo
				' Guardado is the last index before the add, so Guardado + 1 addresses the new
				' item: with 3 items, Guardado is 2 and the new item is at index 3. The second
				' argument of Items.Add is an image index.
				Guardado = .Items.Count - 1
				.Items.Add(TblConceptoDisponible.SelectedItems(0).SubItems(1).Text, Guardado)
				.Items(Guardado + 1).SubItems.Add(TblConceptoDisponible.SelectedItems(0).SubItems(2).Text)
				' Sub-item order is type, multiplier, value, alternativo, desactivado;
				' concatenating with "" gives an empty string in place of Nothing.
				.Items(Guardado + 1).SubItems.Add("" & TexMulti.Text)
				.Items(Guardado + 1).SubItems.Add(TexValor.Text)
				If ChcAlternativo.Checked Then
					.Items(Guardado + 1).SubItems.Add("Sí")
				Else
					.Items(Guardado + 1).SubItems.Add("No")
				End If
				If ChcDesactivado.Checked Then
					.Items(Guardado + 1).SubItems.Add("Sí")
				Else
					.Items(Guardado + 1).SubItems.Add("No")
				End If
			End With

			' Only a successful save clears the concept flag that the check-box handlers raise.
			DatosNoGuardadosConcepto = False
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	Private Sub BtnGuarDatConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatConcepto.MouseMove
		LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
	End Sub

	Private Sub BtnGuarDatHijo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatHijo.Click
		Try
			' Only the child's name is required.
			If TexNombreHijo.Text = "" Then
				MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End If

			Dim ITbl3 As DataRow, Nombre As String, Apellido As String
			SubAbrirTblBD("SELECT * FROM SHijos")
			' If no employee has this Legajo, Rows(0) throws and the Catch message reminds that
			' the employee must be saved first.
			SubAbrirTblBD2("SELECT * FROM SEmpleados WHERE Legajo = " & Val(TexLegajo.Text))
			SubAbrirTblBD3("SELECT * FROM Empresa")
			ITbl3 = TTbl2.Rows(0)
			Nombre = ITbl3.Item("Nombre").ToString
			Apellido = ITbl3.Item("Apellido").ToString
			' The stored name must match the name on the form, so a Legajo typed for a different
			' employee is rejected.
			If Apellido <> TexApellido.Text Or Nombre <> TexNombre.Text Then
				MsgBox("El número de legajo y el nombre del empleado no son coincidentes.", MsgBoxStyle.Critical)
				Exit Sub
			End If

			Dim ITbl As DataRow = TTbl.NewRow(), ITbl5 As DataRow = TTbl3.Rows(0)
			ITbl.Item("Empleador") = ITbl5.Item("Empleador").ToString
			ITbl.Item("Legajo") = TexLegajo.Text
			ITbl.Item("ApellidoNombreHijo") = TexNombreHijo.Text
			If OpnHijo0.Checked Then
				ITbl.Item("DocumentoHijo") = OpnHijo0.Text
			ElseIf OpnHijo1.Checked Then
				ITbl.Item("DocumentoHijo") = OpnHijo1.Text
			ElseIf OpnHijo2.Checked Then
				ITbl.Item("DocumentoHijo") = OpnHijo2.Text
			ElseIf OpnHijo3.Checked Then
				ITbl.Item("DocumentoHijo") = OpnHijo3.Text
			End If
			' Stored as the raw text, unlike the employee's Numero, which goes through Val.
			ITbl.Item("NumeroHijo") = TexNumeroHijo.Text
			If TexNacimientoHijo.Text <> "" Then ITbl.Item("NacimientoHijo") = FormatDateTime(TexNacimientoHijo.Text, DateFormat.ShortDate)
			ITbl.Item("ObservacionHijo") = TexObservacionHijo.Text
			TTbl.Rows.Add(ITbl)
			BDTbl.Update(TTbl)
			TTbl.AcceptChanges()

			DatosNoGuardadosHijo = False

			' Lists the saved child on the form only after the insert succeeded.
			ListaHijoRegistro.Items.Add(TexNombreHijo.Text)
		Catch ex As Exception
			MessageBox.Show(ex.Message & vbCrLf & vbCrLf & "Recuerde que antes de guardar los datos de los hijos, es necesario guardar los datos del empleado.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	Private Sub BtnGuarDatHijo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatHijo.MouseMove
		LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
	End Sub

	Private Sub ChcAlternativo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcAlternativo.CheckStateChanged
		' Any change to either concept check box marks the concept as unsaved until
		' BtnGuarDatConcepto succeeds.
		DatosNoGuardadosConcepto = True
	End Sub

	Private Sub ChcDesactivado_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcDesactivado.CheckStateChanged
		DatosNoGuardadosConcepto = True
	End Sub

	Private Sub CmbActividad_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbActividad.SelectedIndexChanged
		DatosNoGuardados = True
	End Sub

	Private Sub CmbCategoria_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCategoria.SelectedIndexChanged
		DatosNoGuardados = True
		' Keeps the chosen category in NombreCmbCategoria as well as raising the unsaved flag.
		NombreCmbCategoria = CmbCategoria.Text
	End Sub

	Private Sub CmbCivil_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCivil.SelectedIndexChanged
		DatosNoGuardados = True

		' Only the exact text "Casado/a" enables the spouse labels, options and text boxes; any
		' other status disables them, and the back colour is set to Window in both branches.
		If CmbCivil.Text = "Casado/a" Then
			EqtNombreConyuge.Enabled = True
			EqtNacimientoConyuge.Enabled = True
			EqtFormatoNacimientoConyuge.Enabled = True
			EqtTipoDocumentoConyuge.Enabled = True
			EqtNumeroConyuge.Enabled = True
			EqtNacionalidadConyuge.Enabled = True
			OpnConyuge0.Enabled = True
			OpnConyuge1.Enabled = True
			OpnConyuge2.Enabled = True
			OpnConyuge3.Enabled = True
			DiseñoDocumentoConyuge.Enabled = True
			TexNombreConyuge.Enabled = True
			TexNombreConyuge.BackColor = SystemColors.Window
			TexNacimientoConyuge.Enabled = True
			TexNacimientoConyuge.BackColor = SystemColors.Window
			TexNumeroConyuge.Enabled = True
			TexNumeroConyuge.BackColor = SystemColors.Window
			TexNacionalidadConyuge.Enabled = True
			TexNacionalidadConyuge.BackColor = SystemColors.Window
		Else
			EqtNombreConyuge.Enabled = False
			EqtNacimientoConyuge.Enabled = False
			EqtFormatoNacimientoConyuge.Enabled = False
			EqtTipoDocumentoConyuge.Enabled = False
			EqtNumeroConyuge.Enabled = False
			EqtNacionalidadConyuge.Enabled = False
			OpnConyuge0.Enabled = False
			OpnConyuge1.Enabled = False
			OpnConyuge2.Enabled = False
			OpnConyuge3.Enabled = False
			DiseñoDocumentoConyuge.Enabled = False
			TexNombreConyuge.Enabled = False
			TexNombreConyuge.BackColor = SystemColors.Window
			TexNacimientoConyuge.Enabled = False
			TexNacimientoConyuge.BackColor = SystemColors.Window
			TexNumeroConyuge.Enabled = False
			TexNumeroConyuge.BackColor = SystemColors.Window
			TexNacionalidadConyuge.Enabled = False
			TexNacionalidadConyuge.BackColor = SystemColors.Window
		End If
	End Sub

	Private Sub CmbCondicion_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCondicion.SelectedIndexChanged
		DatosNoGuardados = True
	End Sub

	Private Sub CmbContratacion_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbContratacion.SelectedIndexChanged
		DatosNoGuardados = True
	End Sub

	Private Sub CmbOSocial_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbOSocial.SelectedIndexChanged
		DatosNoGuardados = True
	End Sub

	Private Sub CmbSituacion_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbSituacion.SelectedIndexChanged
		DatosNoGuardados = True
	End Sub

	Private Sub CmbTurno_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbTurno.SelectedIndexChanged
		DatosNoGuardados = True
	End Sub

	Private Sub CmbZona_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbZona.SelectedIndexChanged
		DatosNoGuardados = True
	End Sub

End Class
