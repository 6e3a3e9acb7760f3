''' <summary>
''' Edits and deletes cost-centre records in the SCentroCosto table through a combo box and three
''' text boxes. Each activation reloads the combo list, picking an entry loads its row into the
''' boxes, and the save and delete buttons write changes back through BDTbl. DatosNoGuardados tracks
''' unsaved edits: any text change sets it, and each routine that fills or clears the boxes resets
''' it afterwards. While it is set and an entry is loaded, closing the form or switching entries
''' first asks the user. CentroSeleccionado holds the name of the loaded row and is used to restore
''' or reselect the combo text.
''' </summary>
Public Class MCentroCosto
    Private DatosNoGuardados As Boolean
    Private CentroSeleccionado As String

    Private Sub MCentroCosto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only warns when a row has actually been loaded, so edits typed with nothing selected
        ' never block closing.
        If (DatosNoGuardados = True And Not CentroSeleccionado = "") Then
            If (MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
                ' Yes does not save here; it cancels the close so the form stays open and the user
                ' can press the save button.
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' Reached on every close that is not cancelled, so the menu entry is turned back on.
        LanbeRen.MainMenu.MenuItems(2).MenuItems(2).MenuItems(2).Enabled = True
    End Sub

    Private Sub MCentroCosto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SubIconVentana(Me, "GRAPH14")
        Call SubIconGuarDat(Me.Image1)
        Call SubIconEliminar(Me.Image7)
        ' Cleared last because filling the form can raise the TextChanged handlers, which set the
        ' flag.
        DatosNoGuardados = False
    End Sub

    Private Sub MCentroCosto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub TexCodigo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TexCodigo.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub TexNombre_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TexNombre.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub TexObservacion_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TexObservacion.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub BtnGuarDat_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub

    Private Sub BtnGuarDat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuarDat.Click
        Try
            If CmbSeleccion.Text = "" Then
                MsgBox("Faltan datos requeridos.", MsgBoxStyle.Critical)
            Else
                Cursor = Cursors.WaitCursor
                ' Doubling single quotes keeps the name inside the SQL literal, so O'Neil becomes
                ' 'O''Neil'. The row is looked up by the combo's current text, so renaming through
                ' TexNombre still updates the original record.
                Call SubAbrirTblBD("SELECT * FROM SCentroCosto WHERE CentroCosto = '" & Replace(CmbSeleccion.Text, "'", "''") & "'")
                ' Assumes the lookup returned at least one row; an empty result throws here and is
                ' reported by the Catch block.
                With TTbl.Rows(0)
                    .Item("CentroCosto") = Trim(TexNombre.Text)
                    .Item("Codigo") = TexCodigo.Text
                    .Item("Observacion") = TexObservacion.Text
                End With
                BDTbl.Update(TTbl)
                ' Marks the updated rows as unchanged so a later Update call does not send them
                ' again.
                TTbl.AcceptChanges()
                MsgBox("Las modificaciones de los datos se guardaron en las BDs.", MsgBoxStyle.Information)
                ' When the name was changed, the combo still lists the old name, so the form
                ' clears, remembers the new name and rebuilds the list to select it.
                If BorrarDatoNuevoRegistro = True Or Not TexNombre.Text = CentroSeleccionado Then
                    CentroSeleccionado = Trim(TexNombre.Text)
                    Call SubLimpiarTex()
                    ' Reset right after the clear, since blanking the boxes raises TextChanged and
                    ' would mark the form dirty again.
                    DatosNoGuardados = False
                    ' Called directly to reuse the list reload, which then sets the combo text to
                    ' the new CentroSeleccionado.
                    Call MCentroCosto_Activated(Me, New System.EventArgs())
                End If
                DatosNoGuardados = False
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub MCentroCosto_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim Row As DataRow
        Try
            Call SubAbrirTblBD("SELECT * FROM SCentroCosto ORDER BY CentroCosto")
            CmbSeleccion.Items.Clear()
            For Ciclo = 0 To TTbl.Rows.Count - 1
                Row = TTbl.Rows(Ciclo)
                ' The "Sin Centro de costos" row is kept out of the list, so it cannot be picked
                ' for editing or deletion here.
                If Not Row.Item("CentroCosto").ToString = "Sin Centro de costos" Then
                    CmbSeleccion.Items.Add(Row.Item("CentroCosto").ToString)
                End If
            Next
            ' Restores the previous selection after the list was cleared; setting the text can
            ' raise SelectedIndexChanged and reload that row.
            If Not CentroSeleccionado = "" Then
                CmbSeleccion.Text = CentroSeleccionado
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call SubLimpiarTex()
        End Try
    End Sub

    Private Sub SubLimpiarTex()
        ' Only text boxes placed directly on DiseñoCentroCosto are cleared; controls nested in
        ' other containers are not visited.
        For Each Controles As Control In Me.DiseñoCentroCosto.Controls
            If TypeOf Controles Is TextBox Then
                Controles.Text = ""
            End If
        Next
    End Sub

    Private Sub CmbSeleccion_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSeleccion.SelectedIndexChanged
        Try
            If Not CmbSeleccion.Text = "" Then
                If DatosNoGuardados = True Then
                    ' Answering Yes skips the load, so the edited values stay in the boxes, and the
                    ' list goes back to the entry those values belong to.
                    If (MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes) Then
                        ' The handler is detached so resetting the text does not re-enter this
                        ' routine and ask again.
                        RemoveHandler CmbSeleccion.SelectedIndexChanged, AddressOf CmbSeleccion_SelectedIndexChanged
                        CmbSeleccion.Text = CentroSeleccionado
                        AddHandler CmbSeleccion.SelectedIndexChanged, AddressOf CmbSeleccion_SelectedIndexChanged
                        Exit Sub
                    End If
                End If
                Call SubAbrirTblBD("SELECT * FROM SCentroCosto WHERE CentroCosto = '" & Replace(CmbSeleccion.Text, "'", "''") & "'")
                With TTbl.Rows(0)
                    TexNombre.Text = .Item("CentroCosto").ToString
                    TexCodigo.Text = .Item("Codigo").ToString
                    TexObservacion.Text = .Item("Observacion").ToString
                End With
                ' Filling the boxes raised TextChanged three times, so the flag is cleared only
                ' after all of them.
                DatosNoGuardados = False
                ' Remembered so a declined switch or a reload can return to this entry.
                CentroSeleccionado = CmbSeleccion.Text
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnEliminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEliminar.Click
        Try
            If CmbSeleccion.Text = "" Then
                MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                If MessageBox.Show("¿Desea eliminar los datos del ""Centro de costos"" " & StrConv(CmbSeleccion.Text, VbStrConv.Uppercase) & "?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    Cursor = Cursors.WaitCursor
                    Call SubAbrirTblBD("SELECT * FROM SCentroCosto WHERE CentroCosto = '" & Replace(CmbSeleccion.Text, "'", "''") & "'")
                    ' Delete only marks the row; the Update call then issues the removal against
                    ' the database.
                    TTbl.Rows(0).Delete()
                    BDTbl.Update(TTbl)
                    TTbl.AcceptChanges()
                    ' Removes the entry at the selected index, which assumes the combo text still
                    ' matches a selected list item.
                    CmbSeleccion.Items.RemoveAt(CmbSeleccion.SelectedIndex)
                    Call SubLimpiarTex()
                    ' Reset after the clear so the emptied boxes are not treated as unsaved edits.
                    DatosNoGuardados = False
                    Cursor = Cursors.Default
                End If
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnEliminar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnEliminar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para eliminar el registro seleccionado"
    End Sub
End Class
