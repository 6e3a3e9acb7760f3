' Loads payroll runs into ListaSueldo, shows one employee's totals and concept lines in the
' TblConcepto list, deletes a concept while taking its amount back out of the employee's totals
' and the run's grand totals, and locks or unlocks a run through the confirmation checkbox. Data
' moves through three shared table and adapter pairs: TTblSueldo/BDTblSueldo,
' TTblSueldo2/BDTblSueldo2 and TTblSueldo3/BDTblSueldo3. Each handler refills them with its own
' query through the SubAbrirTblBDSueldo routines before reading Rows(0) or looping, so their
' contents belong to whichever handler ran last. The form is hidden instead of closed, so Load
' runs once and VisibleChanged resets the controls on every show and hide. The shared flags
' CambioInterno and ClaveAcceso coordinate checkbox changes made from code with the access-key
' dialog.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class ISueldos
	Inherits System.Windows.Forms.Form

#Region "Código generado por el Diseñador de Windows Forms "
#End Region

	'Variables de formulario

    Private Sub BtnEliminarConcepto_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminarConcepto.Click
        ' Filled by ValorNetoLetras with the net amount in words and saved to the Letra column.
        Dim NetoLetra As String = ""
        ' These Single sums start at zero and collect the whole run's totals after the employee's
        ' row has been changed.
        Dim SumaInvisible, SumaDeduccion, SumaAdicional, SumaBruto, SumaNeto As Single
        Try
            ' The queries below need both selections: the legajo comes from the employee text, and
            ' the concept name and type label come from subitems 1 and 2 of the selected line.
            If ListaEmpleado.Text = "" Or TblConcepto.SelectedItems.Count = 0 Then
                MessageBox.Show("Antes debe seleccionar el nombre de un Empleado y/o concepto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                If MsgBox("¿Desea eliminar los datos del concepto " & StrConv(TblConcepto.SelectedItems.Item(0).SubItems(1).Text, VbStrConv.Uppercase) & " del empleado " & StrConv(ListaEmpleado.Text, VbStrConv.Uppercase) & " de la liquidación de sueldos " & StrConv(ListaSueldo.Text, VbStrConv.Uppercase) & "?", vbYesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                    Me.Cursor = Cursors.WaitCursor
                    With TblConcepto
                        'En el caso de eliminar una fórmula horaria, también debe ser eliminada la información cargada en el Historial Horario
                        If .SelectedItems.Item(0).SubItems(2).Text = "FHorario" Then
                            ' Only FHorario lines have a Valores history row; it is loaded into
                            ' TTblSueldo here and deleted further down. The legajo is the number
                            ' before the first space: "0123 Perez" gives Left(...,5) = "0123 " and
                            ' Val 123, while text without a space gives Left(...,0) and Val 0.
                            ' Doubling quotes keeps names with apostrophes inside the SQL literal.
                            Call SubAbrirTblBDSueldo("SELECT * FROM Valores WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & Val(VB.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, " "))) & " And Concepto = '" & Replace(.SelectedItems.Item(0).SubItems(1).Text, "'", "''") & "'")
                        End If
                        ' The concept's Parcial row supplies the Tipo and Resultado that decide
                        ' which employee total is reduced.
                        Call SubAbrirTblBDSueldo2("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & Val(VB.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, " "))) & " And Concepto = '" & Replace(.SelectedItems.Item(0).SubItems(1).Text, "'", "''") & "'")
                        ' The employee's Resultado row for this run; the Rows(0) reads below throw
                        ' if either query found nothing, and the Catch then shows the message.
                        Call SubAbrirTblBDSueldo3("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & Val(VB.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, " "))))
                        Dim DRTblSueldo3 As DataRow = TTblSueldo3.Rows(0)
                        Dim DRTblSueldo2 As DataRow = TTblSueldo2.Rows(0)
                        'Resta los datos registrados en la tabla Parcial de la tabla Resultado
                        Select Case DRTblSueldo2("Tipo").ToString
                            Case "FH", "FF", "FM"
                                ' Each subtraction is rounded to two decimals by scaling to cents,
                                ' converting with CInt and dividing back: Bruto 1500.25 minus
                                ' Resultado 200.10 gives 130015 cents, stored as 1300.15. Hourly,
                                ' fixed and FM lines all count toward Bruto.
                                DRTblSueldo3("Bruto") = CInt((CSng(DRTblSueldo3("Bruto").ToString) - CSng(DRTblSueldo2("Resultado").ToString)) * 100) / 100
                            Case "FA"
                                DRTblSueldo3("Adicional") = CInt((CSng(DRTblSueldo3("Adicional").ToString) - CSng(DRTblSueldo2("Resultado").ToString)) * 100) / 100
                            Case "FD"
                                DRTblSueldo3("Deduccion") = CInt((CSng(DRTblSueldo3("Deduccion").ToString) - CSng(DRTblSueldo2("Resultado").ToString)) * 100) / 100
                            Case "FI"
                                DRTblSueldo3("Invisible") = CInt((CSng(DRTblSueldo3("Invisible").ToString) - CSng(DRTblSueldo2("Resultado").ToString)) * 100) / 100
                        End Select
                        ' Neto is rebuilt from the updated columns, not adjusted, and Invisible is
                        ' left out: Bruto 1000, Deduccion 150 and Adicional 50 give 900 whatever
                        ' Invisible holds. A Tipo matching no Case still reaches this line, so
                        ' only Neto and Letra are refreshed.
                        DRTblSueldo3("Neto") = CInt((CSng(DRTblSueldo3("Bruto").ToString) - CSng(DRTblSueldo3("Deduccion").ToString) + CSng(DRTblSueldo3("Adicional").ToString)) * 100) / 100
                        Call ValorNetoLetras(CSng(DRTblSueldo3("Neto").ToString), NetoLetra)
                        DRTblSueldo3("Letra") = NetoLetra
                        ' The adapter writes the recomputed totals, then AcceptChanges marks the
                        ' row unchanged so a later Update does not send it again.
                        BDTblSueldo3.Update(TTblSueldo3)
                        TTblSueldo3.AcceptChanges()
                        'Elimina el registro del concepto de la tabla Parcial
                        DRTblSueldo2.Delete()
                        BDTblSueldo2.Update(TTblSueldo2)
                        TTblSueldo2.AcceptChanges()
                        'Elimina el registro del Historial Horario
                        If .SelectedItems.Item(0).SubItems(2).Text = "FHorario" Then
                            ' TTblSueldo still holds the Valores rows loaded at the top of this
                            ' block, and only the first of them is deleted.
                            Dim drTblSueldo As DataRow = TTblSueldo.Rows(0)
                            drTblSueldo.Delete()
                            BDTblSueldo.Update(TTblSueldo)
                            TTblSueldo.AcceptChanges()
                        End If
                        ' The employee boxes get the raw stored values, without the two-decimal
                        ' formatting used when an employee is selected.
                        TexBruto.Text = DRTblSueldo3("Bruto").ToString
                        TexAdicional.Text = DRTblSueldo3("Adicional").ToString
                        TexDeduccion.Text = DRTblSueldo3("Deduccion").ToString
                        TexNeto.Text = DRTblSueldo3("Neto").ToString
                        TexInvisible.Text = DRTblSueldo3("Invisible").ToString
                        ' The list item is removed only after the last SubItems(2) check, because
                        ' both FHorario branches read the selected item.
                        .SelectedItems.Item(0).Remove()
                        ' Reloads Resultado for every employee of the run so the run-level boxes
                        ' are summed afresh after this employee's change.
                        Call SubAbrirTblBDSueldo3("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
                        For Ciclo = 0 To TTblSueldo3.Rows.Count - 1
                            Dim drTblResultado As DataRow = TTblSueldo3.Rows(Ciclo)
                            SumaBruto = SumaBruto + CSng(drTblResultado("Bruto").ToString)
                            SumaAdicional = SumaAdicional + CSng(drTblResultado("Adicional").ToString)
                            SumaDeduccion = SumaDeduccion + CSng(drTblResultado("Deduccion").ToString)
                            SumaNeto = SumaNeto + CSng(drTblResultado("Neto").ToString)
                            SumaInvisible = SumaInvisible + CSng(drTblResultado("Invisible").ToString)
                        Next
                        ' Each run total is rounded to two decimals the same way as the row
                        ' values, by cents and CInt.
                        TexLiqBruto.Text = CInt(SumaBruto * 100) / 100
                        TexLiqAdicional.Text = CInt(SumaAdicional * 100) / 100
                        TexLiqDeduccion.Text = CInt(SumaDeduccion * 100) / 100
                        TexLiqNeto.Text = CInt(SumaNeto * 100) / 100
                        TexLiqInvisible.Text = CInt(SumaInvisible * 100) / 100
                        ' Runs the calculation handler as if its button had been pressed, after
                        ' the new totals are on screen.
                        Call BtnCalculo_Click(BtnCalculo, New System.EventArgs())
                    End With
                    Me.Cursor = Cursors.Default
                End If
            End If
        Catch ex As Exception
            ' The wait cursor is reset here because an exception skips the reset on the normal
            ' path.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnModificar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnModificar.Click
        ' Editing requires the same employee and concept selection as deletion; the IMFConcepto
        ' dialog is shown modally, so this form waits until it closes.
        If ListaEmpleado.Text = "" Or TblConcepto.SelectedItems.Count = 0 Then
            MessageBox.Show("Antes debe seleccionar el nombre de un Empleado y/o concepto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Dim IMod As New IMFConcepto
            IMod.ShowDialog()
        End If
    End Sub

    Private Sub ChcConfirmada_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcConfirmada.CheckStateChanged
        Try
            'Verifica si el cambio del CheckBox es realizado por el usuario
            If CambioInterno = False Then
                'Verifica si fue seleccionada una liquidación de sueldos
                If ListaSueldo.Text = "" Then
                    MsgBox("Para confirmar una liquidación de sueldos, antes debe ser seleccionada.", MsgBoxStyle.Critical)
                    ' Setting Checked from code raises CheckStateChanged again; raising
                    ' CambioInterno first makes that nested call skip everything, so the box just
                    ' flips back without prompting or writing.
                    CambioInterno = True
                    If ChcConfirmada.Checked = True Then
                        ChcConfirmada.Checked = False
                    Else
                        ChcConfirmada.Checked = True
                    End If
                    CambioInterno = False
                Else
                    ' Loads the run's Descripcion row, whose Confirmado column is written below.
                    Call SubAbrirTblBDSueldo("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
                    'Confirmación de clave de acceso
                    If ChcConfirmada.CheckState = CheckState.Unchecked Then
                        ' Unchecking unlocks a confirmed run, so the access-key dialog runs first
                        ' and ClaveAcceso is read afterwards to decide whether to proceed.
                        frmIClave.ShowDialog()
                        If ClaveAcceso = False Then
                            ' On a failed key the flag goes back to True, since the Activated
                            ' handler hides the form while ClaveAcceso is False; the box is then
                            ' re-checked under CambioInterno so the run stays confirmed.
                            ClaveAcceso = True
                            CambioInterno = True
                            ChcConfirmada.Checked = True
                            CambioInterno = False
                        Else
                            ' A correct key re-enables the editing buttons and saves Confirmado as
                            ' False in the first Descripcion row.
                            BtnAdicion.Enabled = True
                            BtnModificar.Enabled = True
                            BtnEliminarConcepto.Enabled = True
                            BtnEliminar.Enabled = True
                            BtnCalculo.Enabled = True
                            BtnHijoSueldo.Enabled = True
                            Dim drTblSueldo As DataRow = TTblSueldo.Rows(0)
                            drTblSueldo("Confirmado") = False
                            BDTblSueldo.Update(TTblSueldo)
                            TTblSueldo.AcceptChanges()
                        End If
                        Me.Cursor = Cursors.Default
                    Else
                        ' Checking confirms the run without asking for the key: the editing
                        ' buttons are disabled and Confirmado True is saved to the first
                        ' Descripcion row.
                        BtnAdicion.Enabled = False
                        BtnModificar.Enabled = False
                        BtnEliminarConcepto.Enabled = False
                        BtnEliminar.Enabled = False
                        BtnCalculo.Enabled = False
                        BtnHijoSueldo.Enabled = False
                        Dim drTblSueldo As DataRow = TTblSueldo.Rows(0)
                        drTblSueldo("Confirmado") = True
                        BDTblSueldo.Update(TTblSueldo)
                        TTblSueldo.AcceptChanges()
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ISueldos_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Try
            'En caso de querer cancelarse la operación, sale de este procedimiento
            If CancelarOperacion Then
                CancelarOperacion = False
                Exit Sub
            End If
            'Oculta el formulario hasta que sea introducida la clave de acceso
            If ClaveAcceso = False Then Me.Visible = False
            ' The size is set to fixed values on every activation.
            Me.Height = 553
            Me.Width = 782
            ' The run list is rebuilt on every activation, ordered by FechaPeriodoDerecho and then
            ' name, which also replaces what TTblSueldo held.
            Call SubAbrirTblBDSueldo("SELECT * FROM Descripcion ORDER BY FechaPeriodoDerecho, NombreSueldo")
            'Escribe el nombre de los liquidaciones de sueldos
            ListaSueldo.Items.Clear()
            For Ciclo = 0 To TTblSueldo.Rows.Count - 1
                Dim drTblSueldo As DataRow = TTblSueldo.Rows(Ciclo)
                ListaSueldo.Items.Add(drTblSueldo("NombreSueldo").ToString)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ISueldos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Devuelve las opciones a sus valores originales
        frmMaestro.BtnISueldo.Enabled = True
        LanbeRen.MainMenu.MenuItems(1).MenuItems(1).Enabled = True
        'Descarga el formulario
        Me.Visible = False
        ' Cleared so a later show does not auto-open an old run name.
        GlbLiquidacionAbrir = ""
        ' Cancelling the close keeps this instance alive; hiding it raises VisibleChanged, which
        ' clears the controls, and a later show reuses the same object without running Load again.
        e.Cancel = True
    End Sub

    Private Sub ISueldos_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Call SubIconVentana(Me, "_In Box")
            Call SubIconListado(Image1)
            Call SubIconListado(Image4)
            Call SubIconEliminar(Image7)
            ' The column order fixes the subitem indexes used elsewhere: 1 Concepto, 2 type label,
            ' 3 Unidad, 4 Bruto, 5 Adicional, 6 Deducción, 7 Invisible.
            With TblConcepto
                .FullRowSelect = True
                With .Columns
                    .Add("Orden", 65, HorizontalAlignment.Right)
                    .Add("Concepto", 120, HorizontalAlignment.Left)
                    .Add("Tipo", 90, HorizontalAlignment.Left)
                    .Add("Unidad", 65, HorizontalAlignment.Right)
                    .Add("Bruto", 65, HorizontalAlignment.Right)
                    .Add("Adicional", 65, HorizontalAlignment.Right)
                    .Add("Deducción", 65, HorizontalAlignment.Right)
                    .Add("Invisible", 65, HorizontalAlignment.Right)
                End With
            End With
            Call SubAbrirTblBDSueldo("SELECT * FROM Descripcion ORDER BY FechaPeriodoDerecho, NombreSueldo")
            'Escribe el nombre de los liquidaciones de sueldos
            ListaSueldo.Items.Clear()
            For Ciclo = 0 To TTblSueldo.Rows.Count - 1
                Dim drTblSueldo As DataRow = TTblSueldo.Rows(Ciclo)
                ListaSueldo.Items.Add(drTblSueldo("NombreSueldo").ToString)
            Next
            'Carga automática de la liquidación de sueldos
            If GlbLiquidacionAbrir <> "" Then
                ListaSueldo.Text = GlbLiquidacionAbrir
                Call ListaSueldo_SelectedIndexChanged(ListaSueldo, New System.EventArgs())
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' VisibleChanged fires on both show and hide, and Load runs only once for this kept
    ''' instance: either way the fields, lists and buttons start clean, and a show with
    ''' GlbLiquidacionAbrir set opens that payroll.
    ''' </summary>
    Private Sub ISueldos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        Call SubLimpiarTex()
        ListaSueldo.SelectedIndex = -1
        ListaEmpleado.Items.Clear()
        TblConcepto.Items.Clear()
        ' CambioInterno makes the checkbox handler ignore this reset, so no key dialog appears and
        ' nothing is written.
        CambioInterno = True
        ChcConfirmada.Checked = False
        CambioInterno = False
        ' Every button that acts on a run starts disabled after each show or hide.
        BtnRecibos.Enabled = False
        ChcPrevisualizar.Enabled = False
        Chc2Recibos.Enabled = False
        BtnCImpresionR.Enabled = False
        BtnLibro.Enabled = False
        BtnExportacionSIJP.Enabled = False
        BtnAdicion.Enabled = False
        BtnModificar.Enabled = False
        BtnEliminarConcepto.Enabled = False
        BtnCalculo.Enabled = False
        BtnEliminar.Enabled = False
        BtnHijoSueldo.Enabled = False
        ' Visible is False during a hide, so only a show with a pending run name opens it.
        If Me.Visible And GlbLiquidacionAbrir <> "" Then
            ListaSueldo.Text = GlbLiquidacionAbrir
            Call ListaSueldo_SelectedIndexChanged(ListaSueldo, New System.EventArgs())
        End If
    End Sub

    Private Sub ISueldos_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Moving over the form clears the first panel of the main status bar.
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub ListaEmpleado_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaEmpleado.SelectedIndexChanged
        Dim Cantidad As Integer
        Try
            Me.Cursor = Cursors.WaitCursor
            TblConcepto.Items.Clear()
            ' Here the legajo comes from the first four characters: "0123 Perez" gives 123, and
            ' "12 Gomez" gives "12 G", which Val reads as 12. The delete handler cuts at the first
            ' space instead.
            Call SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & Val(VB.Left(ListaEmpleado.Text, 4)))
            Call SubAbrirTblBDSueldo2("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "' AND Legajo = " & Val(VB.Left(ListaEmpleado.Text, 4)) & " ORDER BY Orden, Concepto")
            ' If several Resultado rows match, each one overwrites the boxes and the last one
            ' stays.
            For Ciclo = 0 To TTblSueldo.Rows.Count - 1
                Dim drTblSueldo As DataRow = TTblSueldo.Rows(Ciclo)
                ' The Historico column text is converted with CBool and shown as Sí or No.
                If CBool(drTblSueldo("Historico").ToString) Then
                    TexHistorico.Text = "Sí"
                Else
                    TexHistorico.Text = "No"
                End If
                TexBruto.Text = FormatNumber(drTblSueldo("Bruto").ToString, 2)
                TexAdicional.Text = FormatNumber(drTblSueldo("Adicional").ToString, 2)
                TexDeduccion.Text = FormatNumber(drTblSueldo("Deduccion").ToString, 2)
                TexInvisible.Text = FormatNumber(drTblSueldo("Invisible").ToString, 2)
                TexNeto.Text = FormatNumber(drTblSueldo("Neto").ToString, 2)
            Next
            With TblConcepto
                For Ciclo = 0 To TTblSueldo2.Rows.Count - 1
                    Dim drTblSueldo2 As DataRow = TTblSueldo2.Rows(Ciclo)
                    ' Cantidad is Count - 1 before adding, so Cantidad + 1 is the new item's
                    ' index; the same value is also passed as Add's image index.
                    Cantidad = .Items.Count - 1
                    .Items.Add(drTblSueldo2("Orden").ToString, Cantidad)
                    .Items(Cantidad + 1).SubItems.Add(drTblSueldo2("Concepto").ToString)
                    Select Case drTblSueldo2("Tipo").ToString
                        ' Blank subitems pad each line so its amount falls under the right column.
                        ' FH and FM put Multiplicador under Unidad and Resultado under Bruto, FA
                        ' puts Resultado under Adicional (5), FD under Deducción (6) and FI under
                        ' Invisible (7). The label written here is what the delete handler
                        ' compares with "FHorario".
                        Case "FH"
                            .Items(Cantidad + 1).SubItems.Add("FHorario")
                            .Items(Cantidad + 1).SubItems.Add(FormatNumber(drTblSueldo2("Multiplicador").ToString, 2))
                            .Items(Cantidad + 1).SubItems.Add(FormatNumber(drTblSueldo2("Resultado").ToString, 2))
                        Case "FF"
                            .Items(Cantidad + 1).SubItems.Add("FFijo")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add(FormatNumber(drTblSueldo2("Resultado").ToString, 2))
                        Case "FM"
                            .Items(Cantidad + 1).SubItems.Add("FMHorario")
                            .Items(Cantidad + 1).SubItems.Add(FormatNumber(drTblSueldo2("Multiplicador").ToString, 2))
                            .Items(Cantidad + 1).SubItems.Add(FormatNumber(drTblSueldo2("Resultado").ToString, 2))
                        Case "FA"
                            .Items(Cantidad + 1).SubItems.Add("FAdicional")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add(FormatNumber(drTblSueldo2("Resultado").ToString, 2))
                        Case "FI"
                            .Items(Cantidad + 1).SubItems.Add("FInvisible")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add(FormatNumber(drTblSueldo2("Resultado").ToString, 2))
                        Case "FD"
                            .Items(Cantidad + 1).SubItems.Add("FDeductivo")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add("")
                            .Items(Cantidad + 1).SubItems.Add(FormatNumber(drTblSueldo2("Resultado").ToString, 2))
                    End Select
                Next
            End With
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The employee boxes are emptied after an error so they do not keep values from a
            ' previous employee.
            TexHistorico.Text = ""
            TexBruto.Text = ""
            TexAdicional.Text = ""
            TexDeduccion.Text = ""
            TexInvisible.Text = ""
            TexNeto.Text = ""
        End Try
    End Sub

    ''' <summary>
    ''' Rejects any formula containing &lt;, &gt; or =, then replaces variables and functions
    ''' through SubReemplazoVariableFuncion. If that leaves Cancelar False, SubInterpreteEcuacion
    ''' evaluates the formula into the shared ResultadoFormula. Within this method Cancelar is only
    ''' ever set to True, so callers check it after the call.
    ''' </summary>
    Private Sub InterpretacionFormula(ByRef Formula As String, ByRef NombreConcepto As String)
        If InStr(Formula, "<") <> 0 Or InStr(Formula, ">") <> 0 Or InStr(Formula, "=") <> 0 Then
            MessageBox.Show("Existe un operador lógico no válido en una de las fórmulas.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
            Exit Sub
        End If
        Call SubReemplazoVariableFuncion(Formula, NombreConcepto)
        'En caso de ser introducido un valor incorrecto, sale de la operación
        If Cancelar = True Then
            MessageBox.Show("No es válida la sintaxis de la ecuación : " & Formula, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Call SubInterpreteEcuacion(Formula, ResultadoFormula)
        End If
    End Sub

End Class
