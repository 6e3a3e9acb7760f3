' Maintains the category table behind a combo box: choosing a name loads its name and notes into
' text boxes, and the two buttons write edits back or delete the row. Each database step runs a
' single-row query through SubAbrirTblBD, then changes the first row of TTbl and has BDTbl write
' it. The two form-level fields link the handlers. The selection, activation, save and close
' handlers check the unsaved flag before they reload or close, so typed edits are not overwritten
' without asking.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Friend Class MCategoria
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Name of the category currently shown in the boxes, or empty when none is loaded; activation
	''' reselects it by this name.
	''' </summary>
	Dim SeleccionCategoria As String
	''' <summary>
	''' Set by typing and cleared on load, on a successful save and when a selection fills the
	''' boxes.
	''' </summary>
	Dim DatosNoGuardados As Boolean
	
	Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
		Try
			If MsgBox("¿Desea eliminar los datos de la categoría " & StrConv(SeleccionCategoria, vbUpperCase) & "?", vbYesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
				Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
				' Quotes are doubled for the SQL literal, so O'Neil becomes 'O''Neil'. If no row
				' matches, Rows(0) throws and the catch below reports it.
				SubAbrirTblBD("SELECT * FROM SCategoria WHERE Categoria = '" & Replace(CmbCategoria.Text, "'", "''") & "'")
				Dim VarTDR As System.Data.DataRow = TTbl.Rows(0)
				VarTDR.Delete()
				BDTbl.Update(TTbl)
				TTbl.AcceptChanges()
				' The list entry is removed in place instead of reloading the list, so the next
				' selection starts with empty boxes and disabled buttons.
				CmbCategoria.Items.RemoveAt(CmbCategoria.SelectedIndex)
				SubLimpiarTex()
				BtnGuarDat.Enabled = False
				BtnEliminar.Enabled = False
				Me.Cursor = System.Windows.Forms.Cursors.Default
			End If
		Catch Ex As Exception
			Me.Cursor = System.Windows.Forms.Cursors.Default
			MessageBox.Show("No es posible eliminar los datos de la categoría en la BD. Recuerde que para poder eliminar los datos de una categoría, no debe ser utilizada por ningún concepto ni empleado.   Error : " & Ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub BtnEliminar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnEliminar.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para eliminar el registro seleccionado"
	End Sub
	
	Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
		Try
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
			' The row is found by the name still shown in the combo box, so a rename in TexNombre
			' updates that row rather than inserting a new one.
			SubAbrirTblBD("SELECT * FROM SCategoria WHERE Categoria = '" & Replace(CmbCategoria.Text, "'", "''") & "'")
			Dim VarTDR As System.Data.DataRow = TTbl.Rows(0)
			VarTDR("Observacion") = TexObservacion.Text
			VarTDR("Categoria") = Trim(TexNombre.Text)
			BDTbl.Update(TTbl)
			TTbl.AcceptChanges()
			MessageBox.Show("Las modificaciones de los datos se guardaron en las BDs.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
			' Must be cleared before the activation call below, because that handler exits at once
			' while the flag is set.
			DatosNoGuardados = False
			' Untrimmed text is compared, so " Ropa " against "Ropa" still counts as a rename and
			' rebuilds the list; the trimmed name is then reselected.
			If BorrarDatoNuevoRegistro Or TexNombre.Text <> SeleccionCategoria Then
				SeleccionCategoria = Trim(TexNombre.Text)
				SubLimpiarTex()
				MCategoria_Activated(Me, New System.EventArgs())
			End If
			Me.Cursor = System.Windows.Forms.Cursors.Default
		Catch Ex As Exception
			Me.Cursor = System.Windows.Forms.Cursors.Default
			MessageBox.Show(Ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
	End Sub
	
	Private Sub CmbCategoria_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCategoria.SelectedIndexChanged
		Try
			' Answering Yes returns without reloading, so the boxes keep the unsaved text and the
			' user can still press save; the list goes back to the category that text belongs to.
			' The flag stays set.
			If DatosNoGuardados Then
				If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
					RemoveHandler CmbCategoria.SelectedIndexChanged, AddressOf CmbCategoria_SelectedIndexChanged
					CmbCategoria.Text = SeleccionCategoria
					AddHandler CmbCategoria.SelectedIndexChanged, AddressOf CmbCategoria_SelectedIndexChanged
					Exit Sub
				End If
			End If
			Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
			SubLimpiarTex()
			' Clearing or emptying the list can raise this event with no text; this guard skips
			' the query then.
			If CmbCategoria.Text <> "" Then
				SubAbrirTblBD("SELECT * FROM SCategoria WHERE Categoria = '" & Replace(CmbCategoria.Text, "'", "''") & "'")
				Dim VarTDR As System.Data.DataRow = TTbl.Rows(0)
				TexNombre.Text = VarTDR("Categoria").ToString
				TexObservacion.Text = "" & VarTDR("Observacion").ToString
				BtnGuarDat.Enabled = True
				BtnEliminar.Enabled = True
				SeleccionCategoria = CmbCategoria.Text
				DatosNoGuardados = False
			End If
			Me.Cursor = System.Windows.Forms.Cursors.Default
		Catch Ex As Exception
			Me.Cursor = System.Windows.Forms.Cursors.Default
			MessageBox.Show(Ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			' Blanking the boxes and disabling both buttons keeps save and delete from acting on a
			' category that failed to load.
			TexNombre.Text = ""
			TexObservacion.Text = ""
			BtnGuarDat.Enabled = False
			BtnEliminar.Enabled = False
		End Try
	End Sub
	
	''' <summary>
	''' Runs each time the window regains focus. It rebuilds the list from the database and
	''' reselects the last category by name; unsaved edits are left on screen as they are.
	''' </summary>
	Private Sub MCategoria_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Dim VarTDR As System.Data.DataRow
		Try
			If DatosNoGuardados Then Exit Sub
			SubAbrirTblBD("SELECT * FROM SCategoria ORDER BY Categoria")
			SubLimpiarTex()
			CmbCategoria.Items.Clear()
			For Ciclo = 0 To TTbl.Rows.Count - 1
				VarTDR = TTbl.Rows(Ciclo)
				' The "Sin Categoría" row is kept out of the list, so it cannot be selected,
				' edited or deleted here.
				If VarTDR("Categoria").ToString <> "Sin Categoría" Then
					CmbCategoria.Items.Add(VarTDR("Categoria").ToString)
				End If
			Next 
			' Setting the text selects the matching item, so the selection handler reloads that
			' category's boxes; an empty name selects nothing.
			CmbCategoria.Text = SeleccionCategoria
		Catch Ex As Exception
			MessageBox.Show(Ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub MCategoria_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		' With nothing loaded, typed text is dropped without asking.
		If DatosNoGuardados And SeleccionCategoria <> "" Then
			If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
				' Answering Yes cancels the close so the user can press save; No closes and
				' discards the edits.
				e.Cancel = True
				Exit Sub
			End If
		End If
		' Runs on every close that is not cancelled, re-enabling the main menu item for this
		' window.
		LanbeRen.MainMenu.MenuItems(2).MenuItems(4).MenuItems(2).Enabled = True
	End Sub
	
	Private Sub MCategoria_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call SubIconGuarDat(Image1)
		Call SubIconEliminar(Image7)
		' Fixed window size of 507 by 288, applied before the first activation fills the list.
		Me.Height = 288
		Me.Width = 507
		SeleccionCategoria = ""
		DatosNoGuardados = False
	End Sub
	
	Private Sub MCategoria_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub
	
	Private Sub TexObservacion_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexObservacion.KeyPress, TexNombre.KeyPress
		' Typing in the name or the notes marks the data unsaved; the boxes filled by a selection
		' do not.
		DatosNoGuardados = True
	End Sub

	Private Sub DiseñoCategoria_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoCategoria.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub

	Private Sub SubLimpiarTex()
		' Only text boxes placed directly in DiseñoCategoria are cleared; the combo box keeps its
		' text.
		For Each Ctrl As Windows.Forms.Control In DiseñoCategoria.Controls
			If TypeOf Ctrl Is TextBox Then Ctrl.Text = ""
		Next
	End Sub
End Class
