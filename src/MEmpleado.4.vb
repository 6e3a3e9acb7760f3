' Edits an employee record and the concept, child and document data linked to it. Every time the
' form is activated it reopens seven tables through the SubAbrirTblBD helpers, reads the rows back
' from TTbl to TTbl7, and rebuilds the combos and list views from them, keeping the user's earlier
' combo selections. Most input handlers only set one of five unsaved-data flags: DatosNoGuardados,
' DatosNoGuardadosHijo, DatosNoGuardadosConcepto, DatosNoGuardadosModifConcepto and
' DatosNoGuardadosCampo. FormClosing reads these flags to decide whether to ask the user before
' closing. TTbl2 is shared: activation fills it with the whole SConceptos list, and the
' Jornal/Mensual handlers reload it with one employee's concepts, so any code that reads it
' depends on which of these ran last.
Partial Friend Class MEmpleado
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Runs every time the form gains focus, not only the first time, so each return to the form
	''' rebuilds all lists from the database and throws away list contents that were not saved.
	''' </summary>
	Private Sub MEmpleado_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Try
            ' Stopping and starting the lock timer restarts its countdown while the user works in
            ' this form; a disabled timer is left off.
            If LanbeRen.TmrBloqueo.Enabled = True Then
                LanbeRen.TmrBloqueo.Stop()
                LanbeRen.TmrBloqueo.Start()
            End If

            'Se verifica si CancelarOperacion = True finaliza el procedimiento
            If CancelarOperacion = True Then
                ' A True value skips exactly one reload; it is cleared first so the next
                ' activation reloads as usual.
                CancelarOperacion = False
                Exit Sub
            End If

            ' Num receives the index of the last ListView item before each Add, so the item just
            ' added is always at Num + 1.
            Dim Num As Integer

            'Se abre el registro con datos de: "Padron de empleados"
            Call SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")

            'Se abre el registro con datos de: "Conceptos"
            Call SubAbrirTblBD2("SELECT * FROM SConceptos ORDER BY Orden, Concepto")

            'Se abre el registro con datos de: "Categoria"
            Call SubAbrirTblBD3("SELECT * FROM SCategoria ORDER BY Categoria")

            'Se abre el registro con datos de: "Hijo"
            Call SubAbrirTblBD4("SELECT * FROM SHijos ORDER BY ApellidoNombreHijo")

            'Se abre el registro con datos de: "Empleado-conceptos"
            Call SubAbrirTblBD5("SELECT * FROM SEmpleadosConceptos ORDER BY Concepto")

            'Se abre el registro con datos de: "Documentación"
            Call SubAbrirTblBD6("SELECT * FROM Documentacion ORDER BY TipoDocumento")

            'Se abre el registro con datos de: "Centro de costos"
            Call SubAbrirTblBD7("SELECT * FROM SCentroCosto ORDER BY CentroCosto")
            ' All seven tables are opened before anything is read, because the rest of the handler
            ' reads TTbl, TTbl2, TTbl3, TTbl6 and TTbl7 as soon as they are filled.
            Call SubLimpiarTex()

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Limpia los combos de parámetros para ajustes SICOSS   '
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            CmbSituacion.Text = ""
            CmbCondicion.Text = ""
            CmbActividad.Text = ""
            CmbZona.Text = ""
            CmbContratacion.Text = ""
            CmbOSocial.Text = ""
            ' Only TblConceptoDisponible is refilled further down; TblHijo, TblConceptoActual and
            ' TblCampo are left empty by this handler.
            TblHijo.Items.Clear()
            TblConceptoDisponible.Items.Clear()
            TblConceptoActual.Items.Clear()
            TblCampo.Items.Clear()
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Actualiza las etiquetas y nombres de documentos personalizados'
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            Dim Tbl6 As DataRow = TTbl6.Rows(0)

            ' Documentacion rows come in TipoDocumento order; rows 0 to 3 each label one
            ' document-type option for the employee, the spouse and the child, and row 4 labels
            ' the CUIL field. With fewer than five rows the indexing throws, the Catch shows the
            ' message, and nothing after that point is refreshed.
            OpnEmpleado0.Text = Tbl6.Item("NombreDocumento").ToString
            OpnConyuge0.Text = Tbl6.Item("NombreDocumento").ToString
            OpnHijo0.Text = Tbl6.Item("NombreDocumento").ToString

            ' The second document type labels the three "1" options.
            Tbl6 = TTbl6.Rows(1)

            OpnEmpleado1.Text = Tbl6.Item("NombreDocumento").ToString
            OpnConyuge1.Text = Tbl6.Item("NombreDocumento").ToString
            OpnHijo1.Text = Tbl6.Item("NombreDocumento").ToString

            ' The third document type labels the three "2" options.
            Tbl6 = TTbl6.Rows(2)

            OpnEmpleado2.Text = Tbl6.Item("NombreDocumento").ToString
            OpnConyuge2.Text = Tbl6.Item("NombreDocumento").ToString
            OpnHijo2.Text = Tbl6.Item("NombreDocumento").ToString

            ' The fourth document type labels the three "3" options.
            Tbl6 = TTbl6.Rows(3)

            OpnEmpleado3.Text = Tbl6.Item("NombreDocumento").ToString
            OpnConyuge3.Text = Tbl6.Item("NombreDocumento").ToString
            OpnHijo3.Text = Tbl6.Item("NombreDocumento").ToString

            ' The fifth row is used only for the CUIL label and has no option buttons.
            Tbl6 = TTbl6.Rows(4)

            EqtCUIL.Text = Tbl6.Item("NombreDocumento").ToString
            '''''''''''''''''''''''''''''''''''''''''
            'Se actualizan los datos del combo buscar empleado
            Dim OrdenActualEmpleado As String = CmbEmpleado.Text

            ' The current text was saved just above, so it can be put back at the end of the
            ' handler after the list is rebuilt.
            CmbEmpleado.Items.Clear()
            For Ciclo = 0 To TTbl.Rows.Count - 1

                Dim Tbl As DataRow = TTbl.Rows(Ciclo)
                ' Each entry is the legajo, five spaces, then surname and name, for example "12
                ' PEREZ JUAN". The Jornal and Mensual handlers read the legajo back out of this
                ' exact format.
                CmbEmpleado.Items.Add(Tbl.Item("Legajo").ToString & Space(5) & Tbl.Item("Apellido").ToString & " " & Tbl.Item("Nombre").ToString)

            Next Ciclo

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Se actualizan los datos de los Combos: Categoria y Centro de Costo

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

            '''''''''''''''''''''''''''
            'Cargando combo Categoria
            Dim OrdenActualCategoria As String = CmbCategoria.Text
            ' The category selection was saved before clearing and is put back near the end of the
            ' handler.
            CmbCategoria.Items.Clear()
            For Ciclo = 0 To TTbl3.Rows.Count - 1

                Dim Tbl3 As DataRow = TTbl3.Rows(Ciclo)

                ' The "Sin Categoría" row is never offered as a choice in the category combo.
                If Tbl3.Item("Categoria").ToString <> "Sin Categoría" Then

                    CmbCategoria.Items.Add(Tbl3.Item("Categoria").ToString)

                End If


            Next Ciclo

            'Centro de costo
            Dim OrdenActualCentroCosto As String = CmbCentroCosto.Text
            ' Every cost-centre row is listed and none is filtered out, unlike the category combo.
            CmbCentroCosto.Items.Clear()
            'Cargando combo "Centro de costo"
            For Ciclo = 0 To TTbl7.Rows.Count - 1

                Dim Tbl7 As DataRow = TTbl7.Rows(Ciclo)

                CmbCentroCosto.Items.Add(Tbl7.Item("CentroCosto").ToString)

            Next Ciclo

            ''''''''''''''''''''''''''''''''''''''''
            'Se actualizan los datos del ListView concepto disponible
            TblConceptoDisponible.Items.Clear()

            With TblConceptoDisponible

                ' Each concept row becomes one item with four columns: Orden, Concepto, Tipo and
                ' Categoría, matching the columns added in Load.
                For Ciclo = 0 To TTbl2.Rows.Count - 1

                    Dim Tbl2 As DataRow = TTbl2.Rows(Ciclo)

                    ' With 3 items already in the list, Num = 2 and the new item lands at index 3,
                    ' which is Num + 1.
                    Num = .Items.Count - 1

                    .Items.Add(Tbl2.Item("Orden").ToString, Num)
                    .Items(Num + 1).SubItems.Add(Tbl2.Item("Concepto").ToString)

                    ' The two-letter Tipo code is turned into a display name. A code not listed
                    ' here adds no subitem, so the category value moves left into the Tipo column.
                    Select Case Tbl2.Item("Tipo").ToString
                        Case "FH"

                            .Items(Num + 1).SubItems.Add("FHorario")

                        Case "FF"

                            .Items(Num + 1).SubItems.Add("FFijo")

                        Case "FM"

                            .Items(Num + 1).SubItems.Add("FMHorario")

                        Case "FA"

                            .Items(Num + 1).SubItems.Add("FAdicional")

                        Case "FI"

                            .Items(Num + 1).SubItems.Add("FInvisible")

                        Case "FD"

                            .Items(Num + 1).SubItems.Add("FDeductivo")

                    End Select
                    ' Both branches put a leading space before the category, so "Sin Categoría"
                    ' rows look the same as the others.
                    If Tbl2.Item("Categoria").ToString <> "Sin Categoría" Then
                        .Items(Num + 1).SubItems.Add(" " & Tbl2.Item("Categoria").ToString)
                    Else
                        .Items(Num + 1).SubItems.Add(" Sin Categoría")
                    End If

                Next Ciclo

            End With

            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            'Se actualiza los datos del cuadro textbox1 de Enlazar Concepto
            TexMulti.Text = ""
            Dim TblPrimerConcepto As DataRow
            ' The first concept by Orden fills the Enlazar concepto fields. An empty SConceptos
            ' table makes this line throw, and the Catch handles it.
            TblPrimerConcepto = TTbl2.Rows(0)

            TexOrdenConcepto.Text = TblPrimerConcepto.Item("Orden").ToString
            TexValor.Text = TblPrimerConcepto.Item("Valor").ToString
            ' Joining with "" keeps the assignment a String whatever the column holds.
            TexMulti.Text = "" & TblPrimerConcepto.Item("Multiplicador").ToString

            ' CBool parses the column's text, so it accepts "True"/"False" or numeric text. Text
            ' that cannot be converted throws to the Catch.
            If CBool(TblPrimerConcepto.Item("Alternativo").ToString) = True Then

                ChcAlternativo.Checked = True

            Else

                ChcAlternativo.Checked = False

            End If

            ' The formula button and the multiplier controls start disabled and are turned on only
            ' when the first concept is of type FM.
            BtnFormula0.Enabled = False
            TexMulti.Enabled = False
            EqtMultiplicador.Enabled = False

            If TblPrimerConcepto.Item("Tipo").ToString = "FM" Then

                BtnFormula0.Enabled = True
                TexMulti.Enabled = True
                EqtMultiplicador.Enabled = True

            End If

            ' These flags are reset after the text fields are filled, because those assignments
            ' raise TextChanged events. TexOrdenConcepto and TexMulti set
            ' DatosNoGuardadosConcepto, and without this reset a freshly loaded form would look
            ' changed.
            DatosNoGuardados = False
            DatosNoGuardadosHijo = False
            DatosNoGuardadosConcepto = False
            DatosNoGuardadosCampo = False
            DatosNoGuardadosModifConcepto = False

            ' An empty earlier selection is not restored, so the combo stays blank after the first
            ' activation.
            If OrdenActualEmpleado <> "" Then

                CmbEmpleado.Text = OrdenActualEmpleado

            End If

            If OrdenActualCategoria <> "" Then

                ' DatosNoGuardados is cleared again after the restore, so any change handler
                ' raised by setting the text does not mark the employee data as changed.
                CmbCategoria.Text = OrdenActualCategoria
                DatosNoGuardados = False

            End If
            If OrdenActualCentroCosto <> "" Then

                ' Same restore-then-clear pattern as for the category.
                CmbCentroCosto.Text = OrdenActualCentroCosto
                DatosNoGuardados = False

            End If
        Catch ex As Exception
            'Si ocurre algún error, se presenta el mensaje siguiente
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Checks the flags in a fixed order: employee, child, modify concept, link concept, SICOSS
    ''' field. Only the first flag that is True produces a question. Answering Yes cancels the close
    ''' so the user can save; answering No lets the form close and the unsaved changes are dropped.
    ''' </summary>
    Private Sub MEmpleado_FormClosing(ByVal sender As System.Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Verificando que no hayan datos sin guardar en las tablas BD

        'Condición para verificar si hay datos en los cuadros de textos sin guardar
        If DatosNoGuardados = True Then

            'Pregunta si se desea guardar el dato de hay cambios
            If MsgBox("No guardó los datos de Modificar empleado" & "Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then

                'Se cancela el Evento de cierre del formulario
                e.Cancel = True
                ' Returning here skips re-enabling the menu and button, because the form stays
                ' open.
                Exit Sub

            Else

            End If

        ElseIf DatosNoGuardadosHijo = True Then

            'Pregunta si se desea guardar el dato de hay cambios
            If MsgBox("No guardó los datos de Modificar hijo" & "Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then

                'Se cancela el Evento de cierre del formulario
                e.Cancel = True
                Exit Sub

            Else

            End If

        ElseIf DatosNoGuardadosModifConcepto = True Then

            'Pregunta si se desea guardar el dato de hay cambios
            If MsgBox("No guardó los datos de Modificar concepto" & "Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then

                'Se cancela el Evento de cierre del formulario
                e.Cancel = True
                Exit Sub

            Else

            End If


        ElseIf DatosNoGuardadosConcepto = True Then

            'Pregunta si se desea guardar el dato de hay cambios
            If MsgBox("No guardó los datos de Enlazar concepto" & "Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then

                'Se cancela el Evento de cierre del formulario
                e.Cancel = True
                Exit Sub

            Else

            End If


        ElseIf DatosNoGuardadosCampo = True Then

            'Pregunta si se desea guardar el dato de hay cambios
            If MsgBox("No guardó los datos de Campo SICOSS" & "Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then

                'Se cancela el Evento de cierre del formulario
                e.Cancel = True
                Exit Sub

            Else

            End If

        End If

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Se habilitan el menú y el botón de modificar empleado

        LanbeRen.MainMenu.MenuItems(2).MenuItems(0).MenuItems(2).Enabled = True
        ' The menu entry at path 2 → 0 → 2 and the BtnMEmpleado button are enabled again only when
        ' the close is allowed to go ahead.
        frmMaestro.BtnMEmpleado.Enabled = True
        ' Clearing the skip flag stops a pending skip from affecting the next time the form is
        ' opened.
        CancelarOperacion = False

    End Sub
    ''' <summary>
    ''' Runs once per form instance. ListView columns are added only here; Activated clears items
    ''' but never columns, so adding columns anywhere else would duplicate them.
    ''' </summary>
    Private Sub MEmpleado_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        'Se indica que no hay datos sin guardar en las tablas
        DatosNoGuardados = False
        DatosNoGuardadosHijo = False
        DatosNoGuardadosConcepto = False
        DatosNoGuardadosCampo = False
        DatosNoGuardadosModifConcepto = False
        'Carga icono Guardar de botones de etiquetas
        Me.Height = 568
        ' The form is given a fixed size of 792 by 568 before its controls are filled.
        Me.Width = 792
        ' The five save-button images all get the same icon through SubIconGuarDat.
        Call SubIconGuarDat(Image1)
        Call SubIconGuarDat(Image3)
        Call SubIconGuarDat(Image4)
        Call SubIconGuarDat(Image5)
        Call SubIconGuarDat(Image8)

        'Carga icono Eliminar
        Call SubIconEliminar(Image7)
        ' The two delete-button images get their icon through SubIconEliminar.
        Call SubIconEliminar(Image6)

        'Cargando ListViews, Combos y demás

        With TblHijo

            ' The five child columns are Nombre, Tipo, Documento, Nacimiento and Observaciones.
            .FullRowSelect = True

            .Columns.Add("Nombre", 200, HorizontalAlignment.Left)
            .Columns.Add("Tipo", 50, HorizontalAlignment.Left)
            .Columns.Add("Documento", 85, HorizontalAlignment.Right)
            .Columns.Add("Nacimiento", 85, HorizontalAlignment.Right)
            .Columns.Add("Observaciones", 200, HorizontalAlignment.Left)

        End With

        ' The SICOSS field grid has three columns: field, expression and value.
        With TblCampo

            .FullRowSelect = True

            .Columns.Add("Campo", 200, HorizontalAlignment.Left)
            .Columns.Add("Expresión", 150, HorizontalAlignment.Left)
            .Columns.Add("Valor", 200, HorizontalAlignment.Right)

        End With

        ' These four columns match the four values added for each row in Activated.
        With TblConceptoDisponible

            .FullRowSelect = True

            .Columns.Add("Orden", 50, HorizontalAlignment.Left)
            .Columns.Add("Concepto", 150, HorizontalAlignment.Left)
            .Columns.Add("Tipo", 100, HorizontalAlignment.Right)
            .Columns.Add("Categoría", 150, HorizontalAlignment.Right)

        End With


        ' These seven columns match, in order, the subitems SubActualizarGrilla adds: Orden,
        ' Concepto, Tipo, Multiplicador, Valor, Alternativo and Desactivado.
        With TblConceptoActual

            .FullRowSelect = True

            .Columns.Add("Orden", 60, HorizontalAlignment.Left)
            .Columns.Add("Concepto", 150, HorizontalAlignment.Left)
            .Columns.Add("Tipo", 100, HorizontalAlignment.Left)
            .Columns.Add("Multiplicador", 200, HorizontalAlignment.Right)
            .Columns.Add("Valor", 200, HorizontalAlignment.Right)

            .Columns.Add("Alter.", 50, HorizontalAlignment.Right)
            .Columns.Add("Desac.", 50, HorizontalAlignment.Right)

        End With

        ' Each SICOSS combo is filled by SubCmbSIJP under its own key name.
        Call SubCmbSIJP("Zona", CmbZona)
        Call SubCmbSIJP("Condicion", CmbCondicion)
        Call SubCmbSIJP("Actividad", CmbActividad)
        Call SubCmbSIJP("Situacion", CmbSituacion)
        Call SubCmbSIJP("Contratacion", CmbContratacion)
        Call SubCmbSIJP("OSocial", CmbOSocial)
        ' CmbProvincia is filled here like the SICOSS combos, but unlike the other six it is not
        ' cleared in Activated.
        Call SubCmbSIJP("Provincia", CmbProvincia)

    End Sub
    Private Sub MEmpleado_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        ' Moving the mouse over the form itself clears the first status-bar panel.
        LanbeRen.BarraEstado.Panels(0).Text = ""

    End Sub
    ''' <summary>
    ''' The spouse document-type options count as employee data, so any change sets
    ''' DatosNoGuardados.
    ''' </summary>
    Private Sub OpnConyuge_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnConyuge0.CheckedChanged, OpnConyuge1.CheckedChanged, OpnConyuge2.CheckedChanged, OpnConyuge3.CheckedChanged


        DatosNoGuardados = True

    End Sub
    ''' <summary>
    ''' The employee document-type options also set DatosNoGuardados.
    ''' </summary>
    Private Sub OpnEmpleado_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnEmpleado0.CheckedChanged, OpnEmpleado1.CheckedChanged, OpnEmpleado2.CheckedChanged, OpnEmpleado3.CheckedChanged


        DatosNoGuardados = True

    End Sub
    ''' <summary>
    ''' The flag is set whether the option becomes checked or unchecked.
    ''' </summary>
    Private Sub OpnEstado_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnEstado.CheckedChanged

        DatosNoGuardados = True
        If OpnEstado.Checked = True Then

            ' Choosing this option locks and clears the AFJP field. Clearing its text also raises
            ' TexAFJP_TextChanged, which sets DatosNoGuardados again.
            TexAFJP.BackColor = SystemColors.Window
            TexAFJP.Enabled = False
            TexAFJP.Text = ""
            EqtAFJP.Enabled = False
            DatosNoGuardados = True

        End If

    End Sub
    ''' <summary>
    ''' The child document-type options set the child flag, not the employee flag.
    ''' </summary>
    Private Sub OpnHijo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnHijo0.CheckedChanged, OpnHijo1.CheckedChanged, OpnHijo2.CheckedChanged, OpnHijo3.CheckedChanged


        DatosNoGuardadosHijo = True

    End Sub
    ''' <summary>
    ''' CheckedChanged fires both when the option is checked and when it is unchecked; work is done
    ''' only on the checked side.
    ''' </summary>
    Private Sub OpnJornal_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnJornal.CheckedChanged
        Try
            Dim Modalidad As String
            ' The legajo is read from the start of the employee combo text. For "12     PEREZ
            ' JUAN", InStr from position 2 finds the space at 3, Left gives "12 ", and Val then
            ' Int give 12. With an empty combo the legajo is 0.
            If OpnJornal.Checked = True Then


                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'Actualiza los datos del combo Concepto del cuadro de texto Remuneracion asignada al empleado
                DatosNoGuardados = True
                'Se abre el registro con datos de: "Empleado-conceptos"
                Call SubAbrirTblBD2("SELECT * FROM SEmpleadosConceptos WHERE Legajo = " & Int(Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " ", CompareMethod.Binary)))) & " ORDER BY Orden, Concepto")
                ' OpnJornal is already known to be checked here, so this handler always ends up
                ' with Modalidad "JOR".
                If OpnJornal.Checked = True Then

                    Modalidad = "JOR"

                Else

                    Modalidad = "MEN"

                End If

                ' The remuneration combo is rebuilt from the TTbl2 rows returned by the
                ' employee-concepts query above, not from the full concept list loaded on
                ' activation.
                CmbRemuneracionAsignada.Items.Clear()
                For Ciclo = 0 To TTbl2.Rows.Count - 1

                    Dim Tbl2 As DataRow = TTbl2.Rows(Ciclo)
                    Call SubCargaCmbRemuneracion(Modalidad, Tbl2)

                Next Ciclo

            End If
        Catch ex As Exception
            'Si ocurre algún error, se presenta el mensaje siguiente
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the Jornal handler, run when this option becomes checked.
    ''' </summary>
    Private Sub OpnMensual_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnMensual.CheckedChanged
        Try
            Dim Modalidad As String
            If OpnMensual.Checked = True Then

                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                'Actualiza los datos del combo Concepto del cuadro de texto Remuneracion asignada al empleado
                DatosNoGuardados = True
                'Se abre el registro con datos de: "Empleado-conceptos"
                Call SubAbrirTblBD2("SELECT * FROM SEmpleadosConceptos WHERE Legajo = " & Int(Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " ", CompareMethod.Binary)))) & " ORDER BY Orden, Concepto")
                ' Modalidad is decided by OpnJornal, so it is "MEN" unless OpnJornal is also
                ' checked.
                If OpnJornal.Checked = True Then

                    Modalidad = "JOR"

                Else

                    Modalidad = "MEN"

                End If

                ' Under "MEN", SubCargaCmbRemuneracion adds every concept of the employee.
                CmbRemuneracionAsignada.Items.Clear()
                For Ciclo = 0 To TTbl2.Rows.Count - 1

                    Dim Tbl2 As DataRow = TTbl2.Rows(Ciclo)
                    Call SubCargaCmbRemuneracion(Modalidad, Tbl2)

                Next Ciclo

            End If
        Catch ex As Exception
            'Si ocurre algún error, se presenta el mensaje siguiente
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' The counterpart of OpnEstado: it unlocks AFJP entry and gives the field the Control
    ''' background. Unchecking it does nothing.
    ''' </summary>
    Private Sub OpnPrivada_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnPrivada.CheckedChanged

        If OpnPrivada.Checked = True Then

            DatosNoGuardados = True
            TexAFJP.BackColor = SystemColors.Control
            TexAFJP.Enabled = True
            EqtAFJP.Enabled = True
            DatosNoGuardados = True

        End If

    End Sub
    Private Sub OrejaEmpleado_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles OrejaEmpleado.MouseMove

        ' Same status-bar clearing as the form's own MouseMove.
        LanbeRen.BarraEstado.Panels(0).Text = ""

    End Sub
    ''' <summary>
    ''' Rebuilds the current-concept grid and the remuneration combo from TTbl2, using TTbl row 0 as
    ''' the employee. TTbl must therefore hold the intended employee first when this runs.
    ''' </summary>
    Private Sub SubActualizarGrilla()

        TblConceptoActual.Items.Clear()
        Dim Num As Integer
        Dim ListView1 As ListView = TblConceptoActual
        Dim Tbl As DataRow

        '''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Carga campo "Remuneración asignada" desde la tabla
        'SEmpleados
        Tbl = TTbl.Rows(0)

        ''''''''''''''''''''''''''''''''''''''
        'Se actualiza los datos del ListView1
        CmbRemuneracionAsignada.Items.Clear()
        ' Each row goes into both lists: into the combo only if it passes the modality filter, and
        ' into the grid without any filter.
        For Ciclo = 0 To TTbl2.Rows.Count - 1

            Dim Tbl2 As DataRow = TTbl2.Rows(Ciclo)

            ' The employee's "Jornal/Mensual" value is passed as the modality; only "JOR" limits
            ' the list.
            Call SubCargaCmbRemuneracion(Tbl.Item("Jornal/Mensual").ToString, Tbl2)

            ' The same Num + 1 indexing as in Activated keeps the subitems on the item just added.
            Num = ListView1.Items.Count - 1
            ListView1.Items.Add(Tbl2.Item("Orden").ToString, Num)
            ListView1.Items(Num + 1).SubItems.Add(Tbl2.Item("Concepto").ToString)

            Select Case Tbl2.Item("Tipo").ToString
                Case "FH"

                    ListView1.Items(Num + 1).SubItems.Add("FHorario")

                Case "FF"

                    ListView1.Items(Num + 1).SubItems.Add("FFijo")

                Case "FM"

                    ListView1.Items(Num + 1).SubItems.Add("FMHorario")

                Case "FA"

                    ListView1.Items(Num + 1).SubItems.Add("FAdicional")

                Case "FI"

                    ListView1.Items(Num + 1).SubItems.Add("FInvisible")

                Case "FD"

                    ListView1.Items(Num + 1).SubItems.Add("FDeductivo")

            End Select
            ' Multiplicador and Valor are shown as raw column text without formatting.
            ListView1.Items(Num + 1).SubItems.Add(Tbl2.Item("Multiplicador").ToString)
            ListView1.Items(Num + 1).SubItems.Add(Tbl2.Item("Valor").ToString)
            ' The boolean columns are shown as "Sí" or "No"; text that CBool cannot parse throws
            ' to the caller.
            If CBool(Tbl2.Item("Alternativo").ToString) = True Then

                ListView1.Items(Num + 1).SubItems.Add("Sí")

            Else

                ListView1.Items(Num + 1).SubItems.Add("No")

            End If

            If CBool(Tbl2.Item("Desactivado").ToString) = True Then

                ListView1.Items(Num + 1).SubItems.Add("Sí")

            Else

                ListView1.Items(Num + 1).SubItems.Add("No")

            End If

        Next Ciclo

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Se actualiza los datos del cuadro textbox1 de Modificar Concepto

        Call TblConceptoActual_SelectedIndexChanged(TblConceptoActual, New System.EventArgs)

        ' The modify-concept flag is cleared after the direct call to
        ' TblConceptoActual_SelectedIndexChanged, so the fields it fills do not count as user
        ' changes.
        DatosNoGuardadosModifConcepto = False
        ' The saved remuneration is set only after the combo has been filled; then
        ' DatosNoGuardados is reset, since this assignment is not a user edit.
        CmbRemuneracionAsignada.Text = Tbl.Item("RemuneracionAsignada").ToString
        DatosNoGuardados = False

    End Sub
    ''' <summary>
    ''' Decides whether one concept row belongs in the remuneration combo. With "JOR" only FH and FM
    ''' concepts are added, so an FF row is skipped. Any other modality, including "MEN" or empty,
    ''' adds every row.
    ''' </summary>
    Private Sub SubCargaCmbRemuneracion(ByVal Modalidad As String, ByVal FTbl2 As DataRow)

        'Se selecciona el combo de modalidad de pago (Jornal o Mensual)
        If Modalidad = "JOR" Then

            'Se filtran solo los conceptos que sean solo Horarios para modalidad Jornal
            If FTbl2.Item("Tipo").ToString = "FH" Or FTbl2.Item("Tipo").ToString = "FM" Then

                CmbRemuneracionAsignada.Items.Add(FTbl2.Item("Concepto").ToString)

            Else

            End If

        Else

            'La modalidad de pago es Mensual
            'Se agregan todos los conceptos
            CmbRemuneracionAsignada.Items.Add(FTbl2.Item("Concepto").ToString)

        End If

    End Sub
    Private Sub TexAFJP_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexAFJP.TextChanged

        ' Any change to the AFJP text, including clearing it in code, marks employee data as
        ' changed.
        DatosNoGuardados = True

    End Sub
    Private Sub TexApellido_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexApellido.KeyPress

        ' Each key typed in the surname goes through SubMayuscula.
        Call SubMayuscula(eventArgs)

    End Sub
    Private Sub TexCP_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexCP.TextChanged


        ' Postal-code edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexCUIL_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexCUIL.TextChanged


        ' CUIL edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexDomicilio_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexDomicilio.TextChanged


        ' Address edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexEgreso_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexEgreso.KeyUp


        ' KeyUp fires for every key, including arrows and Tab, so just moving through the field
        ' marks the data as changed. SubCondicionFecha then receives the key code.
        DatosNoGuardados = True
        Call SubCondicionFecha(TexEgreso, eventArgs.KeyCode)

    End Sub
    Private Sub TexEmail_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexEmail.TextChanged


        ' Email edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexIngreso_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexIngreso.KeyUp


        ' Same pattern as the exit date: flag first, then the date check.
        DatosNoGuardados = True
        Call SubCondicionFecha(TexIngreso, eventArgs.KeyCode)

    End Sub
    Private Sub TexLocalidad_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexLocalidad.TextChanged

        ' Locality edits set the employee flag.
        DatosNoGuardados = True


    End Sub
    Private Sub TexMulti_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexMulti.TextChanged


        ' TexMulti belongs to Enlazar concepto, so it sets DatosNoGuardadosConcepto. Activated
        ' clears this flag after filling the field in code.
        DatosNoGuardadosConcepto = True

    End Sub
    Private Sub TexMulti_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMulti.KeyPress

        ' Every key pressed in the multiplier calls SubCondicionVentanaEcuacion; it takes no
        ' arguments, so the key pressed is not passed on.
        Call SubCondicionVentanaEcuacion()

        End Sub
    Private Sub TexMultiActual_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexMultiActual.TextChanged


        ' The multiplier in Modificar concepto sets the modify-concept flag instead of the
        ' link-concept flag.
        DatosNoGuardadosModifConcepto = True

    End Sub
    Private Sub TexMultiActual_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMultiActual.KeyPress

        ' Same per-key call as for TexMulti.
        Call SubCondicionVentanaEcuacion()

       
    End Sub
    Private Sub TexNacimiento_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimiento.KeyUp

        ' The employee's birth date follows the KeyUp date pattern.
        DatosNoGuardados = True
        Call SubCondicionFecha(TexNacimiento, eventArgs.KeyCode)
        
    End Sub
    Private Sub TexNacimientoConyuge_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimientoConyuge.KeyUp


        ' The spouse's birth date counts as employee data.
        DatosNoGuardados = True
        Call SubCondicionFecha(TexNacimientoConyuge, eventArgs.KeyCode)
        
    End Sub
    Private Sub TexNacimientoHijo_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimientoHijo.KeyUp


        ' The child's birth date sets the child flag before the date check.
        DatosNoGuardadosHijo = True
        Call SubCondicionFecha(TexNacimientoHijo, eventArgs.KeyCode)

    End Sub
    Private Sub TexNacionalidad_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNacionalidad.TextChanged


        ' Nationality edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexNacionalidadConyuge_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNacionalidadConyuge.TextChanged


        ' The spouse's nationality counts as employee data.
        DatosNoGuardados = True

    End Sub
    Private Sub TexNombre_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombre.KeyPress

        ' Each key typed in the name goes through SubMayuscula.
        Call SubMayuscula(eventArgs)

    End Sub
    Private Sub TexNombreConyuge_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombreConyuge.KeyPress

        ' The spouse's name goes through SubMayuscula but does not set any flag.
        Call SubMayuscula(eventArgs)

    End Sub
    Private Sub TexNumero_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNumero.TextChanged


        ' Document-number edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexNumeroConyuge_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNumeroConyuge.TextChanged


        ' The spouse's document number counts as employee data.
        DatosNoGuardados = True

    End Sub
    Private Sub TexNumeroHijo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexNumeroHijo.TextChanged


        ' The child's document number sets the child flag.
        DatosNoGuardadosHijo = True

    End Sub
    Private Sub TexObra_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexObra.TextChanged


        ' Health-insurance text edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexObservacion_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexObservacion.TextChanged


        ' Employee observation edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexObservacionHijo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexObservacionHijo.TextChanged


        ' Child observation edits set the child flag.
        DatosNoGuardadosHijo = True

    End Sub
    Private Sub TexOrden_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexOrden.TextChanged
        ' The employee's own order field sets the employee flag, not a concept flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexOrdenConcepto_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexOrdenConcepto.TextChanged


        ' Activated fills this field in code and then clears the flag this handler sets.
        DatosNoGuardadosConcepto = True

    End Sub
    Private Sub TexOrdenConceptoActual_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexOrdenConceptoActual.TextChanged


        ' The order in Modificar concepto sets the modify-concept flag.
        DatosNoGuardadosModifConcepto = True

    End Sub
   
    Private Sub CmbProvincia_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbProvincia.TextChanged


        ' Province text changes, typed or picked, set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexSector_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexSector.TextChanged


        ' Sector edits set the employee flag.
        DatosNoGuardados = True

    End Sub
    Private Sub TexSindicato_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexSindicato.TextChanged
        ' Union edits set the employee flag like the other employee fields.
        DatosNoGuardados = True

    End Sub

End Class
