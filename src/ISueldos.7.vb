' Builds the text of the pay receipts for the selected payroll run and sends it to a print preview
' or the printer. It also handles page setup and a status-bar hint. BtnRecibos_Click loads the
' header and employee tables. For each employee it then loads the concept, totals and basic-pay
' tables and appends two copies of the receipt to the shared InformacionImpresion string, one for
' each signature. Both click handlers share PrintDocumento2R. The paper chosen in
' BtnCImpresionR_Click decides, on the next receipt run, the concept limit used by the
' two-per-sheet layout.
Partial Friend Class ISueldos
    Inherits System.Windows.Forms.Form

#Region "Declaraciones"

#Region "Variables, Fuentes"

#End Region

#Region "Controles"

#End Region

#End Region

    ''' <summary>
    ''' Any exception from loading or formatting ends in the Catch below, which restores the cursor
    ''' and shows the message. This includes a table read through Rows(0) that has no rows. A
    ''' failure before the dialogs means no dialog opens.
    ''' </summary>
    Private Sub BtnRecibos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRecibos.Click

        Try
            Me.Cursor = Cursors.WaitCursor


            ' Three branches pick the payroll run. Demo state always shows the fixed demo run.
            ' Evaluation mode shows the selected run only when FnDiasPrueba returns 1 to 64 for
            ' both the payment date and the period date. Every other state uses ListaSueldo.Text.
            If EstadoPrograma = "Demo" Then
                MsgBox("Disculpe, en ""estado Demo"" no se actualizará el reporte. Se visualizarán los recibos de la liquidación Demo.", MsgBoxStyle.Information)
                SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '1º ENERO 2006'")
                SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '1º ENERO 2006'")

            ElseIf Evaluacion Then


                ' CType to Date throws on date text it cannot parse, so such input lands in the
                ' Catch rather than in the demo fallback.
                If FnDiasPrueba(CType(TexFecha.Text, Date)) <= 0 Or FnDiasPrueba(CType(TexFecha.Text, Date)) > 64 _
                Or FnDiasPrueba(CType(TexFechaPeriodo.Text, Date)) <= 0 _
                Or FnDiasPrueba(CType(TexFechaPeriodo.Text, Date)) > 64 Then

                    MsgBox("Disculpe, la fecha de pago y/o período de pago está fuera del rango permitido para el ""estado Profesional modo prueba"". Se visualizará el libro de la liquidación Demo.", MsgBoxStyle.Information)
                    SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '1º ENERO 2006'")
                    SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '1º ENERO 2006'")

                Else
                    ' Single quotes in the run name are doubled so the name stays one SQL string
                    ' literal; a name O'X becomes 'O''X'.
                    SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "'")
                    SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "'")
                End If

            Else
                SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "'")
                SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "'")
            End If


            ' Reset on each click so a limit from an earlier run on different paper never carries
            ' over. It stays 0 when Chc2Recibos is unchecked.
            GlbCantidadConceptosTope = 0

            ' Creo un Objeto DataRow y lo completo con la primera fila de la tabla 
            Dim TFilaSueldo2 As DataRow = TTblSueldo2.Rows(0)

            ' Busco el aspecto del cuadro impreso

            InformacionImpresion = Chr(13) + Chr(10) + Chr(9)

            ' Opción 2 recibos en una hoja

            If Chc2Recibos.Checked Then
                ' Legal and Oficio paper get a limit of 17 concepts and any other paper gets 7.
                ' The test compares the exact PaperName text, so any other spelling falls into the
                ' 7 branch.
                If PrintDocumento2R.DefaultPageSettings.PaperSize.PaperName = "Legal" _
                Or PrintDocumento2R.DefaultPageSettings.PaperSize.PaperName = "Oficio" Then
                    ' 2 recibos
                    GlbCantidadConceptosTope = 17
                Else
                    ' 1 recibo
                    GlbCantidadConceptosTope = 7
                End If
            End If

            ' One pass per employee row. Ciclo also indexes Conceptos, so that array needs at
            ' least as many slots as TTblSueldo has rows.
            For Ciclo = 0 To TTblSueldo.Rows.Count - 1

                Dim TFilaSueldo As DataRow = TTblSueldo.Rows(Ciclo)

                ' Para insertar los 2 recibos en una hoja
                For x As Integer = 1 To 2  ' se ejecuta dos veces uno para el empleado y otro para el empleador

                    ' The per-employee tables are reloaded on each of the two passes of x, so both
                    ' copies read the same data. Only Demo state reads the demo run here; every
                    ' other state queries by ListaSueldo.Text. Legajo is joined without quotes, so
                    ' it is compared as a number.
                    If EstadoPrograma = "Demo" Then
                        SubAbrirTblBDSueldo3("SELECT * FROM Parcial WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " & TFilaSueldo("Legajo").ToString & " ORDER BY Orden")
                        SubAbrirTblBDSueldo4("SELECT * FROM Resultado WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " & TFilaSueldo("Legajo").ToString)
                        SubAbrirTblBDSueldo6("SELECT * FROM Parcial WHERE NombreSueldo = '1º ENERO 2006' AND Tipo <> 'FI' AND Legajo = " & TFilaSueldo("Legajo").ToString)

                        ' The basic-pay lookup runs only when the employee has a
                        ' RemuneracionAsignada concept. Otherwise TTblSueldo5 is not reloaded, and
                        ' the Cargo line below does not read it in that case either.
                        If TFilaSueldo("RemuneracionAsignada").ToString <> "" Then
                            SubAbrirTblBDSueldo5("SELECT NombreSueldo, Concepto, Legajo, Tipo, Multiplicador, Resultado FROM Parcial WHERE NombreSueldo = '1º ENERO 2006' AND Concepto = '" & TFilaSueldo("RemuneracionAsignada").ToString.Replace("'", "''") & "' AND Legajo = " & TFilaSueldo("Legajo").ToString & " ORDER BY Orden")
                        End If

                    Else
                        SubAbrirTblBDSueldo3("SELECT * FROM Parcial WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "' AND Legajo = " & TFilaSueldo("Legajo").ToString & " ORDER BY Orden")
                        SubAbrirTblBDSueldo4("SELECT * FROM Resultado WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "' AND Legajo = " & TFilaSueldo("Legajo").ToString)
                        SubAbrirTblBDSueldo6("SELECT * FROM Parcial WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "' AND Tipo <> 'FI' AND Legajo = " & TFilaSueldo("Legajo").ToString)

                        If TFilaSueldo("RemuneracionAsignada").ToString <> "" Then
                            SubAbrirTblBDSueldo5("SELECT NombreSueldo, Concepto, Legajo, Tipo, Multiplicador, Resultado FROM Parcial WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "' AND Concepto = '" & TFilaSueldo("RemuneracionAsignada").ToString.Replace("'", "''") & "' AND Legajo = " & TFilaSueldo("Legajo").ToString & " ORDER BY Orden")
                        End If

                    End If

                    ' Para insertar 2 recibos en una hoja
                    Conceptos(Ciclo) = TTblSueldo6.Rows.Count

                    ' Conceptos(Ciclo) counts this employee's Parcial rows whose Tipo is not FI. A
                    ' blank line goes before the employer copy only when the two-per-sheet option
                    ' is on and that count is within the limit. For example, 12 concepts on Legal
                    ' (limit 17) get the line, but on other paper (limit 7) they do not.
                    If Chc2Recibos.Checked = True AndAlso (x = 2 And Conceptos(Ciclo) <= GlbCantidadConceptosTope) Then
                        InformacionImpresion = InformacionImpresion + Chr(13) + Chr(10) + Chr(9)
                    End If
                    'Fin Para insertar 2 recibos en una hoja

                    InformacionImpresion = InformacionImpresion & "RECIBO DE HABERES - Ley Nº 20.744 - Empresa :  " & TFilaSueldo2("Empleador").ToString & "" & Chr(13) + Chr(10) + Chr(9)
                    InformacionImpresion = InformacionImpresion & "Domicilio :  " & TFilaSueldo2("Domicilio").ToString & "" & Chr(13) + Chr(10) + Chr(9)


                    ' Header fields are laid out in fixed-width columns by padding each value with
                    ' Space(width - length): 22 columns for DocEmpleador1, 17 for CUIT and 22 for
                    ' DocEmpleador2. For example, a 13-character CUIT gets 4 spaces, so the next
                    ' field starts 17 columns after the CUIT begins.
                    Me.InformacionImpresion = InformacionImpresion & TFilaSueldo2("DocEmpleador1").ToString & Space(22 - Len(TFilaSueldo2("DocEmpleador1").ToString)) & TFilaSueldo2("CUIT").ToString & Space(17 - Len(TFilaSueldo2("CUIT").ToString)) & TFilaSueldo2("DocEmpleador2").ToString & Space(22 - Len(TFilaSueldo2("DocEmpleador2").ToString)) & TFilaSueldo2("Inscripcion").ToString & "" & Chr(13) + Chr(10) + Chr(9)
                    ' An empty FechaDeposito prints no date but keeps the same 14-column gap, so
                    ' DocEmpleador3 and Caja stay aligned with the dated form. FormatDateTime
                    ' could not convert the empty text to a date.
                    If TFilaSueldo2("FechaDeposito").ToString <> "" Then
                        Me.InformacionImpresion = InformacionImpresion & "Fecha último depósito :  " & FormatDateTime(TFilaSueldo2("FechaDeposito").ToString, DateFormat.ShortDate) & Space(14 - Len(FormatDateTime(TFilaSueldo2("FechaDeposito").ToString, DateFormat.ShortDate))) & TFilaSueldo2("DocEmpleador3").ToString & Space(22 - Len(TFilaSueldo2("DocEmpleador3").ToString)) & TFilaSueldo2("Caja").ToString & "" & Chr(13) + Chr(10) + Chr(9)

                    Else
                        Me.InformacionImpresion = InformacionImpresion & "Fecha último depósito :  " & Space(14) & TFilaSueldo2("DocEmpleador3").ToString & Space(22 - Len(TFilaSueldo2("DocEmpleador3").ToString)) & TFilaSueldo2("Caja").ToString & "" & Chr(13) + Chr(10) + Chr(9)

                    End If

                    Me.InformacionImpresion = InformacionImpresion & "Período :  " & TFilaSueldo2("PeriodoDeposito").ToString & Space(26 - TFilaSueldo2("PeriodoDeposito").ToString.Length) & "  Banco :  " & TFilaSueldo2("BancoDeposito").ToString & "" & Chr(13) + Chr(10) + Chr(9)
                    Me.InformacionImpresion = InformacionImpresion & "Legajo :  " & TFilaSueldo("Legajo").ToString & Space(7 - Len(TFilaSueldo("Legajo").ToString)) & "Nombre :  " & TFilaSueldo("Nombre").ToString & "" & Chr(13) + Chr(10) + Chr(9)
                    ' Categoria and DocEmpleadoA are trimmed both for printing and for measuring,
                    ' so their padding counts only visible characters.
                    Me.InformacionImpresion = InformacionImpresion & "Ingreso :  " & FormatDateTime(TFilaSueldo("IngresoDerecho").ToString, DateFormat.ShortDate) & Space(12 - Len(FormatDateTime(TFilaSueldo("IngresoDerecho").ToString, DateFormat.ShortDate))) & "Categoría :  " & TFilaSueldo("Categoria").ToString.Trim & Space(23 - Len(TFilaSueldo("Categoria").ToString.Trim)) & TFilaSueldo2("DocEmpleadoA").ToString.Trim & Space(9 - Len(TFilaSueldo2("DocEmpleadoA").ToString.Trim)) & TFilaSueldo("CUIL").ToString.Trim & "" & Chr(13) + Chr(10) + Chr(9)

                    ' The Básico value appears only when a RemuneracionAsignada concept exists and
                    ' a matching Parcial row was found. Otherwise the label is printed with
                    ' nothing after it.
                    If TFilaSueldo("RemuneracionAsignada").ToString <> "" Then

                        If TTblSueldo5.Rows.Count = 0 Then
                            Me.InformacionImpresion = InformacionImpresion & "Cargo :  " & TFilaSueldo("Cargo").ToString & Space(23 - Len(TFilaSueldo("Cargo").ToString)) & "Sector :  " & TFilaSueldo("Sector").ToString & Space(22 - TFilaSueldo("Sector").ToString.Length) & "Básico :" & Chr(13) + Chr(10) + Chr(9)

                        Else

                            Dim TFilaSueldo5 As DataRow = TTblSueldo5.Rows(0)

                            ' For FH and FM rows the printed basic is Resultado divided by
                            ' Multiplicador; Resultado 15000 with Multiplicador 30 prints 500 with
                            ' two decimals. Every other Tipo prints Resultado directly.
                            If TFilaSueldo5("Tipo").ToString = "FH" Or TFilaSueldo5("Tipo").ToString = "FM" Then
                                Dim NumeroAuxiliar1 As Single
                                ' Val reads a period as the decimal separator whatever the
                                ' culture, and returns 0 for text it cannot read. Because this is
                                ' a Double division, a Multiplicador of 0 gives Infinity or NaN
                                ' instead of throwing. The quotient is then narrowed to Single,
                                ' which keeps about seven significant digits.
                                NumeroAuxiliar1 = Val(FnFormulaNumeroComaPorPunto(TFilaSueldo5("Resultado").ToString)) / Val(FnFormulaNumeroComaPorPunto(TFilaSueldo5("Multiplicador").ToString))
                                Me.InformacionImpresion = InformacionImpresion & "Cargo :  " & TFilaSueldo("Cargo").ToString & Space(23 - Len(TFilaSueldo("Cargo").ToString)) & "Sector :  " & TFilaSueldo("Sector").ToString & Space(22 - TFilaSueldo("Sector").ToString.Length) & "Básico :  " & FormatNumber(NumeroAuxiliar1, 2) & Chr(13) + Chr(10) + Chr(9)
                            Else
                                Me.InformacionImpresion = InformacionImpresion & "Cargo :  " & TFilaSueldo("Cargo").ToString & Space(23 - Len(TFilaSueldo("Cargo").ToString)) & "Sector :  " & TFilaSueldo("Sector").ToString & Space(22 - TFilaSueldo("Sector").ToString.Length) & "Básico :  " & FormatNumber(TFilaSueldo5("Resultado").ToString, 2) & Chr(13) + Chr(10) + Chr(9)
                            End If

                        End If
                    Else
                        Me.InformacionImpresion = InformacionImpresion & "Cargo :  " & TFilaSueldo("Cargo").ToString & Space(23 - Len(TFilaSueldo("Cargo").ToString)) & "Sector :  " & TFilaSueldo("Sector").ToString & Space(22 - TFilaSueldo("Sector").ToString.Length) & "Básico :" & Chr(13) + Chr(10) + Chr(9)

                    End If

                    InformacionImpresion = InformacionImpresion & "Período de pago :  " & TFilaSueldo2("NombreSueldo").ToString & "" & Chr(13) + Chr(10) + Chr(9)

                    InformacionImpresion = InformacionImpresion & "" & Chr(13) + Chr(10) + Chr(9)
                    ' The header column titles end at positions 19, 32, 46, 59 and 71. The concept
                    ' amounts below end at 34, 47, 59 and 71.
                    InformacionImpresion = InformacionImpresion & "           Concepto       Unidad  R. Retención    R. Exenta   Descuento" & Chr(13) + Chr(10) + Chr(9)
                    InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________" & Chr(13) + Chr(10) + Chr(9)


                    ' Los empleados (parciales) obligados a cargar datos en el libro de sueldos,
                    ' no tienen la Letra porque el calculo se hace de a uno,
                    ' por lo tanto, la consulta sobre la Tabla Parcial solo trae el legajo empleado,
                    ' pero no la letra.

                    Dim TFilaSueldo4 As DataRow = TTblSueldo4.Rows(0)

                    ' TTblSueldo copiado a TTblSueldo3, ya que TTblSueldo es utilizado por el Bucle mas externo (Variable.Ciclo)
                    For I As Integer = 0 To TTblSueldo3.Rows.Count - 1

                        Dim TFilaSueldo3 As DataRow = TTblSueldo3.Rows(I)

                        ' Tipo picks the column. FA amounts end at column 59, FF at 47 and FD at
                        ' 71, while FM and FH print the Multiplicador ending at 34 and then the
                        ' Resultado. Any other Tipo, such as FI, prints no line, even though such
                        ' rows are in TTblSueldo3.
                        Select Case TFilaSueldo3("Tipo").ToString
                            Case "FA"
                                ' Example: Concepto Premio (6 characters) and a Resultado
                                ' formatted to 8 characters give Space(45), so the line is exactly
                                ' 59 characters long.
                                Me.InformacionImpresion = InformacionImpresion & TFilaSueldo3("Concepto").ToString & Space(59 - Len(TFilaSueldo3("Concepto").ToString) - Len(Trim(FormatNumber(TFilaSueldo3("Resultado").ToString, 2)))) & FormatNumber(TFilaSueldo3("Resultado").ToString, 2) & "" & Chr(13) + Chr(10) + Chr(9)

                            Case "FF"
                                Me.InformacionImpresion = InformacionImpresion & TFilaSueldo3("Concepto").ToString & Space(47 - Len(TFilaSueldo3("Concepto").ToString) - Len(Trim(FormatNumber(TFilaSueldo3("Resultado").ToString, 2)))) & FormatNumber(TFilaSueldo3("Resultado").ToString, 2) & "" & Chr(13) + Chr(10) + Chr(9)

                            Case "FM", "FH"
                                ' The multiplier is right-aligned to end at column 34, and
                                ' Resultado follows after a gap of up to 13 spaces.
                                Me.InformacionImpresion = InformacionImpresion & TFilaSueldo3("Concepto").ToString & Space(34 - Len(TFilaSueldo3("Concepto").ToString) - Len(Trim(FormatNumber(TFilaSueldo3("Multiplicador").ToString, 2)))) & FormatNumber(TFilaSueldo3("Multiplicador").ToString, 2) & Space(13 - Len(Trim(FormatNumber(TFilaSueldo3("Resultado").ToString, -1)))) & FormatNumber(TFilaSueldo3("Resultado").ToString, 2) & "" & Chr(13) + Chr(10) + Chr(9)

                            Case "FD"
                                Me.InformacionImpresion = InformacionImpresion & TFilaSueldo3("Concepto").ToString & Space(71 - Len(TFilaSueldo3("Concepto").ToString) - Len(Trim(FormatNumber(TFilaSueldo3("Resultado").ToString, 2)))) & FormatNumber(TFilaSueldo3("Resultado").ToString, 2) & "" & Chr(13) + Chr(10) + Chr(9)

                        End Select

                    Next

                    InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________" & Chr(13) + Chr(10) + Chr(9)
                    ' The label "       Totales" is 14 characters long. The pads of 33, 12 and 12
                    ' therefore make Bruto, Adicional and Deduccion end at columns 47, 59 and 71,
                    ' matching the FF, FA and FD concept columns.
                    Me.InformacionImpresion = InformacionImpresion & "       Totales" & Space(33 - Len(Trim(FormatNumber(TFilaSueldo4("Bruto").ToString, 2)))) & FormatNumber(TFilaSueldo4("Bruto").ToString, 2) & Space(12 - Len(Trim(FormatNumber(TFilaSueldo4("Adicional").ToString, 2)))) & FormatNumber(TFilaSueldo4("Adicional").ToString, 2) & Space(12 - Len(Trim(FormatNumber(TFilaSueldo4("Deduccion").ToString, 2)))) & FormatNumber(TFilaSueldo4("Deduccion").ToString, 2) & "" & Chr(13) + Chr(10) + Chr(9)

                    InformacionImpresion = InformacionImpresion & "   Total neto $ " & FormatNumber(TFilaSueldo4("Neto").ToString, 2) & "" & Chr(13) + Chr(10) + Chr(9)
                    InformacionImpresion = InformacionImpresion & "" & Chr(13) + Chr(10) + Chr(9)
                    ' Letra is printed as stored in the Resultado row; nothing here converts Neto
                    ' into words.
                    InformacionImpresion = InformacionImpresion & "Son pesos :  " & TFilaSueldo4("Letra").ToString & "" & Chr(13) + Chr(10) + Chr(9)
                    ' Unlike FechaDeposito, FechaDerecha and IngresoDerecho have no empty check,
                    ' so they need to hold text that parses as a date.
                    Me.InformacionImpresion = InformacionImpresion & " Fecha :  " & FormatDateTime(TFilaSueldo2("FechaDerecha").ToString, DateFormat.ShortDate) & Space(13 - Len(FormatDateTime(TFilaSueldo2("FechaDerecha").ToString, DateFormat.ShortDate))) & "Lugar de pago :  " & TFilaSueldo2("LugarPago").ToString & "" & Chr(13) + Chr(10) + Chr(9)
                    ' x = 1 is the employee's copy, with the acknowledgment text and the employee
                    ' signature line. x = 2 is the employer's copy, which has two blank lines in
                    ' place of that text and an employer signature line.
                    If x = 1 Then
                        InformacionImpresion = InformacionImpresion & "Recibí el importe neto de esta liquidación en pago de mi remuneración correspondiente al período indicado y duplicado de la misma conforme a le Ley vigente."
                        InformacionImpresion = InformacionImpresion + Chr(13) + Chr(10) + Chr(9)
                        InformacionImpresion = InformacionImpresion + Chr(13) + Chr(10) + Chr(9)
                        InformacionImpresion = InformacionImpresion & "                                                               _______________________" + Chr(13) + Chr(10) + Chr(9)
                        InformacionImpresion = InformacionImpresion & "                                                                   Firma empleado" + Chr(13) + Chr(10) + Chr(9)
                    Else
                        InformacionImpresion = InformacionImpresion + Chr(13) + Chr(10) + Chr(9)
                        InformacionImpresion = InformacionImpresion + Chr(13) + Chr(10) + Chr(9)
                        InformacionImpresion = InformacionImpresion & "                                                               _______________________" + Chr(13) + Chr(10) + Chr(9)
                        InformacionImpresion = InformacionImpresion & "                                                                  Firma empleador" + Chr(13) + Chr(10) + Chr(9)
                    End If
                    'Por lo tanto cuando x = 2 y se cumple Chc2Recibos.Checked = True, se repite el recibo empezando con una linea de blanco
                Next 'x
            Next 'ciclo
            ' The cursor is restored before any dialog opens, so the wait cursor is not shown
            ' while the user chooses.
            Me.Cursor = Cursors.Default


            ' Both paths hand PrintDocumento2R to a dialog only after InformacionImpresion is
            ' complete for every employee.
            If ChcPrevisualizar.Checked = True Then

                ' Visualizacion en pantalla

                Dim PrintPreviewDialog1 As New PrintPreviewDialog
                With PrintPreviewDialog1
                    .Document = PrintDocumento2R
                    .Text = "TelteRix LanbeRen 2010"
                    ' The icon file is read from the application's startup folder; a missing file
                    ' throws and ends in the Catch.
                    .Icon = New System.Drawing.Icon(Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    ' Mono keeps the preview's controller on the document: put the standard one back.
                    .Document.PrintController = New StandardPrintController
                    ' The icon and the dialog were both created here, so both are disposed once
                    ' the modal dialog closes.
                    .Icon.Dispose()
                    .Dispose()
                End With

            Else

                ' Visualizacion por impresora

                Dim PrintDialog2 As New PrintDialog
                With PrintDialog2
                    .Document = PrintDocumento2R
                    ' AllowSomePages lets the user choose a page range in the dialog.
                    .AllowSomePages = True

                    ' Printing happens only on OK; cancelling still runs the controller reset
                    ' below.
                    If (.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                        Me.PrintDocumento2R.Print()
                    End If

                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With

            End If

        Catch ex As Exception
            ' The cursor is reset here too, because an exception can skip the reset that follows
            ' the loops.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


    Private Sub BtnRecibos_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnRecibos.MouseMove
        ' Sets the hint in the first status panel while the pointer moves over the button; nothing
        ' here clears it.
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para imprimir los recibos"
    End Sub


    ''' <summary>
    ''' Edits the default page settings of PrintDocumento2R, which stay as they were on cancel. The
    ''' paper chosen here is what BtnRecibos_Click checks for Legal or Oficio.
    ''' </summary>
    Private Sub BtnCImpresionR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresionR.Click

        Try
            Dim PSet As New PageSetupDialog
            PSet.Document = PrintDocumento2R
            ' Starting from the current defaults makes the dialog open with the settings last
            ' used.
            PSet.PageSettings = PrintDocumento2R.DefaultPageSettings

            If PSet.ShowDialog = System.Windows.Forms.DialogResult.OK Then
                PrintDocumento2R.DefaultPageSettings = PSet.PageSettings
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub


End Class
