' Windows form for entering a new employee: personal, spouse and child data, SIJP combo lists,
' category, cost center, and pay concepts to link to the employee. Load runs once and builds the
' list columns and SIJP combos. Activated runs each time the form regains focus and rebuilds the
' category, cost-center, document-name and concept lists from the database, putting back the
' user's earlier choices. Most edit handlers raise one of three dirty flags (employee, child,
' concept); the fill routines clear them, and FormClosing checks them before letting the form
' close. Picking a concept re-queries SConceptos, and SubObjetoGrillaConceptoDisponible copies the
' first row returned into the concept edit fields.
Partial Friend Class NEmpleado
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Because this runs on every activation, the lists are rebuilt whenever the user comes back
	''' from another child form, such as the quick category or cost-center forms opened below. Any
	''' exception, for example too few rows in a table, stops the fill part-way and is only shown in
	''' a message box.
	''' </summary>
	Private Sub NEmpleado_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
		Try
			Dim DTRowRESPALDO As String
			Dim Totalrows As Integer
			' CancelarOperacion lets other code skip exactly one reload; it is cleared here so the
			' next activation reloads normally.
			If CancelarOperacion = True Then
				CancelarOperacion = False
				Exit Sub
			End If
			' Stopping and then starting the timer restarts its interval, so activating this form
			' resets the countdown without turning on a timer that was off.
			If LanbeRen.TmrBloqueo.Enabled = True Then
				LanbeRen.TmrBloqueo.Stop()
				LanbeRen.TmrBloqueo.Start()
			End If
			' Each SubAbrirTblBD variant runs its query into its own shared table, used below as
			' TTbl, TTbl2, TTbl3 and TTbl7. Later calls to SubAbrirTblBD replace TTbl's contents.
			Call SubAbrirTblBD("SELECT * FROM SConceptos ORDER BY Orden, Concepto")
			Call SubAbrirTblBD2("SELECT * FROM SCategoria ORDER BY Categoria")
			Call SubAbrirTblBD3("SELECT * FROM Documentacion")
			Call SubAbrirTblBD7("SELECT * FROM SCentroCosto ORDER BY CentroCosto")
			' The first four Documentacion rows name the four document types; otherwise the catch
			' shows the error and nothing below is filled.
			Dim Datarow1 As DataRow = TTbl3.Rows(0)
			OpnEmpleado0.Text = Datarow1.Item("NombreDocumento").ToString
			OpnConyuge0.Text = Datarow1.Item("NombreDocumento").ToString
			OpnHijo0.Text = Datarow1.Item("NombreDocumento").ToString
			Dim Datarow2 As DataRow = TTbl3.Rows(1)
			OpnEmpleado1.Text = Datarow2.Item("NombreDocumento").ToString
			OpnConyuge1.Text = Datarow2.Item("NombreDocumento").ToString
			OpnHijo1.Text = Datarow2.Item("NombreDocumento").ToString
			Dim Datarow21 As DataRow = TTbl3.Rows(2)
			OpnEmpleado2.Text = Datarow21.Item("NombreDocumento").ToString
			OpnConyuge2.Text = Datarow21.Item("NombreDocumento").ToString
			OpnHijo2.Text = Datarow21.Item("NombreDocumento").ToString
			Dim Datarow22 As DataRow = TTbl3.Rows(3)
			OpnEmpleado3.Text = Datarow22.Item("NombreDocumento").ToString
			OpnConyuge3.Text = Datarow22.Item("NombreDocumento").ToString
			OpnHijo3.Text = Datarow22.Item("NombreDocumento").ToString
			Dim Datarow23 As DataRow = TTbl3.Rows(4)
			EqtCUIL.Text = Datarow23.Item("NombreDocumento").ToString
			CmbCategoria.Items.Clear()
			For Ciclo = 0 To TTbl2.Rows.Count - 1
				Datarow2 = TTbl2.Rows.Item(Ciclo)
				' The placeholder category "Sin Categoría" is left out of the pick list, so only
				' real categories can be chosen.
				If Not Datarow2.Item("Categoria").ToString = "Sin Categoría" Then
					CmbCategoria.Items.Add(Datarow2.Item("Categoria").ToString)
				End If
			Next
			' The current cost-center text is saved before Items.Clear, then the combo is reset to
			' the default and the saved text is put back at the end if it was not empty.
			DTRowRESPALDO = CmbCentroCosto.Text
			CmbCentroCosto.Items.Clear()
			For Ciclo = 0 To TTbl7.Rows.Count - 1
				Datarow2 = TTbl7.Rows.Item(Ciclo)
				CmbCentroCosto.Items.Add(Datarow2.Item("CentroCosto").ToString)
			Next
			CmbCentroCosto.Text = "Sin Centro de costos"
			TblConceptoDisponible.Items.Clear()
			With TblConceptoDisponible
				For Ciclo = 0 To TTbl.Rows.Count - 1
					Datarow1 = TTbl.Rows.Item(Ciclo)
					' Totalrows is Count - 1, so Totalrows + 1 is the index the new item gets.
					' Starting from an empty list: Totalrows = -1, the item lands at index 0, and
					' the next pass gets Totalrows = 0 and index 1. The second argument of
					' Items.Add is the image index.
					Totalrows = .Items.Count - 1
					.Items.Add(Datarow1.Item("Orden").ToString, Totalrows)
					.Items.Item(Totalrows + 1).SubItems.Add(Datarow1.Item("Concepto").ToString)
					' Each known two-letter Tipo code becomes a readable label in column 2. An
					' unknown code adds no subitem, so the category would slide into column 2 and
					' the column-3 lookup in TblConceptoDisponible_SelectedIndexChanged would
					' fail.
					Select Case Datarow1.Item("Tipo").ToString
						Case "FH"
							.Items.Item(Totalrows + 1).SubItems.Add("FHorario")
						Case "FF"
							.Items.Item(Totalrows + 1).SubItems.Add("FFijo")
						Case "FM"
							.Items.Item(Totalrows + 1).SubItems.Add("FMHorario")
						Case "FA"
							.Items.Item(Totalrows + 1).SubItems.Add("FAdicional")
						Case "FI"
							.Items.Item(Totalrows + 1).SubItems.Add("FInvisible")
						Case "FD"
							.Items.Item(Totalrows + 1).SubItems.Add("FDeductivo")
					End Select
					If Not Datarow1.Item("Categoria").ToString = "Sin Categoría" Then
						' The leading space is cosmetic. The selection handler trims it off before
						' using the category in its query.
						.Items.Item(Totalrows + 1).SubItems.Add(" " & Datarow1.Item("Categoria").ToString)
					Else
						.Items.Item(Totalrows + 1).SubItems.Add(" Sin categoría")
					End If
				Next
				' Loads the edit fields from TTbl row 0, the first concept by Orden. An empty
				' SConceptos table throws there and ends in the catch.
				Call SubObjetoGrillaConceptoDisponible()
			End With
			' NombreCmbCategoria is blank after Load, so the category combo is only set when it
			' holds a value given elsewhere.
			If NombreCmbCategoria <> "" Then
				CmbCategoria.Text = NombreCmbCategoria
			End If
			If DTRowRESPALDO <> "" Then
				CmbCentroCosto.Text = DTRowRESPALDO
			End If
			' Filling the controls above fires their change handlers, which set the flag. Clearing
			' it here keeps a simple reload from counting as an unsaved edit.
			DatosNoGuardados = False
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	''' <summary>
	''' Only the first dirty flag found is asked about, in the order employee, child, concept.
	''' Answering Yes cancels the close so the user can save. Answering No lets the close go on,
	''' discarding the data.
	''' </summary>
	Private Sub NEmpleado_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
		If DatosNoGuardados = True Then
			If MsgBox("No guardó los datos de Nuevo empleado. ¿Desea guardar los datos?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
				e.Cancel = True
				Exit Sub
			End If
		ElseIf DatosNoGuardadosHijo = True Then
			If MsgBox("No guardó los datos de Nuevos hijos. ¿Desea guardar los datos?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
				e.Cancel = True
				Exit Sub
			End If
		ElseIf DatosNoGuardadosConcepto = True Then
			If MsgBox("No guardó los datos de Enlace concepto. ¿Desea guardar los datos?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
				e.Cancel = True
				Exit Sub
			End If
		End If
		' Reached only when the close goes ahead. It re-enables the menu item and the frmMaestro
		' button that open this form, so it can be opened again.
		LanbeRen.MainMenu.MenuItems.Item(2).MenuItems.Item(0).MenuItems.Item(1).Enabled = True
		frmMaestro.BtnNEmpleado.Enabled = True
		CancelarOperacion = False
	End Sub
	Private Sub NEmpleado_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Try
			' Columns are added here and not in Activated because Activated runs many times and
			' would add them again.
			Me.Height = 560
			Me.Width = 792
			' These default codes match the option buttons whose handlers set them (OpnJornal
			' "JOR", OpnPrivada "PRI"), so the codes hold a value before the user clicks anything.
			ContratacionTipo = "JOR"
			JubilacionTipo = "PRI"
			NombreCmbCategoria = ""
			Call SubIconVentana(Me, "User")
			Call SubIconGuarDat(Image3)
			Call SubIconGuarDat(Image4)
			Call SubIconGuarDat(Image7)
			With TblConceptoDisponible
				.FullRowSelect = True 'Forza a seleccionar toda la fila
				With .Columns
					.Add("Orden", 50, HorizontalAlignment.Left)
					.Add("Concepto", 150, HorizontalAlignment.Left)
					.Add("Tipo", 100, HorizontalAlignment.Right)
					.Add("Categoría", 150, HorizontalAlignment.Right)
				End With
			End With
			With TblConceptoNuevo
				.FullRowSelect = True 'Forza a seleccionar toda la fila
				With .Columns
					.Add("Concepto", 150, HorizontalAlignment.Left)
					.Add("Tipo", 100, HorizontalAlignment.Left)
					.Add("Multiplicador", 200, HorizontalAlignment.Right)
					.Add("Valor", 200, HorizontalAlignment.Right)
					.Add("Alter.", 50, HorizontalAlignment.Right)
					.Add("Desac.", 50, HorizontalAlignment.Right)
				End With
			End With
			' Each call gets a SIJP list name and the combo box to fill with it.
			Call SubCmbSIJP("Zona", CmbZona)
			Call SubCmbSIJP("Condicion", CmbCondicion)
			Call SubCmbSIJP("Actividad", CmbActividad)
			Call SubCmbSIJP("Situacion", CmbSituacion)
			Call SubCmbSIJP("Contratacion", CmbContratacion)
			Call SubCmbSIJP("OSocial", CmbOSocial)
			Call SubCmbSIJP("Provincia", CmbProvincia)
			' Filling the combos fires TextChanged handlers such as CmbProvincia's, so all three
			' flags are cleared last.
			DatosNoGuardados = False
			DatosNoGuardadosHijo = False
			DatosNoGuardadosConcepto = False
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	''' <summary>
	''' Clears any hint left in the first status-bar panel, for example the right-click hint set by
	''' TblConceptoDisponible_MouseMove.
	''' </summary>
	Private Sub NEmpleado_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub
	Private Sub OpnConyuge_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnConyuge0.CheckedChanged, OpnConyuge1.CheckedChanged, OpnConyuge2.CheckedChanged, OpnConyuge3.CheckedChanged
		DatosNoGuardados = True
	End Sub
	''' <summary>
	''' CheckedChanged fires for the button being cleared as well as the one being set, so only the
	''' Checked case changes state. Choosing the state option ("EST") disables the AFJP text box and
	''' its label.
	''' </summary>
	Private Sub OpnEstado_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnEstado.CheckedChanged
		DatosNoGuardados = True
		If OpnEstado.Checked = True Then
			TexAFJP.BackColor = System.Drawing.SystemColors.Window
			TexAFJP.Enabled = False
			EqtAFJP.Enabled = False
			JubilacionTipo = "EST"
		End If
	End Sub
	Private Sub OpnHijo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnHijo0.CheckedChanged, OpnHijo1.CheckedChanged, OpnHijo2.CheckedChanged, OpnHijo3.CheckedChanged
		DatosNoGuardadosHijo = True
	End Sub
	Private Sub OpnJornal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnJornal.CheckedChanged
		DatosNoGuardados = True
		' The type code is changed only when the button has mouse capture at the moment of the
		' event. Otherwise the change still counts as unsaved but ContratacionTipo stays as it
		' was.
		If OpnJornal.Capture = True Then
			ContratacionTipo = "JOR"
		End If
	End Sub
	Private Sub OpnMensual_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnMensual.CheckedChanged
		DatosNoGuardados = True
		If OpnMensual.Capture = True Then
			ContratacionTipo = "MEN"
		End If
	End Sub
	''' <summary>
	''' Mirror of OpnEstado_CheckedChanged: choosing the private option turns AFJP entry back on and
	''' sets JubilacionTipo to "PRI".
	''' </summary>
	Private Sub OpnPrivada_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnPrivada.CheckedChanged
		DatosNoGuardados = True
		If OpnPrivada.Checked = True Then
			TexAFJP.BackColor = System.Drawing.SystemColors.Control
			TexAFJP.Enabled = True
			EqtAFJP.Enabled = True
			JubilacionTipo = "PRI"
		End If
	End Sub
	Private Sub OrejaEmpleado_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles OrejaEmpleado.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub
	Private Sub TexAFJP_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexAFJP.TextChanged
		DatosNoGuardados = True
	End Sub
	''' <summary>
	''' The key event is passed to SubMayuscula as is, so that routine can change or handle the
	''' typed character before the text box gets it.
	''' </summary>
	Private Sub TexApellido_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexApellido.KeyPress
		Call SubMayuscula(eventArgs)
	End Sub
	Private Sub TexCP_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexCP.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexCUIL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexCUIL.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexDomicilio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexDomicilio.TextChanged
		DatosNoGuardados = True
	End Sub
	''' <summary>
	''' The text box and key are handed to SubCondicionFecha on each key release.
	''' </summary>
	Private Sub TexEgreso_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexEgreso.KeyUp
		Call SubCondicionFecha(TexEgreso, eventArgs.KeyCode)
		DatosNoGuardados = True
	End Sub
	Private Sub TexEmail_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexEmail.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexIngreso_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexIngreso.KeyUp
		DatosNoGuardados = True
		Call SubCondicionFecha(TexIngreso, eventArgs.KeyValue)
	End Sub
	''' <summary>
	''' SubCondicionNumeroEntero gets the text box and the typed character.
	''' </summary>
	Private Sub TexLegajo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TexLegajo.KeyPress
		Call SubCondicionNumeroEntero(TexLegajo, e.KeyChar)
	End Sub
	Private Sub TexLegajo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexLegajo.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexLocalidad_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexLocalidad.TextChanged
		DatosNoGuardados = True
	End Sub
	''' <summary>
	''' Multiplier edits count toward the concept flag, not the employee flag, so FormClosing names
	''' them as Enlace concepto.
	''' </summary>
	Private Sub TexMulti_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexMulti.TextChanged
		DatosNoGuardadosConcepto = True
	End Sub
	Private Sub TexMulti_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMulti.KeyPress
		Call SubCondicionVentanaEcuacion()
	End Sub
	Private Sub TexNacimiento_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimiento.KeyUp
		DatosNoGuardados = True
		Call SubCondicionFecha(TexNacimiento, eventArgs.KeyCode)
	End Sub
	Private Sub TexNacimientoConyuge_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimientoConyuge.KeyUp
		DatosNoGuardados = True
		Call SubCondicionFecha(TexNacimientoConyuge, eventArgs.KeyCode)
	End Sub
	Private Sub TexNacimientoHijo_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimientoHijo.KeyUp
		DatosNoGuardadosHijo = True
		Call SubCondicionFecha(TexNacimientoHijo, eventArgs.KeyCode)
	End Sub
	Private Sub TexNacionalidad_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNacionalidad.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexNacionalidadConyuge_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNacionalidadConyuge.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexNombre_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombre.KeyPress
		Call SubMayuscula(eventArgs)
	End Sub
	Private Sub TexNombreConyuge_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombreConyuge.KeyPress
		Call SubMayuscula(eventArgs)
	End Sub
	Private Sub TexNombreHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombreHijo.KeyPress
		Call SubMayuscula(eventArgs)
	End Sub
	''' <summary>
	''' Copies the first row of TTbl into the concept edit fields. It relies on TTbl holding
	''' whatever the last SubAbrirTblBD query returned, either the full list from Activated or the
	''' single concept looked up on selection.
	''' </summary>
	Private Sub SubObjetoGrillaConceptoDisponible()
		Dim DT As DataRow = TTbl.Rows(0)
		TexOrdenConcepto.Text = DT.Item("Orden").ToString
		TexValor.Text = DT.Item("Valor").ToString
		TexMulti.Text = "" & DT.Item("Multiplicador").ToString
		' The column text is turned implicitly into a Boolean, so "True" or "False" work and any
		' other text, including empty, throws.
		If DT.Item("Alternativo").ToString Then
			ChcAlternativo.Checked = True
		Else
			ChcAlternativo.Checked = False
		End If
		' Formula editing starts off. Only type "FM" (shown as FMHorario) turns the formula
		' button, multiplier box and its label back on.
		BtnFormula0.Enabled = False
		TexMulti.Enabled = False
		EqtMultiplicador.Enabled = False
		If DT.Item("Tipo").ToString = "FM" Then
			BtnFormula0.Enabled = True
			TexMulti.Enabled = True
			EqtMultiplicador.Enabled = True
		End If
		' Setting TexValor and TexMulti above fires their TextChanged handlers, which raise this
		' flag. Clearing it here keeps loaded values from counting as edits.
		DatosNoGuardadosConcepto = False
	End Sub
	Private Sub TexNumero_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNumero.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexNumeroConyuge_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNumeroConyuge.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexNumeroHijo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNumeroHijo.TextChanged
		DatosNoGuardadosHijo = True
	End Sub
	Private Sub TexObra_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexObra.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexObservacion_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexObservacion.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexObservacionHijo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexObservacionHijo.TextChanged
		DatosNoGuardadosHijo = True
	End Sub
	Private Sub TexOrden_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexOrden.TextChanged
		DatosNoGuardados = True
	End Sub
	''' <summary>
	''' The concept flag is raised before SubCondicionNumeroEntero is called, so even a keystroke
	''' that routine rejects counts as an edit.
	''' </summary>
	Private Sub TexOrdenConcepto_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexOrdenConcepto.KeyPress
		DatosNoGuardadosConcepto = True
		Call SubCondicionNumeroEntero(TexOrdenConcepto, eventArgs.KeyChar)
	End Sub
	Private Sub CmbProvincia_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbProvincia.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexSector_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexSector.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexSindicato_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexSindicato.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexTelefono_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexTelefono.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexValor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexValor.TextChanged
		DatosNoGuardadosConcepto = True
	End Sub
	Private Sub TexValor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValor.KeyPress
		Call SubCondicionVentanaEcuacion()
	End Sub
	Private Sub TexCargo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexCargo.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub DiseñoHijo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoHijo.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub
	Private Sub DiseñoConceptoRegistrado_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoConceptoRegistrado.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub
	Private Sub DisConyuge_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisConyuge.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub
	''' <summary>
	''' For Each visits only the direct children of a container, so the form, both employee tab
	''' pages, the SIJP panel and the spouse panel each need their own loop to reach their text
	''' boxes. In the SIJP panel the combo boxes are blanked instead.
	''' </summary>
	Private Sub SubLimpiarTex()
		For Each tbx As Control In Me.Controls
			If TypeOf tbx Is TextBox Then
				tbx.Text = ""
			End If
		Next
		For Each tbx As Control In OrejaEmpleadoTabPage0.Controls
			If TypeOf tbx Is TextBox Then
				tbx.Text = ""
			End If
		Next
		TexNumero.Text = ""
		For Each tbx As Control In OrejaEmpleadoTabPage1.Controls
			If TypeOf tbx Is TextBox Then
				tbx.Text = ""
			End If
		Next
		For Each Cmb As Control In DisSIJP.Controls
			If TypeOf Cmb Is ComboBox Then
				Cmb.Text = ""
			End If
		Next
		For Each tbx As Control In DisConyuge.Controls
			If TypeOf tbx Is TextBox Then
				tbx.Text = ""
			End If
		Next
		TexNumeroConyuge.Text = ""
	End Sub
	Private Sub TexApellido_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexApellido.TextChanged
		DatosNoGuardados = True
	End Sub
	Private Sub TexNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexNombre.TextChanged
		DatosNoGuardados = True
	End Sub
	''' <summary>
	''' The event also fires when the selection is cleared, on the way to a new selection, so an
	''' empty selection exits early.
	''' </summary>
	Private Sub TblConceptoDisponible_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblConceptoDisponible.SelectedIndexChanged
		Try
			If TblConceptoDisponible.SelectedItems.Count <= 0 Then Exit Sub
			TexMulti.Text = ""
			ChcDesactivado.Checked = False
			With TblConceptoDisponible
				' Hourly types (FHorario and FMHorario) have one row per category, so they are
				' looked up by concept and by the trimmed category column. For example, " Oficial"
				' becomes "Oficial". Other types are looked up under "Sin Categoría". Doubling
				' single quotes keeps a name such as O'Brien from ending the SQL string literal
				' early.
				If .SelectedItems.Item(0).SubItems.Item(2).Text = "FHorario" Or .SelectedItems.Item(0).SubItems.Item(2).Text = "FMHorario" Then
					Call SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(.SelectedItems.Item(0).SubItems.Item(1).Text, "'", "''") & "' And Categoria = '" & Replace(Trim(.SelectedItems.Item(0).SubItems.Item(3).Text), "'", "''") & "'")
				Else
					Call SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(.SelectedItems.Item(0).SubItems.Item(1).Text, "'", "''") & "' And Categoria = 'Sin Categoría'")
				End If
			End With
			' This lookup replaces TTbl, so row 0 is now the chosen concept and no longer the
			' first concept in the full list.
			Call SubObjetoGrillaConceptoDisponible()
			DatosNoGuardadosConcepto = False
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	Private Sub TblConceptoDisponible_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConceptoDisponible.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = "Con clic derecho del mouse guarda el concepto seleccionado"
	End Sub
	''' <summary>
	''' A right click saves the selected concept by calling the save button's Click handler
	''' directly, with the button as sender.
	''' </summary>
	Private Sub TblConceptoDisponible_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConceptoDisponible.MouseDown
		If e.Button = Windows.Forms.MouseButtons.Right Then
			Call BtnGuarDatConcepto_Click(BtnGuarDatConcepto, New System.EventArgs)
		End If
	End Sub
	Private Sub TblConceptoDisponible_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConceptoDisponible.ColumnClick
		Dim TipoDato As String
		' Column 0 holds Orden numbers and is sorted as numbers, so 10 comes after 9. The other
		' columns are sorted as text.
		If e.Column = 0 Then
			TipoDato = "Numeric"
		Else
			TipoDato = "String"
		End If
		' The same lvwColumnSorter is passed for both concept lists.
		Call SubTablaOrdenarDatos(Me.TblConceptoDisponible, e, lvwColumnSorter, TipoDato)
	End Sub
	Private Sub TblConceptoNuevo_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConceptoNuevo.ColumnClick
		Dim TipoDato As String
		' Columns 4 and 5 (headed "Alter." and "Desac.") are sorted as dates. The rest are sorted
		' as text.
		If e.Column = 4 Or e.Column = 5 Then
			TipoDato = "Date"
		Else
			TipoDato = "String"
		End If
		Call SubTablaOrdenarDatos(Me.TblConceptoNuevo, e, lvwColumnSorter, TipoDato)
	End Sub
	Private Sub BtnValidar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnValidar.Click
		Call SubCUITValido(Me.TexCUIL.Text)
	End Sub
	''' <summary>
	''' The menu item and this button are disabled while the quick category form is open, so it
	''' cannot be opened a second time from either place.
	''' </summary>
	Private Sub BtnCategoriaRapido_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCategoriaRapido.Click
		CType(MdiParent, LanbeRen).MainMenu.MenuItems.Item(2).MenuItems.Item(4).MenuItems.Item(1).Enabled = False
		frmNCategoria.MdiParent = LanbeRen
		frmNCategoria.Visible = True
		BtnCategoriaRapido.Enabled = False
	End Sub
	Private Sub CmbCentroCosto_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCentroCosto.SelectedIndexChanged
		DatosNoGuardados = True
	End Sub
	''' <summary>
	''' Same pattern as the quick category form, here for frmNCentroCosto and its menu item.
	''' </summary>
	Private Sub BtnCentroCostoRapido_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCentroCostoRapido.Click
		CType(MdiParent, LanbeRen).MainMenu.MenuItems.Item(2).MenuItems.Item(2).MenuItems.Item(1).Enabled = False
		frmNCentroCosto.MdiParent = LanbeRen
		frmNCentroCosto.Visible = True
		BtnCentroCostoRapido.Enabled = False
	End Sub
	Private Sub OpnEmpleado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnEmpleado0.CheckedChanged, OpnEmpleado1.CheckedChanged, OpnEmpleado2.CheckedChanged, OpnEmpleado3.CheckedChanged
		DatosNoGuardados = True
	End Sub
	''' <summary>
	''' One handler serves both formula buttons. Button.ToString ends with the button's text, so the
	''' last five characters pick the target: "Multi." gives "ulti." and edits TexMulti, and "Valor"
	''' edits TexValor. Any other text does nothing. The editor is seeded with the current
	''' expression before it opens.
	''' </summary>
	Private Sub BtnFormula0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFormula0.Click, BtnFormula1.Click
		Dim TransNameBtn As String = sender.ToString.Substring(sender.ToString.Length - 5)
		Select Case TransNameBtn
			Case "ulti."
				frmEformula.TexExpresionFormula.Text = TexMulti.Text
				Call SubLlamarEFormula(TexMulti, frmEformula)
			Case "Valor"
				frmEformula.TexExpresionFormula.Text = TexValor.Text
				Call SubLlamarEFormula(TexValor, frmEformula)
		End Select
	End Sub
End Class
