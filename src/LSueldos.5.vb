' Builds a payroll report as rows in the TblExportacion list view, then passes the list to
' FnExportarExcel to be exported. The option buttons choose the layout: per-payroll totals from
' Resultado; concept lines from Parcial grouped by payroll, cost centre or employee; or a grid of
' up to six chosen concepts, one row per selected employee. The grouped layouts walk a sorted row
' set and use control breaks. A header row prints when a key changes, and a subtotal row prints
' when the next row's key differs, while running totals at several levels accumulate in Single
' locals and in the helper routines that receive them. Rows come from Operacion query calls and
' are then read from Variable.TTblSueldo or Variable.TTblSueldo2, and the loop counter is
' Variable.Ciclo rather than a local. The lock timer is paused during the build and restarted on
' both the normal and the error path.
Partial Friend Class LSueldos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every layout writes rows of eight cells: the item text holds a label or Legajo, followed by
    ''' seven subitems. Headings and totals are padded with empty strings so each row lines up in
    ''' the same columns. Any exception inside the Try goes to the Catch, and FnExportarExcel is
    ''' then never reached. Such exceptions include a failed query, text that will not convert to
    ''' Single, or a missing Resultado row.
    ''' </summary>
    Private Sub BtnExportarExcel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnExportarExcel.Click

        ' Punto1 is the cost-centre key of the block being printed. It starts empty, so the first
        ' row opens a centre block unless that row's centre is itself empty.
        Dim Punto1 As String = ""
        ' NombreApellido is compared with the NombreSueldo column, so it is the payroll-name break
        ' key. Starting empty makes the first row print a payroll header. It is also handed to the
        ' header and closing helpers and printed in the closing rows.
        Dim NombreApellido As String = ""
        ' Before each add, i is set to Count - 1, so the row just added is always at i + 1. In the
        ' concept grid, k plays this role because i is busy counting employees there.
        Dim i, k As Integer
        ' Encabezado is filled through the employee header helper. The ChcTotal lookups and the
        ' grid rows take the Legajo from the start of such text, up to its first run of three
        ' spaces.
        Dim Encabezado As String = ""

        'Variable para emitir totales
        Dim TotBrutoCen As Single
        ' Each amount has four levels of totals: Cen per cost centre, Sueldo per payroll, Empleado
        ' per employee and General for the whole report. The Cen, Sueldo and Empleado totals are
        ' printed and zeroed here when their group closes in the Resultado layouts, and the
        ' General totals are never zeroed. In the concept layouts, this method adds only to the
        ' Adi totals, and the Bruto totals change only through the helper calls they are passed
        ' to.
        Dim TotBrutoSueldo As Single
        Dim TotBrutoEmpleado As Single
        Dim TotBrutoGeneral As Single
        Dim TotAdiCen As Single
        Dim TotAdiSueldo As Single
        Dim TotAdiEmpleado As Single
        Dim TotAdiGeneral As Single
        Dim TotDeduCen As Single
        Dim TotDeduSueldo As Single
        Dim TotDeduEmpleado As Single
        Dim TotDeduGeneral As Single
        Dim TotNetoCen As Single
        Dim TotNetoSueldo As Single
        Dim TotNetoEmpleado As Single
        Dim TotNetoGeneral As Single
        Dim TotInvisibleCen As Single
        Dim TotInvisibleSueldo As Single
        Dim TotInvisibleEmpleado As Single
        Dim TotInvisibleGeneral As Single

        'Totales solo para los de Sueldos en total
        Dim TotalBruto As Single
        ' These totals and TotalBruto above are used only by the concept grid, and each one sums a
        ' single concept column. TotalBruto holds the first column, TotalAdicional the second,
        ' TotalDeduccion the third, TotalInvisible the fourth, TotalNeto the fifth and TotalSexto
        ' the sixth, whatever concepts those columns hold.
        Dim TotalAdicional As Single
        Dim TotalDeduccion As Single
        Dim TotalNeto As Single
        Dim TotalInvisible As Single
        Dim TotalSexto As Single

        ' Condicion is passed to the condition helper and then spliced, as text, directly after
        ' WHERE in the query.
        Dim Condicion As String

        ' Fila is the row being printed. FilaSiguiente looks one row ahead to decide whether the
        ' current group closes after this row. FilaTotal is the Resultado row matched in the
        ' ChcTotal summaries.
        Dim Fila As DataRow
        Dim FilaSiguiente As DataRow
        Dim FilaTotal As DataRow

        ' Visual Basic locals start at zero on each call, so these assignments leave the starting
        ' state as it already was.
        TotBrutoCen = 0
        TotBrutoSueldo = 0
        TotBrutoEmpleado = 0
        TotBrutoGeneral = 0
        TotAdiCen = 0
        TotAdiSueldo = 0
        TotAdiEmpleado = 0
        TotAdiGeneral = 0
        TotDeduCen = 0
        TotDeduSueldo = 0
        TotDeduEmpleado = 0
        TotDeduGeneral = 0
        TotNetoCen = 0
        TotNetoSueldo = 0
        TotNetoEmpleado = 0
        TotNetoGeneral = 0
        TotInvisibleCen = 0
        TotInvisibleSueldo = 0
        TotInvisibleEmpleado = 0
        TotInvisibleGeneral = 0

        TotalBruto = 0
        TotalAdicional = 0
        TotalNeto = 0
        TotalDeduccion = 0
        TotalInvisible = 0
        TotalSexto = 0

        Condicion = ""

        Dim Flag As Boolean
        ' BloqueoActivo is set to False before the Try so that the Catch restarts the lock timer
        ' only if this method actually stopped it.
        Dim BloqueoActivo As Boolean = False

        Try

            ' Validation runs before anything visible changes. On failure, the method returns with
            ' the cursor, progress bar, list and timer untouched.
            If Not FnVerificacionDatoCorrecto() Then
                Exit Sub
            End If

            'Inicio de animación de MousePointer
            Me.Cursor = Cursors.WaitCursor

            'Inicio ProgressBar
            ProgressBar.Value = 0

            'Limpio la tabla de "Exportacion" 
            TblExportacion.Items.Clear()

            ' The timer's state is read before it is stopped, so both exit paths can restart it
            ' only when it was running before. This keeps the timer from ticking while the rows
            ' are being built and exported.
            BloqueoActivo = LanbeRen.TmrBloqueo.Enabled
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Stop()

            ' Items.Add(text, i) is the ListView overload whose second argument is an image index.
            ' The new item lands at the old Count, which is i + 1, and that is why each following
            ' SubItems.Add addresses Items(i + 1).
            With TblExportacion

                'Por sueldo
                If OpnTotal.Checked Then

                    ' In the per-payroll totals layout, the WHERE clause comes from
                    ' SubCondicionTbl and the amounts are taken as stored in Resultado.
                    Call SubCondicionTbl(Condicion)

                    ' ORDER BY NombreSueldo, Legajo keeps each payroll's rows together, which the
                    ' control break below relies on. If the order changed, a payroll could be
                    ' split and receive two headers and two subtotal rows.
                    Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE " & Condicion & " ORDER BY NombreSueldo, Legajo")
                    .Items.Clear()
                    ' If the query returns no rows, the body never runs, and only the closing rows
                    ' after the loop are written, showing zero amounts.
                    For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                        Fila = Variable.TTblSueldo.Rows.Item(Variable.Ciclo)
                        ' A change of payroll name opens a new block with a title row whose
                        ' subitems name the amount columns. For names A, A, B, headers print
                        ' before rows 0 and 2 only.
                        If NombreApellido <> Fila.Item("NombreSueldo").ToString() Then
                            NombreApellido = Fila.Item("NombreSueldo").ToString()
                            Call SubImpresionLineaExcel(TblExportacion)
                            i = .Items.Count - 1
                            .Items.Add("Liquidación de sueldo : ", i)
                            .Items(i + 1).SubItems.Add(Fila.Item("NombreSueldo").ToString().Trim)
                            .Items(i + 1).SubItems.Add("Total Bruto")
                            .Items(i + 1).SubItems.Add("Total Adicional")
                            .Items(i + 1).SubItems.Add("Total Deduccion")
                            .Items(i + 1).SubItems.Add("Total Neto")
                            .Items(i + 1).SubItems.Add("Total Invisible")
                            .Items(i + 1).SubItems.Add("")
                            Call SubImpresionLineaExcel(TblExportacion)
                        End If
                        ' The detail row holds Legajo, Apellido, the five amounts formatted with
                        ' two decimals, and Historico as stored.
                        i = .Items.Count - 1
                        .Items.Add(Fila.Item("Legajo").ToString(), i)
                        .Items(i + 1).SubItems.Add(Fila.Item("Apellido").ToString().Trim)
                        .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Bruto").ToString(), 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Adicional").ToString(), 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Deduccion").ToString(), 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Neto").ToString(), 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Invisible").ToString(), 2))
                        .Items(i + 1).SubItems.Add(Fila.Item("Historico").ToString())

                        ' Each amount is added to the payroll subtotal and to the grand total.
                        ' Converting the text to Single throws on empty or non-numeric text, which
                        ' ends the build in the Catch. Single holds about seven significant
                        ' digits, so large sums can drift in the last decimals.
                        TotBrutoSueldo = TotBrutoSueldo + CType(Fila.Item("Bruto").ToString(), Single)
                        TotAdiSueldo = TotAdiSueldo + CType(Fila.Item("Adicional").ToString(), Single)
                        TotDeduSueldo = TotDeduSueldo + CType(Fila.Item("Deduccion").ToString(), Single)
                        TotNetoSueldo = TotNetoSueldo + CType(Fila.Item("Neto").ToString(), Single)
                        TotInvisibleSueldo = TotInvisibleSueldo + CType(Fila.Item("Invisible").ToString(), Single)

                        TotBrutoGeneral = TotBrutoGeneral + CType(Fila.Item("Bruto").ToString(), Single)
                        TotAdiGeneral = TotAdiGeneral + CType(Fila.Item("Adicional").ToString(), Single)
                        TotDeduGeneral = TotDeduGeneral + CType(Fila.Item("Deduccion").ToString(), Single)
                        TotNetoGeneral = TotNetoGeneral + CType(Fila.Item("Neto").ToString(), Single)
                        TotInvisibleGeneral = TotInvisibleGeneral + CType(Fila.Item("Invisible").ToString(), Single)

                        ' On the last row the loop exits, and the final subtotal is written after
                        ' the loop. On any other row, the next row's payroll decides whether to
                        ' write this payroll's subtotal now. For names A, A, B: at row 1 the next
                        ' row is B, so A's totals print and reset; at row 2 the loop exits, and
                        ' B's totals print below.
                        If Variable.Ciclo + 1 > Variable.TTblSueldo.Rows.Count - 1 Then
                            Exit For
                        Else
                            FilaSiguiente = Variable.TTblSueldo.Rows.Item(Variable.Ciclo + 1)
                            ' The subtotals are printed and then zeroed at once so that the next
                            ' payroll starts from nothing, while the General totals keep running
                            ' across payrolls.
                            If NombreApellido <> FilaSiguiente.Item("NombreSueldo").ToString() Then
                                Call SubImpresionEspacioExcel(TblExportacion)
                                i = .Items.Count - 1
                                .Items.Add("Totales del Sueldo :", i)
                                .Items(i + 1).SubItems.Add("")
                                .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoSueldo, 2))
                                .Items(i + 1).SubItems.Add(FormatNumber(TotAdiSueldo, 2))
                                .Items(i + 1).SubItems.Add(FormatNumber(TotDeduSueldo, 2))
                                .Items(i + 1).SubItems.Add(FormatNumber(TotNetoSueldo, 2))
                                .Items(i + 1).SubItems.Add(FormatNumber(TotInvisibleSueldo, 2))
                                .Items(i + 1).SubItems.Add("")
                                TotBrutoSueldo = 0
                                TotAdiSueldo = 0
                                TotDeduSueldo = 0
                                TotNetoSueldo = 0
                                TotInvisibleSueldo = 0
                            End If
                        End If
                    Next
                    ' The look-ahead never closes the last payroll, so its subtotal is written
                    ' here, followed by the grand totals for the whole report.
                    Call SubImpresionEspacioExcel(TblExportacion)
                    i = .Items.Count - 1
                    .Items.Add("Totales del Sueldo :", i)
                    .Items(i + 1).SubItems.Add("")
                    .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoSueldo, 2))
                    .Items(i + 1).SubItems.Add(FormatNumber(TotAdiSueldo, 2))
                    .Items(i + 1).SubItems.Add(FormatNumber(TotDeduSueldo, 2))
                    .Items(i + 1).SubItems.Add(FormatNumber(TotNetoSueldo, 2))
                    .Items(i + 1).SubItems.Add(FormatNumber(TotInvisibleSueldo, 2))
                    .Items(i + 1).SubItems.Add("")
                    Call SubImpresionEspacioExcel(TblExportacion)
                    Call SubImpresionLineaExcel(TblExportacion)
                    i = .Items.Count - 1
                    .Items.Add("Totales generales :", i)
                    .Items(i + 1).SubItems.Add("")
                    .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoGeneral, 2))
                    .Items(i + 1).SubItems.Add(FormatNumber(TotAdiGeneral, 2))
                    .Items(i + 1).SubItems.Add(FormatNumber(TotDeduGeneral, 2))
                    .Items(i + 1).SubItems.Add(FormatNumber(TotNetoGeneral, 2))
                    .Items(i + 1).SubItems.Add(FormatNumber(TotInvisibleGeneral, 2))
                    .Items(i + 1).SubItems.Add("")

                    'Por Tablas
                ElseIf Not OpnTbl.Checked Then

                    ' For the concept-line layouts, the WHERE clause comes from
                    ' SubCondicionSueldoEmpleadoCentro. The ORDER BY of each query below sets the
                    ' nesting that the matching print loop expects.
                    Call SubCondicionSueldoEmpleadoCentro(Condicion)

                    ' Grouped by payroll, the Parcial rows are sorted by payroll, then Legajo,
                    ' then the concept's Orden.
                    If OpnSueldo.Checked Then
                        'Opcion Total por tablas
                        Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " & Condicion & " ORDER BY NombreSueldo, Legajo, Orden")
                    ElseIf OpnCentro.Checked Then
                        'Orden por Centro 
                        If ChcTotal.Checked Then
                            ' Centre totals join Resultado to Empleado on both Legajo and payroll
                            ' name to obtain each row's CentroCosto. The inner join keeps only
                            ' results that have a matching employee record, and the rows are
                            ' sorted by centre, payroll and Legajo.
                            Call Operacion.SubAbrirTblBDSueldoB("SELECT  Resultado.NombreSueldo, Resultado.Legajo, Resultado.Nombre, Resultado.Apellido, " & _
                            "Resultado.Bruto, Resultado.Adicional, Resultado.Deduccion, Resultado.Neto, Resultado.Invisible, Resultado.Historico, Empleado.CentroCosto " & _
                            "FROM Empleado INNER JOIN Resultado ON (Empleado.Legajo = Resultado.Legajo) AND (Empleado.NombreSueldo = Resultado.NombreSueldo) WHERE " & Condicion & " ORDER BY Empleado.CentroCosto, Resultado.NombreSueldo, Resultado.Legajo")
                        Else
                            ' Centre detail uses a LEFT JOIN from Empleado, which, before
                            ' Condicion filters, keeps employees that have no matching Parcial
                            ' rows, with those Parcial columns null. Rows are sorted by centre,
                            ' Legajo, payroll and Orden.
                            Call Operacion.SubAbrirTblBDSueldoB("SELECT Parcial.NombreSueldo, Parcial.Legajo, Parcial.Nombre, Parcial.Apellido, " & _
                            "Parcial.Tipo, Parcial.Orden, Parcial.Concepto, Parcial.Multiplicador, Parcial.Resultado, Empleado.CentroCosto FROM Empleado LEFT JOIN Parcial ON (Empleado.Legajo = Parcial.Legajo) AND (Empleado.NombreSueldo = Parcial.NombreSueldo) WHERE " & Condicion & " ORDER BY Empleado.CentroCosto, Parcial.Legajo, Parcial.NombreSueldo, Parcial.Orden")
                        End If
                    Else
                        'Orden por nombre
                        Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " & Condicion & " ORDER BY Legajo, NombreSueldo, Orden")
                    End If


                    ' The print loops repeat the option test made for the queries. Every branch
                    ' reads its rows from Variable.TTblSueldo, including those loaded through
                    ' SubAbrirTblBDSueldoB.
                    If OpnSueldo.Checked Then
                        ' Each Parcial row is one concept line. The helper calls follow the sort's
                        ' nesting, payroll then employee, and each receives the running totals and
                        ' keys.
                        For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                            Fila = Variable.TTblSueldo.Rows.Item(Variable.Ciclo)

                            Call SubEncabezadoSueldoExcel(NombreApellido)
                            Call SubEncabezadoEmpleadoExcel(Encabezado, NombreApellido)
                            ' Zero is passed as the centre total because this layout has no
                            ' cost-centre level.
                            Call SubImpresionConceptoExcel(TotBrutoEmpleado, TotBrutoSueldo, TotBrutoGeneral, 0)

                            ' The concept's Resultado is added to the employee, payroll and grand
                            ' totals of the Adi column. Those totals are updated before the
                            ' closing helpers run, so any subtotal they print includes the current
                            ' row.
                            TotAdiEmpleado = TotAdiEmpleado + CType(Fila.Item("Resultado").ToString(), Single)
                            TotAdiSueldo = TotAdiSueldo + CType(Fila.Item("Resultado").ToString(), Single)
                            TotAdiGeneral = TotAdiGeneral + CType(Fila.Item("Resultado").ToString(), Single)

                            ' The closing helpers receive the keys and totals after this row has
                            ' been counted. The employee call comes before the payroll call,
                            ' innermost group first.
                            Call SubUltimaLineaEmpleadoExcel(TotBrutoEmpleado, TotAdiEmpleado, NombreApellido, Encabezado, TotBrutoSueldo, TotAdiSueldo)

                            Call SubUltimaLineaSueldoExcel(TotBrutoSueldo, TotAdiSueldo, NombreApellido)
                        Next

                        ' After the loop, these rows close the report for the last employee and
                        ' payroll, using Encabezado, NombreApellido and the totals as the loop
                        ' leaves them.
                        Call SubImpresionLineaExcel(TblExportacion)
                        i = .Items.Count - 1
                        .Items.Add("Total del Empleado", i)
                        .Items(i + 1).SubItems.Add(Encabezado.Trim)
                        .Items(i + 1).SubItems.Add("del sueldo")
                        .Items(i + 1).SubItems.Add(NombreApellido.Trim)
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")

                        i = .Items.Count - 1
                        .Items.Add("", i)
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoEmpleado, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotAdiEmpleado, 2))
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")

                        ' ChcTotal adds the stored Resultado totals for that employee and payroll.
                        ' The Legajo is the start of Encabezado up to and including the first
                        ' character of its first three-space run. InStr is one-based, so for "123
                        ' Perez" it returns 4, and Substring(0, 4) gives "123 ". Without such a
                        ' run, InStr returns 0, and nothing follows "Legajo =".
                        If ChcTotal.Checked Then
                            'Total por tablas de Tbl-Resultado
                            Call Operacion.SubAbrirTblBDSueldo2("SELECT * FROM Resultado WHERE Legajo = " & Encabezado.Substring(0, InStr(Encabezado, Space(3))))

                            ' The row of the listed payroll is taken. (0) throws when there is none;
                            ' that error goes to the Catch below and nothing is exported.
                            FilaTotal = Variable.TTblSueldo2.Select("NombreSueldo = '" & NombreApellido.Replace("'", "''") & "'")(0)
                            ' Two rows follow, each pairing a label with a stored total that is
                            ' trimmed as text rather than reformatted by FormatNumber.
                            Call SubImpresionLineaExcel(TblExportacion)

                            i = .Items.Count - 1
                            .Items.Add("Total Bruto :", i)
                            .Items(i + 1).SubItems.Add(FilaTotal("Bruto").ToString().Trim)
                            .Items(i + 1).SubItems.Add("Total Adicional :")
                            .Items(i + 1).SubItems.Add(FilaTotal("Adicional").ToString.Trim)
                            .Items(i + 1).SubItems.Add("Total Deducción :")
                            .Items(i + 1).SubItems.Add(FilaTotal("Deduccion").ToString.Trim)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")

                            i = .Items.Count - 1
                            .Items.Add("Total Neto :", i)
                            .Items(i + 1).SubItems.Add(FilaTotal("Neto").ToString.Trim)
                            .Items(i + 1).SubItems.Add("Total Invisible :")
                            .Items(i + 1).SubItems.Add(FilaTotal("Invisible").ToString.Trim)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")

                            Call SubImpresionLineaExcel(TblExportacion)
                        End If

                        ' The payroll total and then the grand total follow. Only the Bruto and
                        ' Adi columns carry amounts in the concept layouts, so the other cells
                        ' stay blank.
                        Call SubImpresionEspacioExcel(TblExportacion)

                        i = .Items.Count - 1
                        .Items.Add("Total General sueldo", i)
                        .Items(i + 1).SubItems.Add(NombreApellido.Trim)
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoSueldo, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotAdiSueldo, 2))
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")

                        Call SubImpresionEspacioExcel(TblExportacion)
                        Call SubImpresionLineaExcel(TblExportacion)

                        i = .Items.Count - 1
                        ' The grand totals have never been reset, so they cover every row the
                        ' query returned.
                        .Items.Add("Gran Total General", i)
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoGeneral, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotAdiGeneral, 2))
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")

                    ElseIf OpnCentro.Checked Then
                        ' Centre totals use three nested breaks on Resultado rows: cost centre,
                        ' then payroll, then one detail row per employee.
                        If ChcTotal.Checked Then

                            For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                                Fila = Variable.TTblSueldo.Rows.Item(Variable.Ciclo)
                                ' When the centre changes, the payroll key is cleared so that a
                                ' payroll header always prints inside the new centre. This holds
                                ' even when the payroll name equals the one that closed the
                                ' previous centre.
                                If Punto1 <> Fila.Item("CentroCosto").ToString() Then
                                    Punto1 = Fila.Item("CentroCosto").ToString()
                                    NombreApellido = ""
                                    Call SubImpresionLineaExcel(TblExportacion)
                                    i = .Items.Count - 1
                                    .Items.Add("Centro de costos :", i)
                                    .Items(i + 1).SubItems.Add(Fila.Item("CentroCosto").ToString())
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    Call SubImpresionEspacioExcel(TblExportacion)
                                End If

                                ' A payroll header prints whenever the payroll name changes within
                                ' the current centre.
                                If NombreApellido <> Fila.Item("NombreSueldo").ToString() Then
                                    NombreApellido = Fila.Item("NombreSueldo").ToString()

                                    Call SubImpresionLineaExcel(TblExportacion)
                                    i = .Items.Count - 1
                                    .Items.Add("Liquidación de sueldo :", i)
                                    .Items(i + 1).SubItems.Add(Fila.Item("NombreSueldo").ToString())
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    .Items(i + 1).SubItems.Add("")
                                    Call SubImpresionEspacioExcel(TblExportacion)
                                End If

                                ' The detail row has the same layout as in the per-payroll totals,
                                ' here without trimming Apellido.
                                i = .Items.Count - 1
                                .Items.Add(Fila.Item("Legajo").ToString(), i)
                                .Items(i + 1).SubItems.Add(Fila.Item("Apellido").ToString())
                                .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Bruto").ToString(), 2))
                                .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Adicional").ToString(), 2))
                                .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Deduccion").ToString(), 2))
                                .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Neto").ToString(), 2))
                                .Items(i + 1).SubItems.Add(FormatNumber(Fila.Item("Invisible").ToString(), 2))
                                .Items(i + 1).SubItems.Add(Fila.Item("Historico").ToString())

                                ' Each amount is added to the payroll, centre and grand totals.
                                TotBrutoSueldo = TotBrutoSueldo + CType(Fila.Item("Bruto").ToString(), Single)
                                TotAdiSueldo = TotAdiSueldo + CType(Fila.Item("Adicional").ToString(), Single)
                                TotDeduSueldo = TotDeduSueldo + CType(Fila.Item("Deduccion").ToString(), Single)
                                TotNetoSueldo = TotNetoSueldo + CType(Fila.Item("Neto").ToString(), Single)
                                TotInvisibleSueldo = TotInvisibleSueldo + CType(Fila.Item("Invisible").ToString(), Single)

                                TotBrutoCen = TotBrutoCen + CType(Fila.Item("Bruto").ToString(), Single)
                                TotAdiCen = TotAdiCen + CType(Fila.Item("Adicional").ToString(), Single)
                                TotDeduCen = TotDeduCen + CType(Fila.Item("Deduccion").ToString(), Single)
                                TotNetoCen = TotNetoCen + CType(Fila.Item("Neto").ToString(), Single)
                                TotInvisibleCen = TotInvisibleCen + CType(Fila.Item("Invisible").ToString(), Single)

                                TotBrutoGeneral = TotBrutoGeneral + CType(Fila.Item("Bruto").ToString(), Single)
                                TotAdiGeneral = TotAdiGeneral + CType(Fila.Item("Adicional").ToString(), Single)
                                TotDeduGeneral = TotDeduGeneral + CType(Fila.Item("Deduccion").ToString(), Single)
                                TotNetoGeneral = TotNetoGeneral + CType(Fila.Item("Neto").ToString(), Single)
                                TotInvisibleGeneral = TotInvisibleGeneral + CType(Fila.Item("Invisible").ToString(), Single)

                                ' On the last row, the loop exits, and the final groups are closed
                                ' after the loop.
                                If Variable.Ciclo + 1 > Variable.TTblSueldo.Rows.Count - 1 Then
                                    Exit For
                                Else
                                    FilaSiguiente = Variable.TTblSueldo.Rows.Item(Variable.Ciclo + 1)
                                    ' The payroll subtotal prints when the next row changes either
                                    ' the payroll or the centre, so a payroll block never spans
                                    ' two centres. For rows (C1, A) then (C2, A), both A's
                                    ' subtotal and C1's subtotal print after the first row, even
                                    ' though the payroll name stays A.
                                    If NombreApellido <> FilaSiguiente.Item("NombreSueldo").ToString() Or Punto1 <> FilaSiguiente.Item("CentroCosto").ToString() Then
                                        Call SubImpresionEspacioExcel(TblExportacion)
                                        i = .Items.Count - 1
                                        .Items.Add("Totales del Sueldo :", i)
                                        .Items(i + 1).SubItems.Add("")
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoSueldo, 2))
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotAdiSueldo, 2))
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotDeduSueldo, 2))
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotNetoSueldo, 2))
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotInvisibleSueldo, 2))
                                        .Items(i + 1).SubItems.Add("")
                                        TotBrutoSueldo = 0
                                        TotAdiSueldo = 0
                                        TotDeduSueldo = 0
                                        TotNetoSueldo = 0
                                        TotInvisibleSueldo = 0
                                    End If

                                    ' The centre subtotal comes after the payroll subtotal, so at
                                    ' a centre change the payroll total is printed first and the
                                    ' centre total second.
                                    If Punto1 <> FilaSiguiente.Item("CentroCosto").ToString() Then
                                        Call SubImpresionEspacioExcel(TblExportacion)
                                        i = .Items.Count - 1
                                        .Items.Add("Totales del C. de costos :", i)
                                        .Items(i + 1).SubItems.Add("")
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoCen, 2))
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotAdiCen, 2))
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotDeduCen, 2))
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotNetoCen, 2))
                                        .Items(i + 1).SubItems.Add(FormatNumber(TotInvisibleCen, 2))
                                        .Items(i + 1).SubItems.Add("")
                                        TotBrutoCen = 0
                                        TotAdiCen = 0
                                        TotDeduCen = 0
                                        TotNetoCen = 0
                                        TotInvisibleCen = 0
                                    End If
                                End If

                            Next

                            ' The look-ahead never closes the final payroll and centre, so they
                            ' are closed here in the same order, payroll first, and then the grand
                            ' totals are written.
                            Call SubImpresionEspacioExcel(TblExportacion)
                            i = .Items.Count - 1
                            .Items.Add("Totales del Sueldo :", i)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoSueldo, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotAdiSueldo, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotDeduSueldo, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotNetoSueldo, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotInvisibleSueldo, 2))
                            .Items(i + 1).SubItems.Add("")

                            Call SubImpresionEspacioExcel(TblExportacion)
                            i = .Items.Count - 1
                            .Items.Add("Totales del C. de costos :", i)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoCen, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotAdiCen, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotDeduCen, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotNetoCen, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotInvisibleCen, 2))
                            .Items(i + 1).SubItems.Add("")

                            Call SubImpresionEspacioExcel(TblExportacion)
                            Call SubImpresionLineaExcel(TblExportacion)
                            i = .Items.Count - 1
                            .Items.Add("Totales generales :", i)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoGeneral, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotAdiGeneral, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotDeduGeneral, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotNetoGeneral, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotInvisibleGeneral, 2))
                            .Items(i + 1).SubItems.Add("")

                        Else

                            ' Centre detail opens its headers in the order centre, employee,
                            ' payroll, following the sort by centre, Legajo and payroll. The
                            ' closing calls run in the reverse order: payroll, employee, centre.
                            For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                                Fila = Variable.TTblSueldo.Rows.Item(Variable.Ciclo)

                                Call SubEncabezadoCentroExcel(Punto1)
                                Call SubEncabezadoEmpleadoExcel(Encabezado, NombreApellido)
                                Call SubEncabezadoSueldoExcel(NombreApellido)
                                ' Unlike the other concept layouts, this call receives the real
                                ' centre total, because this layout has a centre level.
                                Call SubImpresionConceptoExcel(TotBrutoEmpleado, TotBrutoSueldo, TotBrutoGeneral, TotBrutoCen)

                                ' The concept's Resultado is added to the centre, employee,
                                ' payroll and grand totals of the Adi column.
                                TotAdiCen = TotAdiCen + CType(Fila.Item("Resultado").ToString(), Single)
                                TotAdiEmpleado = TotAdiEmpleado + CType(Fila.Item("Resultado").ToString(), Single)
                                TotAdiSueldo = TotAdiSueldo + CType(Fila.Item("Resultado").ToString(), Single)
                                TotAdiGeneral = TotAdiGeneral + CType(Fila.Item("Resultado").ToString(), Single)

                                ' The groups are closed innermost first, before the next row can
                                ' open new headers.
                                Call SubUltimaLineaSueldoExcel(TotBrutoSueldo, TotAdiSueldo, NombreApellido)
                                Call SubUltimaLineaEmpleadoExcel(TotBrutoEmpleado, TotAdiEmpleado, NombreApellido, Encabezado, TotBrutoSueldo, TotAdiSueldo)
                                Call SubUltimaLineaCentroExcel(TotBrutoCen, TotAdiCen, Punto1)

                            Next

                            ' The last payroll, employee and centre are never closed inside the
                            ' loop, so their totals are written here, followed by the grand total.
                            Call SubImpresionEspacioExcel(TblExportacion)
                            i = .Items.Count - 1
                            .Items.Add("Total General sueldo", i)
                            .Items(i + 1).SubItems.Add(NombreApellido.Trim)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoSueldo, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotAdiSueldo, 2))
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")

                            Call SubImpresionLineaExcel(TblExportacion)
                            i = .Items.Count - 1
                            .Items.Add("Total del Empleado", i)
                            .Items(i + 1).SubItems.Add(Encabezado.Trim)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoEmpleado, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotAdiEmpleado, 2))
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")

                            Call SubImpresionEspacioExcel(TblExportacion)
                            i = .Items.Count - 1
                            .Items.Add("Total General Centro de costo", i)
                            .Items(i + 1).SubItems.Add(Punto1)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoCen, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotAdiCen, 2))
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")

                            Call SubImpresionEspacioExcel(TblExportacion)
                            Call SubImpresionLineaExcel(TblExportacion)
                            i = .Items.Count - 1
                            .Items.Add("Gran Total General", i)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoGeneral, 2))
                            .Items(i + 1).SubItems.Add(FormatNumber(TotAdiGeneral, 2))
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")

                        End If
                    Else

                        ' By employee, rows come sorted by Legajo, payroll and Orden. The employee
                        ' header therefore precedes the payroll header, and the payroll closes
                        ' before the employee.
                        For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1

                            Fila = Variable.TTblSueldo.Rows.Item(Variable.Ciclo)

                            Call SubEncabezadoEmpleadoExcel(Encabezado, NombreApellido)
                            Call SubEncabezadoSueldoExcel(NombreApellido)
                            Call SubImpresionConceptoExcel(TotBrutoEmpleado, TotBrutoSueldo, TotBrutoGeneral, 0)

                            TotAdiEmpleado = TotAdiEmpleado + CType(Fila.Item("Resultado").ToString(), Single)
                            TotAdiSueldo = TotAdiSueldo + CType(Fila.Item("Resultado").ToString(), Single)
                            TotAdiGeneral = TotAdiGeneral + CType(Fila.Item("Resultado").ToString(), Single)

                            Call SubUltimaLineaSueldoExcel(TotBrutoSueldo, TotAdiSueldo, NombreApellido)
                            Call SubUltimaLineaEmpleadoExcel(TotBrutoEmpleado, TotAdiEmpleado, NombreApellido, Encabezado, TotBrutoSueldo, TotAdiSueldo)

                        Next

                        ' The closing rows print the payroll total before the employee total,
                        ' matching this layout's nesting, the reverse of the by-payroll layout.
                        Call SubImpresionEspacioExcel(TblExportacion)
                        i = .Items.Count - 1
                        .Items.Add("Total General sueldo", i)
                        .Items(i + 1).SubItems.Add(NombreApellido.Trim)
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoSueldo, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotAdiSueldo, 2))
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")

                        Call SubImpresionLineaExcel(TblExportacion)
                        i = .Items.Count - 1
                        .Items.Add("Total del Empleado", i)
                        .Items(i + 1).SubItems.Add(Encabezado.Trim)
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoEmpleado, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotAdiEmpleado, 2))
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")

                        ' This adds the same stored Resultado totals as in the by-payroll layout,
                        ' for the Legajo in Encabezado and the last payroll name.
                        If ChcTotal.Checked Then

                            'Total por tablas de Tbl-Resultado
                            Call Operacion.SubAbrirTblBDSueldo2("SELECT * FROM Resultado WHERE Legajo = " & Encabezado.Substring(0, InStr(Encabezado, Space(3))))

                            ' Select returns the rows of that Legajo whose payroll name matches.
                            ' Indexing (0) throws when none match, which sends control to the
                            ' Catch.
                            FilaTotal = Variable.TTblSueldo2.Select("NombreSueldo = '" & NombreApellido.Replace("'", "''") & "'")(0)
                            Call SubImpresionLineaExcel(TblExportacion)

                            i = .Items.Count - 1
                            .Items.Add("Total Bruto :", i)
                            .Items(i + 1).SubItems.Add(FilaTotal("Bruto").ToString().Trim)
                            .Items(i + 1).SubItems.Add("Total Adicional :")
                            .Items(i + 1).SubItems.Add(FilaTotal("Adicional").ToString.Trim)
                            .Items(i + 1).SubItems.Add("Total Deducción :")
                            .Items(i + 1).SubItems.Add(FilaTotal("Deduccion").ToString.Trim)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")

                            i = .Items.Count - 1
                            .Items.Add("Total Neto :", i)
                            .Items(i + 1).SubItems.Add(FilaTotal("Neto").ToString.Trim)
                            .Items(i + 1).SubItems.Add("Total Invisible :")
                            .Items(i + 1).SubItems.Add(FilaTotal("Invisible").ToString.Trim)
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            .Items(i + 1).SubItems.Add("")
                            Call SubImpresionLineaExcel(TblExportacion)
                        End If

                        ' The grand totals cover every concept row the query returned.
                        Call SubImpresionEspacioExcel(TblExportacion)
                        Call SubImpresionLineaExcel(TblExportacion)
                        i = .Items.Count - 1
                        .Items.Add("Gran Total General", i)
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add(FormatNumber(TotBrutoGeneral, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotAdiGeneral, 2))
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")

                    End If
                Else

                    ' The concept grid is used when OpnTbl is checked. It has up to six concept
                    ' columns and one row per employee selected in ListaEmpleado, all for the
                    ' single payroll named in ListaSueldo.Text.
                    Dim TblResul As ArrayList
                    Dim TblResul1 As ArrayList
                    Dim TblResul2 As ArrayList
                    Dim TblResul3 As ArrayList
                    Dim TblResul4 As ArrayList
                    Dim TblResul5 As ArrayList

                    ' There are six parallel lists, one per concept column, and each receives one
                    ' entry per selected employee in list order, so the same position in every
                    ' list refers to the same employee. The capacity is only a size hint.
                    TblResul = New ArrayList(ListaEmpleado.Items.Count)
                    TblResul1 = New ArrayList(ListaEmpleado.Items.Count)
                    TblResul2 = New ArrayList(ListaEmpleado.Items.Count)
                    TblResul3 = New ArrayList(ListaEmpleado.Items.Count)
                    TblResul4 = New ArrayList(ListaEmpleado.Items.Count)
                    TblResul5 = New ArrayList(ListaEmpleado.Items.Count)

                    ' TblConcepto starts with a capacity of six, one for each printed concept
                    ' column.
                    Dim TblConcepto As New ArrayList(6)
                    Dim TblEmpleado As New ArrayList(ListaEmpleado.Items.Count)

                    'Crea Tabla de concepto
                    For i = 0 To ListaConcepto.Items.Count - 1
                        ' OpnSeleccionConcepto decides which concepts are used. When it is
                        ' checked, the selected ones are used; when it is not, the unselected ones
                        ' are. With five concepts and two selected, this gives two columns when
                        ' checked and three when unchecked.
                        If (ListaConcepto.GetSelected(i) = True And OpnSeleccionConcepto.Checked = True) Or _
                            (ListaConcepto.GetSelected(i) = False And OpnSeleccionConcepto.Checked = False) Then
                            TblConcepto.Add(ListaConcepto.Items(i))
                        End If
                    Next i

                    ' This loop pads the list so that indexes 0 to 5 always exist. The loop's end
                    ' is read once, so it adds Capacity - Count + 1 blanks: with four concepts, i
                    ' runs from 4 to 6 and adds three, leaving seven entries. With more than six
                    ' concepts the capacity has grown, and only the first six are printed.
                    For i = TblConcepto.Count To TblConcepto.Capacity
                        TblConcepto.Add("")
                    Next

                    'Creo Tabla seleccionando Empleado
                    For i = 0 To ListaEmpleado.Items.Count - 1
                        ' TblEmpleado keeps the selected employees in list order, which is the
                        ' order in which the six concept loops fill their lists.
                        If ListaEmpleado.GetSelected(i) Then
                            TblEmpleado.Add(ListaEmpleado.Items(i))
                        End If
                    Next i

                    'Logica con el primer concepto
                    For i = 0 To ListaEmpleado.Items.Count - 1
                        ' For the first column, each selected employee gets one Parcial query for
                        ' the chosen payroll, the Legajo cut from the employee text at its first
                        ' three-space run, and the concept name. Single quotes are doubled so that
                        ' the payroll and concept names stay inside their SQL literals.
                        If ListaEmpleado.GetSelected(i) Then
                            Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" + ListaSueldo.Text.Replace("'", "''") + "' " + _
                            "AND Legajo = " + ListaEmpleado.Items(i).ToString().Substring(0, InStr(ListaEmpleado.Items(i).ToString(), Space(3))) + " " + _
                            "AND Concepto = '" + TblConcepto(0).ToString().Replace("'", "''") + "'")

                            ' When no row matches, the placeholder "0" keeps the positions
                            ' aligned. Otherwise, only the first row's Resultado is kept, as text,
                            ' and added to the column total. A padded blank concept is queried
                            ' like any other.
                            If Variable.TTblSueldo.Rows.Count = 0 Then
                                TblResul.Add("0")
                            Else
                                With Variable.TTblSueldo.Rows.Item(0)
                                    TblResul.Add(.Item("Resultado").ToString())
                                    TotalBruto = TotalBruto + CType(.Item("Resultado").ToString(), Single)
                                End With
                            End If

                        End If
                    Next

                    'Logica con el segundo Concepto

                    For i = 0 To ListaEmpleado.Items.Count - 1
                        ' The second column is filled the same way, and its amounts are summed
                        ' into TotalAdicional.
                        If ListaEmpleado.GetSelected(i) Then
                            Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" + ListaSueldo.Text.Replace("'", "''") + "' " + _
                            "AND Legajo = " + ListaEmpleado.Items(i).ToString().Substring(0, InStr(ListaEmpleado.Items(i).ToString(), Space(3))) + " " + _
                            "AND Concepto = '" + TblConcepto(1).ToString().Replace("'", "''") + "'")

                            If Variable.TTblSueldo.Rows.Count = 0 Then
                                TblResul1.Add("0")
                            Else
                                With Variable.TTblSueldo.Rows.Item(0)
                                    TblResul1.Add(.Item("Resultado").ToString())
                                    TotalAdicional = TotalAdicional + CType(.Item("Resultado").ToString(), Single)
                                End With
                            End If

                        End If
                    Next

                    'Logica con el tercer Concepto

                    For i = 0 To ListaEmpleado.Items.Count - 1
                        ' The third column is filled the same way, and its amounts are summed into
                        ' TotalDeduccion.
                        If ListaEmpleado.GetSelected(i) Then
                            Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" + ListaSueldo.Text.Replace("'", "''") + "' " + _
                            "AND Legajo = " + ListaEmpleado.Items(i).ToString().Substring(0, InStr(ListaEmpleado.Items(i).ToString(), Space(3))) + " " + _
                            "AND Concepto = '" + TblConcepto(2).ToString().Replace("'", "''") + "'")

                            If Variable.TTblSueldo.Rows.Count = 0 Then
                                TblResul2.Add("0")
                            Else
                                With Variable.TTblSueldo.Rows.Item(0)
                                    TblResul2.Add(.Item("Resultado").ToString())
                                    TotalDeduccion = TotalDeduccion + CType(.Item("Resultado").ToString(), Single)
                                End With
                            End If

                        End If
                    Next

                    'Logica con el Cuarto Concepto

                    For i = 0 To ListaEmpleado.Items.Count - 1
                        ' The fourth column is filled the same way, and its amounts are summed
                        ' into TotalInvisible.
                        If ListaEmpleado.GetSelected(i) Then
                            Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" + ListaSueldo.Text.Replace("'", "''") + "' " + _
                            "AND Legajo = " + ListaEmpleado.Items(i).ToString().Substring(0, InStr(ListaEmpleado.Items(i).ToString(), Space(3))) + " " + _
                            "AND Concepto = '" + TblConcepto(3).ToString().Replace("'", "''") + "'")

                            If Variable.TTblSueldo.Rows.Count = 0 Then
                                TblResul3.Add("0")
                            Else
                                With Variable.TTblSueldo.Rows.Item(0)
                                    TblResul3.Add(.Item("Resultado").ToString())
                                    TotalInvisible = TotalInvisible + CType(.Item("Resultado").ToString(), Single)
                                End With
                            End If

                        End If
                    Next

                    'Logica con el Quinto Concepto

                    For i = 0 To ListaEmpleado.Items.Count - 1
                        ' The fifth column is filled the same way, and its amounts are summed into
                        ' TotalNeto.
                        If ListaEmpleado.GetSelected(i) Then
                            Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" + ListaSueldo.Text.Replace("'", "''") + "' " + _
                            "AND Legajo = " + ListaEmpleado.Items(i).ToString().Substring(0, InStr(ListaEmpleado.Items(i).ToString(), Space(3))) + " " + _
                            "AND Concepto = '" + TblConcepto(4).ToString().Replace("'", "''") + "'")

                            If Variable.TTblSueldo.Rows.Count = 0 Then
                                TblResul4.Add("0")
                            Else
                                With Variable.TTblSueldo.Rows.Item(0)
                                    TblResul4.Add(.Item("Resultado").ToString())
                                    TotalNeto = TotalNeto + CType(.Item("Resultado").ToString(), Single)
                                End With
                            End If

                        End If
                    Next

                    'Logica con el Sexto Concepto

                    For i = 0 To ListaEmpleado.Items.Count - 1
                        ' The sixth column is filled the same way, and its amounts are summed into
                        ' TotalSexto.
                        If ListaEmpleado.GetSelected(i) Then
                            Call Operacion.SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" + ListaSueldo.Text.Replace("'", "''") + "' " + _
                            "AND Legajo = " + ListaEmpleado.Items(i).ToString().Substring(0, InStr(ListaEmpleado.Items(i).ToString(), Space(3))) + " " + _
                            "AND Concepto = '" + TblConcepto(5).ToString().Replace("'", "''") + "'")

                            If Variable.TTblSueldo.Rows.Count = 0 Then
                                TblResul5.Add("0")
                            Else
                                With Variable.TTblSueldo.Rows.Item(0)
                                    TblResul5.Add(.Item("Resultado").ToString())
                                    TotalSexto = TotalSexto + CType(.Item("Resultado").ToString(), Single)
                                End With
                            End If

                        End If
                    Next


                    'Orden de inpresion
                    With TblExportacion
                        'Impresión del Sueldo
                        i = .Items.Count - 1
                        ' The first row names the payroll period, taken from ListaSueldo.Text.
                        .Items.Add("Período de pago :", i)
                        .Items(i + 1).SubItems.Add(ListaSueldo.Text.Trim())
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")
                        .Items(i + 1).SubItems.Add("")

                        Call SubImpresionEspacioExcel(TblExportacion)
                        Call SubImpresionLineaExcel(TblExportacion)

                        'Impresión de cabecera
                        i = .Items.Count - 1
                        ' The concept names become the column titles, and padded positions show as
                        ' empty headers.
                        .Items.Add("Conceptos :", i)
                        .Items(i + 1).SubItems.Add(TblConcepto(0).ToString())
                        .Items(i + 1).SubItems.Add(TblConcepto(1).ToString())
                        .Items(i + 1).SubItems.Add(TblConcepto(2).ToString())
                        .Items(i + 1).SubItems.Add(TblConcepto(3).ToString())
                        .Items(i + 1).SubItems.Add(TblConcepto(4).ToString())
                        .Items(i + 1).SubItems.Add(TblConcepto(5).ToString())
                        .Items(i + 1).SubItems.Add("")
                        Call SubImpresionLineaExcel(TblExportacion)

                        'Impresión de los detalles
                        Dim divisor As Integer = 0

                        ' The full employee list is walked again, but only selected items are
                        ' counted. For selected positions 0, 3 and 7, divisor takes the values 0,
                        ' 1 and 2 and indexes the parallel lists. This holds only if the selection
                        ' is the same as during the fill loops.
                        For i = 0 To ListaEmpleado.Items.Count - 1
                            If ListaEmpleado.GetSelected(i) Then
                                k = .Items.Count - 1
                                ' The row label is the Legajo part of the employee text, cut at
                                ' the same three-space run as in the queries.
                                .Items.Add(TblEmpleado(divisor).ToString().Substring(0, InStr(TblEmpleado(divisor).ToString(), Space(3))), k)
                                ' Each stored value, either "0" or a Resultado text, is formatted
                                ' with two decimals.
                                .Items(k + 1).SubItems.Add(FormatNumber(TblResul(divisor), 2))
                                .Items(k + 1).SubItems.Add(FormatNumber(TblResul1(divisor), 2))
                                .Items(k + 1).SubItems.Add(FormatNumber(TblResul2(divisor), 2))
                                .Items(k + 1).SubItems.Add(FormatNumber(TblResul3(divisor), 2))
                                .Items(k + 1).SubItems.Add(FormatNumber(TblResul4(divisor), 2))
                                .Items(k + 1).SubItems.Add(FormatNumber(TblResul5(divisor), 2))
                                .Items(k + 1).SubItems.Add("")
                                divisor = divisor + 1
                            End If
                        Next

                        ' The column totals are written in column order, so TotalInvisible falls
                        ' under the fourth concept and TotalNeto under the fifth.
                        Call SubImpresionLineaExcel(TblExportacion)
                        i = .Items.Count - 1
                        .Items.Add("Total de conceptos :", i)
                        .Items(i + 1).SubItems.Add(FormatNumber(TotalBruto, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotalAdicional, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotalDeduccion, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotalInvisible, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotalNeto, 2))
                        .Items(i + 1).SubItems.Add(FormatNumber(TotalSexto, 2))
                        .Items(i + 1).SubItems.Add("")

                    End With
                End If

            End With

            'Proceso de exportación a Excel
            Flag = FnExportarExcel(TblExportacion, ProgressBar, 1)

            'Final de animación de MousePointer
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()
            ' The cursor is reset after the timer has been restarted and the export call has
            ' returned.
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' The Catch restores the cursor and the timer as the normal path does, then shows the
            ' exception's message. Any rows already added stay in TblExportacion.
            Me.Cursor = Cursors.Default
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
