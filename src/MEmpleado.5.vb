' Tracks edits on the employee form and loads list selections into the edit boxes. Text and
' selection changes set one of several unsaved-data flags: DatosNoGuardados,
' DatosNoGuardadosConcepto, DatosNoGuardadosModifConcepto, DatosNoGuardadosCampo and
' DatosNoGuardadosHijo. Selecting a list row copies it into the boxes and then clears the matching
' flag. Available concepts are reread from SConceptos through SubAbrirTblBD and TTbl; current
' concepts, fields and children come straight from the list columns, and children are deleted
' through BDTbl. Right-clicks, Enter, checkbox clicks and accepted formula edits all go through
' the save handlers, and mouse-move handlers put hints in the first status bar panel.
Partial Friend Class MEmpleado
	Inherits System.Windows.Forms.Form

    Private Sub TexTelefono_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexTelefono.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub TexValor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexValor.TextChanged
        DatosNoGuardadosConcepto = True

    End Sub

    Private Sub TexValor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValor.KeyPress
        ' The key event args are not passed on, so the called routine does not see which key was
        ' pressed.
        Operacion.SubCondicionVentanaEcuacion()
    End Sub

    Private Sub TexValorActual_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexValorActual.TextChanged

        DatosNoGuardadosModifConcepto = True
    End Sub

    Private Sub TexValorActual_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorActual.KeyPress
        Operacion.SubCondicionVentanaEcuacion()
    End Sub

    Private Sub TexValorAlfanumerico_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexValorAlfanumerico.TextChanged
        DatosNoGuardadosCampo = True

    End Sub

    Private Sub TexValorNumerico_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexValorNumerico.TextChanged
        DatosNoGuardadosCampo = True

    End Sub

    Private Sub TexValorNumerico_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorNumerico.KeyPress
        Operacion.SubCondicionVentanaEcuacion()
    End Sub

    Private Sub TexCargo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexCargo.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub DiseñoConyuge_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoConyuge.MouseMove
        ' Clears the hint that other mouse-move handlers write to the same status panel once the
        ' pointer leaves the list or button areas.
        LanbeRen.BarraEstado.Panels.Item(0).Text = ""

    End Sub

    Private Sub DiseñoHijo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoHijo.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = ""
    End Sub

    ''' <summary>
    ''' For Each over a Controls collection visits only direct children, so each container is
    ''' cleared in its own loop. In DisSIJP only ComboBoxes are cleared, and elsewhere only
    ''' TextBoxes. This sub does not reset any unsaved-data flag, and every TextChanged it raises
    ''' can set one.
    ''' </summary>
    Private Sub SubLimpiarTex()
        Dim CtlFormulario As Control
        For Each CtlFormulario In Me.Controls
            If TypeOf CtlFormulario Is TextBox Then CtlFormulario.Text = ""
        Next
        Dim CtlOreja0 As Control
        For Each CtlOreja0 In _OrejaEmpleado_TabPage0.Controls
            If TypeOf CtlOreja0 Is TextBox Then CtlOreja0.Text = ""
        Next

        ' TexNumero is cleared on its own, apart from the container loops.
        TexNumero.Text = ""
        Dim CtlOreja3 As Control
        For Each CtlOreja3 In _OrejaEmpleado_TabPage3.Controls
            If TypeOf CtlOreja3 Is TextBox Then CtlOreja3.Text = ""
        Next
        Dim CtlOreja1 As Control
        For Each CtlOreja1 In _OrejaEmpleado_TabPage1.Controls
            If TypeOf CtlOreja1 Is TextBox Then CtlOreja1.Text = ""
        Next
        Dim CtlSIJP As Control
        For Each CtlSIJP In DisSIJP.Controls
            If TypeOf CtlSIJP Is ComboBox Then CtlSIJP.Text = ""
        Next
        Dim CtlConyuge As Control
        For Each CtlConyuge In DiseñoConyuge.Controls
            If TypeOf CtlConyuge Is TextBox Then CtlConyuge.Text = ""
        Next
        ' TexNumeroConyuge is cleared on its own, like TexNumero above.
        TexNumeroConyuge.Text = ""
    End Sub

    Private Sub TexNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexNombre.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub TexApellido_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexApellido.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub TblCampo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblCampo.SelectedIndexChanged

       ' Both value editors and the formula button are disabled and emptied first. Only the editor
       ' for the selected field's type is then turned back on. With nothing selected, everything
       ' stays disabled and empty.
       With TblCampo
            EqtAlfanumerico.Enabled = False
            TexValorAlfanumerico.Enabled = False
            EqtNumerico.Enabled = False
            TexValorNumerico.Enabled = False
            BtnFormulaCampo.Enabled = False

            TexValorAlfanumerico.Text = ""
            TexValorNumerico.Text = ""
            If .SelectedItems.Count > 0 Then
                ' Column 1 holds the field type, matched against the exact text "Númerico". Any
                ' other text, including a different spelling, is treated as alphanumeric. Column 2
                ' holds the current value.
                If .SelectedItems(0).SubItems(1).Text = "Númerico" Then
                    TexValorNumerico.Text = .SelectedItems(0).SubItems(2).Text
                    EqtNumerico.Enabled = True
                    TexValorNumerico.Enabled = True
                    BtnFormulaCampo.Enabled = True
                Else
                    TexValorAlfanumerico.Text = .SelectedItems(0).SubItems(2).Text
                    EqtAlfanumerico.Enabled = True
                    TexValorAlfanumerico.Enabled = True
                End If
                ' Filling the boxes above raises TextChanged, which sets DatosNoGuardadosCampo.
                ' The flag is cleared here, after filling, so a plain selection does not count as
                ' an unsaved edit.
                DatosNoGuardadosCampo = False
            End If
        End With
    End Sub

    Private Sub TblCampo_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblCampo.ColumnClick
        ' Field columns are always sorted as text.
        SubTablaOrdenarDatos(TblCampo, e, lvwColumnSorter, "String")

    End Sub

    Private Sub TblConceptoDisponible_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblConceptoDisponible.SelectedIndexChanged
        Try

            ' Editors are reset before the lookup, so if the query or row access below throws, the
            ' boxes stay empty and disabled. The Catch block then shows the error.
            BtnFormula0.Enabled = False
            TexMulti.Enabled = False
            TexMulti.Text = ""
            DatosNoGuardadosConcepto = False
            EqtMultiplicador.Enabled = False
            TexOrdenConcepto.Text = ""
            TexValor.Text = ""
            ChcAlternativo.Checked = False
            ChcDesactivado.Checked = False

            With TblConceptoDisponible

                If .SelectedItems.Count > 0 Then
                    ' Column 2 holds the concept type and column 1 its name. Schedule types
                    ' FHorario and FMHorario are looked up by the category in column 3; all other
                    ' types use the fixed category 'Sin Categoría'. Single quotes are doubled for
                    ' the SQL literal, so a name such as O'Brien becomes O''Brien.
                    If .SelectedItems.Item(0).SubItems(2).Text = "FHorario" Or .SelectedItems.Item(0).SubItems(2).Text = "FMHorario" Then
                        SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(.SelectedItems(0).SubItems(1).Text, "'", "''") & "' And Categoria = '" & Replace(Trim(.SelectedItems(0).SubItems(3).Text), "'", "''") & "'")
                    Else
                        SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(.SelectedItems(0).SubItems(1).Text, "'", "''") & "' And Categoria = 'Sin Categoría'")
                    End If

                    ' Only the first returned row is used. If the query returns no row, Rows(0)
                    ' throws and the Catch below reports it.
                    With TTbl.Rows(0)
                        TexOrdenConcepto.Text = .Item("Orden").ToString
                        TexValor.Text = .Item("Valor").ToString
                        ' Concatenating with "" turns a missing value into an empty string instead
                        ' of Nothing.
                        TexMulti.Text = "" & .Item("Multiplicador").ToString
                        ' The column's text is converted to Boolean by Visual Basic, so values
                        ' such as "True" or "False" decide the checkbox.
                        If .Item("Alternativo").ToString Then
                            ChcAlternativo.Checked = True
                        Else
                            ChcAlternativo.Checked = False
                        End If

                        ' Only concepts of type "FM" allow editing the multiplier and its formula.
                        If .Item("Tipo").ToString = "FM" Then
                            BtnFormula0.Enabled = True
                            TexMulti.Enabled = True
                            EqtMultiplicador.Enabled = True
                        End If
                        ' The flag is cleared again after the boxes are filled, because filling
                        ' TexValor raised TextChanged and set it to True.
                        DatosNoGuardadosConcepto = False
                    End With
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub TblConceptoDisponible_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConceptoDisponible.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Con clic derecho del mouse guarda el concepto seleccionado"

    End Sub

    ''' <summary>
    ''' A right-click runs the save handler directly, with the sender and new empty event args
    ''' standing in for a button click.
    ''' </summary>
    Private Sub TblConceptoDisponible_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConceptoDisponible.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim ButtonEventArgs As New System.EventArgs()
            BtnGuarDatConcepto_Click(BtnGuarDatConcepto, ButtonEventArgs)
        End If

    End Sub

    ''' <summary>
    ''' Unlike the available list, current concepts are read from the list columns without a
    ''' database query. Column 0 is the order, 3 the multiplier, 4 the value, 5 and 6 the
    ''' alternative and disabled marks ("Sí" means checked), and 2 the type.
    ''' </summary>
    Private Sub TblConceptoActual_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblConceptoActual.SelectedIndexChanged

        BtnFormulaA.Enabled = False
        TexMultiActual.Enabled = False
        TexMultiActual.Text = ""
        EqtMultiActual.Enabled = False
        ChcDesactivadoActual.Checked = False
        ChcAlternativoActual.Checked = False
        TexOrdenConceptoActual.Text = ""
        TexValorActual.Text = ""

        With TblConceptoActual
            If .SelectedItems.Count > 0 Then
                TexOrdenConceptoActual.Text = .SelectedItems(0).SubItems(0).Text
                TexMultiActual.Text = "" & .SelectedItems(0).SubItems(3).Text
                TexValorActual.Text = .SelectedItems(0).SubItems(4).Text
                If .SelectedItems(0).SubItems(5).Text = "Sí" Then
                    ChcAlternativoActual.Checked = True
                Else
                    ChcAlternativoActual.Checked = False
                End If

                If .SelectedItems(0).SubItems(6).Text = "Sí" Then
                    ChcDesactivadoActual.Checked = True
                Else
                    ChcDesactivadoActual.Checked = False
                End If


                ' Here only the type text "FMHorario" enables multiplier editing, not "FM".
                If .SelectedItems(0).SubItems(2).Text = "FMHorario" Then
                    BtnFormulaA.Enabled = True
                    TexMultiActual.Enabled = True
                    EqtMultiActual.Enabled = True
                End If
                ' Cleared last, because filling the boxes and setting the checkboxes above raise
                ' TextChanged and CheckStateChanged, which set the flag.
                DatosNoGuardadosModifConcepto = False
            End If
        End With
    End Sub

    Private Sub TblConceptoActual_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConceptoActual.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Con clic derecho del mouse guarda el concepto seleccionado"

    End Sub

    Private Sub TblConceptoActual_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConceptoActual.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim ButtonEventArgs As New System.EventArgs()
            BtnGuarDatActual_Click(BtnGuarDatActual, ButtonEventArgs)
        End If


    End Sub

    Private Sub TblConceptoActual_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConceptoActual.ColumnClick
        Dim TipoDato As String
        ' Column 0 holds the order number and is sorted numerically, so 10 comes after 9 rather
        ' than after 1. Every other column is sorted as text. All of these lists share the same
        ' lvwColumnSorter.
        If e.Column = 0 Then
            TipoDato = "Numeric"
        Else
            TipoDato = "String"
        End If

        SubTablaOrdenarDatos(TblConceptoActual, e, lvwColumnSorter, TipoDato)
    End Sub

    Private Sub TblConceptoDisponible_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConceptoDisponible.ColumnClick
        Dim TipoDato As String
        If e.Column = 0 Then
            TipoDato = "Numeric"
        Else
            TipoDato = "String"
        End If

        SubTablaOrdenarDatos(TblConceptoDisponible, e, lvwColumnSorter, TipoDato)
    End Sub

    Private Sub TblHijo_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblHijo.ColumnClick
        Dim TipoDato As String
        ' Column 3 holds the birth date, the same column loaded into TexNacimientoHijo below, so
        ' it is sorted as a date.
        If e.Column = 3 Then
            TipoDato = "Date"
        Else
            TipoDato = "String"
        End If

        SubTablaOrdenarDatos(TblHijo, e, lvwColumnSorter, TipoDato)
    End Sub

    Private Sub TblHijo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblHijo.SelectedIndexChanged

        TexNombreHijo.Text = ""
        TexNacimientoHijo.Text = ""
        TexNumeroHijo.Text = ""
        TexObservacionHijo.Text = ""

        With TblHijo
            If .SelectedItems.Count > 0 Then

                TexNombreHijo.Text = .SelectedItems(0).SubItems(0).Text
                TexNacimientoHijo.Text = .SelectedItems(0).SubItems(3).Text
                TexNumeroHijo.Text = .SelectedItems(0).SubItems(2).Text

                ' The relationship text in column 1 is matched against the captions of the four
                ' option buttons. If no caption matches, the option selection is left as it was.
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
                ' Cleared after filling, so loading a child does not count as an unsaved change.
                DatosNoGuardadosHijo = False

            End If
        End With
    End Sub

    Private Sub CmbRemuneracionAsignada_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbRemuneracionAsignada.SelectedIndexChanged
        DatosNoGuardados = True
    End Sub

    Private Sub BtnValidar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValidar.Click
        ' Sends the CUIL text to the shared CUIT check; no result is used here.
        SubCUITValido(TexCUIL.Text)
    End Sub

    Private Sub BtnCategoriaRapido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCategoriaRapido.Click

        ' The matching main menu entry is disabled by fixed positions. Reordering the menu
        ' disables a different item. This assumes the form is an MDI child of LanbeRen. The
        ' button is also disabled so only one quick-add form is opened from here.
        CType(MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(4).MenuItems(1).Enabled = False

        frmNCategoria.MdiParent = LanbeRen
        frmNCategoria.Visible = True
        BtnCategoriaRapido.Enabled = False
    End Sub

    Private Sub BtnElimnarHijo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnElimnarHijo.Click

        Try

            ' The child's name is the key for the delete, so an empty name stops before any query.
            If TexNombreHijo.Text = "" Then
                MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Else
                Dim Respuesta As Short = MsgBox("¿Desea eliminar los datos del hijo " & StrConv(TexNombreHijo.Text, VbStrConv.Uppercase) & " del empleado " & StrConv(CmbEmpleado.Text, VbStrConv.Uppercase) & "?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010")
                If Respuesta = MsgBoxResult.Yes Then
                    ' The employee file number (Legajo) is the leading number of the combo text,
                    ' up to the first space. For example, "123 Pérez" gives InStr = 4, Left = "123
                    ' " and Val = 123. With no space, InStr returns 0, Left gives "" and Val gives
                    ' 0.
                    SubAbrirTblBD("SELECT * FROM SHijos WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))) & " AND ApellidoNombreHijo = '" & Replace(TexNombreHijo.Text, "'", "''") & "' ORDER BY ApellidoNombreHijo")
                    With TTbl.Rows(0)
                        ' The row is marked deleted, BDTbl.Update sends the delete to the
                        ' database, and only then does AcceptChanges commit it locally. Running
                        ' AcceptChanges first would drop the row without sending the delete.
                        .Delete()
                        BDTbl.Update(TTbl)
                        TTbl.AcceptChanges()

                        ' The list item is removed only after the database delete succeeds. If
                        ' Update throws, the Catch block runs and the list still shows the child.
                        For Each point As ListViewItem In TblHijo.SelectedItems
                            TblHijo.Items.Remove(point)
                        Next
                        TexNombreHijo.Text = ""
                        TexNacimientoHijo.Text = ""
                        TexNumeroHijo.Text = ""
                        TexObservacionHijo.Text = ""
                        DatosNoGuardadosHijo = False
                    End With

                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub CmbCentroCosto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbCentroCosto.SelectedIndexChanged
        DatosNoGuardados = True
    End Sub

    ''' <summary>
    ''' Counterpart of the quick category button for cost centers, using a different fixed menu
    ''' position under the same MDI parent assumption.
    ''' </summary>
    Private Sub BtnCentroCostoRapido_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCentroCostoRapido.Click

        CType(MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(2).MenuItems(1).Enabled = False

        frmNCentroCosto.MdiParent = LanbeRen
        frmNCentroCosto.Visible = True
        BtnCentroCostoRapido.Enabled = False
    End Sub

    Private Sub TexOrdenConceptoActual_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TexOrdenConceptoActual.KeyUp
        ' Pressing Enter in the order box saves the selected current concept at once.
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            Dim ButtonEventArgs As New System.EventArgs()
            BtnGuarDatActual_Click(BtnGuarDatActual, ButtonEventArgs)
        End If
    End Sub

    Private Sub BtnFormula0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFormula0.Click, BtnFormula1.Click
        ' For a Button, ToString includes its Text, so the last five characters of the caption
        ' pick which box is edited. A caption ending in "ulti." edits the multiplier, and one
        ' ending in "Valor" edits the value. If a caption is changed to another ending, the click
        ' does nothing.
        Dim NombreControl As String = sender.ToString.Substring(sender.ToString.Length - 5)
        If NombreControl = "ulti." Then
            frmEformula.TexExpresionFormula.Text = TexMulti.Text
            SubLlamarEFormula(TexMulti, frmEformula)
        ElseIf NombreControl = "Valor" Then
            frmEformula.TexExpresionFormula.Text = TexValor.Text
            SubLlamarEFormula(TexValor, frmEformula)
        End If

    End Sub

    ''' <summary>
    ''' Uses the same caption-ending dispatch as above; "rmula" is the ending of the field formula
    ''' button. Cancelar is read right after SubLlamarEFormula returns. It decides whether the
    ''' edited expression is saved immediately through the matching save handler.
    ''' </summary>
    Private Sub BtnFormulaA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFormulaB.Click, BtnFormulaA.Click, BtnFormulaCampo.Click

        Dim NombreControl As String = sender.ToString.Substring(sender.ToString.Length - 5)
        If NombreControl = "ulti." Then
            frmEformula.TexExpresionFormula.Text = TexMultiActual.Text
            SubLlamarEFormula(TexMultiActual, frmEformula)
            If Not Cancelar Then
                Dim ButtonEventArgs As New System.EventArgs()
                BtnGuarDatActual_Click(BtnGuarDatActual, ButtonEventArgs)
            End If
        ElseIf NombreControl = "Valor" Then
            frmEformula.TexExpresionFormula.Text = TexValorActual.Text
            SubLlamarEFormula(TexValorActual, frmEformula)
            If Not Cancelar Then
                Dim ButtonEventArgs As New System.EventArgs()
                BtnGuarDatActual_Click(BtnGuarDatActual, ButtonEventArgs)
            End If
        ElseIf NombreControl = "rmula" Then
            frmEformula.TexExpresionFormula.Text = TexValorNumerico.Text
            SubLlamarEFormula(TexValorNumerico, frmEformula)
            If Not Cancelar Then
                Dim ButtonEventArgs As New System.EventArgs()
                BtnGuarDatCampo_Click(BtnGuarDatCampo, ButtonEventArgs)
            End If
        End If


    End Sub

    Private Sub BtnFormula0_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnFormulaB.MouseMove, BtnFormulaA.MouseMove, BtnFormula0.MouseMove, BtnFormula1.MouseMove, BtnFormulaCampo.MouseMove

        LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para editar la ecuación seleccionada"
    End Sub

    ''' <summary>
    ''' A click on the checkbox saves right away. By the time Click is raised the check state has
    ''' already changed, so CheckStateChanged has set DatosNoGuardadosModifConcepto and the save
    ''' sees the new value.
    ''' </summary>
    Private Sub ChcDesactivadoActual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcDesactivadoActual.Click

        BtnGuarDatActual_Click(BtnGuarDatActual, e)
    End Sub

    ''' <summary>
    ''' This also fires when a row is loaded into the checkbox, which is why the selection handler
    ''' clears the flag afterwards.
    ''' </summary>
    Private Sub ChcDesactivadoActual_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcDesactivadoActual.CheckStateChanged
        DatosNoGuardadosModifConcepto = True
    End Sub

    ''' <summary>
    ''' Same immediate-save behavior as the disabled checkbox above.
    ''' </summary>
    Private Sub ChcAlternativoActual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcAlternativoActual.Click

        BtnGuarDatActual_Click(BtnGuarDatActual, e)
    End Sub

    Private Sub ChcAlternativoActual_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcAlternativoActual.CheckStateChanged
        DatosNoGuardadosModifConcepto = True
    End Sub

End Class
