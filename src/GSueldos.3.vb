' Handles the payroll form's start-up and keyboard input. On load it fills the period combo with
' half-month start dates and prepares the concept list. Pressing Enter in the multiplier box
' records a value by walking two tables in step: TTbl2 holds employees and TTbl4 holds their
' concept rows. ListaEmpleadoIndiceGeneral and ListaEmpleadoConceptoIndiceGeneral carry the
' current position from one key press to the next. Each accepted value is written to the Valores
' table through TTblSueldo3 and BDTblSueldo3, unless the program state is "Demo" or the evaluation
' date check fails. It is then shown in TblConcepto, and the next eligible "FH" concept is loaded
' into the text boxes for the following entry.
Partial Friend Class GSueldos
    Inherits System.Windows.Forms.Form

    Private Sub GSueldos_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim I As Short
        Dim k As Short
        Icono.SubIconGuarDat(Image3)
        Icono.SubIconSalir(Imagen2)
        Me.Height = 568
        Me.Width = 795
        ' These three flags are reset on every load, so each opening of the form starts with no
        ' calculation, values or entry marked as done.
        CalculoRealizado = False
        ValoresRealizado = False
        IngresoRealizado = False
        With CmbFechaPeriodo
            ' When the current date's text form is ten characters long with a slash in the third
            ' position, the year is read from its last four characters. Otherwise the year is
            ' rebuilt from a two-digit suffix in the else branch.
            If Len(Today) = 10 And Mid(Today, 3, 1) = "/" Then
                ' The combo gets 24 entries per year, the 1st and the 16th of each month. The
                ' current year comes first, then the next year (k = 1), then the previous year is
                ' appended last, for 72 items in all.
                For k = 0 To 1
                    For I = 1 To 12
                        ' The padding pads the month to two digits. Str(3) is " 3" (length 2), so
                        ' one "0" is added and the month becomes "03". Str(11) is " 11" (length
                        ' 3), so no zero is added and it stays "11".
                        .Items.Add("01/" & New String("0", 3 - Len(Str(I))) & I & "/" & Val(Microsoft.VisualBasic.Right(Today, 4)) + k)
                        .Items.Add("16/" & New String("0", 3 - Len(Str(I))) & I & "/" & Val(Microsoft.VisualBasic.Right(Today, 4)) + k)
                    Next
                Next
                For I = 1 To 12
                    .Items.Add("01/" & New String("0", 3 - Len(Str(I))) & I & "/" & Val(Microsoft.VisualBasic.Right(Today, 4)) - 1)
                    .Items.Add("16/" & New String("0", 3 - Len(Str(I))) & I & "/" & Val(Microsoft.VisualBasic.Right(Today, 4)) - 1)
                Next
            Else
                Dim Periodo As Short
                ' This maps a two-digit year onto a century: a suffix below 50 is placed in the
                ' 2000s, so 49 becomes 2049, and 50 or above in the 1900s, so 50 becomes 1950.
                If Microsoft.VisualBasic.Right(Today, 2) < 50 Then
                    Periodo = CShort(2000 + Val(Microsoft.VisualBasic.Right(Today, 2)))
                Else
                    Periodo = CShort(1900 + Val(Microsoft.VisualBasic.Right(Today, 2)))
                End If
                ' Same layout as the four-digit branch: the current, next and previous years, each
                ' with the 1st and the 16th of every month, built from the rebuilt Periodo.
                For k = 0 To 1
                    For I = 1 To 12
                        .Items.Add("01/" & New String("0", 3 - Len(Str(I))) & I & "/" & Periodo + k)
                        .Items.Add("16/" & New String("0", 3 - Len(Str(I))) & I & "/" & Periodo + k)
                    Next
                Next
                For I = 1 To 12
                    .Items.Add("01/" & New String("0", 3 - Len(Str(I))) & I & "/" & Periodo - 1)
                    .Items.Add("16/" & New String("0", 3 - Len(Str(I))) & I & "/" & Periodo - 1)
                Next
            End If
        End With
        ' The row counter for TblConcepto is zeroed before SubInicioTblConcepto runs, so the list
        ' starts counting from the first row.
        FilaTblConcepto = 0
        OperacionCancelar = False
        SubInicioTblConcepto()
        ' The form is shown before TexFecha.Focus is called, because a control can only take focus
        ' once it is visible.
        Me.Show()
        TexFecha.Focus()
    End Sub

    Private Sub GSueldos_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Moving the mouse over the form clears the first status-bar panel of LanbeRen, so any
        ' earlier hint text is removed.
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub TexFecha_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexFecha.KeyUp
        ' Each key released in the date box is passed to Operacion.SubCondicionFecha, which
        ' applies the date-entry rules to TexFecha.
        Operacion.SubCondicionFecha(TexFecha, eventArgs.KeyCode)
    End Sub

    Private Sub TexNombre_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombre.KeyPress
        ' Each typed character in the name box is filtered by Operacion.SubCondicionNombreConcepto
        ' before it is accepted.
        Operacion.SubCondicionNombreConcepto(TexNombre, eventArgs.KeyChar)
    End Sub

    Private Sub TexValorMulti_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorMulti.KeyPress
        Dim EncontroEmpleado As Boolean
        Dim NuevoIngreso As Boolean
        Dim ActualizoConcepto As Boolean
        Dim I As Integer
        Dim j As Integer
        Dim FilaTbl2 As Integer
        Try
            ' The wait cursor is set before any work. It is reset to the default both at the end
            ' of the Try block and in the Catch block, so an exception does not leave it on.
            LanbeRen.Cursor = Cursors.WaitCursor
            If eventArgs.KeyChar = Chr(Keys.Enter) Then
                ' If TexValor is disabled, the Enter key corrects the multiplier of a concept
                ' already listed. If it is enabled, a new multiplier is entered for the concept
                ' now loaded in the boxes.
                If Not TexValor.Enabled Then
                    If TexValorMulti.Text <> "" Then
                        ' In "Demo" state nothing is written to the database, but the list and
                        ' controls below are still updated.
                        If EstadoPrograma <> "Demo" Then
                            If Not Evaluacion Then
                                Dim RowInsert3 As DataRow
                                ' This selects the Valores row for this payroll name, employee and
                                ' concept. Single quotes are doubled for the text fields. The
                                ' Legajo is the leading number of TexEmpleadoValor: in "15   Perez
                                ' Juan" the search from position 2 finds the space at 3, and
                                ' Val("15 ") gives 15.
                                Operacion.SubAbrirTblBDSueldo3("SELECT * FROM Valores WHERE NombreSueldo = '" & Replace(TexNombre.Text, "'", "''") & _
                                                      "' And Legajo = " & Val(Microsoft.VisualBasic.Left(TexEmpleadoValor.Text, InStr(2, TexEmpleadoValor.Text, " "))) & _
                                                      " And Concepto = '" & Replace(LTrim(TexConcepto.Text), "'", "''") & "'")
                                ' The query must return the matching row. If it returns none,
                                ' Rows(0) raises an exception, which the Catch block reports, and
                                ' no update happens.
                                RowInsert3 = TTblSueldo3.Rows(0)
                                RowInsert3.Item("Multiplicador") = TexValorMulti.Text
                                ' The adapter writes the change to the database first.
                                ' AcceptChanges then marks the in-memory row as unchanged, so it
                                ' is not sent again on a later Update.
                                BDTblSueldo3.Update(TTblSueldo3)
                                TTblSueldo3.AcceptChanges()
                            Else
                                ' In evaluation mode the write happens only when FnDiasPrueba,
                                ' applied to both the entry date and the chosen period, gives a
                                ' value from 1 to 64.
                                If Not (Operacion.FnDiasPrueba(CDate(TexFecha.Text)) <= 0 Or Operacion.FnDiasPrueba(CDate(TexFecha.Text)) > 64 Or _
                                   Operacion.FnDiasPrueba(CDate(CmbFechaPeriodo.Text)) <= 0 Or Operacion.FnDiasPrueba(CDate(CmbFechaPeriodo.Text)) > 64) Then
                                    Dim RowInsert3 As DataRow
                                    Operacion.SubAbrirTblBDSueldo3("SELECT * FROM Valores WHERE NombreSueldo = '" & Replace(TexNombre.Text, "'", "''") & _
                                                          "' And Legajo = " & Val(Microsoft.VisualBasic.Left(TexEmpleadoValor.Text, InStr(2, TexEmpleadoValor.Text, " "))) & _
                                                          " And Concepto = '" & Replace(LTrim(TexConcepto.Text), "'", "''") & "'")
                                    RowInsert3 = TTblSueldo3.Rows(0)
                                    RowInsert3.Item("Multiplicador") = TexValorMulti.Text
                                    BDTblSueldo3.Update(TTblSueldo3)
                                    TTblSueldo3.AcceptChanges()
                                End If
                            End If
                        End If
                        ' The corrected value goes into the third column (SubItems 2) of the
                        ' selected TblConcepto row. This expects a row to be selected.
                        TblConcepto.SelectedItems(0).SubItems.Item(2).Text = " " & TexValorMulti.Text
                        EqtCorreccion.Visible = False
                        ' After a correction, the editing controls are disabled and cleared, and
                        ' IngresoRealizado records that an entry was made.
                        TexValorMulti.Enabled = False
                        TexConcepto.Enabled = False
                        EqtConcepto.Enabled = False
                        TexEmpleadoValor.Enabled = False
                        EqtEmpleadoValor.Enabled = False
                        EqtValorMulti.Enabled = False
                        IngresoRealizado = True
                        TexEmpleadoValor.Text = ""
                        TexConcepto.Text = ""
                        TexValorMulti.Text = ""
                    End If
                Else
                    ' These are the employee row in TTbl2 and the concept row in TTbl4 that an
                    ' earlier pass of this handler loaded into the boxes.
                    FilaTbl2 = ListaEmpleadoIndiceGeneral
                    j = ListaEmpleadoConceptoIndiceGeneral
                    Dim Row2 As DataRow
                    Dim Row4 As DataRow
                    Row2 = TTbl2.Rows(FilaTbl2)
                    Row4 = TTbl4.Rows(j)
                    If EstadoPrograma <> "Demo" Then
                        If Not Evaluacion Then
                            Dim RowInsert3 As DataRow
                            ' The new Valores row takes the Legajo, Concepto, Categoria, Tipo and
                            ' Valor from the concept row, and the Apellido and Nombre from the
                            ' employee row. Multiplicador comes from the text box.
                            RowInsert3 = TTblSueldo3.NewRow
                            RowInsert3.Item("NombreSueldo") = TexNombre.Text
                            RowInsert3.Item("Legajo") = Row4.Item("Legajo").ToString
                            RowInsert3.Item("Apellido") = Row2.Item("Apellido").ToString
                            RowInsert3.Item("Nombre") = Row2.Item("Nombre").ToString
                            RowInsert3.Item("Concepto") = Row4.Item("Concepto").ToString
                            RowInsert3.Item("Categoria") = Row4.Item("Categoria").ToString
                            RowInsert3.Item("Tipo") = Row4.Item("Tipo").ToString
                            RowInsert3.Item("Valor") = Row4.Item("Valor").ToString
                            RowInsert3.Item("Multiplicador") = TexValorMulti.Text
                            TTblSueldo3.Rows.Add(RowInsert3)
                            BDTblSueldo3.Update(TTblSueldo3)
                            TTblSueldo3.AcceptChanges()
                        Else
                            ' This is the same evaluation-mode date check as in the correction
                            ' branch: the row is inserted only when both FnDiasPrueba results fall
                            ' from 1 to 64.
                            If Not (Operacion.FnDiasPrueba(CDate(TexFecha.Text)) <= 0 Or Operacion.FnDiasPrueba(CDate(TexFecha.Text)) > 64 Or _
                               Operacion.FnDiasPrueba(CDate(CmbFechaPeriodo.Text)) <= 0 Or Operacion.FnDiasPrueba(CDate(CmbFechaPeriodo.Text)) > 64) Then
                                Dim RowInsert3 As DataRow
                                Dim SigLegajoMulti As DataRow
                                RowInsert3 = TTblSueldo3.NewRow
                                SigLegajoMulti = TTblSueldo3.Rows(0)
                                RowInsert3.Item("NombreSueldo") = TexNombre.Text
                                RowInsert3.Item("Legajo") = Row4.Item("Legajo").ToString
                                RowInsert3.Item("Apellido") = Row2.Item("Apellido").ToString
                                RowInsert3.Item("Nombre") = Row2.Item("Nombre").ToString
                                RowInsert3.Item("Concepto") = Row4.Item("Concepto").ToString
                                RowInsert3.Item("Categoria") = Row4.Item("Categoria").ToString
                                RowInsert3.Item("Tipo") = Row4.Item("Tipo").ToString
                                RowInsert3.Item("Valor") = Row4.Item("Valor").ToString
                                RowInsert3.Item("Multiplicador") = TexValorMulti.Text
                                TTblSueldo3.Rows.Add(RowInsert3)
                                BDTblSueldo3.Update(TTblSueldo3)
                                TTblSueldo3.AcceptChanges()
                            End If
                        End If
                    End If
                    With TblConcepto
                        I = .Items.Count - 1
                        .Items.Add(CStr(" " & Row4.Item("Legajo").ToString & " " & Row2.Item("Apellido").ToString & " " & Row2.Item("Nombre").ToString), I)
                        .Items.Item(I + 1).SubItems.Add(CStr(" " & Row4.Item("Concepto").ToString))
                        .Items.Item(I + 1).SubItems.Add(CStr(" " & TexValorMulti.Text))
                        .Items.Item(I + 1).SubItems.Add(CStr(""))
                        FilaTblConcepto = CShort(FilaTblConcepto + 1)
                        ' The search for the next concept to ask for starts at the concept row
                        ' after the one just entered.
                        j = j + 1
                        Do While j <= TTbl4.Rows.Count - 1
                            Dim Row1 As DataRow
                            Dim Row3 As DataRow
                            Row1 = TTbl2.Rows(FilaTbl2)
                            Row3 = TTbl4.Rows(j)
                            ' A concept qualifies only if all of these hold: its Tipo is "FH";
                            ' Desactivado reads "False" or "Falso"; and it is not marked
                            ' Alternativo while OpnNoAlternativo is checked.
                            If Row3.Item("Tipo").ToString = "FH" And (Row3.Item("Desactivado").ToString = "False" Or Row3.Item("Desactivado").ToString = "Falso") And Not (CBool(Row3.Item("Alternativo").ToString) And OpnNoAlternativo.Checked) Then
                                ' If the next qualifying concept belongs to the same employee, it
                                ' becomes current, its index is stored in
                                ' ListaEmpleadoConceptoIndiceGeneral, and the boxes are refilled.
                                ' The employee index is left unchanged.
                                If Row3.Item("Legajo").ToString = Row1.Item("Legajo").ToString Then
                                    ActualizoConcepto = True
                                    ListaEmpleadoConceptoIndiceGeneral = j
                                    TexConcepto.Text = Row3.Item("Concepto").ToString
                                    TexValor.Text = Row3.Item("Valor").ToString
                                    Exit Do
                                Else
                                    ' Otherwise the employee pointer moves forward through TTbl2
                                    ' until it reaches the employee that owns this concept row.
                                    FilaTbl2 = FilaTbl2 + 1
                                    Do While FilaTbl2 <= TTbl2.Rows.Count - 1
                                        Dim Row As DataRow
                                        Row = TTbl2.Rows(FilaTbl2)
                                        If Row.Item("Legajo").ToString = Row3.Item("Legajo").ToString Then
                                            ' From the matching employee, this loop looks for the
                                            ' first employee that passes the employee filter and
                                            ' has a qualifying "FH" concept. Every employee passed
                                            ' over is added to TblConcepto with "Sí" in the last
                                            ' column.
                                            Do Until (EncontroEmpleado)
                                                NuevoIngreso = False
                                                ' The employee filter works like this:
                                                ' OpnTodosEmpleado takes every employee,
                                                ' OpnNoSeleccionEmpleado takes those not selected in
                                                ' ListaEmpleado, and otherwise only the selected
                                                ' ones are taken. ListaEmpleado indexes are assumed
                                                ' to match TTbl2 row indexes.
                                                If Not OpnTodosEmpleado.Checked Then
                                                    If OpnNoSeleccionEmpleado.Checked Then
                                                        Do While FilaTbl2 <= (TTbl2.Rows.Count - 1)
                                                            Dim RowNoSeleccionado As DataRow
                                                            RowNoSeleccionado = TTbl2.Rows(FilaTbl2)
                                                            If ListaEmpleado.GetSelected(FilaTbl2) = True Then
                                                                FilaTbl2 = FilaTbl2 + 1
                                                            Else
                                                                I = .Items.Count - 1
                                                                .Items.Add(CStr(" " & RowNoSeleccionado.Item("Legajo").ToString & " " & RowNoSeleccionado.Item("Apellido").ToString & " " & RowNoSeleccionado.Item("Nombre").ToString), I)
                                                                .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                                .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                                .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                                                FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                                                NuevoIngreso = True
                                                                Exit Do
                                                            End If
                                                        Loop
                                                    Else
                                                        Do While FilaTbl2 <= (TTbl2.Rows.Count - 1)
                                                            Dim RowSeleccionado As DataRow
                                                            RowSeleccionado = TTbl2.Rows(FilaTbl2)
                                                            If ListaEmpleado.GetSelected(FilaTbl2) = True Then
                                                                I = .Items.Count - 1
                                                                .Items.Add(CStr(" " & RowSeleccionado.Item("Legajo").ToString & " " & RowSeleccionado.Item("Apellido").ToString & " " & RowSeleccionado.Item("Nombre").ToString), I)
                                                                .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                                .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                                .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                                                FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                                                NuevoIngreso = True
                                                                Exit Do
                                                            End If
                                                            FilaTbl2 = FilaTbl2 + 1
                                                        Loop
                                                    End If
                                                Else
                                                    NuevoIngreso = True
                                                    I = .Items.Count - 1
                                                    .Items.Add(CStr(" " & TTbl2.Rows(FilaTbl2).Item("Legajo").ToString & " " & TTbl2.Rows(FilaTbl2).Item("Apellido").ToString & " " & TTbl2.Rows(FilaTbl2).Item("Nombre").ToString), I)
                                                    .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                    .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                    .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                                    FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                                End If
                                                ' This scans concepts from j for the current
                                                ' employee. It stops as soon as a concept's Legajo
                                                ' is numerically greater than the employee's, which
                                                ' relies on TTbl4 being ordered by Legajo.
                                                Do While j <= (TTbl4.Rows.Count - 1) And NuevoIngreso
                                                    Dim RowEmpleadoActual As DataRow
                                                    Dim RowConcepto As DataRow
                                                    RowConcepto = TTbl4.Rows(j)
                                                    RowEmpleadoActual = TTbl2.Rows(FilaTbl2)
                                                    If RowEmpleadoActual.Item("Legajo").ToString = RowConcepto.Item("Legajo").ToString And RowConcepto.Item("Tipo").ToString = "FH" And (RowConcepto.Item("Desactivado").ToString = "False" Or RowConcepto.Item("Desactivado").ToString = "Falso") And Not (CBool(RowConcepto.Item("Alternativo").ToString) And OpnNoAlternativo.Checked) Then
                                                        EncontroEmpleado = True
                                                        Exit Do
                                                    End If
                                                    If Val(RowEmpleadoActual.Item("Legajo").ToString) < Val(RowConcepto.Item("Legajo").ToString) Then Exit Do
                                                    j = j + 1
                                                Loop
                                                ' If the employee has no qualifying concept, the
                                                ' search moves to the next employee. It gives up
                                                ' once FilaTbl2 passes the last TTbl2 row.
                                                If Not EncontroEmpleado Then
                                                    FilaTbl2 = FilaTbl2 + 1
                                                    If FilaTbl2 > (TTbl2.Rows.Count - 1) Then Exit Do
                                                Else
                                                    ' When a concept is found, the concept index and the
                                                    ' employee index are both stored globally. The boxes
                                                    ' are then loaded, with TexEmpleadoValor in the form
                                                    ' "Legajo   Apellido   Nombre", so the next Enter
                                                    ' continues from this point.
                                                    ActualizoConcepto = True
                                                    Dim Row4_2 As DataRow
                                                    Row4_2 = TTbl4.Rows(j)
                                                    ListaEmpleadoConceptoIndiceGeneral = j
                                                    TexConcepto.Text = Row4_2.Item("Concepto").ToString
                                                    TexValor.Text = Row4_2.Item("Valor").ToString
                                                    ListaEmpleadoIndiceGeneral = FilaTbl2
                                                    Dim RowEmpleadoEncontrado As DataRow
                                                    RowEmpleadoEncontrado = TTbl2.Rows(FilaTbl2)
                                                    TexEmpleadoValor.Text = RowEmpleadoEncontrado.Item("Legajo").ToString & Space(3) & RowEmpleadoEncontrado.Item("Apellido").ToString & Space(3) & RowEmpleadoEncontrado.Item("Nombre").ToString
                                                End If
                                            Loop
                                            Exit Do
                                        Else
                                            ' This is an employee listed before the concept's
                                            ' owner. It is added with "Sí" when it passes the same
                                            ' employee filter, so employees with no "FH" concepts
                                            ' still appear in the list.
                                            Dim RowEmpleado As DataRow
                                            RowEmpleado = TTbl2.Rows(FilaTbl2)
                                            If Not OpnTodosEmpleado.Checked Then
                                                If OpnNoSeleccionEmpleado.Checked Then
                                                    If ListaEmpleado.GetSelected(FilaTbl2) = False Then
                                                        I = .Items.Count - 1
                                                        .Items.Add(CStr(" " & RowEmpleado.Item("Legajo").ToString & " " & RowEmpleado.Item("Apellido").ToString & " " & RowEmpleado.Item("Nombre").ToString), I)
                                                        .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                        .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                        .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                                        FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                                    End If
                                                Else
                                                    If ListaEmpleado.GetSelected(FilaTbl2) = True Then
                                                        I = .Items.Count - 1
                                                        .Items.Add(CStr(" " & RowEmpleado.Item("Legajo").ToString & " " & RowEmpleado.Item("Apellido").ToString & " " & RowEmpleado.Item("Nombre").ToString), I)
                                                        .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                        .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                        .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                                        FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                                    End If
                                                End If
                                            Else
                                                I = .Items.Count - 1
                                                .Items.Add(CStr(" " & RowEmpleado.Item("Legajo").ToString & " " & RowEmpleado.Item("Apellido").ToString & " " & RowEmpleado.Item("Nombre").ToString), I)
                                                .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                .Items.Item(I + 1).SubItems.Add(CStr(""))
                                                .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                                FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                            End If
                                        End If
                                        FilaTbl2 = FilaTbl2 + 1
                                    Loop
                                    ' j is set to one less than the stored concept index so that
                                    ' the j + 1 at the end of the loop lands on it again. The next
                                    ' pass then matches it against FilaTbl2 and leaves through the
                                    ' same-employee branch.
                                    j = ListaEmpleadoConceptoIndiceGeneral
                                    j = j - 1
                                End If
                            End If
                            j = j + 1
                        Loop
                        Dim Row5 As DataRow
                        ' The first configuration row decides whether the multiplier box is
                        ' cleared after each entry. The value has already been copied into the
                        ' list above.
                        Row5 = TConfiguracion.Rows(0)
                        If CBool(Row5.Item("BorrarDatosIngresadosGSueldo").ToString) Then TexValorMulti.Text = ""
                        ' If no further qualifying concept was found, every remaining employee
                        ' that passes the filter is appended with "Sí". SubNoTieneFH is then
                        ' called with the message that all multiplier expressions of the current
                        ' payroll have a value.
                        If Not ActualizoConcepto Then
                            FilaTbl2 = FilaTbl2 + 1
                            Do While FilaTbl2 <= TTbl2.Rows.Count - 1
                                Dim Row As DataRow
                                Row = TTbl2.Rows(FilaTbl2)
                                If Not OpnTodosEmpleado.Checked Then
                                    If OpnNoSeleccionEmpleado.Checked Then
                                        If ListaEmpleado.GetSelected(FilaTbl2) = False Then
                                            I = .Items.Count - 1
                                            .Items.Add(CStr(" " & Row.Item("Legajo").ToString & " " & Row.Item("Apellido").ToString & " " & Row.Item("Nombre").ToString), I)
                                            .Items.Item(I + 1).SubItems.Add(CStr(""))
                                            .Items.Item(I + 1).SubItems.Add(CStr(""))
                                            .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                            FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                        End If
                                    Else
                                        If ListaEmpleado.GetSelected(FilaTbl2) = True Then
                                            I = .Items.Count - 1
                                            .Items.Add(CStr(" " & Row.Item("Legajo").ToString & " " & Row.Item("Apellido").ToString & " " & Row.Item("Nombre").ToString), I)
                                            .Items.Item(I + 1).SubItems.Add(CStr(""))
                                            .Items.Item(I + 1).SubItems.Add(CStr(""))
                                            .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                            FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                        End If
                                    End If
                                Else
                                    I = .Items.Count - 1
                                    .Items.Add(CStr(" " & Row.Item("Legajo").ToString & " " & Row.Item("Apellido").ToString & " " & Row.Item("Nombre").ToString), I)
                                    .Items.Item(I + 1).SubItems.Add(CStr(""))
                                    .Items.Item(I + 1).SubItems.Add(CStr(""))
                                    .Items.Item(I + 1).SubItems.Add(CStr("Sí"))
                                    FilaTblConcepto = CInt(FilaTblConcepto) + 1
                                End If
                                FilaTbl2 = FilaTbl2 + 1
                            Loop
                            SubNoTieneFH("Todas las ""expresiones multiplicador"" configuradas de la liquidación de sueldos en curso tienen un valor numérico adjudicado")
                        End If
                    End With
                End If
            Else
                ' Any key other than Enter is passed to Operacion.SubCondicionNumeroConDecimal, so
                ' the box accepts numeric input with decimals.
                Operacion.SubCondicionNumeroConDecimal(TexValorMulti, eventArgs.KeyChar)
            End If
            LanbeRen.Cursor = Cursors.Default
        Catch ex As Exception
            LanbeRen.Cursor = Cursors.Default
            ' Any exception in the handler, including a failed database update or a missing row,
            ' is shown in an error message box. The rest of that key press is skipped.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
