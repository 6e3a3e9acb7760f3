' Maintains the concepts linked to each employee. Activation reads SEmpleadosConceptos, SEmpleados
' and SConceptos to fill TblConcepto and the concept combo of the bulk-change panel. Selecting a
' row copies its cells into the edit boxes. Saving writes those boxes to the database row and to
' the list cells, and checkbox clicks, Enter, right clicks and formula edits all reuse that save.
' The bulk panel rewrites every linked row of one concept and category, a deletion reloads through
' the Activated handler, and the listing builds text that PrintPage splits into pages. Each
' handler that reads TTbl, TTbl2 or TTbl3 runs its own query first.
Option Strict On
Option Explicit On
Friend Class MAConcepto
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column sorter that the constructor attaches to TblConcepto. The same instance goes to
    ''' Operacion.SubTablaOrdenarDatos on every header click, so whatever it records lasts from one
    ''' click to the next.
    ''' </summary>
    Private lvwColumnSorter As ListViewColumnSorter
    ''' <summary>
    ''' A single formula editor is created with the form and reused. Each formula button copies the
    ''' target box's text into its TexExpresionFormula before handing it to
    ''' Operacion.SubLlamarEFormula.
    ''' </summary>
    Private frmEformula As New EFormula
    ''' <summary>
    ''' Dirty flag for the single-entry edit panel. Text and checkbox changes set it, and a
    ''' completed save or a new list selection clears it. FormClosing checks it before letting the
    ''' form close.
    ''' </summary>
    Private DatosNoGuardados As Boolean

    ''' <summary>
    ''' The sorter is attached after InitializeComponent because TblConcepto only exists once the
    ''' designer code has run. From then on the ListView orders its items through it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()

        lvwColumnSorter = New ListViewColumnSorter
        TblConcepto.ListViewItemSorter = lvwColumnSorter
    End Sub

    ''' <summary>
    ''' Unlinks every selected entry from its employee. An empty TexValor, which a list selection
    ''' fills from the Valor column, is treated as nothing selected. The confirmation names only the
    ''' first selected entry. After the deletions the Activated handler is called directly, so all
    ''' three tables are read again and the list and combo are rebuilt.
    ''' </summary>
    Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
        Try
            Dim BD As System.Data.DataRow
            Dim I As Integer
            With TblConcepto
                If TexValor.Text = "" Then
                    MessageBox.Show("Antes debe seleccionar un concepto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
                ' SelectedItems(0) needs at least one selected item. If there is none, the access
                ' throws and the Catch shows the exception's message.
                If MsgBox("¿Desea desenlazar el/los concepto/s del empleado inicial " & StrConv(.SelectedItems(0).SubItems(0).Text & " " & .SelectedItems(0).SubItems(1).Text, vbUpperCase), MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.No Then Exit Sub
                Me.Cursor = Cursors.WaitCursor
                ' Each entry's row is the one with its Legajo and Concepto (columns 0 and 3), the key
                ' of SEmpleadosConceptos, whatever the list's order or what TTbl held before.
                Operacion.SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos")
                ' Walks the selection from last to first. For each entry the whole table is
                ' scanned and matching rows are marked deleted, then Update sends the deletions
                ' and AcceptChanges clears the row states, so there is one round trip per entry.
                ' TTbl.Select() returns an array of the rows, so marking rows deleted does not
                ' disturb the enumeration.
                For I = .SelectedItems.Count - 1 To 0 Step -1
                    For Each BD In TTbl.Select()
                        ' Select() without arguments skips rows that an earlier pass deleted and
                        ' accepted, so later entries only test rows that remain.
                        If BD("Legajo").ToString = .SelectedItems(I).Text And BD("Concepto").ToString = .SelectedItems(I).SubItems(3).Text Then BD.Delete()
                    Next
                    BDTbl.Update(TTbl)
                    TTbl.AcceptChanges()
                Next I
                MAConcepto_Activated(Me, New System.EventArgs())
                Me.Cursor = Cursors.Default
            End With
        Catch excpt As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnEliminar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnEliminar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para eliminar un Concepto de liquidación"
    End Sub

    ''' <summary>
    ''' Report text built by BtnListado_Click and read in slices by PrintDocumento_PrintPage. It
    ''' stays in the field after the preview closes, which is why each listing starts by clearing
    ''' it.
    ''' </summary>
    Private InformacionImpresion As String
    ''' <summary>
    ''' Builds the per-employee listing of linked concepts and opens a print preview of it. Rows
    ''' arrive ordered by Legajo, so each employee's entries are contiguous. The outer loop writes
    ''' one header per employee from SEmpleados, and the inner loop consumes rows while the Legajo
    ''' stays the same; only the inner loop advances I.
    ''' </summary>
    Private Sub BtnListado_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnListado.Click
        Try
            Dim I As Integer
            Dim BD, BD2, BD3 As System.Data.DataRow
            Me.Cursor = Cursors.WaitCursor
            Operacion.SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos ORDER BY Legajo")
            InformacionImpresion = ""
            I = 0
            ' Example: for Legajo values 3, 3, 7, the header for 3 is written at I=0. The inner
            ' loop prints rows 0 and 1 and stops at row 2 with I=2. The header for 7 and row 2
            ' follow, and I=3 ends both loops.
            Do While I <= TTbl.Rows.Count - 1
                BD = TTbl.Rows(I)
                ' Rows(0) is read straight after the per-employee query. An entry whose Legajo has
                ' no SEmpleados row therefore raises an exception, and the Catch reports it
                ' instead of showing the preview.
                Operacion.SubAbrirTblBD2("SELECT * FROM SEmpleados WHERE Legajo = " & BD("Legajo").ToString & " ORDER BY Legajo")
                BD2 = TTbl2.Rows(0)
                ' Every line ends with CR, LF and a Tab, so each line after the first starts one
                ' tab stop in when drawn.
                InformacionImpresion = InformacionImpresion & " ____________________________________________________________________________________________________________" & Chr(13) & Chr(10) & Chr(9)
                InformacionImpresion = InformacionImpresion & "Legajo : " & BD("Legajo").ToString & "  Nombre : " & Trim(BD2("Apellido").ToString) & " " & Trim(BD2("Nombre").ToString) & "  Categoría : " & BD2("Categoria").ToString & Chr(13) & Chr(10) & Chr(9)
                InformacionImpresion = InformacionImpresion & Chr(13) & Chr(10) & Chr(9)
                Dim I2 As Integer = CInt(BD("Legajo").ToString)
                Do While I <= TTbl.Rows.Count - 1
                    BD3 = TTbl.Rows(I)
                    If CInt(BD3("Legajo").ToString) <> I2 Then Exit Do
                    InformacionImpresion = InformacionImpresion & "Concepto : " & BD3("Concepto").ToString & "  Tipo : " & BD3("Tipo").ToString & Space(2) & "  Orden : " & BD3("Orden").ToString & "  Desactivado : " & BD3("Desactivado").ToString & "  Alternativo : " & BD3("Alternativo").ToString & Chr(13) & Chr(10) & Chr(9)
                    ' The multiplier line is added only for FM entries, the type whose multiplier
                    ' box the edit panel enables.
                    If BD3("Tipo").ToString = "FM" Then InformacionImpresion = InformacionImpresion & "Multiplicador : " & BD3("Multiplicador").ToString & Chr(13) & Chr(10) & Chr(9)
                    InformacionImpresion = InformacionImpresion & "Valor : " & BD3("Valor").ToString & Chr(13) & Chr(10) & Chr(9)
                    InformacionImpresion = InformacionImpresion & Chr(13) & Chr(10) & Chr(9)
                    I = I + 1
                Loop
            Loop
            ' ShowDialog raises PrintPage once for each page it renders. The dialog is disposed
            ' afterwards, while PrintDocumento and its settings are reused by later listings.
            Dim previewDlg As New PrintPreviewDialog
            previewDlg.Document = PrintDocumento
            previewDlg.ShowDialog()
            previewDlg.Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
            previewDlg.Dispose()
            Me.Cursor = Cursors.Default
        Catch excpt As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnListado_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnListado.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para visualizar los listados definidos"
    End Sub

    ''' <summary>
    ''' Bulk change: rewrites every SEmpleadosConceptos row for the combo's concept and the chosen
    ''' category. With no category picked it uses 'Sin Categoría', the same category the non-hourly
    ''' branch of CmbCambioConcepto reads defaults from. Each row is saved on its own, and the
    ''' matching list item's cells are patched in place instead of reloading the list.
    ''' </summary>
    Private Sub BtnMacroModificar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnMacroModificar.Click
        Try
            Dim BD As System.Data.DataRow
            Dim I2 As Integer
            If TexValorCambiar.Text = "" Or CmbCambioConcepto.Text = "" Then
                MessageBox.Show("Antes debe seleccionar un concepto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            If CmbCambioCategoria.Text = "" Then
                ' The combo text is a type name, a colon and the concept, and Right keeps what
                ' follows the first colon. For 'FFijo:Sueldo' (12 characters, colon at position 6)
                ' it keeps the last 6 characters, 'Sueldo'. Quotes are doubled before the text
                ' goes into the SQL literal.
                Operacion.SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbCambioConcepto.Text, Len(CmbCambioConcepto.Text) - InStr(CmbCambioConcepto.Text, ":")), "'", "''") & "' And Categoria = 'Sin Categoría'")
            Else
                Operacion.SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbCambioConcepto.Text, Len(CmbCambioConcepto.Text) - InStr(CmbCambioConcepto.Text, ":")), "'", "''") & "' And Categoria = '" & Replace(CmbCambioCategoria.Text, "'", "''") & "'")
            End If
            For Variable.Ciclo = 0 To TTbl.Rows.Count - 1
                BD = TTbl.Rows(Variable.Ciclo)
                ' The multiplier is written only when a value was entered and its box is ticked,
                ' and the value only when its box is ticked. Desactivado and Alternativo are
                ' always overwritten from the panel.
                If TexMultiCambiar.Text <> "" And ChcModificarMulti.Checked = True Then BD("Multiplicador") = TexMultiCambiar.Text
                If ChcModificarValor.Checked = True Then BD("Valor") = TexValorCambiar.Text
                BD("Desactivado") = ChcDesactivadoCambiar.CheckState
                BD("Alternativo") = ChcAlternativoCambiar.CheckState
                BDTbl.Update(TTbl)
                TTbl.AcceptChanges()
                ' Finds the list item for this row by comparing Legajo numerically through Val and
                ' the concept as text in column 3, then mirrors the change into columns 5 to 8.
                ' The loop has no bound of its own. If no item matches, Items.Item runs past the
                ' end and throws into the Catch, and the rows saved before that point stay saved.
                I2 = 0
                With TblConcepto
                    Do
                        If Val(.Items.Item(I2).SubItems(0).Text) = Val(BD("Legajo").ToString) Then
                            If .Items.Item(I2).SubItems(3).Text = BD("Concepto").ToString Then
                                If TexMultiCambiar.Text <> "" And ChcModificarMulti.CheckState = CheckState.Checked Then .Items.Item(I2).SubItems(5).Text = TexMultiCambiar.Text
                                If ChcModificarValor.CheckState = CheckState.Checked Then .Items.Item(I2).SubItems(6).Text = TexValorCambiar.Text
                                If ChcAlternativoCambiar.CheckState = CheckState.Checked Then .Items.Item(I2).SubItems(7).Text = "Sí" Else .Items.Item(I2).SubItems(7).Text = "No"
                                If ChcDesactivadoCambiar.CheckState = CheckState.Checked Then .Items.Item(I2).SubItems(8).Text = "Sí" Else .Items.Item(I2).SubItems(8).Text = "No"
                                Exit Do
                            End If
                        End If
                        I2 = I2 + 1
                    Loop
                End With
            Next Variable.Ciclo
            ' Reloads the selected item's updated cells into the edit panel, which also clears
            ' DatosNoGuardados when an item is selected.
            TblConcepto_SelectedIndexChanged(TblConcepto, New System.EventArgs())
            ' After a completed For, Variable.Ciclo holds Rows.Count, which is greater than
            ' Rows.Count - 1. The message therefore shows whenever the loop finishes, including
            ' for zero rows (0 > -1). An exception skips it through the Catch.
            If Variable.Ciclo > TTbl.Rows.Count - 1 Then MessageBox.Show("Macro-Modificación de los datos completa.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Cursor = Cursors.Default
        Catch excpt As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnMacroModificar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnMacroModificar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para ejecutar la macro modificación"
    End Sub

    ''' <summary>
    ''' Saves the edit panel into the one SEmpleadosConceptos row keyed by the entry's Legajo and
    ''' concept, then copies the same values into the selected item's cells. The save button,
    ''' checkbox clicks, Enter in TexOrden, a right click on the list and a finished formula edit
    ''' all call it. If no row matches or nothing is selected, Rows(0) or SelectedItems(0) throws,
    ''' and the Catch reports it with the dirty flag still set.
    ''' </summary>
    Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
        Try
            Dim BD As System.Data.DataRow
            Me.Cursor = Cursors.WaitCursor
            ' TexEmpleado holds 'Legajo Apellido  Nombre' from the selection, so the text up to
            ' the first space searched from position 2 is the Legajo. For '15 Perez  Ana', InStr
            ' finds the space at 3, Left gives '15 ' and Val gives 15.
            Operacion.SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(TexEmpleado.Text, InStr(2, TexEmpleado.Text, " "))) & " And Concepto = '" & Replace(TexConcepto.Text, "'", "''") & "'")

            BD = TTbl.Rows(0)
            BD("Orden") = TexOrden.Text
            BD("Valor") = TexValor.Text
            ' EqtMulti is enabled by the selection handler only for FMHorario entries. For every
            ' other type the stored multiplier is left as it is.
            If EqtMulti.Enabled = True Then BD("Multiplicador") = TexMulti.Text
            If ChcAlternativo.CheckState = CheckState.Checked Then BD("Alternativo") = True Else BD("Alternativo") = False
            If ChcDesactivado.CheckState = CheckState.Checked Then BD("Desactivado") = True Else BD("Desactivado") = False
            BDTbl.Update(TTbl)
            TTbl.AcceptChanges()

            With TblConcepto
                .SelectedItems.Item(0).SubItems(2).Text = "" & TexOrden.Text
                ' The cell takes TexMulti even when the multiplier was not saved. For other types
                ' the box still holds that cell's own text from the selection, so the cell keeps
                ' its value.
                .SelectedItems.Item(0).SubItems(5).Text = "" & TexMulti.Text
                .SelectedItems.Item(0).SubItems(6).Text = TexValor.Text
                If ChcAlternativo.CheckState = CheckState.Checked Then .SelectedItems.Item(0).SubItems(7).Text = "Sí" Else .SelectedItems.Item(0).SubItems(7).Text = "No"
                If ChcDesactivado.CheckState = CheckState.Checked Then .SelectedItems.Item(0).SubItems(8).Text = "Sí" Else .SelectedItems.Item(0).SubItems(8).Text = "No"
            End With
            ' Cleared only after both the database row and the list cells are updated. An
            ' exception earlier in the method leaves the flag set.
            DatosNoGuardados = False
            Me.Cursor = Cursors.Default
        Catch excpt As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para registrar los cambios realizados"
    End Sub

    ''' <summary>
    ''' Check changes mark the panel dirty, including the ones the selection handler makes while
    ''' loading an entry. The selection handler clears the flag again once loading is done.
    ''' </summary>
    Private Sub ChcAlternativo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcAlternativo.CheckStateChanged
        DatosNoGuardados = True
    End Sub

    ''' <summary>
    ''' A user click saves at once. The Click event follows the check-state change, so the save
    ''' writes the new state and then clears the dirty flag.
    ''' </summary>
    Private Sub ChcAlternativo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChcAlternativo.Click
        BtnGuarDat_Click(BtnGuarDat, New System.EventArgs())
    End Sub

    Private Sub ChcDesactivado_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcDesactivado.CheckStateChanged
        DatosNoGuardados = True
    End Sub

    ''' <summary>
    ''' Saves immediately, the same way as a click on the Alternativo box.
    ''' </summary>
    Private Sub ChcDesactivado_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChcDesactivado.Click
        BtnGuarDat_Click(BtnGuarDat, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Runs when a category is chosen for an hourly concept. All bulk-change controls are disabled
    ''' first, then the SConceptos row for that concept and category supplies the default value,
    ''' multiplier and Alternativo state. If no row matches, Rows(0) throws, the Catch shows the
    ''' message and the controls stay disabled.
    ''' </summary>
    Private Sub CmbCambioCategoria_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCambioCategoria.SelectedIndexChanged
        Try
            Dim BD As System.Data.DataRow
            TexMultiCambiar.Text = ""
            BtnFormula0.Enabled = False
            BtnFormula1.Enabled = False
            EqtValorCambiar.Enabled = False
            TexValorCambiar.Enabled = False
            EqtMultiCambiar.Enabled = False
            TexMultiCambiar.Enabled = False
            ChcDesactivadoCambiar.Enabled = False
            ChcAlternativoCambiar.Enabled = False
            ChcModificarMulti.Enabled = False
            ChcModificarValor.Enabled = False
            Operacion.SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbCambioConcepto.Text, Len(CmbCambioConcepto.Text) - InStr(CmbCambioConcepto.Text, ":")), "'", "''") & "' And Categoria = '" & Replace(CmbCambioCategoria.Text, "'", "''") & "'")
            BD = TTbl.Rows(0)
            TexValorCambiar.Text = BD("Valor").ToString
            TexMultiCambiar.Text = "" & BD("Multiplicador").ToString
            If CBool(BD("Alternativo").ToString) = True Then ChcAlternativoCambiar.Checked = True Else ChcAlternativoCambiar.Checked = False
            ' FMHorario concepts also get the multiplier box and its formula button, BtnFormula0.
            ' The other type that reaches this combo, FHorario, gets only the value controls.
            If FnTipoConcepto() = "FMHorario" Then
                BtnFormula0.Enabled = True
                BtnFormula1.Enabled = True
                EqtValorCambiar.Enabled = True
                TexValorCambiar.Enabled = True
                EqtMultiCambiar.Enabled = True
                TexMultiCambiar.Enabled = True
                ChcDesactivadoCambiar.Enabled = True
                ChcAlternativoCambiar.Enabled = True
                ChcModificarMulti.Enabled = True
                ChcModificarValor.Enabled = True
            Else
                BtnFormula1.Enabled = True
                EqtValorCambiar.Enabled = True
                TexValorCambiar.Enabled = True
                ChcDesactivadoCambiar.Enabled = True
                ChcAlternativoCambiar.Enabled = True
                ChcModificarValor.Enabled = True
            End If
        Catch excpt As Exception
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Prepares the bulk-change panel for the chosen concept. Hourly types (FHorario, FMHorario)
    ''' are stored per category, so everything is disabled and the category combo is filled, leaving
    ''' the defaults to CmbCambioCategoria. Other types use the single 'Sin Categoría' row, whose
    ''' defaults are loaded right away.
    ''' </summary>
    Private Sub CmbCambioConcepto_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCambioConcepto.SelectedIndexChanged
        Try
            Dim BD1, BD3 As System.Data.DataRow
            If CmbCambioConcepto.Text <> "" Then
                TexMultiCambiar.Text = ""
                ChcAlternativoCambiar.Enabled = False
                If FnTipoConcepto() = "FHorario" Or FnTipoConcepto() = "FMHorario" Then
                    TexValorCambiar.Text = ""
                    TexValorCambiar.Enabled = False
                    EqtValorCambiar.Enabled = False
                    TexMultiCambiar.Enabled = False
                    EqtMultiCambiar.Enabled = False
                    ChcAlternativoCambiar.Checked = False
                    ChcAlternativoCambiar.Enabled = False
                    ChcDesactivadoCambiar.Checked = False
                    ChcDesactivadoCambiar.Enabled = False
                    ChcModificarMulti.Enabled = False
                    BtnFormula1.Enabled = False
                    BtnFormula0.Enabled = False
                    CmbCambioCategoria.Enabled = True
                    EqtCambioCategoria.Enabled = True
                    ChcModificarValor.Enabled = False
                    ' One category is listed per SConceptos row of this concept with type FH or
                    ' FM, so the combo's order and any duplicates follow the table.
                    Operacion.SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbCambioConcepto.Text, Len(CmbCambioConcepto.Text) - InStr(CmbCambioConcepto.Text, ":")), "'", "''") & "' And (Tipo = 'FH' Or Tipo = 'FM')")
                    CmbCambioCategoria.Items.Clear()
                    For Variable.Ciclo = 0 To TTbl.Rows.Count - 1
                        BD1 = TTbl.Rows(Variable.Ciclo)
                        CmbCambioCategoria.Items.Add(BD1("Categoria").ToString)
                    Next Variable.Ciclo
                Else
                    TexMultiCambiar.Enabled = False
                    EqtMultiCambiar.Enabled = False
                    BtnFormula0.Enabled = False
                    EqtValorCambiar.Enabled = True
                    TexValorCambiar.Enabled = True
                    BtnFormula1.Enabled = False
                    ChcDesactivadoCambiar.Enabled = True
                    CmbCambioCategoria.Items.Clear()
                    CmbCambioCategoria.Enabled = False
                    EqtCambioCategoria.Enabled = False
                    ChcModificarMulti.Enabled = False
                    ChcModificarValor.Enabled = True
                    Operacion.SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(Microsoft.VisualBasic.Right(CmbCambioConcepto.Text, Len(CmbCambioConcepto.Text) - InStr(CmbCambioConcepto.Text, ":")), "'", "''") & "' And Categoria = 'Sin Categoría'")
                    ' Rows(0) expects the concept to have a 'Sin Categoría' row. Without one, the
                    ' exception reaches the Catch after the controls above have already been
                    ' switched.
                    BD3 = TTbl.Rows(0)
                    TexValorCambiar.Text = BD3("Valor").ToString
                    TexMultiCambiar.Text = "" & BD3("Multiplicador").ToString
                    If CBool(BD3("Alternativo").ToString) = True Then ChcAlternativoCambiar.Checked = True Else ChcAlternativoCambiar.Checked = False
                    BtnFormula1.Enabled = True
                    TexValorCambiar.Enabled = True
                    EqtValorCambiar.Enabled = True
                    ChcAlternativoCambiar.Enabled = True
                End If
            End If
        Catch excpt As Exception
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the type name before the first colon of the combo text. For 'FMHorario:Horas', InStr
    ''' gives 10 and Left keeps 9 characters, 'FMHorario'. With no colon InStr gives 0, Math.Max
    ''' turns -1 into 0, and the result is an empty string.
    ''' </summary>
    Private Function FnTipoConcepto() As String
        Dim S As String = Microsoft.VisualBasic.Left(CmbCambioConcepto.Text, Math.Max(InStr(CmbCambioConcepto.Text, ":", vbBinaryCompare) - 1, 0))
        Return S
    End Function

    ''' <summary>
    ''' Reloads everything each time the form is activated, and is also called directly after a
    ''' deletion. If CancelarOperacion is set, the flag is reset and this one activation does
    ''' nothing. The list is built by walking the employee concepts and SEmpleados together, and the
    ''' bulk-change combo is rebuilt from SConceptos.
    ''' </summary>
    Private Sub MAConcepto_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Dim ConceptoAnt As String = "", Dato As Integer, J As Integer
        Dim TipConceptoAn As String = "", NombreTipoConcepto As String = ""

        Dim BD, BD2, BD3, BD4 As System.Data.DataRow
        Try
            If CancelarOperacion = True Then
                CancelarOperacion = False
                Exit Sub
            End If
            Me.Height = 567
            Me.Width = 797
            Me.Cursor = Cursors.WaitCursor
            Operacion.SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos ORDER BY Legajo, Orden, Concepto")
            Operacion.SubAbrirTblBD2("SELECT * FROM SEmpleados ORDER BY Legajo")
            Operacion.SubAbrirTblBD3("SELECT * FROM SConceptos ORDER BY Concepto, Categoria")
            TblConcepto.Items.Clear()

            With TblConcepto
                Dim Tipo As String
                For Variable.Ciclo = 0 To TTbl.Rows.Count - 1
                    BD = TTbl.Rows(Variable.Ciclo)
                    ' Both tables are ordered by Legajo and J is never reset inside the loop, so
                    ' the employee search resumes where the previous entry matched, merging the
                    ' two sorted tables. If a Legajo has no employee row, J reaches Rows.Count,
                    ' Rows(J) throws, and the Catch leaves the list partly filled.
                    Do While J <= TTbl2.Rows.Count - 1
                        BD3 = TTbl2.Rows(J)
                        If CInt(BD("Legajo").ToString) = CInt(BD3("Legajo").ToString) Then Exit Do
                        J = J + 1
                    Loop
                    BD2 = TTbl2.Rows(J)
                    Dato = .Items.Count - 1
                    .Items.Add(BD("Legajo").ToString, CInt(Dato))
                    .Items.Item(CInt(Dato) + 1).SubItems.Add(BD2("Apellido").ToString & Space(2) & BD2("Nombre").ToString)
                    .Items.Item(CInt(Dato) + 1).SubItems.Add(BD("Orden").ToString)
                    .Items.Item(CInt(Dato) + 1).SubItems.Add(BD("Concepto").ToString)
                    Tipo = BD("Tipo").ToString
                    ' Stored two-letter types are shown by name in column 4. The selection handler
                    ' compares against these names; for example, 'FM' becomes 'FMHorario', the
                    ' name that enables the multiplier box.
                    If Tipo = "FH" Then
                        .Items.Item(CInt(Dato) + 1).SubItems.Add("FHorario")
                    ElseIf Tipo = "FM" Then
                        .Items.Item(CInt(Dato) + 1).SubItems.Add("FMHorario")
                    ElseIf Tipo = "FF" Then
                        .Items.Item(CInt(Dato) + 1).SubItems.Add("FFijo")
                    ElseIf Tipo = "FA" Then
                        .Items.Item(CInt(Dato) + 1).SubItems.Add("FAdicional")
                    ElseIf Tipo = "FD" Then
                        .Items.Item(CInt(Dato) + 1).SubItems.Add("FDeducción")
                    ElseIf Tipo = "FI" Then
                        .Items.Item(CInt(Dato) + 1).SubItems.Add("FInvisible")
                    End If
                    .Items.Item(CInt(Dato) + 1).SubItems.Add(BD("Multiplicador").ToString)
                    .Items.Item(CInt(Dato) + 1).SubItems.Add(BD("Valor").ToString)
                    ' CBool parses the field's text form 'True' or 'False', and the list shows Sí
                    ' or No. The selection handler maps 'Sí' back to a checked box.
                    If CBool(BD("Alternativo").ToString) = True Then .Items.Item(CInt(Dato) + 1).SubItems.Add("Sí") Else .Items.Item(CInt(Dato) + 1).SubItems.Add("No")
                    If CBool(BD("Desactivado").ToString) = True Then .Items.Item(CInt(Dato) + 1).SubItems.Add("Sí") Else .Items.Item(CInt(Dato) + 1).SubItems.Add("No")
                Next Variable.Ciclo
                ' Refreshes the edit panel for whatever is selected after the rebuild. With
                ' nothing selected it only disables the multiplier controls.
                TblConcepto_SelectedIndexChanged(TblConcepto, New System.EventArgs())
                CmbCambioConcepto.Items.Clear()
                For Variable.Ciclo = 0 To TTbl3.Rows.Count - 1
                    BD4 = TTbl3.Rows(Variable.Ciclo)
                    ' And binds tighter than Or, so an entry is added when the concept changes or
                    ' when the same concept appears with a new type. The rows come sorted by
                    ' concept, so repeated categories collapse. For example, rows Horas/FH/A,
                    ' Horas/FH/B and Sueldo/FF give 'FHorario:Horas' and 'FFijo:Sueldo'.
                    If ConceptoAnt <> BD4("Concepto").ToString Or ConceptoAnt = BD4("Concepto").ToString And TipConceptoAn <> BD4("Tipo").ToString Then
                        Select Case BD4("Tipo").ToString
                            Case "FH"
                                NombreTipoConcepto = "FHorario"
                            Case "FF"
                                NombreTipoConcepto = "FFijo"
                            Case "FM"
                                NombreTipoConcepto = "FMHorario"
                            Case "FA"
                                NombreTipoConcepto = "FAdicional"
                            Case "FI"
                                NombreTipoConcepto = "FInvisible"
                            Case "FD"
                                NombreTipoConcepto = "FDeductivo"
                        End Select
                        CmbCambioConcepto.Items.Add(NombreTipoConcepto & ":" & BD4("Concepto").ToString)
                    End If
                    ConceptoAnt = BD4("Concepto").ToString
                    TipConceptoAn = BD4("Tipo").ToString
                Next Variable.Ciclo
            End With
            Me.Cursor = Cursors.Default
        Catch excpt As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' With unsaved edits, answering Yes cancels the close and returns, leaving the form open with
    ''' the edits still in the panel. Answering No, or having no pending edits, lets it close,
    ''' re-enables the menu entry and frmMaestro's BtnMAConcepto, and clears CancelarOperacion.
    ''' </summary>
    Private Sub MAConcepto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If DatosNoGuardados Then
            If MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        LanbeRen.MainMenu.MenuItems(2).MenuItems(0).MenuItems(4).Enabled = True
        CancelarOperacion = False
        frmMaestro.BtnMAConcepto.Enabled = True
    End Sub

    ''' <summary>
    ''' Defines the list's nine columns once. Every handler addresses cells by these positions: 0
    ''' Legajo, 1 name, 2 Orden, 3 concept, 4 type name, 5 multiplier, 6 value, 7 Alternativo, 8
    ''' Desactivado. The rows themselves come from the Activated handler.
    ''' </summary>
    Private Sub MAConcepto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SubIconListado(Image4)
        SubIconGuarDat(Image3)
        SubIconGuarDat(Image1)
        SubIconEliminar(Image7)

        Me.Height = 567
        Me.Width = 797
        With TblConcepto  'Crea un listado con los conceptos
            .FullRowSelect = True
            With .Columns
                .Add("Leg.", 35, HorizontalAlignment.Right)
                .Add("Nombre", 130, HorizontalAlignment.Left)
                .Add("Orden", 45, HorizontalAlignment.Right)
                .Add("Concepto", 130, HorizontalAlignment.Left)
                .Add("Tipo", 80, HorizontalAlignment.Left)
                .Add("Multiplicador", 120, HorizontalAlignment.Left)
                .Add("Valor", 130, HorizontalAlignment.Left)
                .Add("Alte.", 35, HorizontalAlignment.Left)
                .Add("Des.", 35, HorizontalAlignment.Left)
            End With
        End With
        DatosNoGuardados = False
    End Sub

    Private Sub MAConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    ''' <summary>
    ''' Any text change, including one made while loading a selection, marks the panel dirty.
    ''' TexOrden uses KeyPress instead, so only typing in it counts.
    ''' </summary>
    Private Sub TexMulti_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexMulti.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub TexMulti_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMulti.KeyPress
        SubCondicionVentanaEcuacion()
    End Sub

    Private Sub TexMultiCambiar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMultiCambiar.KeyPress
        SubCondicionVentanaEcuacion()
    End Sub

    Private Sub TexOrden_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexOrden.KeyPress
        DatosNoGuardados = True
    End Sub

    Private Sub TexValor_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexValor.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub TexValor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValor.KeyPress
        SubCondicionVentanaEcuacion()
    End Sub

    Private Sub TexValorCambiar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorCambiar.KeyPress
        SubCondicionVentanaEcuacion()
    End Sub

    ''' <summary>
    ''' Draws one page: a title, then the date and the Empleador field of the first
    ''' SEmpleadosConceptos row between two red lines, then as much of InformacionImpresion as fits,
    ''' starting at offset ByteCounter. The header query leaves TTbl holding the whole
    ''' SEmpleadosConceptos table.
    ''' </summary>
    Private Sub PrintDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
        ' Static keeps the print offset across PrintPage calls of one job; it returns to 0 after
        ' the last page, or after a page that fails.
        Static ByteCounter As Integer
        Try
            Dim Fuente As New System.Drawing.Font("Courier New", 8)
            Dim FuenteTitulo As New System.Drawing.Font("Times New Roman", 25, FontStyle.Bold)
            Dim fmt As StringFormat = New StringFormat(StringFormatFlags.LineLimit)
            Dim linesPerPage As Integer = 0
            Dim chars As Integer = 0
            Dim lines As Integer = 0
            Dim BD As System.Data.DataRow
            Dim printableHeight, printableWidth, marginLeft, marginTop As Integer
            ' Margins are set on DefaultPageSettings on every page, in the hundredths of an inch
            ' that PageSettings uses. The top margin of 170 leaves room for the title and header
            ' drawn between y 60 and 130.
            With PrintDocumento.DefaultPageSettings     'Margenes
                .Margins.Left = 35
                .Margins.Right = 5
                .Margins.Top = 170
                printableHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                printableWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
                marginLeft = .Margins.Left
                marginTop = .Margins.Top
            End With
            ' PaperSize is given in portrait terms, so for landscape the printable width and
            ' height are swapped.
            If PrintDocumento.DefaultPageSettings.Landscape Then
                Dim tmp As Integer = printableHeight
                printableHeight = printableWidth
                printableWidth = tmp
            End If
            linesPerPage = CInt(printableHeight / Me.Font.Height)
            Dim rectPrintingArea As New RectangleF(marginLeft, marginTop, printableWidth, printableHeight)
            ' With LineLimit, MeasureString reports in chars how many characters of the remaining
            ' text fill whole lines of the area. That count, not the 8000-character slice drawn
            ' below, advances the offset.
            e.Graphics.MeasureString(Mid(InformacionImpresion, ByteCounter + 1), Fuente, New SizeF(printableWidth, printableHeight), fmt, chars, lines)
            Operacion.SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos")
            BD = TTbl.Rows(0)
            e.Graphics.DrawString("Listado de Conceptos por empleado", FuenteTitulo, Brushes.Blue, 150, 60)
            e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
            e.Graphics.DrawString(Date.Today & "  Empleador : " & BD("Empleador").ToString, Fuente, Brushes.Black, 35, 112)
            e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)
            e.Graphics.DrawString(Mid(InformacionImpresion, ByteCounter + 1, 8000), Fuente, Brushes.Black, rectPrintingArea, fmt)
            ByteCounter += chars
            ' Example: 20000 characters with about 6000 fitting per page give offsets 6000, 12000
            ' and 18000 with more pages to come. The fourth page reaches 20000, which ends the job
            ' and resets the counter for the next preview or print.
            If ByteCounter < InformacionImpresion.Length Then e.HasMorePages = True Else e.HasMorePages = False : ByteCounter = 0 : Me.Cursor = Cursors.Default ' Indicates no more pages
            Fuente.Dispose()
            FuenteTitulo.Dispose()
        Catch excpt As Exception
            ByteCounter = 0
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user change paper, orientation and margins. On OK the chosen settings become the
    ''' document's defaults, which PrintPage reads while still overriding the left, right and top
    ''' margins.
    ''' </summary>
    Private Sub BtnCImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        Try
            Dim dlg As New PageSetupDialog
            With dlg
                .Document = PrintDocumento  'Establesco la impresora por defecto
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With
            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                'Así capturo los valores insertados en el diálogo y los inserto en mis opciones
                PrintDocumento.DefaultPageSettings = dlg.PageSettings
            End If
        Catch excpt As Exception
            MessageBox.Show(excpt.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the first selected item's cells into the edit panel and enables the multiplier box
    ''' and its formula button only for FMHorario entries. Filling the boxes raises their change
    ''' events and sets DatosNoGuardados, so the flag is cleared at the end. With nothing selected,
    ''' the boxes keep their earlier contents.
    ''' </summary>
    Private Sub TblConcepto_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblConcepto.SelectedIndexChanged
        BtnFormulaA.Enabled = False : EqtMulti.Enabled = False : TexMulti.Enabled = False
        With TblConcepto
            If .SelectedItems.Count > 0 Then
                TexEmpleado.Text = .SelectedItems.Item(0).SubItems(0).Text & " " & .SelectedItems.Item(0).SubItems(1).Text
                TexOrden.Text = .SelectedItems.Item(0).SubItems(2).Text
                TexConcepto.Text = .SelectedItems.Item(0).SubItems(3).Text
                TexMulti.Text = .SelectedItems.Item(0).SubItems(5).Text
                TexValor.Text = .SelectedItems.Item(0).SubItems(6).Text
                If .SelectedItems.Item(0).SubItems(7).Text = "Sí" Then ChcAlternativo.Checked = True Else ChcAlternativo.Checked = False
                If .SelectedItems.Item(0).SubItems(8).Text = "Sí" Then ChcDesactivado.Checked = True Else ChcDesactivado.Checked = False
                If .SelectedItems.Item(0).SubItems(4).Text = "FMHorario" Then
                    BtnFormulaA.Enabled = True : EqtMulti.Enabled = True : TexMulti.Enabled = True
                End If
                DatosNoGuardados = False
            End If
        End With
    End Sub

    Private Sub TblConcepto_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConcepto.MouseDown
        ' A right button press on the list saves the edit panel for the current entry through the
        ' same save routine.
        If e.Button = Windows.Forms.MouseButtons.Right Then BtnGuarDat_Click(BtnGuarDat, New System.EventArgs())
    End Sub

    Private Sub TblConcepto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConcepto.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Con clic derecho del mouse guarda el concepto seleccionado"
    End Sub

    'Manda a ordenar los registros de la columna seleccionada
    Private Sub TblConcepto_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConcepto.ColumnClick
        ' Legajo (column 0) and Orden (column 2) hold numbers and are compared numerically, so 10
        ' sorts after 9. All other columns are compared as text.
        Dim sort_as As String
        If e.Column = 2 Or e.Column = 0 Then
            sort_as = "Numeric"
        Else
            sort_as = "String"
        End If
        Operacion.SubTablaOrdenarDatos(TblConcepto, e, lvwColumnSorter, sort_as)
    End Sub

    Private Sub TexOrden_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TexOrden.KeyUp
        If (e.KeyCode = Keys.Enter) Then BtnGuarDat_Click(BtnGuarDat, New System.EventArgs)
    End Sub

    Private Sub BtnFormula0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFormula0.Click, BtnFormula1.Click
        ' A Button's ToString ends with its Text, so the last five characters pick the target.
        ' 'ulti.' edits the bulk multiplier box and '&alor' the bulk value box; in button text, &
        ' marks the mnemonic letter.
        Dim B As String = sender.ToString.Substring(sender.ToString.Length - 5)
        If B = "ulti." Then
            frmEformula.TexExpresionFormula.Text = TexMultiCambiar.Text
            Operacion.SubLlamarEFormula(TexMultiCambiar, frmEformula)
        ElseIf B = "&alor" Then
            frmEformula.TexExpresionFormula.Text = TexValorCambiar.Text
            Operacion.SubLlamarEFormula(TexValorCambiar, frmEformula)
        End If
    End Sub

    Private Sub BtnFormulaA_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFormulaB.Click, BtnFormulaA.Click
        ' Same dispatch for the single-entry panel, except that it matches 'Valor' without the &.
        ' Unless Cancelar is set once the editor returns, the entry is saved immediately.
        Dim B As String = sender.ToString.Substring(sender.ToString.Length - 5)
        If B = "ulti." Then
            frmEformula.TexExpresionFormula.Text = TexMulti.Text
            Operacion.SubLlamarEFormula(TexMulti, frmEformula)
        ElseIf B = "Valor" Then
            frmEformula.TexExpresionFormula.Text = TexValor.Text
            Operacion.SubLlamarEFormula(TexValor, frmEformula)
        End If
        If Cancelar = False Then BtnGuarDat_Click(BtnGuarDat, New System.EventArgs)
    End Sub

    Private Sub BtnFormula0_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnFormulaA.MouseMove, BtnFormulaB.MouseMove, BtnFormula1.MouseMove, BtnFormula0.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para editar la ecuación seleccionada"
    End Sub

End Class
