''' <summary>
''' Form for viewing, editing, saving and deleting payroll formula concepts stored in the SConceptos
''' table. Every combo entry is encoded as "prefix:name" or, for FHorario and FMHorario,
''' "prefix:category:name". Selecting an entry parses that text to query its row, fills the fields,
''' and records it in ConceptoSeleccionado, which the save button later uses to re-query the same
''' row. DatosNoGuardados is set by edit events and cleared after each load, save or delete, so
''' selection changes and closing can warn about unsaved edits. Activated rebuilds the combo from
''' the whole table and reselects ConceptoAnterior.
''' </summary>
Friend Class MConcepto
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Combo text of the last loaded concept; Activated writes it back into the combo after
	''' rebuilding the list so the user returns to the same concept.
	''' </summary>
	Dim ConceptoAnterior As String
	''' <summary>
	''' Combo text of the concept whose row the fields show; saving re-queries by this value rather
	''' than by the current combo text, so the row being written is the one that was loaded.
	''' </summary>
	Dim ConceptoSeleccionado As String
	''' <summary>
	''' True once any field is edited; reset after loads, because filling the fields fires the same
	''' change events that set it.
	''' </summary>
	Dim DatosNoGuardados As Boolean 
	
	''' <summary>
	''' Deletes the selected concept after confirmation, removes it from the combo, and clears the
	''' form and the formula variable list.
	''' </summary>
	Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
		
		Dim Fila As DataRow
		
		Try
			If MsgBox("¿Desea eliminar los datos del concepto " & StrConv(CmbConcepto.Text, VbStrConv.Uppercase) & "?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
				
				Cursor = Cursors.WaitCursor 
				
				' The prefix before the first colon picks how the text is split: for
				' "FHorario:Noche:Extra" the colons are at 9 and 15, so the name is Right(text, 20
				' - 15) = "Extra" and the category is Mid(text, 10, 15 - 9 - 1) = "Noche"; quotes
				' are doubled for the SQL literal.
				If Microsoft.VisualBasic.Left(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") - 1) = "FHorario" Or Microsoft.VisualBasic.Left(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") - 1) = "FMHorario" Then
					
					SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbConcepto.Text, Len(CmbConcepto.Text) - InStr(InStr(CmbConcepto.Text, ":") + 1, CmbConcepto.Text, ":")), "'", "''") & "' And Categoria = '" & Replace(Mid(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") + 1, InStr(InStr(CmbConcepto.Text, ":") + 1, CmbConcepto.Text, ":") - InStr(CmbConcepto.Text, ":") - 1), "'", "''") & "'")
					
				Else
					
					' Other types have a single colon and no category: "FFijo:Sueldo" has its
					' colon at 6, giving Right(text, 12 - 6) = "Sueldo", matched against the fixed
					' category 'Sin Categoría'.
					SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbConcepto.Text, Len(CmbConcepto.Text) - InStr(CmbConcepto.Text, ":")), "'", "''") & "' And Categoria = 'Sin Categoría'")
					
				End If

				' The first row of the query is taken as the concept; if nothing matched, Rows(0)
				' throws and the Catch shows the error.
				Fila = TTbl.Rows(0)
				Fila.Delete()
				
				' Update sends the deletion to the database before the combo item is removed, so a
				' rejected delete leaves the list untouched.
				BDTbl.Update(TTbl)
				TTbl.AcceptChanges()
				
				CmbConcepto.Items.RemoveAt(CmbConcepto.SelectedIndex)
				
				SubLimpiarTex()
				
				ChcGeneralFormula.Checked = False
				ChcAlternativo.Checked = False
				BtnEliminar.Enabled = False
				BtnGuarDat.Enabled = False
				
				' Rebuilds the concept list used to compose formulas so the deleted name can no
				' longer be inserted.
				SubVariablesFormula(ListaConcepto)
				
				DatosNoGuardados = False
				
				Cursor = Cursors.Default 
				
			End If
		Catch ex As Exception
			
			Cursor = Cursors.Default 
			
			' The message tells the user that a concept used by any employee cannot be deleted.
			MessageBox.Show("No es posible eliminar los datos del concepto seleccionado. Recuerde que para poder eliminar los datos de un Concepto, no debe ser usado por ningún Empleado.   Error : " & ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
			
		End Try
		
	End Sub
	
	''' <summary>
	''' Validates the fields, writes them into the loaded concept's row, and reloads the combo when
	''' the name changed or BorrarDatoNuevoRegistro is set.
	''' </summary>
	Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
		
		Dim ConceptoModificado As Boolean 
		
		Dim Fila, Fila2 As DataRow
		
		Try
			If TexNombre.Text = "" Or TexOrden.Text = "" Then
				
				MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
				
			Else
				
				Cursor = Cursors.WaitCursor 
				
				' The Empresa table's first row supplies the employer value stored in the concept
				' row.
				SubAbrirTblBD2("SELECT *" & " FROM Empresa")
				
				' Same split as on selection, but applied to ConceptoSeleccionado; comparing the
				' stored name with TexNombre detects a rename, which later forces the combo to be
				' rebuilt.
				If Microsoft.VisualBasic.Left(ConceptoSeleccionado, InStr(ConceptoSeleccionado, ":") - 1) = "FHorario" Or Microsoft.VisualBasic.Left(ConceptoSeleccionado, InStr(ConceptoSeleccionado, ":") - 1) = "FMHorario" Then
					
					SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(ConceptoSeleccionado, Len(ConceptoSeleccionado) - InStr(InStr(ConceptoSeleccionado, ":") + 1, ConceptoSeleccionado, ":")), "'", "''") & "' And Categoria = '" & Replace(Mid(ConceptoSeleccionado, InStr(ConceptoSeleccionado, ":") + 1, InStr(InStr(ConceptoSeleccionado, ":") + 1, ConceptoSeleccionado, ":") - InStr(ConceptoSeleccionado, ":") - 1), "'", "''") & "'")
					
					If Microsoft.VisualBasic.Right(ConceptoSeleccionado, Len(ConceptoSeleccionado) - InStr(InStr(ConceptoSeleccionado, ":") + 1, ConceptoSeleccionado, ":")) <> TexNombre.Text Then
						
						ConceptoModificado = True 
						
					End If
					
				Else
					
					SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(ConceptoSeleccionado, Len(ConceptoSeleccionado) - InStr(ConceptoSeleccionado, ":")), "'", "''") & "' And Categoria = 'Sin Categoría'")
					
					If Microsoft.VisualBasic.Right(ConceptoSeleccionado, Len(ConceptoSeleccionado) - InStr(ConceptoSeleccionado, ":")) <> TexNombre.Text Then
						
						ConceptoModificado = True 
						
					End If
					
				End If
				
				' The main expression is always required, and the multiplier expression only for
				' FMHorario.
				If TexExpresionFormula.Text = "" Or (OpnFMHorario.Checked = True And TexMultiFormula.Text = "") Then
					
					MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
					
				Else
					
					' Each expression is checked against the concept list; Cancelar is read right
					' after and, if set, nothing is written and the flag is reset for the next
					' attempt.
					SubComputoFormula(TexExpresionFormula.Text, ListaConcepto)
					
					If OpnFMHorario.Checked = True Then
						
						SubComputoFormula(TexMultiFormula.Text, ListaConcepto)
						
					End If
					
					If Cancelar = True Then
						
						Cancelar = False
						
					ElseIf TexNombre.Text.ToLower = "Ajuste redondeo".ToLower Then
						
						MessageBox.Show("El nombre de concepto ""Ajuste redondeo"" no puede ser usado, ya que lo usa el sistema.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
						
					Else
						
						Fila = TTbl.Rows(0)
						Fila2 = TTbl2.Rows(0)
						
						Fila.Item("Empleador") = Fila2.Item("Empleador").ToString

						Fila.Item("Concepto") = TexNombre.Text

						If TexOrden.Text <> "" Then
							
							Fila.Item("Orden") = TexOrden.Text
							
						End If
						
						' The checked option maps to a two-letter Tipo code, the same codes
						' SubDatosCmbConcepto turns back into the combo prefixes.
						If OpnFMHorario.Checked = True Then
							
							Fila.Item("Tipo") = "FM"
							
						ElseIf OpnFHorario.Checked = True Then
							
							Fila.Item("Tipo") = "FH"
							
						ElseIf OpnFFijo.Checked = True Then
							
							Fila.Item("Tipo") = "FF"
							
						ElseIf OpnFAdicional.Checked = True Then
							
							Fila.Item("Tipo") = "FA"
							
						ElseIf OpnFInvisible.Checked = True Then
							
							Fila.Item("Tipo") = "FI"
							
						ElseIf OpnFDeduccion.Checked = True Then
							
							Fila.Item("Tipo") = "FD"
							
						End If

						Fila.Item("Valor") = TexExpresionFormula.Text

						' The multiplier is cleared first so a concept moved away from FM keeps no
						' old multiplier.
						Fila.Item("Multiplicador") = ""
						If Fila.Item("Tipo").ToString = "FM" Then
							
							Fila.Item("Multiplicador") = TexMultiFormula.Text
							
						End If

						' CheckState values are stored; loading later converts the stored text
						' back to Boolean.
						Fila.Item("Alternativo") = ChcAlternativo.CheckState
						Fila.Item("General") = ChcGeneralFormula.CheckState
						Fila.Item("Observacion") = TexFormulaObservacion.Text
						
						BDTbl.Update(TTbl)
						TTbl.AcceptChanges()
						
						' This runs after the row is already written. Horario types never get here,
						' because the Automático box is disabled for them.
						If ChcGeneralFormula.Checked = True Then
							
							If OpnFFijo.Checked = True Then
								
								' CInt depends on TexOrden holding digits, which its KeyPress
								' filter and the earlier empty check enforce.
								SubConceptoAutomatico("FF", TexNombre.Text, TexExpresionFormula.Text, ChcAlternativo.Checked, CInt(TexOrden.Text))
								
							ElseIf OpnFAdicional.Checked = True Then
								
								SubConceptoAutomatico("FA", TexNombre.Text, TexExpresionFormula.Text, ChcAlternativo.Checked, CInt(TexOrden.Text))
								
							ElseIf OpnFInvisible.Checked = True Then
								
								SubConceptoAutomatico("FI", TexNombre.Text, TexExpresionFormula.Text, ChcAlternativo.Checked, CInt(TexOrden.Text))
								
							ElseIf OpnFDeduccion.Checked = True Then
								
								SubConceptoAutomatico("FD", TexNombre.Text, TexExpresionFormula.Text, ChcAlternativo.Checked, CInt(TexOrden.Text))
								
							End If
							
						End If
						
						SubVariablesFormula(ListaConcepto)
						
						MessageBox.Show("Las modificaciones de los datos se guardaron en las BDs.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
						
						' A rename changes the combo text, so the list is reloaded from a fresh
						' full query instead of patched in place.
						If BorrarDatoNuevoRegistro = True Or ConceptoModificado = True Then
							
							SubAbrirTblBD3("SELECT * FROM SConceptos")
							
							SubDatosCmbConcepto(TTbl3)
							
							SubLimpiarTex()
							
							SubVariablesFormula(ListaConcepto)
							
						End If

						' Cleared last, after the reload has cleared the fields and fired their
						' change events.
						DatosNoGuardados = False
						
					End If
					
				End If
				
				Cursor = Cursors.Default 
				
			End If
		Catch ex As Exception
			
			Cursor = Cursors.Default 
			
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
			
		End Try
		
	End Sub
	
	''' <summary>
	''' Shows a status-bar hint on the main form.
	''' </summary>
	Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
		
		My.Forms.LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
		
	End Sub
	
	Private Sub ChcAlternativo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcAlternativo.CheckStateChanged
		
		DatosNoGuardados = True 
		
	End Sub
	
	Private Sub ChcGeneralFormula_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcGeneralFormula.CheckStateChanged

		DatosNoGuardados = True 
		
	End Sub

	''' <summary>
	''' Unchecks all six type options before a loaded row checks the right one.
	''' </summary>
	Private Sub SubBorrarOpn()
		
		OpnFFijo.Checked = False 
		OpnFHorario.Checked = False 
		OpnFMHorario.Checked = False 
		OpnFAdicional.Checked = False 
		OpnFDeduccion.Checked = False 
		OpnFInvisible.Checked = False 
		
	End Sub
	
	''' <summary>
	''' Loads the chosen concept into the fields, after first offering to keep unsaved edits.
	''' </summary>
	Private Sub CmbConcepto_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbConcepto.SelectedIndexChanged
		
		Dim Fila As DataRow
		
		Try
			If CmbConcepto.Text <> "" Then
				
				If DatosNoGuardados = True Then
				
					' Answering Yes leaves the previous concept's data in the fields;
					' ConceptoSeleccionado is not updated, so saving still targets the previous
					' row.
					If MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Stop) = DialogResult.Yes Then
						
						Exit Sub 
						
					End If
					
				End If
				
				If Microsoft.VisualBasic.Left(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") - 1) = "FHorario" OrElse Microsoft.VisualBasic.Left(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") - 1) = "FMHorario" Then
					
					SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbConcepto.Text, Len(CmbConcepto.Text) - InStr(InStr(CmbConcepto.Text, ":") + 1, CmbConcepto.Text, ":")), "'", "''") & "' And Categoria = '" & Replace(Mid(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") + 1, InStr(InStr(CmbConcepto.Text, ":") + 1, CmbConcepto.Text, ":") - InStr(CmbConcepto.Text, ":") - 1), "'", "''") & "'")
					
				Else
					
					SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbConcepto.Text, Len(CmbConcepto.Text) - InStr(CmbConcepto.Text, ":")), "'", "''") & "' And Categoria = 'Sin Categoría'")
					
				End If

				' Fields and options are reset before filling so values from the previous concept
				' do not remain.
				SubLimpiarTex()
				
				ChcGeneralFormula.Checked = False
				ChcAlternativo.Checked = False
				
				SubBorrarOpn()
				
				Fila = TTbl.Rows(0)
				
				' Each prefix sets which controls are usable: multiplier only for FMHorario,
				' category for both horario types, and the Automático box only for the other four
				' types.
				Select Case Microsoft.VisualBasic.Left(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") - 1)
					
					Case "FHorario"
						
						SubActivarDesactivarControl(False, True, False)

						OpnFHorario.Checked = True
						TexCategoria.Text = Fila.Item("Categoria").ToString

					Case "FFijo"
						
						SubActivarDesactivarControl(False, False, True)

						OpnFFijo.Checked = True
						
						' The stored text is converted to Boolean implicitly, so the column must
						' hold a value VB can convert, such as "True" or "1".
						If Fila.Item("General").ToString Then 

							ChcGeneralFormula.Checked = True 

						Else

							ChcGeneralFormula.Checked = False 

						End If

					Case "FMHorario"
						
						SubActivarDesactivarControl(True, True, False)

						TexMultiFormula.Text = Fila.Item("Multiplicador").ToString
						TexCategoria.Text = Fila.Item("Categoria").ToString

						OpnFMHorario.Checked = True 

					Case "FAdicional"
						
						SubActivarDesactivarControl(False, False, True)

						OpnFAdicional.Checked = True 

						If Fila.Item("General").ToString Then 

							ChcGeneralFormula.Checked = True 

						Else

							ChcGeneralFormula.Checked = False 

						End If
						
					Case "FInvisible"
						
						SubActivarDesactivarControl(False, False, True)

						OpnFInvisible.Checked = True 

						If Fila.Item("General").ToString Then 

							ChcGeneralFormula.Checked = True 

						Else

							ChcGeneralFormula.Checked = False 

						End If
						
					Case "FDeductivo"
						
						SubActivarDesactivarControl(False, False, True)

						OpnFDeduccion.Checked = True 

						If Fila.Item("General").ToString Then 

							ChcGeneralFormula.Checked = True 

						Else

							ChcGeneralFormula.Checked = False 

						End If
					
				End Select
				
				TexOrden.Text = Fila.Item("Orden").ToString 
				
				TexNombre.Text = Fila.Item("Concepto").ToString 
				TexExpresionFormula.Text = Fila.Item("Valor").ToString 

				TexFormulaObservacion.Text = "" & Fila.Item("Observacion").ToString 

				If Fila.Item("Alternativo").ToString Then 

					ChcAlternativo.Checked = True 

				Else

					ChcAlternativo.Checked = False 

				End If
				
				' Both the restore value and the save target are the combo text at load time.
				ConceptoAnterior = CmbConcepto.Text 
				
				BtnGuarDat.Enabled = True 
				BtnEliminar.Enabled = True 
				
				' Filling the fields above raised TextChanged events that set the flag, so it is
				' cleared here.
				DatosNoGuardados = False 
				
				ConceptoSeleccionado = CmbConcepto.Text 
				
			End If
		Catch ex As Exception
			
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			
		End Try
		
	End Sub
	
	''' <summary>
	''' Enables or disables the multiplier, category and Automático controls as a group for the
	''' chosen concept type.
	''' </summary>
	Private Sub SubActivarDesactivarControl(ByRef Multi As Boolean, ByRef Categoria As Boolean, ByRef General As Boolean)
		
		EqtMultiFormula.Enabled = Multi
		TexMultiFormula.Enabled = Multi
		
		TexCategoria.Enabled = Categoria
		EqtCategoria.Enabled = Categoria
		
		ChcGeneralFormula.Enabled = General
		
	End Sub
	
	''' <summary>
	''' Runs every time the form gains focus: resets the lock timer and reloads the whole concept
	''' list, so any unsaved field contents are cleared.
	''' </summary>
	Private Sub MConcepto_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
		Try
			If My.Forms.LanbeRen.TmrBloqueo.Enabled = True Then
				
				' Stop then Start restarts the timer's interval, so using this form postpones the
				' lock.
				My.Forms.LanbeRen.TmrBloqueo.Stop()
				My.Forms.LanbeRen.TmrBloqueo.Start()
				
			End If
			
			SubAbrirTblBD2("SELECT * FROM SConceptos")
			
			SubLimpiarTex()
			
			ChcGeneralFormula.Checked = False
			ChcAlternativo.Checked = False
			
			SubDatosCmbConcepto(TTbl2)
			
			SubVariablesFormula(ListaConcepto)
			
			DatosNoGuardados = False 
			
			' Setting the text to an existing item reselects it, which reloads its fields through
			' SelectedIndexChanged.
			If ConceptoAnterior <> "" Then
				
				CmbConcepto.Text = ConceptoAnterior 
				
			End If
		Catch ex As Exception
			
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			
		End Try
		
	End Sub
	
	''' <summary>
	''' Rebuilds the combo from the given table's rows, encoding each row's Tipo as a readable
	''' prefix; rows with any other Tipo are left out.
	''' </summary>
	Private Sub SubDatosCmbConcepto(ByVal TTbl As DataTable)
		
		Dim Fila As DataRow
		
		With CmbConcepto
			
			.Items.Clear()
			
			For Ciclo = 0 To TTbl.Rows.Count - 1
				
				Fila = TTbl.Rows(Ciclo)
				
				Select Case Fila.Item("Tipo").ToString
					
					Case "FH"
						
						' Horario types carry the category between two colons because the same
						' name may exist in several categories.
						.Items.Add("FHorario:" & Fila.Item("Categoria").ToString & ":" & Fila.Item("Concepto").ToString)
						
					Case "FF"
						
						.Items.Add("FFijo:" & Fila.Item("Concepto").ToString)
						
					Case "FM"
						
						.Items.Add("FMHorario:" & Fila.Item("Categoria").ToString & ":" & Fila.Item("Concepto").ToString)
						
					Case "FA"

						.Items.Add("FAdicional:" & Fila.Item("Concepto").ToString)
						
					Case "FI"
						
						.Items.Add("FInvisible:" & Fila.Item("Concepto").ToString)
						
					Case "FD"
						
						.Items.Add("FDeductivo:" & Fila.Item("Concepto").ToString)
						
				End Select
				
			Next 
			
		End With
		
	End Sub

	''' <summary>
	''' Answering Yes to the unsaved-data prompt cancels closing so the user can save; otherwise the
	''' menu item and the master form button that open this form are re-enabled.
	''' </summary>
	Private Sub MConcepto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		
		If DatosNoGuardados = True And CmbConcepto.Text <> "" AndAlso MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
			
			e.Cancel = True 
			
		Else
			
			My.Forms.LanbeRen.MainMenu.MenuItems(2).MenuItems(5).MenuItems(2).Enabled = True 
			frmMaestro.BtnMConcepto.Enabled = True 
			
		End If
		
	End Sub
	
	''' <summary>
	''' Fixes the form size, sets button icons and resets the form's state flags.
	''' </summary>
	Private Sub MConcepto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		Width = 732
		Height = 476
		
		SubIconGuarDat(Image1)
		SubIconEliminar(Image7)
		
		Cancelar = False 
		
		ConceptoAnterior = ""
		
		DatosNoGuardados = False 
		
	End Sub
	
	Private Sub MConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		
		My.Forms.LanbeRen.BarraEstado.Panels(0).Text = ""
		
	End Sub
	
	''' <summary>
	''' Inserts the double-clicked concept name at the caret of the main expression or, for
	''' FMHorario, of the multiplier expression.
	''' </summary>
	Private Sub ListaConcepto_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaConcepto.DoubleClick
		
		If OpnValor.Checked = True Then
			
			' When the field holds exactly the quoted ProporcionalSAC placeholder the name is
			' inserted bare; otherwise it is wrapped in quotes, so "ab" with the caret at 1 and
			' item X becomes a"X"b.
			If TexExpresionFormula.Text = """ProporcionalSAC[   ]""" Then

				TexExpresionFormula.Text = Microsoft.VisualBasic.Left(TexExpresionFormula.Text, TexExpresionFormula.SelectionStart) & ListaConcepto.Text & Microsoft.VisualBasic.Right(TexExpresionFormula.Text, Len(TexExpresionFormula.Text) - TexExpresionFormula.SelectionStart)

			Else
				
				TexExpresionFormula.Text = Microsoft.VisualBasic.Left(TexExpresionFormula.Text, TexExpresionFormula.SelectionStart) & """" & ListaConcepto.Text & """" & Microsoft.VisualBasic.Right(TexExpresionFormula.Text, Len(TexExpresionFormula.Text) - TexExpresionFormula.SelectionStart)

			End If

		ElseIf TexMultiFormula.Enabled = True Then

			If TexMultiFormula.Text = """ProporcionalSAC[   ]""" Then
			
				TexMultiFormula.Text = Microsoft.VisualBasic.Left(TexMultiFormula.Text, TexMultiFormula.SelectionStart) & ListaConcepto.Text & Microsoft.VisualBasic.Right(TexMultiFormula.Text, Len(TexMultiFormula.Text) - TexMultiFormula.SelectionStart)
				
			Else
				
				TexMultiFormula.Text = Microsoft.VisualBasic.Left(TexMultiFormula.Text, TexMultiFormula.SelectionStart) & """" & ListaConcepto.Text & """" & Microsoft.VisualBasic.Right(TexMultiFormula.Text, Len(TexMultiFormula.Text) - TexMultiFormula.SelectionStart)

			End If
			
		End If
		
	End Sub
	
	Private Sub ListaConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ListaConcepto.MouseMove
		
		My.Forms.LanbeRen.BarraEstado.Panels(0).Text = "Realice doble clic aquí, para insertar en la ecuación el concepto seleccionado de la lista"
		
	End Sub
	
	Private Sub ListaFuncion_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaFuncion.DoubleClick
		
		' Functions go into the main expression when OpnValor is checked, else into the multiplier
		' only for FMHorario concepts.
		If OpnValor.Checked = True Then
			
			SubSeleccionFuncion(ListaFuncion, TexExpresionFormula)
			
		ElseIf OpnFMHorario.Checked = True Then
			
			SubSeleccionFuncion(ListaFuncion, TexMultiFormula)
			
		Else
			
			MsgBox("Solo puede insertar ecuaciones en ""Exp. multiplicador"" en conceptos FMHorario.", MsgBoxStyle.Critical)
			
		End If
		
	End Sub
	
	Private Sub ListaFuncion_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ListaFuncion.MouseMove
		
		My.Forms.LanbeRen.BarraEstado.Panels(0).Text = "Realice doble clic aquí, para insertar en la ecuación la función seleccionada de la lista"
		
	End Sub
	
	Private Sub TexExpresionFormula_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexExpresionFormula.TextChanged
		
		DatosNoGuardados = True 
		
	End Sub
	
	''' <summary>
	''' Each key typed into either expression passes through SubCondicionEcuacion.
	''' </summary>
	Private Sub TexExpresionFormula_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexExpresionFormula.KeyPress
		
		SubCondicionEcuacion(eventArgs.KeyChar)
		
	End Sub
	
	''' <summary>
	''' KeyPress rather than TextChanged marks this field as edited, so the flag is not set when
	''' loading fills the observation.
	''' </summary>
	Private Sub TexFormulaObservacion_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexFormulaObservacion.KeyPress
		
		DatosNoGuardados = True 
		
	End Sub
	
	Private Sub TexMultiFormula_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexMultiFormula.TextChanged
		
		DatosNoGuardados = True 
		
	End Sub
	
	Private Sub TexMultiFormula_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMultiFormula.KeyPress
		
		SubCondicionEcuacion(eventArgs.KeyChar)
		
	End Sub
	
	''' <summary>
	''' Marks unsaved data before SubCondicionNombreConcepto filters the key.
	''' </summary>
	Private Sub TexNombreFormula_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombre.KeyPress
		
		DatosNoGuardados = True 
		
		SubCondicionNombreConcepto(TexNombre, eventArgs.KeyChar)
		
	End Sub
	
	''' <summary>
	''' Only whole numbers are accepted, which the save relies on for CInt.
	''' </summary>
	Private Sub TexOrden_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexOrden.KeyPress
		
		DatosNoGuardados = True 
		
		SubCondicionNumeroEntero(TexOrden, eventArgs.KeyChar)
		
	End Sub
	
	''' <summary>
	''' Clears only the TextBoxes placed directly in Frame1; text boxes nested in other containers
	''' keep their text.
	''' </summary>
	Private Sub SubLimpiarTex()
		
		For Each c As Control In Me.Frame1.Controls
			If TypeOf c Is TextBox Then
				c.Text = ""
			End If
		Next

	End Sub

End Class
