' Handles the employee form's buttons for deleting an employee, saving the main employee row,
' saving an already linked concept, linking a new concept and saving a child record, along with
' status-bar hints and change handlers that mark unsaved data. Each database handler calls
' SubAbrirTblBD (or SubAbrirTblBD2/3) with a SELECT, edits or adds a row in the matching TTbl
' table, and writes it back with the adapter's Update followed by AcceptChanges. The employee's
' Legajo is always parsed from the start of CmbEmpleado.Text, whose entries are built as Legajo,
' five spaces, then surname and name. The shared DatosNoGuardados flags are set by change handlers
' and cleared by the save and delete handlers that cover them.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Partial Friend Class MEmpleado
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes the employee chosen in CmbEmpleado from SEmpleados, then removes it from the combo
    ''' and blanks the form; nothing on screen changes unless the database delete succeeds.
    ''' </summary>
    Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
        Try
            ' An empty CUIL box is taken to mean that no employee is loaded on the form.
            If TexCUIL.Text = "" Then
                MsgBox("Antes debe seleccionar un empleado.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            If MsgBox("¿Desea eliminar los datos del Empleado activo?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                ' Legajo is the text before the first run of three spaces, e.g. "123     PEREZ
                ' JUAN" gives InStr 4, Left 3 = "123", Val 123. If the text has no three spaces,
                ' InStr returns 0 and Left gets length -1, which raises an exception that the
                ' Catch reports.
                SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = " & Val(Strings.Left(CmbEmpleado.Text, InStr(CmbEmpleado.Text, Space(3)) - 1)))
                ' Assumes the query returned a row; with none, Rows(0) throws and the Catch shows
                ' its message.
                With TTbl.Rows(0)
                    .Delete()
                    ' Update sends the pending delete to the database before AcceptChanges drops
                    ' it from the local table. If the database refuses because dependent rows
                    ' exist, the exception skips all UI clearing below.
                    BDTbl.Update(TTbl)
                    TTbl.AcceptChanges()
                End With
                ' Relies on SelectedIndex still pointing at the entry whose Legajo was parsed
                ' above.
                CmbEmpleado.Items.RemoveAt(CmbEmpleado.SelectedIndex)

                ' Clears the concept, child and field lists and every option and combo, so no data
                ' from the deleted employee stays on screen.
                TblConceptoActual.Items.Clear()
                TblHijo.Items.Clear()
                TblCampo.Items.Clear()
                SubLimpiarTex()
                OpnEmpleado0.Checked = False
                OpnEmpleado1.Checked = False
                OpnEmpleado2.Checked = False
                OpnEmpleado3.Checked = False
                CmbTurno.Text = ""
                TexCargo.Text = ""
                CmbSituacion.Text = ""
                CmbCondicion.Text = ""
                CmbActividad.Text = ""
                CmbZona.Text = ""
                CmbContratacion.Text = ""
                CmbOSocial.Text = ""
                OpnJornal.Checked = False
                OpnMensual.Checked = False
                OpnEstado.Checked = False
                OpnPrivada.Checked = False
                OpnConyuge0.Checked = False
                OpnConyuge1.Checked = False
                OpnConyuge2.Checked = False
                OpnConyuge3.Checked = False
                Me.Cursor = System.Windows.Forms.Cursors.Default
                ' These flags are cleared only when the user confirmed the delete.
                DatosNoGuardados = False
                DatosNoGuardadosHijo = False
                DatosNoGuardadosConcepto = False
                DatosNoGuardadosCampo = False
                DatosNoGuardadosModifConcepto = False
            End If
        Catch ex As Exception
            ' Restores the cursor that the confirmed branch set to wait, since the exception skips
            ' the reset there.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MessageBox.Show("No se puede eliminar los datos del empleado. Recuerde que antes necesita desenlazar los ""Conceptos"" y eliminar los datos de los hijos guardados en la BD." & vbCrLf & vbCrLf & ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes a hover hint into the first panel of the main form's status bar; the other MouseMove
    ''' handlers below do the same with their own text.
    ''' </summary>
    Private Sub BtnEliminar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnEliminar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para eliminar los datos seleccionados"
    End Sub

    ''' <summary>
    ''' Writes every field of the form back to the employee's SEmpleados row, then clears all
    ''' unsaved-data flags and, when a new-record or rename flag is set, rebuilds the employee list.
    ''' </summary>
    Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
        Try

            ' Only a reminder: child and concept edits are saved by their own buttons, and the
            ' save continues after this message.
            If (DatosNoGuardadosConcepto = True) Or (DatosNoGuardadosHijo = True) Or (DatosNoGuardadosModifConcepto = True) Or (DatosNoGuardadosCampo = True) Then
                MessageBox.Show("Recuerde que los datos de ""Nuevo hijo"" y ""Enlace concepto"" se guardan con los botones individuales.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

            ' Demo mode blocks saving entirely, before any database access.
            If EstadoPrograma = "Demo" Then
                MessageBox.Show("Disculpe, en el ""estado Demo"" del software no tiene permiso en este procedimiento.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If TexCUIL.Text = "" Then
                MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

            ' Same Legajo parsing as in the delete handler: digits before the first three-space
            ' run.
            SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = " & Val(Strings.Left(CmbEmpleado.Text, InStr(CmbEmpleado.Text, Space(3)) - 1)))

            With TTbl.Rows(0)
                .Item("Apellido") = TexApellido.Text
                .Item("Nombre") = TexNombre.Text
                .Item("Orden") = Val(TexOrden.Text)

                ' Documento takes the caption of the checked document option; with none checked
                ' the stored value is left as it was.
                If OpnEmpleado0.Checked Then
                    .Item("Documento") = OpnEmpleado0.Text
                ElseIf OpnEmpleado1.Checked Then
                    .Item("Documento") = OpnEmpleado1.Text
                ElseIf OpnEmpleado2.Checked Then
                    .Item("Documento") = OpnEmpleado2.Text
                ElseIf OpnEmpleado3.Checked Then
                    .Item("Documento") = OpnEmpleado3.Text
                End If

                .Item("Numero") = Val(TexNumero.Text)
                .Item("Sector") = TexSector.Text
                .Item("Turno") = CmbTurno.Text
                .Item("Domicilio") = TexDomicilio.Text
                .Item("Localidad") = TexLocalidad.Text
                .Item("CP") = TexCP.Text
                .Item("Provincia") = CmbProvincia.Text
                .Item("Telefono") = TexTelefono.Text
                .Item("Email") = TexEmail.Text
                ' An empty birth date leaves the stored value unchanged, whereas empty Ingreso and
                ' Egreso below are set to DBNull. FormatDateTime converts the text to a date
                ' first, so unparsable text raises an exception.
                If TexNacimiento.Text <> "" Then .Item("Nacimiento") = FormatDateTime(TexNacimiento.Text, DateFormat.ShortDate)
                .Item("Nacionalidad") = TexNacionalidad.Text
                .Item("EestadoCivil") = CmbCivil.Text
                If TexIngreso.Text <> "" Then
                    .Item("Ingreso") = FormatDateTime(TexIngreso.Text, DateFormat.ShortDate)
                Else
                    .Item("Ingreso") = DBNull.Value
                End If
                If TexEgreso.Text <> "" Then
                    .Item("Egreso") = FormatDateTime(TexEgreso.Text, DateFormat.ShortDate)
                Else
                    .Item("Egreso") = DBNull.Value
                End If
                .Item("Categoria") = CmbCategoria.Text
                .Item("Cargo") = TexCargo.Text
                ' Any state other than OpnJornal checked, including no option checked, is stored
                ' as "MEN".
                If OpnJornal.Checked Then
                    .Item("Jornal/Mensual") = "JOR"
                Else
                    .Item("Jornal/Mensual") = "MEN"
                End If
                .Item("RemuneracionAsignada") = CmbRemuneracionAsignada.Text
                .Item("Sindicato") = TexSindicato.Text
                .Item("ObraSocial") = TexObra.Text
                .Item("NombreConyuge") = TexNombreConyuge.Text
                .Item("CentroCosto") = CmbCentroCosto.Text
                ' The position of the checked spouse option chooses which employee document option
                ' caption is stored; with none checked the column keeps its value.
                If OpnConyuge0.Checked Then
                    .Item("DocumentoConyuge") = OpnEmpleado0.Text
                ElseIf OpnConyuge1.Checked Then
                    .Item("DocumentoConyuge") = OpnEmpleado1.Text
                ElseIf OpnConyuge2.Checked Then
                    .Item("DocumentoConyuge") = OpnEmpleado2.Text
                ElseIf OpnConyuge3.Checked Then
                    .Item("DocumentoConyuge") = OpnEmpleado3.Text
                End If
                .Item("NumeroConyuge") = Val(TexNumeroConyuge.Text)
                If TexNacimientoConyuge.Text <> "" Then .Item("NacimientoConyuge") = FormatDateTime(TexNacimientoConyuge.Text, DateFormat.ShortDate)
                .Item("NacionalidadConyuge") = TexNacionalidadConyuge.Text
                ' The state option stores "EST" and empties AFJP; any other state stores "PRI"
                ' with the AFJP text.
                If OpnEstado.Checked Then
                    .Item("OpcionJubilacion") = "EST"
                    .Item("AFJP") = ""
                Else
                    .Item("OpcionJubilacion") = "PRI"
                    .Item("AFJP") = TexAFJP.Text
                End If
                .Item("CUIL") = TexCUIL.Text
                .Item("SituacionSIJP") = CmbSituacion.Text
                .Item("CondicionSIJP") = CmbCondicion.Text
                .Item("ActividadSIJP") = CmbActividad.Text
                .Item("ZonaSIJP") = CmbZona.Text
                .Item("ContratacionSIJP") = CmbContratacion.Text
                .Item("OSocialSIJP") = CmbOSocial.Text
                .Item("Observacion") = TexObservacion.Text

                ' Update writes the edited row, and AcceptChanges then marks it unchanged so a
                ' later Update on the same table does not send it again.
                BDTbl.Update(TTbl)
                TTbl.AcceptChanges()
                MsgBox("Las modificaciones de los datos se guardaron en las BDs.", MsgBoxStyle.Information)

                ' Reloads the whole table ordered by Legajo so the combo can be rebuilt in that
                ' order.
                SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")
                ' The list is rebuilt and the form cleared only after a new record or a name
                ' change; otherwise the edited employee stays on screen.
                If BorrarDatoNuevoRegistro = True Or BorrarPorCambioNombre = True Then
                    CmbEmpleado.Items.Clear()
                    For Ciclo = 0 To TTbl.Rows.Count - 1
                        With TTbl.Rows(Ciclo)
                            ' Builds the entry as Legajo, five spaces, surname, a space and name,
                            ' the format that the Legajo parsing in the other handlers depends on.
                            CmbEmpleado.Items.Add(CStr(.Item("Legajo").ToString & Space(5) & .Item("Apellido").ToString & " " & .Item("Nombre").ToString))
                        End With
                    Next Ciclo
                    SubLimpiarTex()
                    OpnEmpleado0.Checked = False
                    OpnEmpleado1.Checked = False
                    OpnEmpleado2.Checked = False
                    OpnEmpleado3.Checked = False
                    CmbTurno.Text = ""
                    TexCargo.Text = ""
                    CmbSituacion.Text = ""
                    CmbCondicion.Text = ""
                    CmbActividad.Text = ""
                    CmbZona.Text = ""
                    CmbContratacion.Text = ""
                    CmbOSocial.Text = ""
                    OpnJornal.Checked = False
                    OpnMensual.Checked = False
                    OpnEstado.Checked = False
                    OpnPrivada.Checked = False
                    OpnConyuge0.Checked = False
                    OpnConyuge1.Checked = False
                    OpnConyuge2.Checked = False
                    OpnConyuge3.Checked = False
                    TblConceptoActual.Items.Clear()
                    ChcAlternativoActual.Checked = False
                    ChcDesactivadoActual.Checked = False
                    TblHijo.Items.Clear()
                    OpnHijo0.Checked = False
                    OpnHijo1.Checked = False
                    OpnHijo2.Checked = False
                    OpnHijo3.Checked = False
                End If
                ' The rename flag is reset on every successful save.
                BorrarPorCambioNombre = False

                ' All five unsaved-data flags are cleared, including the child and concept ones,
                ' although this handler does not save those lists.
                DatosNoGuardados = False
                DatosNoGuardadosHijo = False
                DatosNoGuardadosConcepto = False
                DatosNoGuardadosCampo = False
                DatosNoGuardadosModifConcepto = False

                Me.Cursor = System.Windows.Forms.Cursors.Default
            End With

        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub

    ''' <summary>
    ''' Saves edits to the concept selected in TblConceptoActual into its SEmpleadosConceptos row,
    ''' then copies the same values into the list row.
    ''' </summary>
    Private Sub BtnGuarDatActual_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatActual.Click
        Try
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            ' This parsing uses the first space at or after position 2, e.g. "123     PEREZ" gives
            ' InStr 4, Left "123 ", Val 123. Doubling apostrophes keeps a concept name such as
            ' O'Brien inside the SQL string literal. A selected list item is required, or
            ' SelectedItems(0) throws.
            SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos WHERE Legajo = " & Val(Strings.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))) & " AND Concepto = " & "'" & Replace(TblConceptoActual.SelectedItems(0).SubItems(1).Text, "'", "''") & "'")
            With TTbl.Rows(0)
                .Item("Orden") = TexOrdenConceptoActual.Text
                .Item("Valor") = TexValorActual.Text
                With TblConceptoActual
                    ' Only concepts whose type column reads "FMHorario" have a multiplier, so the
                    ' column is written just for them.
                    If .SelectedItems(0).SubItems(2).Text = "FMHorario" Then TTbl.Rows(0).Item("Multiplicador") = TexMultiActual.Text
                End With
                ' Stored as Boolean values, while the link handler below stores raw CheckState
                ' values in the same columns.
                If ChcAlternativoActual.CheckState = System.Windows.Forms.CheckState.Checked Then
                    .Item("Alternativo") = True
                Else
                    .Item("Alternativo") = False
                End If
                If ChcDesactivadoActual.CheckState = System.Windows.Forms.CheckState.Checked Then
                    .Item("Desactivado") = True
                Else
                    .Item("Desactivado") = False
                End If
                BDTbl.Update(TTbl)
                TTbl.AcceptChanges()
            End With

            ' Mirrors the saved values into columns 0, 3, 4, 5 and 6 of the selected item;
            ' prefixing "" makes a Nothing text show as empty.
            With TblConceptoActual
                .SelectedItems(0).SubItems(0).Text = TexOrdenConceptoActual.Text
                .SelectedItems(0).SubItems(3).Text = "" & TexMultiActual.Text
                .SelectedItems(0).SubItems(4).Text = TexValorActual.Text
                If ChcAlternativoActual.CheckState = System.Windows.Forms.CheckState.Checked Then
                    .SelectedItems(0).SubItems(5).Text = "Sí"
                Else
                    .SelectedItems(0).SubItems(5).Text = "No"
                End If
                If ChcDesactivadoActual.CheckState = System.Windows.Forms.CheckState.Checked Then
                    .SelectedItems(0).SubItems(6).Text = "Sí"
                Else
                    .SelectedItems(0).SubItems(6).Text = "No"
                End If
            End With

            ' Only the concept-edit flag is cleared; the other unsaved flags are left alone.
            DatosNoGuardadosModifConcepto = False
            Me.Cursor = System.Windows.Forms.Cursors.Default
        Catch ex As Exception
            Me.Cursor = System.Windows.Forms.Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGuarDatActual_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatActual.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub

    ''' <summary>
    ''' Links the concept selected in TblConceptoDisponible to the current employee by inserting a
    ''' new SEmpleadosConceptos row.
    ''' </summary>
    Private Sub BtnGuarDatConcepto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatConcepto.Click
        Try
            If CmbEmpleado.Text = "" Then
                MsgBox("Antes debe seleccionar los datos de un Empleado.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' Three tables are open at once: TTbl holds the employee, TTbl2 that employee's
            ' concepts, and TTbl3 the Empresa data.
            SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = " & Val(Strings.Left(CmbEmpleado.Text, InStr(CmbEmpleado.Text, Space(3)))) & " ORDER BY Legajo")
            SubAbrirTblBD2("SELECT * FROM SEmpleadosConceptos WHERE Legajo = " & Int(Val(Strings.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " ")))) & " ORDER BY Orden, Concepto")
            SubAbrirTblBD3("SELECT * FROM Empresa")
            With TTbl.Rows(0)
                ' Hourly concept types must match the employee's category, comparing the trimmed
                ' column 3 text, e.g. "Oficial " matches "Oficial". A mismatch exits before
                ' anything is inserted.
                If (TblConceptoDisponible.SelectedItems(0).SubItems(2).Text = "FHorario" Or TblConceptoDisponible.SelectedItems(0).SubItems(2).Text = "FMHorario") And .Item("Categoria").ToString <> Trim(TblConceptoDisponible.SelectedItems(0).SubItems(3).Text) Then
                    MsgBox("La categoría seleccionada no corresponde con el empleado activo.", MsgBoxStyle.Critical)
                    Exit Sub
                End If
            End With

            Dim FilaConcepto As DataRow = TTbl2.NewRow
            With FilaConcepto
                ' Empleador is copied from the first Empresa row, so that table must have at least
                ' one row.
                .Item("Empleador") = TTbl3.Rows(0).Item("Empleador").ToString
                .Item("Legajo") = Val(Strings.Left(CmbEmpleado.Text, InStr(CmbEmpleado.Text, Space(3))))
                .Item("Orden") = TexOrdenConcepto.Text
                .Item("Concepto") = TblConceptoDisponible.SelectedItems(0).SubItems(1).Text
                ' Maps the concept type name to its two-letter code. The two hourly types keep the
                ' concept's category, the rest store "Sin Categoría", and only FMHorario stores a
                ' multiplier. An unlisted type name leaves Tipo and Categoria unset.
                Select Case TblConceptoDisponible.SelectedItems(0).SubItems(2).Text
                    Case "FHorario"
                        .Item("Tipo") = "FH"
                        .Item("Categoria") = Trim(TblConceptoDisponible.SelectedItems(0).SubItems(3).Text)
                    Case "FFijo"
                        .Item("Tipo") = "FF"
                        .Item("Categoria") = "Sin Categoría"
                    Case "FMHorario"
                        .Item("Tipo") = "FM"
                        .Item("Multiplicador") = TexMulti.Text
                        .Item("Categoria") = Trim(TblConceptoDisponible.SelectedItems(0).SubItems(3).Text)
                    Case "FAdicional"
                        .Item("Tipo") = "FA"
                        .Item("Categoria") = "Sin Categoría"
                    Case "FInvisible"
                        .Item("Tipo") = "FI"
                        .Item("Categoria") = "Sin Categoría"
                    Case "FDeductivo"
                        .Item("Tipo") = "FD"
                        .Item("Categoria") = "Sin Categoría"
                End Select
                .Item("Valor") = TexValor.Text
                ' Assigns the CheckState values directly (Unchecked 0, Checked 1) rather than True
                ' or False.
                .Item("Desactivado") = ChcDesactivado.CheckState
                .Item("Alternativo") = ChcAlternativo.CheckState
                ' Adding the row marks it as new, so Update runs an insert; a duplicate link that
                ' the database rejects ends up in the Catch.
                TTbl2.Rows.Add(FilaConcepto)
                BDTbl2.Update(TTbl2)
                TTbl2.AcceptChanges()
            End With
            MsgBox("El ""concepto"" se enlazó con los datos seleccionados del emplado.", MsgBoxStyle.Information)
            ' The grid is refreshed and the flag cleared only after the insert has succeeded.
            SubActualizarGrilla()
            DatosNoGuardadosConcepto = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGuarDatConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatConcepto.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub

    ''' <summary>
    ''' Saves the child named in TexNombreHijo into its SHijos row, then mirrors the values into the
    ''' selected TblHijo item.
    ''' </summary>
    Private Sub BtnGuarDatHijo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatHijo.Click
        Try
            If TexNombreHijo.Text = "" Then
                MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' The row is found by Legajo and exact child name, so a name typed differently from
            ' the stored one matches no row and Rows(0) throws.
            SubAbrirTblBD("SELECT * FROM SHijos WHERE Legajo = " & Val(Strings.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))) & " AND ApellidoNombreHijo = " & "'" & Replace(TexNombreHijo.Text, "'", "''") & "'" & " ORDER BY ApellidoNombreHijo")
            With TTbl.Rows(0)
                If OpnHijo0.Checked Then
                    .Item("DocumentoHijo") = OpnHijo0.Text
                ElseIf OpnHijo1.Checked Then
                    .Item("DocumentoHijo") = OpnHijo1.Text
                ElseIf OpnHijo2.Checked Then
                    .Item("DocumentoHijo") = OpnHijo2.Text
                ElseIf OpnHijo3.Checked Then
                    .Item("DocumentoHijo") = OpnHijo3.Text
                End If
                ' Stored as typed text, unlike the employee's numbers, which go through Val.
                .Item("NumeroHijo") = TexNumeroHijo.Text
                ' The date is written when the box has text or differs from column 3 of the
                ' selected child. An empty box against a non-empty list value clears the stored
                ' date.
                If TexNacimientoHijo.Text.Length <> 0 Then
                    .Item("NacimientoHijo") = FormatDateTime(TexNacimientoHijo.Text, DateFormat.ShortDate)
                ElseIf TexNacimientoHijo.Text <> TblHijo.SelectedItems(0).SubItems(3).Text Then
                    .Item("NacimientoHijo") = DBNull.Value
                End If
                ' Observation is written when the box has text or differs from the list's column
                ' 4; an empty box against an empty list value leaves the column as it is.
                If TexObservacionHijo.Text.Length <> 0 Or TexObservacionHijo.Text <> TblHijo.SelectedItems(0).SubItems(4).Text Then .Item("ObservacionHijo") = TexObservacionHijo.Text
                BDTbl.Update(TTbl)
                TTbl.AcceptChanges()
            End With

            ' Updates columns 1 to 4 of the selected child; the column 1 caption comes from the
            ' spouse option at the same position as the checked child option.
            With TblHijo
                .SelectedItems(0).SubItems(3).Text = "" & TexNacimientoHijo.Text
                .SelectedItems(0).SubItems(2).Text = TexNumeroHijo.Text
                If OpnHijo0.Checked Then
                    .SelectedItems(0).SubItems(1).Text = OpnConyuge0.Text
                ElseIf OpnHijo1.Checked Then
                    .SelectedItems(0).SubItems(1).Text = OpnConyuge1.Text
                ElseIf OpnHijo2.Checked Then
                    .SelectedItems(0).SubItems(1).Text = OpnConyuge2.Text
                ElseIf OpnHijo3.Checked Then
                    .SelectedItems(0).SubItems(1).Text = OpnConyuge3.Text
                End If
                .SelectedItems(0).SubItems(4).Text = "" & TexObservacionHijo.Text
            End With
            DatosNoGuardadosHijo = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGuarDatHijo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatHijo.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub

    ''' <summary>
    ''' Changing either check box marks the new-concept link as unsaved, which makes the main save
    ''' show its reminder.
    ''' </summary>
    Private Sub ChcAlternativo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcAlternativo.CheckStateChanged
        DatosNoGuardadosConcepto = True
    End Sub

    Private Sub ChcDesactivado_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcDesactivado.CheckStateChanged
        DatosNoGuardadosConcepto = True
    End Sub

    ''' <summary>
    ''' Changes to these combos mark the main employee data as unsaved; only the main save and the
    ''' delete clear this flag.
    ''' </summary>
    Private Sub CmbActividad_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbActividad.SelectedIndexChanged
        DatosNoGuardados = True
    End Sub

    Private Sub CmbCategoria_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCategoria.SelectedIndexChanged
        DatosNoGuardados = True
    End Sub
End Class
