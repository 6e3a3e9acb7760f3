''' <summary>
''' Maintains the children recorded for each employee, shown as rows in the TblHijo list and edited
''' through text boxes and four document-type option buttons. On activation the employee combo is
''' refilled and the option buttons are labelled from the first four rows of the Documentacion
''' table. Choosing an employee loads that employee's SHijos rows into the list, and selecting a row
''' copies its cells into the edit fields. Saving or deleting re-queries the single matching row,
''' writes it back through the shared Variable.BDTbl adapter and then updates the list row in place.
''' Edits set DatosNoGuardados, which is checked before switching employee or closing, and
''' CambioInterno suppresses the combo handler while the form sets the combo text itself.
''' </summary>
Friend Class MHijo
	
	''' <summary>
	''' Kept for the form's lifetime so the sort column and order persist between column clicks.
	''' </summary>
	Private lvwColumnSorter As ListViewColumnSorter
	Private CambioInterno As Boolean
	Private Numero As Integer
	''' <summary>
	''' Holds the combo text of the employee whose children are listed, in the form "Legajo" plus
	''' five spaces plus surname and name; save and delete take the employee number from it rather
	''' than from the live combo.
	''' </summary>
	Private SeleccionEmpleado As String
	Private DatosNoGuardados As Boolean
	
	Public Sub New()
		InitializeComponent()
		lvwColumnSorter = New ListViewColumnSorter()
		TblHijo.ListViewItemSorter = lvwColumnSorter
	End Sub
	
	Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
		Dim X As DataRow
		Dim I As ListViewItem
		
		Try
			If TexNombreHijo.Text = "" Then
				MessageBox.Show("Antes debe seleccionar los datos del Hijo.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Else
				If MessageBox.Show("¿Desea eliminar los datos del hijo " & StrConv(TblHijo.SelectedItems(0).SubItems(0).Text, VbStrConv.Uppercase) & " del empleado " & StrConv(SeleccionEmpleado, VbStrConv.Uppercase) & "?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
					' The number is taken as everything up to the first space at or after position
					' 2, then converted with Val. For example, "125     Perez Juan" gives InStr 4,
					' Left "125 " and Val 125; quotes in the name are doubled so they stay inside
					' the SQL literal.
					SubAbrirTblBD("SELECT * FROM SHijos WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(SeleccionEmpleado, InStr(2, SeleccionEmpleado, " "))) & " And ApellidoNombreHijo = '" & Replace(TexNombreHijo.Text, "'", "''") & "'")
					' Assumes the query found the row; if it returns none, Rows(0) throws and the
					' Catch shows the message.
					X = Variable.TTbl.Rows(0)
					X.Delete()
					' The adapter turns the deleted row into a DELETE, and AcceptChanges
					' afterwards marks the table as matching the database.
					Variable.BDTbl.Update(Variable.TTbl)
					Variable.TTbl.AcceptChanges()
					For Each I In TblHijo.SelectedItems
						TblHijo.Items.Remove(I)
					Next I
					DatosNoGuardados = False
				End If
			End If
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub BtnEliminar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnEliminar.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para eliminar los datos seleccionados"
	End Sub
	
	Private Sub BtnGuarDatHijo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatHijo.Click
		Dim X As DataRow
		
		Try
			If TexNombreHijo.Text = "" Then
				MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Else
				' The row is found by employee number and child name, so the name field acts as
				' the key and is not itself rewritten by this save.
				SubAbrirTblBD("SELECT * FROM SHijos WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(SeleccionEmpleado, InStr(2, SeleccionEmpleado, " "))) & " And ApellidoNombreHijo = '" & Replace(TexNombreHijo.Text, "'", "''") & "'")
				X = Variable.TTbl.Rows(0)
				If OpnHijo0.Checked Then
					X.Item("DocumentoHijo") = OpnHijo0.Text
				ElseIf OpnHijo1.Checked Then 
					X.Item("DocumentoHijo") = OpnHijo1.Text
				ElseIf OpnHijo2.Checked Then 
					X.Item("DocumentoHijo") = OpnHijo2.Text
				ElseIf OpnHijo3.Checked Then 
					X.Item("DocumentoHijo") = OpnHijo3.Text
				End If
				X.Item("NumeroHijo") = TexNumeroHijo.Text
				' A blank birth date clears the stored date.
				If TexNacimientoHijo.Text <> "" Then X.Item("NacimientoHijo") = TexNacimientoHijo.Text Else X.Item("NacimientoHijo") = DBNull.Value
				' The observation is written only when it differs from the list cell, which still
				' holds the value last loaded or saved.
				If TexObservacionHijo.Text <> TblHijo.SelectedItems(0).SubItems(4).Text Then X.Item("ObservacionHijo") = TexObservacionHijo.Text
				Variable.BDTbl.Update(Variable.TTbl)
				Variable.TTbl.AcceptChanges()
				With TblHijo
					' The list row is updated only after the database update succeeds, so a failed
					' update leaves the list showing the old values.
					.SelectedItems(0).SubItems(3).Text = TexNacimientoHijo.Text
					.SelectedItems(0).SubItems(2).Text = TexNumeroHijo.Text
					If OpnHijo0.Checked Then 
						.SelectedItems(0).SubItems(1).Text = OpnHijo0.Text
					ElseIf OpnHijo1.Checked Then 
						.SelectedItems(0).SubItems(1).Text = OpnHijo1.Text
					ElseIf OpnHijo2.Checked Then 
						.SelectedItems(0).SubItems(1).Text = OpnHijo2.Text
					ElseIf OpnHijo3.Checked Then 
						.SelectedItems(0).SubItems(1).Text = OpnHijo3.Text
					End If
					' Concatenating with "" keeps the cell a string.
					.SelectedItems(0).SubItems(4).Text = "" & TexObservacionHijo.Text
				End With
				DatosNoGuardados = False
			End If
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub BtnGuarDatHijo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatHijo.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
	End Sub
	
	Private Sub CmbEmpleado_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbEmpleado.SelectedIndexChanged
		Dim X As DataRow
		
		Try
			If CambioInterno = False Then
				If DatosNoGuardados = True Then
					' After the prompt the children of the employee just chosen are loaded below.
					If MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = System.Windows.Forms.DialogResult.Yes Then
						' This save runs while SeleccionEmpleado and the list still belong to the
						' previous employee, because both are replaced only further down.
						BtnGuarDatHijo_Click(BtnGuarDatHijo, New System.EventArgs())
					End If
					DatosNoGuardados = False
				End If
					Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
					' Replaces the shared Variable.TTbl contents, so the employee rows loaded on
					' activation are no longer there afterwards.
					SubAbrirTblBD("SELECT * FROM SHijos WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))))
					TblHijo.Items.Clear()
					With TblHijo
						For Variable.Ciclo = 0 To (Variable.TTbl.Rows.Count - 1)
							X = Variable.TTbl.Rows(Variable.Ciclo)
							' Numero is one less than the current count, so after Add the new row
							' sits at index Numero + 1; with two rows, Numero is 1 and the new row
							' is item 2. Numero is also passed as the image index.
							Numero = .Items.Count - 1
							.Items.Add(X.Item("ApellidoNombreHijo").ToString, Numero)
							.Items.Item(Numero + 1).SubItems.Add("" & X.Item("DocumentoHijo").ToString)
							.Items.Item(Numero + 1).SubItems.Add("" & X.Item("NumeroHijo").ToString)
							' An empty birth date is listed empty.
							.Items.Item(Numero + 1).SubItems.Add("" & If(X.Item("NacimientoHijo").ToString = "", "", FormatDateTime(CDate(X.Item("NacimientoHijo").ToString), DateFormat.ShortDate)))
							.Items.Item(Numero + 1).SubItems.Add("" & X.Item("ObservacionHijo").ToString)
						Next Variable.Ciclo
					End With
					' After the list is refilled no row is selected, so this call empties the edit
					' fields and clears the unsaved flag.
					Call TblHijo_SelectedIndexChanged(TblHijo, New System.EventArgs())
					DatosNoGuardados = False
					SeleccionEmpleado = CmbEmpleado.Text
					Me.Cursor = System.Windows.Forms.Cursors.Default
			End If
		Catch ex As Exception 
			Me.Cursor = System.Windows.Forms.Cursors.Default
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub MHijo_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Dim X1, X2, X3, X4, X5 As DataRow
		
		Try
			' Employees go into Variable.TTbl and document types into Variable.TTbl2, two separate
			' shared tables.
			SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")
			SubAbrirTblBD2("SELECT * FROM Documentacion")
			TblHijo.Items.Clear()
			SubLimpiarTex()
			' At least four Documentacion rows are required; with fewer, Rows(n) throws and the
			' Catch reports it.
			X1 = Variable.TTbl2.Rows(0)
			OpnHijo0.Text = X1.Item("NombreDocumento").ToString
			X2 = Variable.TTbl2.Rows(1)
			OpnHijo1.Text = X2.Item("NombreDocumento").ToString
			X3 = Variable.TTbl2.Rows(2)
			OpnHijo2.Text = X3.Item("NombreDocumento").ToString
			X4 = Variable.TTbl2.Rows(3)
			OpnHijo3.Text = X4.Item("NombreDocumento").ToString
			CmbEmpleado.Items.Clear()
			For Variable.Ciclo = 0 To (Variable.TTbl.Rows.Count - 1)
				X5 = Variable.TTbl.Rows(Variable.Ciclo)
				CmbEmpleado.Items.Add(X5.Item("Legajo").ToString & Space(5) & X5.Item("Apellido").ToString & " " & X5.Item("Nombre").ToString)
			Next Variable.Ciclo
			' The previous employee is put back in the combo after it is refilled, with
			' CambioInterno set so the selection handler does not reload or prompt.
			If SeleccionEmpleado <> "" Then
				CambioInterno = True
				CmbEmpleado.Text = SeleccionEmpleado
				CambioInterno = False
			End If
		Catch ex As Exception 
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub MHijo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		' When the user answers Yes, the close is cancelled and the form stays open so the data
		' can be saved. Otherwise, and whenever nothing is pending, the menu entry is enabled
		' again as the form closes.
		If DatosNoGuardados = True And CmbEmpleado.Text <> "" Then
			If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
				e.Cancel = True
			Else
				LanbeRen.MainMenu.MenuItems(2).MenuItems(1).MenuItems(2).Enabled = True
			End If
		Else
			LanbeRen.MainMenu.MenuItems(2).MenuItems(1).MenuItems(2).Enabled = True
		End If
	End Sub
	
	Private Sub MHijo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		SubIconGuarDat(Image3)
		SubIconEliminar(Image7)
		DatosNoGuardados = False
		Me.Height = 395
		Me.Width = 756
		CambioInterno = False
		SeleccionEmpleado = ""
		' The five columns are added in the same order as the subitem indexes used elsewhere: 0
		' name, 1 document type, 2 number, 3 birth date, 4 observations.
		With TblHijo
			.FullRowSelect = True
			With .Columns
				.Add("Nombre", 200, HorizontalAlignment.Left)
				.Add("Tipo", 50, HorizontalAlignment.Left)
				.Add("Documento", 85, HorizontalAlignment.Right)
				.Add("Nacimiento", 85, HorizontalAlignment.Right)
				.Add("Observaciones", 200, HorizontalAlignment.Left)
			End With
		End With
	End Sub
	
	Private Sub MHijo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub
	
	Private Sub OpnHijo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnHijo0.CheckedChanged, OpnHijo1.CheckedChanged, OpnHijo2.CheckedChanged, OpnHijo3.CheckedChanged
		DatosNoGuardados = True
	End Sub
	
	Private Sub TexNacimientoHijo_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimientoHijo.KeyUp
		' SubCondicionFecha receives the box and the key released, and any key release counts as
		' an unsaved change.
		Call SubCondicionFecha(TexNacimientoHijo, eventArgs.KeyCode)
		DatosNoGuardados = True
	End Sub
	
	Private Sub TexNumeroHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNumeroHijo.KeyPress
		DatosNoGuardados = True
	End Sub
	
	Private Sub TexObservacionHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexObservacionHijo.KeyPress
		DatosNoGuardados = True
	End Sub
	
	Private Sub DiseñoHijo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoHijo.MouseMove
		LanbeRen.BarraEstado.Panels.Item(0).Text = ""
	End Sub
	
	Private Sub SubLimpiarTex()
		Dim X As Control
		
		' Only direct children of DiseñoHijo are visited. TexNumeroHijo is cleared explicitly as
		' well, whether or not it sits in that container.
		For Each X In DiseñoHijo.Controls
			If TypeOf X Is TextBox Then X.Text = ""
		Next X
		TexNumeroHijo.Text = ""
	End Sub
	
	Private Sub TblHijo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblHijo.SelectedIndexChanged
		TexNombreHijo.Text = ""
		TexNacimientoHijo.Text = ""
		TexNumeroHijo.Text = ""
		TexObservacionHijo.Text = ""
		With TblHijo
			If .SelectedItems.Count > 0 Then
				TexNombreHijo.Text = .SelectedItems(0).SubItems(0).Text
				TexNacimientoHijo.Text = .SelectedItems(0).SubItems(3).Text
				TexNumeroHijo.Text = .SelectedItems(0).SubItems(2).Text
				' The document type is matched by comparing the option button captions to the cell
				' text; when none matches, the previous option stays checked.
				If OpnHijo0.Text = .SelectedItems(0).SubItems(1).Text Then
					OpnHijo0.Checked = True
				ElseIf OpnHijo1.Text = .SelectedItems(0).SubItems(1).Text Then 
					OpnHijo1.Checked = True
				ElseIf OpnHijo2.Text = .SelectedItems(0).SubItems(1).Text Then 
					OpnHijo2.Checked = True
				ElseIf OpnHijo3.Text = .SelectedItems(0).SubItems(1).Text Then 
					OpnHijo3.Checked = True
				End If
				TexObservacionHijo.Text = .SelectedItems(0).SubItems(4).Text
			End If
		End With
		' Checking an option button above raises CheckedChanged, which sets the flag. Resetting it
		' here keeps a plain selection from counting as an edit.
		DatosNoGuardados = False
	End Sub
	
	Private Sub TblHijo_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblHijo.ColumnClick
		Dim Tipo As String
		
		' Column 3 holds birth dates, so it is sorted as dates; every other column is sorted as
		' text.
		If e.Column = 3 Then
			Tipo = "Date"
		Else
			Tipo = "String"
		End If
		Call SubTablaOrdenarDatos(TblHijo, e, lvwColumnSorter, Tipo)
	End Sub

End Class
