Partial Friend Class LSueldos
    Inherits System.Windows.Forms.Form

#Region " BOTON DE LISTADO COMPLETO"
    ''' <summary>
    ''' Builds the whole report as one string in InformacionImpresion, then opens a print preview or
    ''' a print dialog on PrintDocumento. The options decide the report. OpnTotal lists Resultado
    ''' rows grouped by payroll. Otherwise, with OpnTbl unchecked, Parcial concept rows are listed
    ''' grouped by payroll, by cost centre or by employee. With OpnTbl checked, a table of up to six
    ''' chosen concepts per selected employee is built. Each grouped listing reads rows in query
    ''' order and detects a group break by comparing a column with the previous row's value.
    ''' </summary>
    Private Sub BtnImprimirLista_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnImprimirLista.Click
        ' Centro, like Sueldo and Empleado below, holds the value of the group being printed.
        ' Headers and subtotals are triggered by comparing a row's column with these variables.
        ' They must therefore keep their values across loop passes, and they are reset only where
        ' a new outer group begins.
        Dim Centro As String = ""
        '---------------------------------------------------------------------
        '-Inicializacion de variables
        '---------------------------------------------------------------------
        Dim Condicion As String
        Dim Z As Integer
        ' After the listing loops, Empleado and Sueldo still hold the last employee and payroll
        ' seen, and the closing total lines print those values. The legajo used by the ChcTotal
        ' queries is also cut from Empleado's text.
        Dim Empleado As String
        Dim I As Integer
        Dim Sueldo As String = ""
        Empleado = ""
        '---------------------------------------------------------------------
        'Para acumuladores
        '---------------------------------------------------------------------
        Dim TotEmplBru As Single
        Dim TotEmplRem As Single
        Dim TotEmplDed As Single
        Dim TotEmplLiq As Single
        Dim TotEmplLin As Single
        Dim TotEmplRes As Single
        ' TotSueldoRes is added to in this method. TotSueldoBru is only passed to
        ' SubImpresionConcepto, SubUltimaLineaEmpleado and SubUltimaLineaSueldo, so any value it
        ' shows in a payroll total line comes through those calls.
        Dim TotSueldoBru As Single
        Dim TotSueldoRes As Single
        ' The TotCentroBru to TotCentroInv sums are used only by the cost-centre listing with
        ' ChcTotal checked. There they total the Resultado columns per centre and are cleared
        ' after each centre subtotal line.
        Dim TotCentroBru As Single
        Dim TotCentroRem As Single
        Dim TotCentroDed As Single
        Dim TotCentroLiq As Single
        Dim TotCentroInv As Single
        ' TotCentroLin and TotCentroRes belong to the cost-centre concept listing. TotCentroLin is
        ' only handed to SubImpresionConcepto and SubUltimaLineaCentro, while TotCentroRes is
        ' summed in this method from each Resultado.
        Dim TotCentroLin As Single
        Dim TotCentroRes As Single
        ' TotGralBru to TotGralInv collect every row of the two Resultado listings and are printed
        ' once, after the loop, in the "Totales generales" line.
        Dim TotGralBru As Single
        Dim TotGralAdi As Single
        Dim TotGralDed As Single
        Dim TotGralLiq As Single
        Dim TotGralInv As Single
        ' TotGralHis is never added to in this method. It gets a value only through
        ' SubImpresionConcepto and is printed as the first figure of the "Gran Total General"
        ' line, with TotGralRes as the second.
        Dim TotGralHis As Single
        Dim TotGralRes As Single
        ' subTotBru is passed to SubImpresionConcepto and SubUltimaLineaEmpleado and printed as
        ' the first figure of the employee total line; this method itself never adds to it.
        Dim subTotBru As Single
        ' TotConcepto1 to TotConcepto6 are the column totals of the concept table. Each sums only
        ' the values found in Parcial; the "0" placeholders for missing concepts add nothing.
        Dim TotConcepto1 As Single
        Dim TotConcepto2 As Single
        Dim TotConcepto3 As Single
        Dim TotConcepto4 As Single
        Dim TotConcepto5 As Single
        Dim TotConcepto6 As Single


        '---------------------------------------------------------------------
        'Inicializa todos los acumuladores
        '---------------------------------------------------------------------
        TotEmplRes = 0
        ' All accumulators start at zero. Only one report branch runs per click, so no branch
        ' needs to clear another's sums.
        subTotBru = 0
        TotSueldoRes = 0
        TotSueldoBru = 0
        TotCentroRes = 0
        TotCentroLin = 0
        TotGralRes = 0
        TotGralHis = 0

        TotEmplBru = 0
        TotEmplRem = 0
        TotEmplDed = 0
        TotEmplLiq = 0
        TotEmplLin = 0

        TotCentroBru = 0
        TotCentroRem = 0
        TotCentroDed = 0
        TotCentroLiq = 0
        TotCentroInv = 0

        TotGralBru = 0
        TotGralAdi = 0
        TotGralDed = 0
        TotGralLiq = 0
        TotGralInv = 0

        TotConcepto1 = 0
        TotConcepto2 = 0
        TotConcepto3 = 0
        TotConcepto4 = 0
        TotConcepto5 = 0
        TotConcepto6 = 0
        ' Condicion is completed by SubCondicionTbl or SubCondicionSueldoEmpleadoCentro and then
        ' appended after WHERE, so what they produce must be a full SQL predicate. The
        ' concept-table branch builds its own WHERE clauses and does not use it.
        Condicion = ""

        '---------------------------------------------------------------------
        'Llamada a las funciones de seleccion
        '---------------------------------------------------------------------
        Dim TblSueldo As DataRow, TblSueldoB As DataRow
        ' One list per concept column, each holding one value per selected employee.
        Dim J As Collections.ArrayList, L As Collections.ArrayList, M As Collections.ArrayList
        ' Q holds the selected employee entries as they appear in ListaEmpleado. The code expects
        ' their text to start with the legajo followed by a run of three spaces, then the name.
        Dim N As Collections.ArrayList, O As Collections.ArrayList, P As Collections.ArrayList, Q As Collections.ArrayList
        Dim Col As Collections.ArrayList
        ' Hb takes the Resultado row of one payroll for the ChcTotal summary. J1 to P1 each take
        ' the first Parcial row found for one concept and one employee.
        Dim Hb As DataRow, J1 As DataRow, L1 As DataRow, M1 As DataRow, N1 As DataRow, O1 As DataRow, P1 As DataRow
        ' Ximpresion shows the document on screen and Yimpresion lets the user choose a printer.
        ' Only one of the two is created per click, depending on ChcPrevisualizar.
        Dim Ximpresion As System.Windows.Forms.PrintPreviewDialog
        Dim Yimpresion As System.Windows.Forms.PrintDialog
        ' BloqueoActivo starts False. If an exception happens before the timer state is read, the
        ' Catch therefore does not start a timer that this method never stopped.
        Dim BloqueoActivo As Boolean = False

        Try
            ' Nothing is queried or printed unless the entered data passes
            ' FnVerificacionDatoCorrecto.
            If FnVerificacionDatoCorrecto() = True Then
                ' The wait cursor is set only after the input check passes. Both the normal path
                ' and the Catch set it back to Default.
                Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                ' The lock timer is stopped while the report is built and printed.
                BloqueoActivo = My.Forms.LanbeRen.TmrBloqueo.Enabled
                ' Only a running timer is stopped, and BloqueoActivo records that. The restart at
                ' the end therefore restores the state found here, and a timer that was already
                ' off stays off.
                If BloqueoActivo Then
                    My.Forms.LanbeRen.TmrBloqueo.Stop()
                End If

                ' OpnTotal chooses the Resultado listing: one line per employee and payroll with
                ' its Bruto, Adicional, Deduccion, Neto and Invisible amounts. Every other option
                ' reads concept rows or builds the concept table instead.
                If OpnTotal.Checked = True Then
                    ' SubCondicionTbl receives Condicion, and the query below appends the result
                    ' after WHERE.
                    SubCondicionTbl(Condicion)
                    ' The loop below detects a new payroll only when NombreSueldo differs from the
                    ' previous row. The ORDER BY must therefore keep rows of one payroll together,
                    ' or a payroll gets several headers and split subtotals.
                    SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE " & Condicion & " ORDER BY NombreSueldo, Legajo")
                    '------------------------------------------------------------------------------
                    'Imprime
                    '------------------------------------------------------------------------------
                    InformacionImpresion = ""
                    ' The row index lives in Variable.Ciclo, not a local, so it stays shared while
                    ' the loop runs.
                    For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                        ' Columns are read by name and turned into text with ToString, so a
                        ' database null becomes an empty string before FormatNumber or CSng sees
                        ' it.
                        TblSueldo = Variable.TTblSueldo.Rows(Variable.Ciclo)
                        ' Sueldo holds the payroll name of the previous row; a change starts a new
                        ' payroll header block.
                        If Sueldo <> TblSueldo("NombreSueldo").ToString Then
                            Sueldo = TblSueldo("NombreSueldo").ToString
                            ' Every appended line ends in vbCrLf followed by vbTab, so each
                            ' following printed line starts with a tab. The first line of the
                            ' report has no tab before it.
                            InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                            InformacionImpresion = InformacionImpresion & "Liquidación de sueldo : " & TblSueldo("NombreSueldo").ToString & vbCrLf & vbTab
                            ' After this blank line, each row prints the legajo right-aligned in 5
                            ' columns, 2 spaces and the surname padded to 22. Five amounts follow,
                            ' right-aligned in 12 columns and then 14 each, and Historico comes
                            ' last after 2 spaces.
                            InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                        End If
                        'Para imprimir
                        InformacionImpresion = InformacionImpresion _
                        & Space(5 - Len(TblSueldo("Legajo").ToString)) & TblSueldo("Legajo").ToString _
                        & Space(2) & TblSueldo("Apellido").ToString _
                        & Space(22 - Len(TblSueldo("Apellido").ToString)) _
                        & Space(12 - Len(FormatNumber(TblSueldo("Bruto").ToString, 2))) & FormatNumber(TblSueldo("Bruto").ToString, 2) _
                        & Space(14 - Len(FormatNumber(TblSueldo("Adicional").ToString, 2))) & FormatNumber(TblSueldo("Adicional").ToString, 2) _
                        & Space(14 - Len(FormatNumber(TblSueldo("Deduccion").ToString, 2))) & FormatNumber(TblSueldo("Deduccion").ToString, 2) _
                        & Space(14 - Len(FormatNumber(TblSueldo("Neto").ToString, 2))) & FormatNumber(TblSueldo("Neto").ToString, 2) _
                        & Space(14 - Len(FormatNumber(TblSueldo("Invisible").ToString, 2))) & FormatNumber(TblSueldo("Invisible").ToString, 2) _
                        & Space(2) & TblSueldo("Historico").ToString & vbCrLf & vbTab
                        ' In this branch the TotEmpl sums hold per-payroll totals, not
                        ' per-employee totals.
                        TotEmplBru = TotEmplBru + CSng(TblSueldo("Bruto").ToString)
                        TotEmplRem = TotEmplRem + CSng(TblSueldo("Adicional").ToString)
                        TotEmplDed = TotEmplDed + CSng(TblSueldo("Deduccion").ToString)
                        TotEmplLiq = TotEmplLiq + CSng(TblSueldo("Neto").ToString)
                        TotEmplLin = TotEmplLin + CSng(TblSueldo("Invisible").ToString)

                        ' Grand totals add every row once, independent of the payroll breaks.
                        TotGralBru = TotGralBru + CSng(TblSueldo("Bruto").ToString)
                        TotGralAdi = TotGralAdi + CSng(TblSueldo("Adicional").ToString)
                        TotGralDed = TotGralDed + CSng(TblSueldo("Deduccion").ToString)
                        TotGralLiq = TotGralLiq + CSng(TblSueldo("Neto").ToString)
                        TotGralInv = TotGralInv + CSng(TblSueldo("Invisible").ToString)

                        ' Look-ahead control break: the subtotal for a payroll is written after
                        ' its last row by peeking at the next row. On the last row this exits
                        ' early, so the block after the loop is what prints the final payroll
                        ' subtotal. Removing either part loses or repeats a subtotal.
                        If (Variable.Ciclo + 1) > Variable.TTblSueldo.Rows.Count - 1 Then
                            Exit For
                        End If
                        ' The next row is read only after the bound check above, so Rows(Ciclo +
                        ' 1) always lies inside the table.
                        TblSueldoB = Variable.TTblSueldo.Rows(Variable.Ciclo + 1)
                        ' Close the payroll block only when the next row belongs to another
                        ' payroll, so the subtotal sits under the last employee of the group.
                        If Sueldo <> TblSueldoB("NombreSueldo").ToString Then
                            '---------------------------------------------------------------------
                            'Para totales del sueldo
                            '---------------------------------------------------------------------
                            InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                            ' The label "Totales del Sueldo :      " is 26 characters and the
                            ' first figure is padded to 15, so it ends at column 41. That is where
                            ' a detail line's Bruto ends (5 + 2 + 22 + 12 = 41). The other figures
                            ' use the detail line's 14-column widths.
                            InformacionImpresion = InformacionImpresion _
                            & "Totales del Sueldo :      " _
                            & Space(15 - Len(FormatNumber(TotEmplBru, 2))) & FormatNumber(TotEmplBru, 2) _
                            & Space(14 - Len(FormatNumber(TotEmplRem, 2))) & FormatNumber(TotEmplRem, 2) _
                            & Space(14 - Len(FormatNumber(TotEmplDed, 2))) & FormatNumber(TotEmplDed, 2) _
                            & Space(14 - Len(FormatNumber(TotEmplLiq, 2))) & FormatNumber(TotEmplLiq, 2) _
                            & Space(14 - Len(FormatNumber(TotEmplLin, 2))) & FormatNumber(TotEmplLin, 2) & vbCrLf & vbTab
                            'Para acumuladores
                            TotEmplBru = 0
                            ' Clearing the five sums right after printing makes the next payroll
                            ' start from zero; the grand totals are not touched.
                            TotEmplRem = 0
                            TotEmplDed = 0
                            TotEmplLiq = 0
                            TotEmplLin = 0
                        End If

                    Next

                    '------------------------------------------------------------------------------
                    'Para acumular los totales
                    '------------------------------------------------------------------------------
                    '---------------------------------------------------------------------
                    'Para totales del sueldo
                    '---------------------------------------------------------------------
                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                    ' Here the padding is measured on FormatNumber with -1, which uses the
                    ' regional default number of decimals, while the figure is printed with 2. The
                    ' widths match the in-loop subtotal when that default is two decimals. With an
                    ' empty result set the loop does not run, and this line and the grand total
                    ' print zeros.
                    InformacionImpresion = InformacionImpresion _
                    & "Totales del Sueldo :      " _
                    & Space(15 - Len(FormatNumber(TotEmplBru, -1))) & FormatNumber(TotEmplBru, 2) _
                    & Space(14 - Len(FormatNumber(FormatNumber(TotEmplRem, -1), -1))) & FormatNumber(TotEmplRem, 2) _
                    & Space(14 - Len(FormatNumber(FormatNumber(TotEmplDed, -1), -1))) & FormatNumber(TotEmplDed, 2) _
                    & Space(14 - Len(FormatNumber(FormatNumber(TotEmplLiq, -1), -1))) & FormatNumber(TotEmplLiq, 2) _
                    & Space(14 - Len(FormatNumber(TotEmplLin, -1))) & FormatNumber(TotEmplLin, 2) & vbCrLf & vbTab
                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab

                    '------------------------------------------------------------------------------
                    'Para totales generales
                    '------------------------------------------------------------------------------

                    InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                    ' "Totales generales :       " is also 26 characters, so with the same 15 and
                    ' 14 widths the grand totals fall under the payroll subtotals.
                    InformacionImpresion = InformacionImpresion _
                    & "Totales generales :       " _
                    & Space(15 - Len(FormatNumber(TotGralBru, -1))) & FormatNumber(TotGralBru, 2) _
                    & Space(14 - Len(FormatNumber(TotGralAdi, -1))) & FormatNumber(TotGralAdi, 2) _
                    & Space(14 - Len(FormatNumber(TotGralDed, -1))) & FormatNumber(TotGralDed, 2) _
                    & Space(14 - Len(FormatNumber(TotGralLiq, -1))) & FormatNumber(TotGralLiq, 2) _
                    & Space(14 - Len(FormatNumber(TotGralInv, -1))) & FormatNumber(TotGralInv, 2) & vbCrLf & vbTab
                Else
                    ' With OpnTbl checked, the concept table is built instead of a detail listing.
                    If OpnTbl.Checked = False Then
                        ' SubCondicionSueldoEmpleadoCentro fills Condicion for the three concept
                        ' listings. Each branch below then picks its own query and ordering.
                        SubCondicionSueldoEmpleadoCentro(Condicion)
                        ' OpnSueldo groups by payroll and OpnCentro by cost centre; with neither,
                        ' the listing is grouped by employee.
                        If OpnSueldo.Checked = True Then
                            ' Grouped by payroll, then employee, then Orden, so concepts print in
                            ' their order within each employee.
                            SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " & Condicion & " ORDER BY NombreSueldo, Legajo, Orden")
                        Else
                            ' Only OpnCentro opens its rows through SubAbrirTblBDSueldoB, for its
                            ' joined queries. The loops afterwards still read Variable.TTblSueldo
                            ' in every branch.
                            If OpnCentro.Checked = True Then
                                ' With ChcTotal checked, the cost-centre listing reads Resultado
                                ' totals rather than Parcial concepts. Its loop then prints the
                                ' same columns as the OpnTotal listing.
                                If ChcTotal.Checked = True Then
                                    ' Rows come ordered by centre, then payroll, then legajo. The
                                    ' centre and payroll breaks in the loop below depend on that
                                    ' nesting. The join matches both Legajo and NombreSueldo, so
                                    ' each Resultado row takes the centre of its own payroll's
                                    ' Empleado row.
                                    SubAbrirTblBDSueldoB("SELECT  Resultado.NombreSueldo, Resultado.Legajo, Resultado.Nombre, Resultado.Apellido, Resultado.Bruto, Resultado.Adicional, Resultado.Deduccion, Resultado.Neto, Resultado.Invisible, Resultado.Historico, Empleado.CentroCosto FROM Empleado INNER JOIN Resultado ON (Empleado.Legajo = Resultado.Legajo) AND (Empleado.NombreSueldo = Resultado.NombreSueldo) WHERE " & Condicion & " ORDER BY Empleado.CentroCosto, Resultado.NombreSueldo, Resultado.Legajo")
                                Else
                                    ' LEFT JOIN from Empleado keeps employees that have no Parcial
                                    ' rows; their Parcial columns come back empty. The order is
                                    ' centre, then legajo, then payroll, then Orden, which is the
                                    ' nesting the header and last-line calls follow in that loop.
                                    SubAbrirTblBDSueldoB("SELECT Parcial.NombreSueldo, Parcial.Legajo, Parcial.Nombre, Parcial.Apellido, Parcial.Tipo, Parcial.Orden, Parcial.Concepto, Parcial.Multiplicador, Parcial.Resultado, Empleado.CentroCosto FROM Empleado LEFT JOIN Parcial ON (Empleado.Legajo = Parcial.Legajo) AND (Empleado.NombreSueldo = Parcial.NombreSueldo) WHERE " & Condicion & " ORDER BY Empleado.CentroCosto, Parcial.Legajo, Parcial.NombreSueldo, Parcial.Orden")
                                End If
                            Else
                                ' By employee: legajo first, so an employee's payrolls are listed
                                ' together.
                                SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " & Condicion & " ORDER BY Legajo, NombreSueldo, Orden")
                            End If
                        End If
                        '------------------------------------------------------------------------------
                        'Imprime
                        '------------------------------------------------------------------------------
                        InformacionImpresion = ""

                        ' Each concept listing follows the same cycle per row. The SubEncabezado
                        ' calls open headers, SubImpresionConcepto prints the concept, Resultado
                        ' is added to the sums, and the SubUltimaLinea calls close groups. These
                        ' calls receive the group variables and accumulators, so the totals
                        ' printed after each loop depend on what they leave in them.
                        If OpnSueldo.Checked = True Then
                            '------------------------------------------------------------------------------
                            'Imprime los conceptos
                            '------------------------------------------------------------------------------
                            For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                                TblSueldo = Variable.TTblSueldo.Rows(Variable.Ciclo)
                                ' Payroll header before employee header, matching ORDER BY
                                ' NombreSueldo, Legajo.
                                SubEncabezadoSueldo(Sueldo)
                                SubEncabezadoEmpleado(Empleado, Sueldo)
                                ' In this branch subTotBru, TotSueldoBru and TotGralHis receive
                                ' values only through SubImpresionConcepto; the method itself adds
                                ' nothing to them.
                                SubImpresionConcepto(subTotBru, TotSueldoBru, TotGralHis)

                                ' Each Parcial row's Resultado is added to the employee, payroll
                                ' and grand sums. CSng parses the text with the current culture,
                                ' and an empty value throws.
                                TotEmplRes = TotEmplRes + CSng(TblSueldo("Resultado").ToString)
                                ' The same Resultado goes into three levels at once. Clearing the
                                ' employee and payroll levels is left to the SubUltimaLinea calls
                                ' that follow.
                                TotSueldoRes = TotSueldoRes + CSng(TblSueldo("Resultado").ToString)
                                TotGralRes = TotGralRes + CSng(TblSueldo("Resultado").ToString)

                                ' Groups close innermost first: employee, then payroll, matching
                                ' ORDER BY NombreSueldo, Legajo. In the other two branches the
                                ' call order is reversed to match their own ORDER BY.
                                SubUltimaLineaEmpleado(subTotBru, TotEmplRes, Sueldo, Empleado, TotSueldoBru, TotSueldoRes)
                                SubUltimaLineaSueldo(TotSueldoBru, TotSueldoRes, Sueldo)
                            Next
                            ' Prints the totals of the last employee and payroll from what the
                            ' loop leaves in the accumulators.
                            InformacionImpresion = InformacionImpresion _
                            & "    _____________________________________________________________________________________________" & vbCrLf & vbTab
                            ' Every total line ends its first figure at column 71 and its second
                            ' at 83. Here 2 + 19 + 12 + 38 = 71 once the lengths of Sueldo and
                            ' Empleado are subtracted. Long names make the count negative and
                            ' Space throws.
                            InformacionImpresion = InformacionImpresion & "  " _
                            & "Total del Empleado " & Empleado & " del sueldo " & Sueldo _
                            & Space(38 - Len(Sueldo) - Len(Empleado) - Len(FormatNumber(subTotBru, -1))) & FormatNumber(subTotBru, 2) _
                            & Space(12 - Len(FormatNumber(TotEmplRes, -1))) & FormatNumber(TotEmplRes, 2) & vbCrLf & vbTab
                            ' Abro la base para tomar los componentes del
                            'sueldo bruto y dedcto
                            If ChcTotal.Checked = True Then
                                ' The legajo is taken from Empleado as the characters up to the
                                ' first three-space run, one trailing space included.
                                SubAbrirTblBDSueldo2("SELECT * FROM Resultado WHERE Legajo = " & Microsoft.VisualBasic.Left(Empleado, InStr(Empleado, Space(3))))
                                ' The row of the listed payroll is taken; with none, (0) throws,
                                ' and the Catch shows the message instead of a report.
                                Hb = Variable.TTblSueldo2.Select("NombreSueldo = '" & Replace(Sueldo, "'", "''") & "'")(0)
                                '------------------------------------------------------------------------------------------------------
                                InformacionImpresion = InformacionImpresion _
                                & "           ____________________________________________________________________________" & vbCrLf & vbTab
                                ' The five amounts of the Resultado row are printed here as
                                ' stored, through ToString, with no FormatNumber and no column
                                ' padding. Their width and number of decimals therefore vary with
                                ' the data.
                                InformacionImpresion = InformacionImpresion _
                                    & "  " _
                                    & "Total Bruto : " _
                                    & Hb("Bruto").ToString _
                                    & "        " _
                                    & "Total Adicional : " _
                                    & Hb("Adicional").ToString _
                                    & "         " _
                                    & "Total Deducción : " _
                                    & Hb("Deduccion").ToString _
                                    & vbCrLf & vbTab
                                ' The second summary line is indented by 17 spaces and carries
                                ' Neto and Invisible under the first line.
                                InformacionImpresion = InformacionImpresion _
                                    & "                 " _
                                    & "Total Neto : " _
                                    & Hb("Neto").ToString _
                                    & "         " _
                                    & "Total Invisible : " _
                                    & Hb("Invisible").ToString _
                                    & vbCrLf & vbTab
                                InformacionImpresion = InformacionImpresion _
                                    & "    _____________________________________________________________________________________________" & vbCrLf & vbTab
                                '------------------------------------------------------------------------------------------------------
                            End If


                            InformacionImpresion = InformacionImpresion & vbCrLf & vbTab

                            ' "Total General sueldo " is 21 characters, so 21 + 50 = 71, the same
                            ' end column as the other total lines.
                            InformacionImpresion = InformacionImpresion _
                            & "Total General sueldo " & Sueldo _
                            & Space(50 - Len(Sueldo) - Len(FormatNumber(TotSueldoBru, 2))) & FormatNumber(TotSueldoBru, 2) _
                            & Space(12 - Len(FormatNumber(TotSueldoRes, 2))) & FormatNumber(TotSueldoRes, 2) _
                            & vbCrLf & vbTab

                            'Imprime el gran total
                            InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                            ' The report closes with a separator and the grand total, placed after
                            ' the last payroll's total line.
                            InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                            ' "Gran Total General " is 19 characters, and 19 + 52 = 71. TotGralHis
                            ' and TotGralRes fill the two figure columns.
                            InformacionImpresion = InformacionImpresion _
                            & "Gran Total General " _
                            & Space(52 - Len(FormatNumber(TotGralHis, -1))) & FormatNumber(TotGralHis, 2) _
                            & Space(12 - Len(FormatNumber(TotGralRes, -1))) & FormatNumber(TotGralRes, 2) _
                            & vbCrLf & vbTab

                        Else
                            ' The cost-centre listing has two forms. With ChcTotal, it reads
                            ' joined Resultado rows and prints payroll and centre subtotals
                            ' directly in the loop. Otherwise it reads joined Parcial rows and
                            ' leaves group closing to the SubUltimaLinea calls.
                            If OpnCentro.Checked = True Then
                                If ChcTotal.Checked = True Then
                                    ' **************** ESTO SE USA CON EL CUENTAHS
                                    For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                                        TblSueldo = Variable.TTblSueldo.Rows(Variable.Ciclo)

                                        'Para total centro de costos
                                        If Centro <> TblSueldo("CentroCosto").ToString Then
                                            ' A new centre copies its name and prints a longer
                                            ' separator than the payroll one before the centre
                                            ' heading.
                                            Centro = TblSueldo("CentroCosto").ToString
                                            ' Clearing Sueldo forces the payroll header below to
                                            ' print on the first row of every centre. For example,
                                            ' payroll X spanning centres A and B gets its header
                                            ' once under A and again under B.
                                            Sueldo = ""
                                            InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab
                                            InformacionImpresion = InformacionImpresion & "Centro de costos : " & TblSueldo("CentroCosto").ToString & vbCrLf & vbTab
                                            InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                        End If

                                        'Para imprimir
                                        If Sueldo <> TblSueldo("NombreSueldo").ToString Then
                                            Sueldo = TblSueldo("NombreSueldo").ToString
                                            InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                                            InformacionImpresion = InformacionImpresion & "Liquidación de sueldo : " & TblSueldo("NombreSueldo").ToString & vbCrLf & vbTab
                                            InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                        End If



                                        ' For legajo 42 and a Bruto of 1234.5, with comma grouping
                                        ' and a point for decimals, the line starts with 3 spaces
                                        ' and "42" (5 columns), then 2 spaces and the surname
                                        ' padded to 22. Then come 4 spaces and "1,234.50" to fill
                                        ' 12. A legajo longer than 5, a surname longer than 22 or
                                        ' an amount wider than its column makes a Space count
                                        ' negative, which throws.
                                        InformacionImpresion = InformacionImpresion _
                                        & Space(5 - Len(TblSueldo("Legajo").ToString)) & TblSueldo("Legajo").ToString _
                                        & Space(2) & TblSueldo("Apellido").ToString _
                                        & Space(22 - Len(TblSueldo("Apellido").ToString)) _
                                        & Space(12 - Len(FormatNumber(TblSueldo("Bruto").ToString, 2))) & FormatNumber(TblSueldo("Bruto").ToString, 2) _
                                        & Space(14 - Len(FormatNumber(TblSueldo("Adicional").ToString, 2))) & FormatNumber(TblSueldo("Adicional").ToString, 2) _
                                        & Space(14 - Len(FormatNumber(TblSueldo("Deduccion").ToString, 2))) & FormatNumber(TblSueldo("Deduccion").ToString, 2) _
                                        & Space(14 - Len(FormatNumber(TblSueldo("Neto").ToString, 2))) & FormatNumber(TblSueldo("Neto").ToString, 2) _
                                        & Space(14 - Len(FormatNumber(TblSueldo("Invisible").ToString, 2))) & FormatNumber(TblSueldo("Invisible").ToString, 2) _
                                        & Space(2) & TblSueldo("Historico").ToString & vbCrLf & vbTab
                                        'Para acumuladores por empleado
                                        TotEmplBru = TotEmplBru + CSng(TblSueldo("Bruto").ToString)
                                        ' Here the TotEmpl sums are per payroll within a centre.
                                        ' They are cleared when either the payroll or the centre
                                        ' changes on the next row.
                                        TotEmplRem = TotEmplRem + CSng(TblSueldo("Adicional").ToString)
                                        TotEmplDed = TotEmplDed + CSng(TblSueldo("Deduccion").ToString)
                                        TotEmplLiq = TotEmplLiq + CSng(TblSueldo("Neto").ToString)
                                        TotEmplLin = TotEmplLin + CSng(TblSueldo("Invisible").ToString)
                                        'Para acumuladores por centro
                                        TotCentroBru = TotCentroBru + CSng(TblSueldo("Bruto").ToString)
                                        ' The centre sums run alongside and are cleared only after
                                        ' a centre subtotal, so they span every payroll of that
                                        ' centre.
                                        TotCentroRem = TotCentroRem + CSng(TblSueldo("Adicional").ToString)
                                        TotCentroDed = TotCentroDed + CSng(TblSueldo("Deduccion").ToString)
                                        TotCentroLiq = TotCentroLiq + CSng(TblSueldo("Neto").ToString)
                                        TotCentroInv = TotCentroInv + CSng(TblSueldo("Invisible").ToString)
                                        'Para acumulador general
                                        TotGralBru = TotGralBru + CSng(TblSueldo("Bruto").ToString)
                                        TotGralAdi = TotGralAdi + CSng(TblSueldo("Adicional").ToString)
                                        TotGralDed = TotGralDed + CSng(TblSueldo("Deduccion").ToString)
                                        TotGralLiq = TotGralLiq + CSng(TblSueldo("Neto").ToString)
                                        TotGralInv = TotGralInv + CSng(TblSueldo("Invisible").ToString)

                                        If (Variable.Ciclo + 1) > Variable.TTblSueldo.Rows.Count - 1 Then
                                            Exit For
                                        End If
                                        TblSueldoB = Variable.TTblSueldo.Rows(Variable.Ciclo + 1)
                                        ' The payroll subtotal is tested before the centre
                                        ' subtotal. When both change on the same next row, the
                                        ' inner (payroll) total prints first. A new centre also
                                        ' closes the payroll, whose header is printed again in it.
                                        If Sueldo <> TblSueldoB("NombreSueldo").ToString Or Centro <> TblSueldoB("CentroCosto").ToString Then
                                            '---------------------------------------------------------------------
                                            'Para totales del sueldo
                                            '---------------------------------------------------------------------
                                            InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                            ' Same layout as the payroll subtotal of the OpnTotal
                                            ' listing: the 26-character label plus 15 ends the
                                            ' first figure at column 41.
                                            InformacionImpresion = InformacionImpresion _
                                            & "Totales del Sueldo :      " _
                                            & Space(15 - Len(FormatNumber(TotEmplBru, 2))) & FormatNumber(TotEmplBru, 2) _
                                            & Space(14 - Len(FormatNumber(TotEmplRem, 2))) & FormatNumber(TotEmplRem, 2) _
                                            & Space(14 - Len(FormatNumber(TotEmplDed, 2))) & FormatNumber(TotEmplDed, 2) _
                                            & Space(14 - Len(FormatNumber(TotEmplLiq, 2))) & FormatNumber(TotEmplLiq, 2) _
                                            & Space(14 - Len(FormatNumber(TotEmplLin, 2))) & FormatNumber(TotEmplLin, 2) & vbCrLf & vbTab
                                            'Para acumuladores
                                            TotEmplBru = 0
                                            TotEmplRem = 0
                                            TotEmplDed = 0
                                            TotEmplLiq = 0
                                            TotEmplLin = 0
                                        End If
                                        ' Take rows A/X, A/Y and B/Y as centre/payroll. After the
                                        ' second row, the next row differs in centre, so payroll
                                        ' Y's subtotal prints first, then centre A's subtotal.
                                        ' Payroll Y then reopens under B.
                                        If Centro <> TblSueldoB("CentroCosto").ToString Then
                                            '---------------------------------------------------------------------
                                            'Para total centro de costos
                                            '---------------------------------------------------------------------
                                            InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                            ' "Totales del C. de costos :      " is 32 characters
                                            ' and the first figure is padded to 9, so it also ends
                                            ' at column 41 under the Bruto column.
                                            InformacionImpresion = InformacionImpresion _
                                            & "Totales del C. de costos :      " _
                                            & Space(9 - Len(FormatNumber(TotCentroBru, 2))) & FormatNumber(TotCentroBru, 2) _
                                            & Space(14 - Len(FormatNumber(TotCentroRem, 2))) & FormatNumber(TotCentroRem, 2) _
                                            & Space(14 - Len(FormatNumber(TotCentroDed, 2))) & FormatNumber(TotCentroDed, 2) _
                                            & Space(14 - Len(FormatNumber(TotCentroLiq, 2))) & FormatNumber(TotCentroLiq, 2) _
                                            & Space(14 - Len(FormatNumber(TotCentroInv, 2))) & FormatNumber(TotCentroInv, 2) & vbCrLf & vbTab
                                            'Para acumuladores
                                            TotCentroBru = 0
                                            TotCentroRem = 0
                                            TotCentroDed = 0
                                            TotCentroLiq = 0
                                            TotCentroInv = 0

                                        End If
                                    Next
                                    '------------------------------------------------------------------------------
                                    'Para acumular los totales
                                    '------------------------------------------------------------------------------
                                    '---------------------------------------------------------------------
                                    'Para totales del sueldo
                                    '---------------------------------------------------------------------
                                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                    ' The loop exits before looking past the last row, so the last
                                    ' payroll and centre are still open here. These two lines
                                    ' close them, and the grand totals follow. With no rows, all
                                    ' three lines print zeros.
                                    InformacionImpresion = InformacionImpresion _
                                    & "Totales del Sueldo :      " _
                                    & Space(15 - Len(FormatNumber(TotEmplBru, -1))) & FormatNumber(TotEmplBru, 2) _
                                    & Space(14 - Len(FormatNumber(FormatNumber(TotEmplRem, -1), -1))) & FormatNumber(TotEmplRem, 2) _
                                    & Space(14 - Len(FormatNumber(FormatNumber(TotEmplDed, -1), -1))) & FormatNumber(TotEmplDed, 2) _
                                    & Space(14 - Len(FormatNumber(FormatNumber(TotEmplLiq, -1), -1))) & FormatNumber(TotEmplLiq, 2) _
                                    & Space(14 - Len(FormatNumber(TotEmplLin, -1))) & FormatNumber(TotEmplLin, 2) & vbCrLf & vbTab
                                    '---------------------------------------------------------------------
                                    'Para total centro de costos
                                    '---------------------------------------------------------------------
                                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                    InformacionImpresion = InformacionImpresion _
                                    & "Totales del C. de costos :      " _
                                    & Space(9 - Len(FormatNumber(TotCentroBru, 2))) & FormatNumber(TotCentroBru, 2) _
                                    & Space(14 - Len(FormatNumber(TotCentroRem, 2))) & FormatNumber(TotCentroRem, 2) _
                                    & Space(14 - Len(FormatNumber(TotCentroDed, 2))) & FormatNumber(TotCentroDed, 2) _
                                    & Space(14 - Len(FormatNumber(TotCentroLiq, 2))) & FormatNumber(TotCentroLiq, 2) _
                                    & Space(14 - Len(FormatNumber(TotCentroInv, 2))) & FormatNumber(TotCentroInv, 2) & vbCrLf & vbTab
                                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                    '------------------------------------------------------------------------------
                                    'Para totales generales
                                    '------------------------------------------------------------------------------
                                    InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab
                                    ' The centre listing closes with the same longer separator
                                    ' that opens each centre heading, then the grand totals in the
                                    ' usual 26 + 15 layout.
                                    InformacionImpresion = InformacionImpresion _
                                    & "Totales generales :       " _
                                    & Space(15 - Len(FormatNumber(TotGralBru, -1))) & FormatNumber(TotGralBru, 2) _
                                    & Space(14 - Len(FormatNumber(TotGralAdi, -1))) & FormatNumber(TotGralAdi, 2) _
                                    & Space(14 - Len(FormatNumber(TotGralDed, -1))) & FormatNumber(TotGralDed, 2) _
                                    & Space(14 - Len(FormatNumber(TotGralLiq, -1))) & FormatNumber(TotGralLiq, 2) _
                                    & Space(14 - Len(FormatNumber(TotGralInv, -1))) & FormatNumber(TotGralInv, 2) & vbCrLf & vbTab

                                Else
                                    ' *************************esto se usa con el Mensual.
                                    For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                                        ' Headers open outer to inner: centre, then employee, then
                                        ' payroll, following the ORDER BY of this query.
                                        TblSueldo = Variable.TTblSueldo.Rows(Variable.Ciclo)
                                        'Para total centro de costos
                                        SubEncabezadoCentro(Centro)
                                        'Para imprimir
                                        SubEncabezadoEmpleado(Empleado, Sueldo)
                                        ' With the LEFT JOIN, an employee that has no Parcial rows
                                        ' yields one row whose Parcial columns are empty. If
                                        ' Condicion lets such a row through, the CSng additions
                                        ' below throw on the empty Resultado, and the Catch shows
                                        ' the message instead of a report.
                                        SubEncabezadoSueldo(Sueldo)
                                        ' In the centre branch the concept printer also receives
                                        ' TotCentroLin, which feeds the first figure of the centre
                                        ' total line.
                                        SubImpresionConcepto(subTotBru, TotSueldoBru, TotGralHis, TotCentroLin)
                                        'Para acumuladores por centro
                                        TotCentroRes = TotCentroRes + CSng(TblSueldo("Resultado").ToString)
                                        'Para acumuladores por empleado
                                        TotEmplRes = TotEmplRes + CSng(TblSueldo("Resultado").ToString)
                                        'Para acumuladores por sueldo
                                        TotSueldoRes = TotSueldoRes + CSng(TblSueldo("Resultado").ToString)
                                        'Para acumulador general
                                        TotGralRes = TotGralRes + CSng(TblSueldo("Resultado").ToString)
                                        '------------------------------------------------------------------------------
                                        'Acumula los totales
                                        '------------------------------------------------------------------------------
                                        SubUltimaLineaSueldo(TotSueldoBru, TotSueldoRes, Sueldo)
                                        ' Closing runs innermost first: payroll, then employee,
                                        ' then centre. This reverses the header order above and
                                        ' matches ORDER BY CentroCosto, Legajo, NombreSueldo.
                                        ' TotCentroLin and TotCentroRes go to SubUltimaLineaCentro
                                        ' as the two figures of the centre total.
                                        SubUltimaLineaEmpleado(subTotBru, TotEmplRes, Sueldo, Empleado, TotSueldoBru, TotSueldoRes)
                                        SubUltimaLineaCentro(TotCentroLin, TotCentroRes, Centro)

                                    Next
                                    '------------------------------------------------------------------------------
                                    'Awww listo los totales
                                    '------------------------------------------------------------------------------
                                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab

                                    ' The leading two spaces plus 21 plus 48 again give column 71.
                                    InformacionImpresion = InformacionImpresion _
                                    & "  " _
                                    & "Total General sueldo " & Sueldo _
                                    & Space(48 - Len(Sueldo) - Len(FormatNumber(TotSueldoBru, 2))) & FormatNumber(TotSueldoBru, 2) _
                                    & Space(12 - Len(FormatNumber(TotSueldoRes, 2))) & FormatNumber(TotSueldoRes, 2) _
                                    & vbCrLf & vbTab

                                    ' After the loop the final groups are closed from the inside
                                    ' out, as in the loop: the last payroll's total above, then
                                    ' the last employee's and the last centre's, then the grand
                                    ' total.
                                    InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                                    ' 19 + 52 = 71, the same end column as the payroll and grand
                                    ' total lines.
                                    InformacionImpresion = InformacionImpresion _
                                    & "Total del Empleado " & Empleado _
                                    & Space(52 - Len(Empleado) - Len(FormatNumber(subTotBru, 2))) & FormatNumber(subTotBru, 2) _
                                    & Space(12 - Len(FormatNumber(TotEmplRes, 2))) & FormatNumber(TotEmplRes, 2) & vbCrLf & vbTab

                                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab


                                    ' "Total General Centro de costo " is 30 characters, and 30 +
                                    ' 41 = 71.
                                    InformacionImpresion = InformacionImpresion _
                                    & "Total General Centro de costo " & Centro _
                                    & Space(41 - Len(Centro) - Len(FormatNumber(TotCentroLin, 2))) & FormatNumber(TotCentroLin, 2) _
                                    & Space(12 - Len(FormatNumber(TotCentroRes, 2))) & FormatNumber(TotCentroRes, 2) _
                                    & vbCrLf & vbTab

                                    'Imprime el gran total
                                    InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                    InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab
                                    ' As in the other concept listings, TotGralHis fills the first
                                    ' figure. The padding of TotGralRes is measured on its
                                    ' two-decimal form, the same form that is printed.
                                    InformacionImpresion = InformacionImpresion _
                                    & "Gran Total General " _
                                    & Space(52 - Len(FormatNumber(TotGralHis, -1))) & FormatNumber(TotGralHis, 2) _
                                    & Space(12 - Len(FormatNumber(TotGralRes, 2))) & FormatNumber(TotGralRes, 2) _
                                    & vbCrLf & vbTab
                                End If

                            Else
                                ' ********************* ESTO SE USA CON EL SIMPLE
                                For Variable.Ciclo = 0 To Variable.TTblSueldo.Rows.Count - 1
                                    TblSueldo = Variable.TTblSueldo.Rows(Variable.Ciclo)
                                    ' Employee header before payroll header, because this query
                                    ' orders by Legajo first. The closing calls below run in the
                                    ' reverse nesting.
                                    SubEncabezadoEmpleado(Empleado, Sueldo)
                                    SubEncabezadoSueldo(Sueldo)
                                    ' The simple listing passes no centre accumulator, so
                                    ' SubImpresionConcepto is called with three arguments, as in
                                    ' the payroll listing.
                                    SubImpresionConcepto(subTotBru, TotSueldoBru, TotGralHis)
                                    'Para acumuladores por empleado
                                    TotEmplRes = TotEmplRes + CSng(TblSueldo("Resultado").ToString)
                                    'Para acumuladores por sueldo
                                    TotSueldoRes = TotSueldoRes + CSng(TblSueldo("Resultado").ToString)
                                    'Para acumulador general
                                    TotGralRes = TotGralRes + CSng(TblSueldo("Resultado").ToString)
                                    '------------------------------------------------------------------------------
                                    'Acumula los totales
                                    '------------------------------------------------------------------------------
                                    SubUltimaLineaSueldo(TotSueldoBru, TotSueldoRes, Sueldo)
                                    ' Payroll closes before employee, matching ORDER BY Legajo,
                                    ' NombreSueldo, Orden, where payrolls nest inside each
                                    ' employee.
                                    SubUltimaLineaEmpleado(subTotBru, TotEmplRes, Sueldo, Empleado, TotSueldoBru, TotSueldoRes)
                                Next
                                '------------------------------------------------------------------------------
                                'Awww listo los totales
                                '------------------------------------------------------------------------------
                                InformacionImpresion = InformacionImpresion & vbCrLf & vbTab

                                ' Two spaces plus "Total General sueldo " (21 characters) plus 48
                                ' end the first figure at column 71, like the other total lines.
                                InformacionImpresion = InformacionImpresion _
                                & "  " _
                                & "Total General sueldo " & Sueldo _
                                & Space(48 - Len(Sueldo) - Len(FormatNumber(TotSueldoBru, 2))) & FormatNumber(TotSueldoBru, 2) _
                                & Space(12 - Len(FormatNumber(TotSueldoRes, 2))) & FormatNumber(TotSueldoRes, 2) _
                                & vbCrLf & vbTab

                                InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                                InformacionImpresion = InformacionImpresion _
                                & "Total del Empleado " & Empleado _
                                & Space(52 - Len(Empleado) - Len(FormatNumber(subTotBru, 2))) & FormatNumber(subTotBru, 2) _
                                & Space(12 - Len(FormatNumber(TotEmplRes, 2))) & FormatNumber(TotEmplRes, 2) & vbCrLf & vbTab

                                ' The ChcTotal summary covers only the last employee and payroll,
                                ' because Empleado and Sueldo still hold the values of the final
                                ' row.
                                If ChcTotal.Checked = True Then
                                    ' For an Empleado text of "17   X", InStr returns 3 and Left
                                    ' gives "17 ", so the query ends in "Legajo = 17 ". Without a
                                    ' run of three spaces, InStr returns 0 and Left gives no
                                    ' characters, leaving nothing after "Legajo =".
                                    SubAbrirTblBDSueldo2("SELECT * FROM Resultado WHERE Legajo = " & Microsoft.VisualBasic.Left(Empleado, InStr(Empleado, Space(3))))
                                    ' The filter runs on the DataTable already loaded, and (0)
                                    ' takes the first match. Quotes in Sueldo are doubled so the
                                    ' payroll name stays a single string literal in the Select
                                    ' expression.
                                    Hb = Variable.TTblSueldo2.Select("NombreSueldo = '" & Replace(Sueldo, "'", "''") & "'")(0)
                                    '------------------------------------------------------------------------------------------------------
                                    InformacionImpresion = InformacionImpresion _
                                    & "           ____________________________________________________________________________" & vbCrLf & vbTab
                                    ' Unlike the payroll listing, these amounts go through
                                    ' FormatNumber with two decimals, and this first line has no
                                    ' leading indent.
                                    InformacionImpresion = InformacionImpresion _
                                        & "Total Bruto : " _
                                        & FormatNumber(Hb("Bruto").ToString, 2) _
                                        & "        " _
                                        & "Total Adicional : " _
                                        & FormatNumber(Hb("Adicional").ToString, 2) _
                                        & "         " _
                                        & "Total Deducción : " _
                                        & FormatNumber(Hb("Deduccion").ToString, 2) _
                                        & vbCrLf & vbTab
                                    InformacionImpresion = InformacionImpresion _
                                        & "                 " _
                                        & "Total Neto : " _
                                        & FormatNumber(Hb("Neto").ToString, 2) _
                                        & "         " _
                                        & "Total Invisible : " _
                                        & FormatNumber(Hb("Invisible").ToString, 2) _
                                        & vbCrLf & vbTab
                                    InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                                    '------------------------------------------------------------------------------------------------------
                                End If
                                'Imprime el gran total
                                InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                                InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________" & vbCrLf & vbTab
                                InformacionImpresion = InformacionImpresion _
                                & "Gran Total General " _
                                & Space(52 - Len(FormatNumber(TotGralHis, -1))) & FormatNumber(TotGralHis, 2) _
                                & Space(12 - Len(FormatNumber(TotGralRes, 2))) & FormatNumber(TotGralRes, 2) _
                                & vbCrLf & vbTab
                            End If

                        End If

                    Else

                        '------------------------------------------------------------------------------
                        'Tabla de conceptos seleccionados por empleado
                        '------------------------------------------------------------------------------
                        J = New Collections.ArrayList(ListaEmpleado.Items.Count)
                        L = New Collections.ArrayList(ListaEmpleado.Items.Count)
                        M = New Collections.ArrayList(ListaEmpleado.Items.Count)
                        N = New Collections.ArrayList(ListaEmpleado.Items.Count)
                        O = New Collections.ArrayList(ListaEmpleado.Items.Count)
                        P = New Collections.ArrayList(ListaEmpleado.Items.Count)
                        ' Col holds the concept names used as column headings and as the filter of
                        ' each query below.
                        Col = New Collections.ArrayList(6)
                        ' Q gets the same capacity and, like the six value lists, one entry per
                        ' selected employee.
                        Q = New Collections.ArrayList(ListaEmpleado.Items.Count)

                        '------------------------------------------------------------------------------
                        'Para obtener los conceptos seleccionados
                        '------------------------------------------------------------------------------
                        For I = 0 To ListaConcepto.Items.Count - 1
                            ' And binds tighter than Or. A concept is taken when it is selected
                            ' and OpnSeleccionConcepto is checked, or when it is not selected and
                            ' the option is unchecked, which inverts the selection.
                            If ListaConcepto.GetSelected(I) And OpnSeleccionConcepto.Checked Or Not ListaConcepto.GetSelected(I) And Not OpnSeleccionConcepto.Checked Then
                                ' The list box item itself is added, so Col holds whatever object
                                ' ListaConcepto contains. Its ToString is what the queries and the
                                ' heading line use.
                                Col.Add(ListaConcepto.Items(I))
                            End If
                        Next
                        ' The For bound is evaluated once. With six or fewer concepts chosen, this
                        ' pads Col to seven entries so Col(0) to Col(5) always exist; for example,
                        ' 2 chosen gives 5 blank entries. Only the first six concepts are ever
                        ' printed.
                        For I = Col.Count To Col.Capacity
                            Col.Add("")
                        Next

                        '------------------------------------------------------------------------------
                        'Para seleccionar empleados
                        '------------------------------------------------------------------------------
                        For I = 0 To ListaEmpleado.Items.Count - 1
                            ' Q and each of J to P get exactly one entry per selected employee, in
                            ' list order. That is why index Z lines up name and figures in the
                            ' printed table.
                            If ListaEmpleado.GetSelected(I) Then
                                Q.Add(ListaEmpleado.Items(I))
                            End If
                        Next

                        ' Each selected employee gets one query per concept column, so with 10
                        ' selected employees the six loops run 60 queries. Each query replaces the
                        ' contents of Variable.TTblSueldo before its row count is checked. The
                        ' payroll comes from ListaSueldo.Text and the legajo is cut from the
                        ' employee entry as in the other branches.
                        For I = 0 To ListaEmpleado.Items.Count - 1
                            If ListaEmpleado.GetSelected(I) Then
                                ' Single quotes in the payroll and concept names are doubled so
                                ' they stay inside the SQL string literal.
                                SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " _
                                & "NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'" _
                                & " AND Legajo = " & Microsoft.VisualBasic.Left(ListaEmpleado.Items(I).ToString, InStr(ListaEmpleado.Items(I).ToString, Space(3))) _
                                & " AND Concepto = '" & Replace(Col(0).ToString, "'", "''") & "'")
                                ' A missing concept for an employee adds "0" instead of nothing,
                                ' so the column lists stay aligned with Q. Only the first matching
                                ' Parcial row is used.
                                If Variable.TTblSueldo.Rows.Count = 0 Then
                                    J.Add("0")
                                Else
                                    J1 = Variable.TTblSueldo.Rows(0)
                                    ' Values are stored as text and converted only when printed
                                    ' through FormatNumber, while the column total is summed at
                                    ' once with CSng.
                                    J.Add(J1("Resultado").ToString)
                                    TotConcepto1 = TotConcepto1 + CSng(J1("Resultado").ToString)
                                End If
                            End If
                        Next

                        ' The second to sixth loops repeat the first with Col(1) to Col(5),
                        ' filling L, M, N, O and P and their totals. Walking the employees in the
                        ' same order every time keeps all seven lists aligned.
                        For I = 0 To ListaEmpleado.Items.Count - 1
                            If ListaEmpleado.GetSelected(I) Then
                                SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " _
                                & "NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'" _
                                & " AND Legajo = " & Microsoft.VisualBasic.Left(ListaEmpleado.Items(I).ToString, InStr(ListaEmpleado.Items(I).ToString, Space(3))) _
                                & " AND Concepto = '" & Replace(Col(1).ToString, "'", "''") & "'")
                                If Variable.TTblSueldo.Rows.Count = 0 Then
                                    L.Add("0")
                                Else
                                    L1 = Variable.TTblSueldo.Rows(0)
                                    L.Add(L1("Resultado").ToString)
                                    TotConcepto2 = TotConcepto2 + CSng(L1("Resultado").ToString)
                                End If
                            End If
                        Next

                        For I = 0 To ListaEmpleado.Items.Count - 1
                            If ListaEmpleado.GetSelected(I) Then
                                SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " _
                                & "NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'" _
                                & " AND Legajo = " & Microsoft.VisualBasic.Left(ListaEmpleado.Items(I).ToString, InStr(ListaEmpleado.Items(I).ToString, Space(3))) _
                                & " AND Concepto = '" & Replace(Col(2).ToString, "'", "''") & "'")
                                If Variable.TTblSueldo.Rows.Count = 0 Then
                                    M.Add("0")
                                Else
                                    M1 = Variable.TTblSueldo.Rows(0)
                                    M.Add(M1("Resultado").ToString)
                                    TotConcepto3 = TotConcepto3 + CSng(M1("Resultado").ToString)
                                End If
                            End If
                        Next

                        For I = 0 To ListaEmpleado.Items.Count - 1
                            If ListaEmpleado.GetSelected(I) Then
                                SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " _
                                & "NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'" _
                                & " AND Legajo = " & Microsoft.VisualBasic.Left(ListaEmpleado.Items(I).ToString, InStr(ListaEmpleado.Items(I).ToString, Space(3))) _
                                & " AND Concepto = '" & Replace(Col(3).ToString, "'", "''") & "'")
                                If Variable.TTblSueldo.Rows.Count = 0 Then
                                    N.Add("0")
                                Else
                                    N1 = Variable.TTblSueldo.Rows(0)
                                    N.Add(N1("Resultado").ToString)
                                    TotConcepto4 = TotConcepto4 + CSng(N1("Resultado").ToString)
                                End If
                            End If
                        Next

                        For I = 0 To ListaEmpleado.Items.Count - 1
                            If ListaEmpleado.GetSelected(I) Then
                                SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " _
                                & "NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'" _
                                & " AND Legajo = " & Microsoft.VisualBasic.Left(ListaEmpleado.Items(I).ToString, InStr(ListaEmpleado.Items(I).ToString, Space(3))) _
                                & " AND Concepto = '" & Replace(Col(4).ToString, "'", "''") & "'")
                                If Variable.TTblSueldo.Rows.Count = 0 Then
                                    O.Add("0")
                                Else
                                    O1 = Variable.TTblSueldo.Rows(0)
                                    O.Add(O1("Resultado").ToString)
                                    TotConcepto5 = TotConcepto5 + CSng(O1("Resultado").ToString)
                                End If
                            End If
                        Next

                        For I = 0 To ListaEmpleado.Items.Count - 1
                            If ListaEmpleado.GetSelected(I) Then
                                SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE " _
                                & "NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'" _
                                & " AND Legajo = " & Microsoft.VisualBasic.Left(ListaEmpleado.Items(I).ToString, InStr(ListaEmpleado.Items(I).ToString, Space(3))) _
                                & " AND Concepto = '" & Replace(Col(5).ToString, "'", "''") & "'")
                                If Variable.TTblSueldo.Rows.Count = 0 Then
                                    P.Add("0")
                                Else
                                    P1 = Variable.TTblSueldo.Rows(0)
                                    P.Add(P1("Resultado").ToString)
                                    TotConcepto6 = TotConcepto6 + CSng(P1("Resultado").ToString)
                                End If
                            End If
                        Next
                        '------------------------------------------------------------------------------
                        'Imprime la tabla
                        '------------------------------------------------------------------------------
                        InformacionImpresion = "Período de pago : " & ListaSueldo.Text
                        ' The table report starts afresh, because the line above assigns
                        ' InformacionImpresion rather than appending. Its first line is the
                        ' payroll period taken from ListaSueldo.Text.
                        InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
                        InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab

                        ' The headings are only separated by two spaces, not padded, so they do
                        ' not line up with the figure columns.
                        InformacionImpresion = InformacionImpresion _
                        & "Conceptos : " & Col(0).ToString & Space(2) & Col(1).ToString & Space(2) & Col(2).ToString & Space(2) & Col(3).ToString & Space(2) & Col(4).ToString & Space(2) & Col(5).ToString & vbCrLf & vbTab
                        InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab

                        ' Z restarts at zero before the rows, because Q and J to P were filled
                        ' from index zero in the same selected order.
                        Z = 0
                        For I = 0 To ListaEmpleado.Items.Count - 1
                            If ListaEmpleado.GetSelected(I) Then
                                ' The row label is Q(Z) cut at the first two-space run found from
                                ' two characters past where the three-space run starts. For "17
                                ' X Y  W", the three-space run starts at 3, the search starts at 5
                                ' and finds two spaces at 9, so Left keeps "17   X Y ". Label and
                                ' first figure together fill 32 columns, then each figure takes
                                ' 14.
                                InformacionImpresion = InformacionImpresion _
                                & Microsoft.VisualBasic.Left(Q(Z), InStr(InStr(Q(Z).ToString, Space(3)) + 2, Q(Z), Space(2))) _
                                & Space(32 - Len(Microsoft.VisualBasic.Left(Q(Z), InStr(InStr(Q(Z).ToString, Space(3)) + 2, Q(Z), Space(2)))) - Len(FormatNumber(J(Z), 2))) _
                                & FormatNumber(J(Z), 2) & Space(14 - Len(FormatNumber(L(Z), -1))) & FormatNumber(L(Z), 2) _
                                & Space(14 - Len(FormatNumber(M(Z), -1))) & FormatNumber(M(Z), 2) & Space(14 - Len(FormatNumber(N(Z), -1))) & FormatNumber(N(Z), 2) _
                                & Space(14 - Len(FormatNumber(O(Z), -1))) & FormatNumber(O(Z), 2) & Space(14 - Len(FormatNumber(P(Z), -1))) & FormatNumber(P(Z), 2) & vbCrLf & vbTab
                                Z = Z + 1
                            End If
                        Next
                        InformacionImpresion = InformacionImpresion & "_______________________________________________________________________________________________________________" & vbCrLf & vbTab
                        ' "Total de conceptos :" is 20 characters, and 20 + 12 = 32 puts the first
                        ' total under the first figure of each row.
                        InformacionImpresion = InformacionImpresion _
                        & "Total de conceptos :" & Space(12 - Len(FormatNumber(TotConcepto1, -1))) & FormatNumber(TotConcepto1, 2) _
                        & Space(14 - Len(FormatNumber(TotConcepto2, -1))) & FormatNumber(TotConcepto2, 2) _
                        & Space(14 - Len(FormatNumber(TotConcepto3, -1))) & FormatNumber(TotConcepto3, 2) _
                        & Space(14 - Len(FormatNumber(TotConcepto4, -1))) & FormatNumber(TotConcepto4, 2) _
                        & Space(14 - Len(FormatNumber(TotConcepto5, -1))) & FormatNumber(TotConcepto5, 2) _
                        & Space(14 - Len(FormatNumber(TotConcepto6, -1))) & FormatNumber(TotConcepto6, 2) _
                        & vbCrLf & vbTab

                    End If

                End If
                ' ChcPrevisualizar chooses between an on-screen preview and printing through the
                ' print dialog; both use the same PrintDocumento.
                If ChcPrevisualizar.Checked = True Then
                    Ximpresion = New System.Windows.Forms.PrintPreviewDialog
                    With Ximpresion
                        .Document = PrintDocumento 'Documento a enviar
                        .Text = "TelteRix LanbeRen 2010"
                        'Cargamos el icono de la aplicacion
                        .Icon = New Icon(System.Windows.Forms.Application.StartupPath & "\TelteRix.ico")
                        ' ShowDialog is modal, so the lines after it run only once the preview
                        ' window has been closed.
                        .ShowDialog()
                        ' Mono keeps the preview's controller on the document: put the standard one back.
                        .Document.PrintController = New StandardPrintController
                        ' The icon is disposed first and then the dialog, and both are released
                        ' before the timer is restarted.
                        .Icon.Dispose()
                        .Dispose()
                    End With
                Else
                    Yimpresion = New System.Windows.Forms.PrintDialog
                    With Yimpresion
                        .Document = PrintDocumento
                        ' Lets the user pick a page range in the dialog.
                        .AllowSomePages = True
                        ' Printing happens only on OK; cancelling the dialog sends nothing to the
                        ' printer.
                        If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                            ' Print runs synchronously with the settings the dialog left on
                            ' PrintDocumento, including any page range chosen there.
                            PrintDocumento.Print()
                        End If
                        .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                    End With
                End If
                ' The timer is restarted only if it was running before, and only after the dialog
                ' has closed, so it stays stopped through the whole preview or print.
                If BloqueoActivo Then
                    My.Forms.LanbeRen.TmrBloqueo.Start()
                End If
                ' The cursor is also reset in the Catch, so it does not stay as a wait cursor
                ' after an error.
                Me.Cursor = System.Windows.Forms.Cursors.Default
            End If

        Catch ex As Exception
            ' Detecta el error en la ejecución
            Me.Cursor = System.Windows.Forms.Cursors.Default
            ' If the exception came after the timer was stopped, this restarts it; BloqueoActivo
            ' is True only in that case.
            If BloqueoActivo Then My.Forms.LanbeRen.TmrBloqueo.Start()
            ' Any failure while building or printing, such as a negative Space count, an
            ' unparsable amount or a missing row, ends here with the message and no report.
            System.Windows.Forms.MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
End Class
