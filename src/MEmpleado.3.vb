' Handles events on the employee form: loading a chosen employee into the fields, enabling the
' spouse fields by marital status, unlinking concepts, saving a SIJP field value, and marking
' edits as unsaved. Choosing an employee in CmbEmpleado reads four tables through SubAbrirTblBD to
' SubAbrirTblBD4 into Variable.TTbl to TTbl4, copies the employee row into the controls, and fills
' the children and field lists. The change handlers set the unsaved-change flags, and a load or
' save clears them. When any flag is set, switching employee first asks for confirmation, and
' SeleccionEmpleado with CancelarCmb lets a declined switch restore the previous entry. The
' concept and field handlers reuse the Variable.TTbl and TTbl3 slots for their own queries, so
' what those slots hold depends on which handler ran last.
Partial Friend Class MEmpleado
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The spouse controls are usable only when the status text is exactly "Casado/a", compared
    ''' case-sensitively. Any other value, including empty, disables them. Enabled text boxes get
    ''' the AppWorkspace background and disabled ones the Window background. The same block is
    ''' repeated inside CmbEmpleado_SelectedIndexChanged, so the two copies must be changed
    ''' together.
    ''' </summary>
    Private Sub CmbCivil_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCivil.SelectedIndexChanged

        ' Any status change marks the record dirty, including one caused by loading an employee;
        ' the load handler clears the flag again once it has finished filling the controls.
        DatosNoGuardados = True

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
            TexNombreConyuge.BackColor = System.Drawing.SystemColors.AppWorkspace

            TexNacimientoConyuge.Enabled = True
            TexNacimientoConyuge.BackColor = System.Drawing.SystemColors.AppWorkspace
            TexNumeroConyuge.Enabled = True
            TexNumeroConyuge.BackColor = System.Drawing.SystemColors.AppWorkspace
            TexNacionalidadConyuge.Enabled = True
            TexNacionalidadConyuge.BackColor = System.Drawing.SystemColors.AppWorkspace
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
            TexNombreConyuge.BackColor = System.Drawing.SystemColors.Window

            TexNacimientoConyuge.Enabled = False
            TexNacimientoConyuge.BackColor = System.Drawing.SystemColors.Window
            TexNumeroConyuge.Enabled = False
            TexNumeroConyuge.BackColor = System.Drawing.SystemColors.Window
            TexNacionalidadConyuge.Enabled = False
            TexNacionalidadConyuge.BackColor = System.Drawing.SystemColors.Window
        End If
    End Sub

    ''' <summary>
    ''' This only flags the record as edited. CmbEmpleado_SelectedIndexChanged checks the flag
    ''' before switching employee, and resets it after a successful load.
    ''' </summary>
    Private Sub CmbCondicion_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCondicion.SelectedIndexChanged

        DatosNoGuardados = True
    End Sub

    Private Sub CmbContratacion_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbContratacion.SelectedIndexChanged

        DatosNoGuardados = True
    End Sub

    Private Sub CmbEmpleado_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbEmpleado.SelectedIndexChanged

        Try
            ' CancelarCmb is a one-shot guard. It is set just before this handler restores the
            ' previous entry, so a selection change caused by that restore exits here without
            ' reloading, and the flag is consumed.
            If CancelarCmb = True Then
                CancelarCmb = False
                Exit Sub
            End If

            ' An empty selection loads nothing and leaves the current fields untouched.
            If CmbEmpleado.Text = "" Then
                Exit Sub
            End If

            Me.Cursor = Windows.Forms.Cursors.WaitCursor

            ' Answering Yes abandons the switch. CmbEmpleado gets back the text that the last
            ' successful load stored in SeleccionEmpleado, and the unsaved edits stay on screen.
            ' Any other answer goes ahead and discards them.
            If DatosNoGuardadosCampo = True Or DatosNoGuardadosHijo = True Or DatosNoGuardados = True Or DatosNoGuardadosConcepto = True Or DatosNoGuardadosModifConcepto = True Then
                If MessageBox.Show(CmtNoGuardado, "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    CancelarCmb = True
                    CmbEmpleado.Text = SeleccionEmpleado
                    Me.Cursor = Windows.Forms.Cursors.Default
                    Exit Sub
                End If
            End If

            ' The Legajo is the number before the first space of the entry. InStr searches from
            ' position 2, Left keeps the text up to and including that space, and Val reads the
            ' leading digits. For "125 PEREZ JUAN" the space is at 4, Left gives "125 " and the
            ' query uses 125. With no space, InStr returns 0, Left returns "" and Val gives 0.
            Call SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = " & Int(Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " ")))))

            Call SubAbrirTblBD2("SELECT * FROM SEmpleadosConceptos WHERE Legajo = " & Int(Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " ")))) & " ORDER BY Orden, Concepto")

            Call SubAbrirTblBD3("SELECT * FROM SEmpleadosCampoSIJP WHERE Legajo = " & Int(Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " ")))))

            ' Unlike the other three queries, this one uses Val without Int, so the number is
            ' concatenated exactly as Val returns it.
            Call SubAbrirTblBD4("SELECT * FROM SHijos WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))) & " ORDER BY ApellidoNombreHijo")

            ' The fields are blanked first because several are written only conditionally below.
            ' Dates stay empty when their column is empty, and document radios stay unchecked when
            ' no caption matches. CmbCentroCosto and CmbRemuneracionAsignada are not cleared here,
            ' but they are always overwritten from the row.
            TexApellido.Text = ""
            TexNombre.Text = ""
            TexDomicilio.Text = ""
            TexLocalidad.Text = ""
            TexCP.Text = ""
            TexTelefono.Text = ""
            TexEmail.Text = ""
            TexNacionalidad.Text = ""
            CmbCivil.Text = ""
            TexNacimiento.Text = ""
            TexNumero.Text = ""
            OpnEmpleado0.Checked = False
            OpnEmpleado1.Checked = False
            OpnEmpleado2.Checked = False
            OpnEmpleado3.Checked = False
            TexIngreso.Text = ""
            TexEgreso.Text = ""
            TexCUIL.Text = ""
            CmbProvincia.Text = ""
            CmbTurno.Text = ""
            CmbCategoria.Text = ""
            TexSector.Text = ""
            TexCargo.Text = ""
            TexAFJP.Text = ""
            TexObra.Text = ""
            TexSindicato.Text = ""
            TexOrden.Text = ""
            CmbSituacion.Text = ""
            CmbCondicion.Text = ""
            CmbActividad.Text = ""
            CmbZona.Text = ""
            CmbContratacion.Text = ""
            CmbOSocial.Text = ""
            TexObservacion.Text = ""
            TexNombreConyuge.Text = ""
            TexNacimientoConyuge.Text = ""
            TexNacionalidadConyuge.Text = ""
            TexNumeroConyuge.Text = ""
            OpnJornal.Checked = False
            OpnMensual.Checked = False
            OpnEstado.Checked = False
            OpnPrivada.Checked = False

            BtnFormulaB.Enabled = True

            ' Rows(0) assumes the Legajo query returned a row. If it returned none, the index
            ' throws and the catch shows the message, leaving the form blanked and the dirty flags
            ' not reset.
            With Variable.TTbl.Rows(0)
                TexApellido.Text = .Item("Apellido").ToString
                TexNombre.Text = .Item("Nombre").ToString
                TexDomicilio.Text = .Item("Domicilio").ToString
                TexLocalidad.Text = .Item("Localidad").ToString
                TexCP.Text = .Item("CP").ToString
                CmbProvincia.Text = .Item("Provincia").ToString
                TexTelefono.Text = .Item("Telefono").ToString
                TexEmail.Text = .Item("Email").ToString
                TexNacionalidad.Text = .Item("Nacionalidad").ToString
                TexNombreConyuge.Text = .Item("NombreConyuge").ToString
                ' Dates are parsed with CDate and redisplayed in the short date format, so the
                ' display follows the machine's regional settings; an empty column leaves the box
                ' blank.
                If .Item("NacimientoConyuge").ToString.Length <> 0 Then
                    TexNacimientoConyuge.Text = FormatDateTime(CDate(.Item("NacimientoConyuge").ToString), DateFormat.ShortDate)
                End If
                TexNacionalidadConyuge.Text = .Item("NacionalidadConyuge").ToString
                ' The stored document type is compared with each radio caption in turn, and the
                ' first exact match is checked; a value that matches none leaves all four
                ' unchecked because of the earlier clearing.
                If OpnConyuge0.Text = .Item("DocumentoConyuge").ToString Then
                    OpnConyuge0.Checked = True
                Else
                    If OpnConyuge1.Text = .Item("DocumentoConyuge").ToString Then
                        OpnConyuge1.Checked = True
                    Else
                        If OpnConyuge2.Text = .Item("DocumentoConyuge").ToString Then
                            OpnConyuge2.Checked = True
                        Else
                            If OpnConyuge3.Text = .Item("DocumentoConyuge").ToString Then
                                OpnConyuge3.Checked = True
                            End If
                        End If
                    End If
                End If
                TexNumeroConyuge.Text = .Item("NumeroConyuge").ToString
                ' Assigning the status can fire CmbCivil_SelectedIndexChanged, which already sets
                ' the spouse controls. The block below sets them again from the loaded text either
                ' way.
                CmbCivil.Text = .Item("EestadoCivil").ToString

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
                    TexNombreConyuge.BackColor = System.Drawing.SystemColors.AppWorkspace

                    TexNacimientoConyuge.Enabled = True
                    TexNacimientoConyuge.BackColor = System.Drawing.SystemColors.AppWorkspace
                    TexNumeroConyuge.Enabled = True
                    TexNumeroConyuge.BackColor = System.Drawing.SystemColors.AppWorkspace
                    TexNacionalidadConyuge.Enabled = True
                    TexNacionalidadConyuge.BackColor = System.Drawing.SystemColors.AppWorkspace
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
                    TexNombreConyuge.BackColor = System.Drawing.SystemColors.Window

                    TexNacimientoConyuge.Enabled = False
                    TexNacimientoConyuge.BackColor = System.Drawing.SystemColors.Window
                    TexNumeroConyuge.Enabled = False
                    TexNumeroConyuge.BackColor = System.Drawing.SystemColors.Window
                    TexNacionalidadConyuge.Enabled = False
                    TexNacionalidadConyuge.BackColor = System.Drawing.SystemColors.Window
                End If

                If .Item("Nacimiento").ToString.Length <> 0 Then
                    TexNacimiento.Text = FormatDateTime(CDate(.Item("Nacimiento").ToString), DateFormat.ShortDate)
                End If
                TexNumero.Text = .Item("Numero").ToString
                If OpnEmpleado0.Text = .Item("Documento").ToString Then
                    OpnEmpleado0.Checked = True
                Else
                    If OpnEmpleado1.Text = .Item("Documento").ToString Then
                        OpnEmpleado1.Checked = True
                    Else
                        If OpnEmpleado2.Text = .Item("Documento").ToString Then
                            OpnEmpleado2.Checked = True
                        Else
                            If OpnEmpleado3.Text = .Item("Documento").ToString Then
                                OpnEmpleado3.Checked = True
                            End If
                        End If
                    End If
                End If
                If .Item("Ingreso").ToString.Length <> 0 Then
                    TexIngreso.Text = FormatDateTime(CDate(.Item("Ingreso").ToString), DateFormat.ShortDate)
                End If
                If .Item("Egreso").ToString.Length <> 0 Then
                    TexEgreso.Text = FormatDateTime(CDate(.Item("Egreso").ToString), DateFormat.ShortDate)
                End If

                TexCUIL.Text = .Item("CUIL").ToString
                CmbTurno.Text = .Item("Turno").ToString
                CmbCategoria.Text = .Item("Categoria").ToString
                TexSector.Text = .Item("Sector").ToString
                TexCargo.Text = .Item("Cargo").ToString
                TexAFJP.Text = .Item("AFJP").ToString
                TexObra.Text = .Item("ObraSocial").ToString
                TexSindicato.Text = .Item("Sindicato").ToString
                TexOrden.Text = .Item("Orden").ToString
                CmbCentroCosto.Text = .Item("CentroCosto").ToString
                CmbSituacion.Text = .Item("SituacionSIJP").ToString
                CmbCondicion.Text = .Item("CondicionSIJP").ToString
                CmbActividad.Text = .Item("ActividadSIJP").ToString
                CmbZona.Text = .Item("ZonaSIJP").ToString
                CmbContratacion.Text = .Item("ContratacionSIJP").ToString
                CmbOSocial.Text = .Item("OSocialSIJP").ToString
                TexObservacion.Text = .Item("Observacion").ToString

                ' Any value other than "JOR", including an empty column, selects Mensual.
                ' Likewise, any OpcionJubilacion other than "EST" selects Privada. One radio of
                ' each pair is therefore always checked after a load.
                If .Item("Jornal/Mensual").ToString = "JOR" Then
                    OpnJornal.Checked = True
                Else
                    OpnMensual.Checked = True
                End If

                CmbRemuneracionAsignada.Text = .Item("RemuneracionAsignada").ToString

                If .Item("OpcionJubilacion").ToString = "EST" Then
                    OpnEstado.Checked = True
                Else
                    OpnPrivada.Checked = True
                End If
            End With

            ' The grid is refreshed after TTbl2 has been reloaded with this employee's concepts,
            ' ordered by Orden and then Concepto.
            Call SubActualizarGrilla()

            Dim Tabla As System.Windows.Forms.ListView

            Dim Elemento, Fila As Integer
            Dim Linea As System.Data.DataRow

            TblHijo.Items.Clear()
            Tabla = TblHijo
            TexNombreHijo.Text = ""
            TexNacimientoHijo.Text = ""
            TexNumeroHijo.Text = ""
            TexObservacionHijo.Text = ""
            For Ciclo = 0 To Variable.TTbl4.Rows.Count - 1
                Linea = Variable.TTbl4.Rows(Ciclo)
                ' Fila is the item count minus one before the add, so the new item sits at Fila +
                ' 1. For an empty list, Fila is -1 and the item lands at index 0. The same Fila is
                ' passed as the image index, which is -1, meaning no image, for the first row.
                Fila = Tabla.Items.Count - 1
                Tabla.Items.Add(Linea.Item("ApellidoNombreHijo").ToString, Fila)
                ' The document subitem is added only for a non-empty value that matches one of the
                ' OpnHijo captions. Otherwise nothing is added, and the number, date and
                ' observation fill the columns one position earlier.
                If Linea.Item("DocumentoHijo").ToString <> "" Then
                    If OpnHijo0.Text = Linea.Item("DocumentoHijo").ToString Then
                        Tabla.Items.Item(Fila + 1).SubItems.Add(OpnHijo0.Text)
                    Else
                        If OpnHijo1.Text = Linea.Item("DocumentoHijo").ToString Then
                            Tabla.Items.Item(Fila + 1).SubItems.Add(OpnHijo1.Text)
                        Else
                            If OpnHijo2.Text = Linea.Item("DocumentoHijo").ToString Then
                                Tabla.Items.Item(Fila + 1).SubItems.Add(OpnHijo2.Text)
                            Else
                                If OpnHijo3.Text = Linea.Item("DocumentoHijo").ToString Then
                                    Tabla.Items.Item(Fila + 1).SubItems.Add(OpnHijo3.Text)
                                End If
                            End If
                        End If
                    End If
                End If
                Tabla.Items.Item(Fila + 1).SubItems.Add("" & Linea.Item("NumeroHijo").ToString)
                ' With no birth date the birth-date cell is left empty.
                If Linea.Item("NacimientoHijo").ToString.Length <> 0 Then
                    Tabla.Items.Item(Fila + 1).SubItems.Add(FormatDateTime(CDate(Linea.Item("NacimientoHijo").ToString), DateFormat.ShortDate))
                Else
                    Tabla.Items.Item(Fila + 1).SubItems.Add("")
                End If
                Tabla.Items.Item(Fila + 1).SubItems.Add("" & Linea.Item("ObservacionHijo").ToString)
            Next Ciclo

            TblCampo.Items.Clear()
            Tabla = TblCampo
            For Ciclo = 0 To Variable.TTbl3.Rows.Count - 1
                Linea = Variable.TTbl3.Rows(Ciclo)
                Fila = Tabla.Items.Count - 1
                Tabla.Items.Add(Linea.Item("NombreCampo").ToString, Fila)
                ' Only "N" maps to "Númerico"; every other value, including empty, shows as "Alfa
                ' númerico". BtnGuarDatCampo_Click compares against the exact "Númerico" text, so
                ' both labels must stay identical in the two methods.
                If Linea.Item("Expresion").ToString = "N" Then
                    Tabla.Items.Item(Fila + 1).SubItems.Add("Númerico")
                Else
                    Tabla.Items.Item(Fila + 1).SubItems.Add("Alfa númerico")
                End If
                Tabla.Items.Item(Fila + 1).SubItems.Add(Linea.Item("Valor").ToString)
            Next Ciclo

            ' The handler is invoked directly so that its work runs for the refilled list without
            ' waiting for a user selection.
            Call TblCampo_SelectedIndexChanged(TblCampo, New System.EventArgs())

            ' The flags are cleared last because filling the controls above triggers change
            ' handlers, such as CmbOSocial_TextChanged, that set DatosNoGuardados.
            ' SeleccionEmpleado records the entry to restore if a later switch is declined.
            DatosNoGuardados = False
            DatosNoGuardadosHijo = False
            DatosNoGuardadosConcepto = False
            DatosNoGuardadosModifConcepto = False
            DatosNoGuardadosCampo = False
            SeleccionEmpleado = CmbEmpleado.Text

            Me.Cursor = Windows.Forms.Cursors.Default
        Catch exceptionobject As Exception
            ' After a failure the flags and SeleccionEmpleado keep their previous values, so the
            ' next switch can still prompt about unsaved data.
            Me.Cursor = Windows.Forms.Cursors.Default
            MessageBox.Show(exceptionobject.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnEliminarConcepto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminarConcepto.Click

        ' Item is declared outside the Try so the catch can name the concept that was being
        ' processed when the failure happened.
        Dim Item As Integer

        Try
            ' An empty TexValorActual is taken to mean that no concept is selected.
            If TexValorActual.Text = "" Then
                MessageBox.Show("Antes debe seleccionar un concepto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            With TblConceptoActual
                If MsgBox("¿Desea desenlazar el/los concepto/s seleccionado/s del empleado " & StrConv(CmbEmpleado.Text, VbStrConv.Uppercase) & "?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                    Me.Cursor = Windows.Forms.Cursors.WaitCursor
                    ' The second column of each selected row holds the concept name, and single
                    ' quotes are doubled for the SQL literal, so A'B becomes 'A''B'. Only the
                    ' first row returned is deleted, and the delete is written through BDTbl3
                    ' before the next concept is queried. If a query returns no row, Rows(0)
                    ' throws. The concepts already deleted stay deleted and the rest stay linked.
                    For Item = 0 To .SelectedItems.Count - 1
                        Call SubAbrirTblBD3("SELECT * FROM SEmpleadosConceptos WHERE Concepto = '" & Replace(.SelectedItems(Item).SubItems(1).Text, "'", "''") & "' AND Legajo = " & Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))))
                        With Variable.TTbl3.Rows(0)
                            .Delete()
                        End With
                        Variable.BDTbl3.Update(Variable.TTbl3)
                        Variable.TTbl3.AcceptChanges()
                    Next Item

                    ' TTbl and TTbl2 are reloaded for the same Legajo so the grid refresh reflects
                    ' the removal. TTbl3 now holds the concept query rather than this employee's
                    ' SIJP fields.
                    Call SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = " & Int(Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " ")))))

                    Call SubAbrirTblBD2("SELECT * FROM SEmpleadosConceptos WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))) & " ORDER BY Orden, Concepto")

                    Call SubActualizarGrilla()
                    Me.Cursor = Windows.Forms.Cursors.Default
                End If
            End With

        Catch exceptionobject As Exception
            Me.Cursor = Windows.Forms.Cursors.Default
            ' The If operator evaluates only the chosen branch. When Item has passed the last
            ' selected index, as after a failure in the reload that follows the loop, the name is
            ' shown empty instead of indexing out of range.
            MessageBox.Show("No es posible desenlazar el concepto " & UCase(If(Item < TblConceptoActual.SelectedItems.Count, TblConceptoActual.SelectedItems(Item).SubItems(1).Text, "")) & "." & vbCrLf & vbCrLf & exceptionobject.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGuarDatCampo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatCampo.Click

        Try
            If CmbEmpleado.Text = "" Then
                MsgBox("Antes debe seleccionar un Empleado.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            ' This works on the first selected row of TblCampo, and with no selection
            ' SelectedItems.Item(0) throws and only the error message appears. The query loads
            ' into Variable.TTbl, replacing the employee row that was held there.
            Call SubAbrirTblBD("SELECT * FROM SEmpleadosCampoSIJP WHERE NombreCampo = '" & Replace(TblCampo.SelectedItems.Item(0).SubItems(0).Text, "'", "''") & "' AND Legajo = " & Int(Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " ")))))

            With Variable.TTbl.Rows(0)
                ' The type label in the list picks the source box: "Númerico" reads
                ' TexValorNumerico, and anything else reads TexValorAlfanumerico.
                If TblCampo.SelectedItems.Item(0).SubItems(1).Text = "Númerico" Then
                    .Item("Valor") = TexValorNumerico.Text
                Else
                    .Item("Valor") = TexValorAlfanumerico.Text
                End If
            End With

            ' The database is updated before the list cell changes, so a failed update leaves the
            ' list cell and DatosNoGuardadosCampo as they were.
            Variable.BDTbl.Update(Variable.TTbl)
            Variable.TTbl.AcceptChanges()

            DatosNoGuardadosCampo = False

            With TblCampo
                If .SelectedItems.Item(0).SubItems(1).Text = "Númerico" Then
                    .SelectedItems.Item(0).SubItems(2).Text = TexValorNumerico.Text
                Else
                    .SelectedItems.Item(0).SubItems(2).Text = TexValorAlfanumerico.Text
                End If
            End With

        Catch exceptionobject As Exception
            MessageBox.Show(exceptionobject.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' This handler uses TextChanged, unlike the other combos here, so typing into the box marks
    ''' the record dirty as well as picking an item does.
    ''' </summary>
    Private Sub CmbOSocial_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbOSocial.TextChanged

        DatosNoGuardados = True
    End Sub

    Private Sub CmbSituacion_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbSituacion.SelectedIndexChanged

        DatosNoGuardados = True
    End Sub

    Private Sub CmbTurno_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbTurno.SelectedIndexChanged

        DatosNoGuardados = True
    End Sub

    ''' <summary>
    ''' Selection changes here only set the dirty flag; the chosen zone is not checked or saved
    ''' until the record is saved elsewhere.
    ''' </summary>
    Private Sub CmbZona_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbZona.SelectedIndexChanged

        DatosNoGuardados = True
    End Sub

End Class
