' Lays out a Spanish-language wage book for the selected liquidation as fixed-width text and
' prints or previews it, and separately prints blank header sheets. BtnLibro_Click reads the
' liquidation's tables and accumulates the whole book into InformacionImpresion.
' PrintDocumento_PrintPage then slices that text into pages, using static counters to track where
' it is across calls. BtnEncabezado_Click drives PrintDocumentoEncabezado_PrintPage, which prints
' only the company header on as many sheets as TexHoja asks for. Both print paths share
' NumeroHojaLibro as the running sheet number and pause LanbeRen.TmrBloqueo while they run.
Imports System.Drawing.Printing

Public Class ILibro
    ''' <summary>
    ''' Next sheet number to print in the "Hoja número" header. It is seeded from TexNumeracion or
    ''' TexNumeracionEncabezado before a run, advanced once per numbered page, and re-seeded when a
    ''' run ends.
    ''' </summary>
    Dim NumeroHojaLibro As Integer
    ''' <summary>
    ''' Count of header sheets handled in the current header run. BtnEncabezado_Click sets it to 1,
    ''' and PrintDocumentoEncabezado_PrintPage compares it with TexHoja.
    ''' </summary>
    Dim NumeroHojaImpresion As Integer

    ''' <summary>
    ''' Sets the window icon and the two list images through shared helpers.
    ''' </summary>
    Private Sub ILibro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        SubIconVentana(Me, "15-27")
        SubIconListado(Imagen1)
        SubIconListado(Imagen2)
    End Sub

    ''' <summary>
    ''' Numbering the book pages only makes sense when a header is drawn. This handler therefore
    ''' enables ChcNumeracion only while ChcEncabezado is checked, and always unchecks it.
    ''' Unchecking raises ChcNumeracion_CheckedChanged, which disables the number box and its label.
    ''' </summary>
    Private Sub ChcEncabezado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcEncabezado.CheckedChanged

        If ChcEncabezado.Checked Then
            ChcNumeracion.Enabled = True
            ChcNumeracion.Checked = False
        Else
            ChcNumeracion.Enabled = False
            ChcNumeracion.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' An emptied box is refilled with "1" so that the later assignment of its Text to an Integer
    ''' sheet counter always has digits to convert. The two handlers below do the same for their
    ''' boxes.
    ''' </summary>
    Private Sub TexNumeracion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexNumeracion.TextChanged
        If TexNumeracion.Text = "" Then
            TexNumeracion.Text = "1"
        End If
    End Sub
    Private Sub TexNumeracionEncabezado_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexNumeracionEncabezado.TextChanged
        If TexNumeracionEncabezado.Text = "" Then
            TexNumeracionEncabezado.Text = "1"
        End If
    End Sub
    Private Sub TexHoja_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexHoja.TextChanged
        If TexHoja.Text = "" Then
            TexHoja.Text = "1"
        End If
    End Sub
    ''' <summary>
    ''' Page setup for the header-sheet document. The chosen settings are copied back only when the
    ''' user confirms with OK. PrintPage code later overwrites the left, right and top margins, so
    ''' only the other settings chosen here take effect.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Muestra la ventana que configura la impresora
        Try
            Dim objPrintSetup As New PageSetupDialog
            With objPrintSetup
                .Document = PrintDocumentoEncabezado
                .PageSettings = PrintDocumentoEncabezado.DefaultPageSettings
            End With
            If objPrintSetup.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocumentoEncabezado.DefaultPageSettings = objPrintSetup.PageSettings
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Page setup for the wage-book document, handled the same way as the header-sheet setup.
    ''' PrintDocumento_PrintPage resets its left, right and top margins on every page.
    ''' </summary>
    Private Sub BtnCImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        'Muestra la ventana que configura la impresora
        Try
            Dim objPrintSetup As New PageSetupDialog
            With objPrintSetup
                .Document = PrintDocumento
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With
            If objPrintSetup.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocumento.DefaultPageSettings = objPrintSetup.PageSettings
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Whole wage book as one string, built by BtnLibro_Click and consumed page by page by
    ''' PrintDocumento_PrintPage. Every line ends in NewLine followed by a tab, so each following
    ''' line starts indented.
    ''' </summary>
    Dim InformacionImpresion As String
    ''' <summary>
    ''' Builds InformacionImpresion from the selected liquidation and then hands PrintDocumento to a
    ''' preview or a print dialog. If the timer was running it is stopped for the duration and
    ''' restarted on both the normal path and the error path.
    ''' </summary>
    Private Sub BtnLibro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLibro.Click
        Dim BloqueoActivo As Boolean = False
        Try
            ' Without a selected liquidation there is nothing to query, so the method returns
            ' before the cursor or the timer is touched.
            If GlbListaSueldo = "" Then
                MessageBox.Show("Antes debe seleccionar una Liquidación de Sueldos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Me.Cursor = Cursors.WaitCursor
            InformacionImpresion = ""
            ' The timer's state is remembered so that it is only restarted if it was running
            ' before.
            BloqueoActivo = LanbeRen.TmrBloqueo.Enabled
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Stop()
            End If
            ' In Demo state, and in evaluation state when a date falls outside the allowed range,
            ' the fixed demo liquidation is read instead of GlbListaSueldo. Otherwise single
            ' quotes in the name are doubled so that it stays inside the SQL string literal.
            If EstadoPrograma = "Demo" Then
                MsgBox("Disculpe, en ""estado Demo"" no se actualizará el reporte. Se visualizarán los recibos de la liquidación Demo.", MsgBoxStyle.Information)
                SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '1º ENERO 2006' ORDER BY Legajo")
                SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '1º ENERO 2006'")
                SubAbrirTblBDSueldo3("SELECT * FROM Empleado WHERE NombreSueldo = '1º ENERO 2006' ORDER BY Legajo")
            ElseIf Evaluacion = True Then
                ' Falls back to the demo liquidation unless FnDiasPrueba gives 1 to 64 for the
                ' payment date and 1 to 32 for the period date. Note that the page handlers test
                ' the period date against 64, not 32.
                If FnDiasPrueba(CDate(GlbTexFecha)) <= 0 Or FnDiasPrueba(CDate(GlbTexFecha)) > 64 Or FnDiasPrueba(CDate(GlbTexFechaPeriodo)) <= 0 Or FnDiasPrueba(CDate(GlbTexFechaPeriodo)) > 32 Then
                    MsgBox("Disculpe, la fecha de pago y/o período de pago está fuera del rango permitido para el ""estado Profesional modo prueba"". Se visualizará el libro de la liquidación Demo.", MsgBoxStyle.Information)
                    SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '1º ENERO 2006' ORDER BY Legajo")
                    SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '1º ENERO 2006'")
                    SubAbrirTblBDSueldo3("SELECT * FROM Empleado WHERE NombreSueldo = '1º ENERO 2006' ORDER BY Legajo")
                Else
                    SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' ORDER BY Legajo")
                    SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
                    SubAbrirTblBDSueldo3("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' ORDER BY Legajo")
                End If
            Else
                SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' ORDER BY Legajo")
                SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
                SubAbrirTblBDSueldo3("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' ORDER BY Legajo")
            End If
            ' The Descripcion table yields one row per liquidation, and only its payment date is
            ' used here. An empty result makes Rows(0) throw, and the Catch below reports the
            ' error.
            Dim TblSueldo2 As DataRow
            TblSueldo2 = TTblSueldo2.Rows(0)
            ' Employee rows (TTblSueldo3) and result rows (TTblSueldo) are paired by index. Both
            ' queries order by Legajo, so row Ciclo of each is expected to belong to the same
            ' employee, and the loop runs over the employee count.
            For Ciclo = 0 To TTblSueldo3.Rows.Count - 1
                Dim TblSueldo3 As DataRow
                TblSueldo3 = TTblSueldo3.Rows(Ciclo)
                Dim TblSueldo As DataRow
                TblSueldo = TTblSueldo.Rows(Ciclo)
                ' Employee block: a separator line, two identity lines and the column headings.
                ' The concept columns sit on the left and the family columns on the right.
                InformacionImpresion = InformacionImpresion & "====================================================================================================================" & ControlChars.NewLine & vbTab
                Me.InformacionImpresion = InformacionImpresion & "Legajo : " & TblSueldo3("Legajo").ToString & " " & TblSueldo3("Nombre").ToString & "  Estado Civil : " & TblSueldo3("EstadoCivil").ToString & "  Cargo : " & TblSueldo3("Cargo").ToString & ControlChars.NewLine & vbTab
                Me.InformacionImpresion = InformacionImpresion & "Fecha de ingreso : " & FormatDateTime(CDate(TblSueldo3("IngresoDerecho").ToString), DateFormat.ShortDate) & "  Fecha de egreso : " & TblSueldo3("Egreso").ToString & "  Fecha de pago : " & FormatDateTime(CDate(TblSueldo2("FechaDerecha").ToString), DateFormat.ShortDate) & "  C.U.I.L. : " & TblSueldo3("CUIL").ToString & ControlChars.NewLine & vbTab
                InformacionImpresion = InformacionImpresion & "--------------------------------------------------------------------------------------------------------------------" & ControlChars.NewLine & vbTab
                InformacionImpresion = InformacionImpresion & "    Concepto            Un.     R.Ret. R.Exe. Desc.      Familiar Nombre                  Fecha Nac.     Documento" & ControlChars.NewLine & vbTab
                InformacionImpresion = InformacionImpresion & "--------------------------------------------------------------------------------------------------------------------" & ControlChars.NewLine & vbTab
                ' Concept lines (Parcial, excluding type FI, ordered by Orden) and children
                ' (Hijos) are fetched per employee by Legajo, which is inserted unquoted as a
                ' number.
                If EstadoPrograma = "Demo" Then
                    SubAbrirTblBDSueldo4("SELECT * FROM Parcial WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " & TblSueldo3("Legajo").ToString & " AND Tipo <> 'FI' ORDER BY Orden")
                    SubAbrirTblBDSueldo5("SELECT * FROM Hijos WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " & TblSueldo3("Legajo").ToString)
                Else
                    SubAbrirTblBDSueldo4("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' AND Legajo = " & TblSueldo3("Legajo").ToString & " AND Tipo <> 'FI' ORDER BY Orden")
                    SubAbrirTblBDSueldo5("SELECT * FROM Hijos WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' AND Legajo = " & TblSueldo3("Legajo").ToString)
                End If
                ' Concept and child rows are printed side by side, so the loop runs to the longer
                ' list. For example, 5 concepts and 2 children give MaximoIndice 4. Indices 0 to 1
                ' print both columns, and 2 to 4 print concepts only.
                Dim MaximoIndice As Integer
                If TTblSueldo4.Rows.Count > TTblSueldo5.Rows.Count Then
                    MaximoIndice = TTblSueldo4.Rows.Count - 1
                Else
                    MaximoIndice = TTblSueldo5.Rows.Count - 1
                End If
                ' With no concepts and no children, MaximoIndice is -1 and the loop body never
                ' runs.
                For Indice As Integer = 0 To MaximoIndice
                    ' Past the end of the concepts, only a child is printed, indented 53 spaces.
                    ' The name is padded to 35 characters so that the birth date and document line
                    ' up.
                    If Indice > TTblSueldo4.Rows.Count - 1 Then
                        If Indice > TTblSueldo5.Rows.Count - 1 Then
                            Exit For
                        Else
                            Dim TblSueldo5 As DataRow
                            TblSueldo5 = TTblSueldo5.Rows(Indice)
                            Me.InformacionImpresion = InformacionImpresion & Space(53) & TblSueldo5("ApellidoNombreHijo").ToString & Space((35 - Len(TblSueldo5("ApellidoNombreHijo").ToString))) & FormatDateTime(CDate(TblSueldo5("NacimientoHijo").ToString), DateFormat.ShortDate) & Space(2) & TblSueldo5("DocumentoHijo").ToString & " " & TblSueldo5("NumeroHijo").ToString & ControlChars.NewLine & vbTab
                        End If
                    ElseIf Indice > TTblSueldo5.Rows.Count - 1 Then
                        ' Past the end of the children, only the concept is printed. Its amount
                        ' column depends on Tipo, and a Tipo not listed prints nothing for that
                        ' row.
                        Dim TblSueldo4 As DataRow
                        TblSueldo4 = TTblSueldo4.Rows(Indice)
                        Select Case TblSueldo4("Tipo").ToString
                            Case "FA"
                                ' Amount is right-aligned to column 47. For example, a
                                ' 10-character concept with result 50 gives "50.00" (5 characters,
                                ' with a period decimal separator) and 47-10-5 = 32 spaces, so the
                                ' amount ends at 47. FF ends at 37 and FD at 55 in the same way.
                                Me.InformacionImpresion = InformacionImpresion & TblSueldo4("Concepto").ToString & Space((47 - Len(TblSueldo4("Concepto").ToString)) - Len(Trim(FormatNumber(TblSueldo4("Resultado").ToString, 2)))) & FormatNumber(TblSueldo4("Resultado").ToString, 2) & ControlChars.NewLine & vbTab
                            Case "FF"
                                Me.InformacionImpresion = InformacionImpresion & TblSueldo4("Concepto").ToString & Space((37 - Len(TblSueldo4("Concepto").ToString)) - Len(Trim(FormatNumber(TblSueldo4("Resultado").ToString, 2)))) & FormatNumber(TblSueldo4("Resultado").ToString, 2) & ControlChars.NewLine & vbTab
                            Case "FM", "FH"
                                ' FM/FH rows show two numbers. The multiplier is right-aligned to
                                ' column 28, then the result is right-aligned in a 9-character
                                ' field. For example, multiplier 1.50 after a 12-character concept
                                ' gives 28-12-4 = 12 spaces, and result 300 gives "300.00" with 3
                                ' leading spaces.
                                Me.InformacionImpresion = InformacionImpresion & TblSueldo4("Concepto").ToString & Space((28 - Len(TblSueldo4("Concepto").ToString)) - Len(Trim(FormatNumber(TblSueldo4("Multiplicador").ToString, 2)))) & FormatNumber(TblSueldo4("Multiplicador").ToString, 2) & Space(9 - Len(Trim(FormatNumber(TblSueldo4("Resultado").ToString, 2)))) & FormatNumber(TblSueldo4("Resultado").ToString, 2) & ControlChars.NewLine & vbTab
                            Case "FD"
                                Me.InformacionImpresion = InformacionImpresion & TblSueldo4("Concepto").ToString & Space((55 - Len(TblSueldo4("Concepto").ToString)) - Len(Trim(FormatNumber(TblSueldo4("Resultado").ToString, 2)))) & FormatNumber(TblSueldo4("Resultado").ToString, 2) & ControlChars.NewLine & vbTab
                        End Select
                    Else
                        ' Both a concept and a child exist at this index. The concept is formatted
                        ' as above, and a Tipo-specific gap follows before the child's name, birth
                        ' date, document and number.
                        Dim TblSueldo5 As DataRow
                        TblSueldo5 = TTblSueldo5.Rows(Indice)
                        Dim TblSueldo4 As DataRow
                        TblSueldo4 = TTblSueldo4.Rows(Indice)
                        Select Case TblSueldo4("Tipo").ToString
                            Case "FA"
                                Me.InformacionImpresion = InformacionImpresion & TblSueldo4("Concepto").ToString & Space((47 - Len(TblSueldo4("Concepto").ToString)) - Len(Trim(FormatNumber(TblSueldo4("Resultado").ToString, 2)))) & FormatNumber(TblSueldo4("Resultado").ToString, 2) & Space(12) & TblSueldo5("ApellidoNombreHijo").ToString & Space((35 - Len(TblSueldo5("ApellidoNombreHijo").ToString))) & FormatDateTime(CDate(TblSueldo5("NacimientoHijo").ToString), DateFormat.ShortDate) & " " & TblSueldo5("DocumentoHijo").ToString & TblSueldo5("NumeroHijo").ToString & ControlChars.NewLine & vbTab
                            Case "FF"
                                Me.InformacionImpresion = InformacionImpresion & TblSueldo4("Concepto").ToString & Space((37 - Len(TblSueldo4("Concepto").ToString)) - Len(Trim(FormatNumber(TblSueldo4("Resultado").ToString, 2)))) & FormatNumber(TblSueldo4("Resultado").ToString, 2) & Space(19) & TblSueldo5("ApellidoNombreHijo").ToString & Space((35 - Len(TblSueldo5("ApellidoNombreHijo").ToString))) & FormatDateTime(CDate(TblSueldo5("NacimientoHijo").ToString), DateFormat.ShortDate) & " " & TblSueldo5("DocumentoHijo").ToString & TblSueldo5("NumeroHijo").ToString & ControlChars.NewLine & vbTab
                            Case "FM", "FH"
                                Me.InformacionImpresion = InformacionImpresion & TblSueldo4("Concepto").ToString & Space((28 - Len(TblSueldo4("Concepto").ToString)) - Len(Trim(FormatNumber(TblSueldo4("Multiplicador").ToString, 2)))) & FormatNumber(TblSueldo4("Multiplicador").ToString, 2) & Space(9 - Len(Trim(FormatNumber(TblSueldo4("Resultado").ToString, 2)))) & FormatNumber(TblSueldo4("Resultado").ToString, 2) & Space(19) & TblSueldo5("ApellidoNombreHijo").ToString & Space((35 - Len(TblSueldo5("ApellidoNombreHijo").ToString))) & FormatDateTime(CDate(TblSueldo5("NacimientoHijo").ToString), DateFormat.ShortDate) & " " & TblSueldo5("DocumentoHijo").ToString & TblSueldo5("NumeroHijo").ToString & ControlChars.NewLine & vbTab
                            Case "FD"
                                Me.InformacionImpresion = InformacionImpresion & TblSueldo4("Concepto").ToString & Space((55 - Len(TblSueldo4("Concepto").ToString)) - Len(Trim(FormatNumber(TblSueldo4("Resultado").ToString, 2)))) & FormatNumber(TblSueldo4("Resultado").ToString, 2) & Space(1) & TblSueldo5("ApellidoNombreHijo").ToString & Space((35 - Len(TblSueldo5("ApellidoNombreHijo").ToString))) & FormatDateTime(CDate(TblSueldo5("NacimientoHijo").ToString), DateFormat.ShortDate) & " " & TblSueldo5("DocumentoHijo").ToString & TblSueldo5("NumeroHijo").ToString & ControlChars.NewLine & vbTab
                        End Select
                    End If
                Next
                InformacionImpresion = InformacionImpresion & "--------------------------------------------------------------------------------------------------------------------" & ControlChars.NewLine & vbTab
                ' Totals line: the 14-character label plus Bruto right-aligned in 23 puts Bruto's
                ' end at column 37, like FF amounts. Adicional and Deduccion follow in 9-character
                ' fields, so Deduccion ends at 55, like FD amounts. Two blank lines then separate
                ' employees.
                Me.InformacionImpresion = InformacionImpresion & "    TOTALES   " & Space(23 - Len(Trim(FormatNumber(TblSueldo("Bruto").ToString, 2)))) & FormatNumber(TblSueldo("Bruto").ToString, 2) & Space(9 - Len(Trim(FormatNumber(TblSueldo("Adicional").ToString, 2)))) & FormatNumber(TblSueldo("Adicional").ToString, 2) & Space(9 - Len(Trim(FormatNumber(TblSueldo("Deduccion").ToString, 2)))) & FormatNumber(TblSueldo("Deduccion").ToString, 2) & "                      TOTAL NETO  " & FormatNumber(TblSueldo("Neto").ToString, 2) & ControlChars.NewLine & vbTab
                InformacionImpresion = InformacionImpresion & ControlChars.NewLine & vbTab
                InformacionImpresion = InformacionImpresion & ControlChars.NewLine & vbTab
            Next Ciclo
            ' Seeds the starting sheet number for the header drawn on each book page. The
            ' empty-box handler guarantees the text converts.
            If ChcNumeracion.Checked = True Then
                NumeroHojaLibro = TexNumeracion.Text
            End If
            ' The preview renders by raising PrintDocumento_PrintPage, which relies on
            ' InformacionImpresion having just been built above.
            If ChcPrevisualizarLibro.Checked = True Then
                Dim objPrintPreview As New PrintPreviewDialog
                With objPrintPreview
                    .Document = PrintDocumento
                    .Text = "TelteRix LanbeRen 2010"
                    .Icon = New Icon(Windows.Forms.Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    ' Mono keeps the preview's controller on the document: put the standard one back.
                    .Document.PrintController = New StandardPrintController
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else
                ' AllowSomePages lets the user pick a From/To range. PrintDocumento_PrintPage
                ' reads that range from PrinterSettings to skip and stop pages.
                Dim objPrint As New PrintDialog
                With objPrint
                    .Document = PrintDocumento
                    .AllowSomePages = True
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        PrintDocumento.Print()
                    End If
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Start()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' On any failure the cursor and timer are restored just as on the normal path, and the
            ' message is shown.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Start()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Each numeric box filters keystrokes through the shared SubCondicionNumeroEntero helper.
    ''' </summary>
    Private Sub TexNumeracion_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TexNumeracion.KeyPress
        SubCondicionNumeroEntero(TexNumeracion, e.KeyChar)
    End Sub
    Private Sub TexNumeracionEncabezado_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TexNumeracionEncabezado.KeyPress
        SubCondicionNumeroEntero(TexNumeracionEncabezado, e.KeyChar)
    End Sub
    Private Sub TexHoja_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TexHoja.KeyPress
        SubCondicionNumeroEntero(TexHoja, e.KeyChar)
    End Sub

    ''' <summary>
    ''' Prints one page of InformacionImpresion per call, drawing the company header first. The two
    ''' Static counters survive between calls, which is how the next page knows where the previous
    ''' one stopped. They are reset to 0 when a run ends or fails, so a preview followed by a real
    ''' print starts again at the top.
    ''' </summary>
    Private Sub PrintDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
        Dim Fuente As New Font("Courier New", 7.5F)
        Static NumeroPaginaImpresion As Integer
        Static ContadorCaracterImpresos As Integer
        Dim BloqueoActivo As Boolean = False
        Try
            'Configura los margenes
            With PrintDocumento.DefaultPageSettings
                ' Margins are forced on every page, overriding what the page setup dialog stored.
                ' The top margin of 100 leaves room for the header lines drawn at y 60, 73 and 86.
                .Margins.Left = 30
                .Margins.Right = 5
                .Margins.Top = 100
            End With
            'Obtiene los datos de configuración del página del documento
            Dim PageSettings = PrintDocumento.DefaultPageSettings

            'Recupera las dimensiones del área imprimible 
            Dim PrintableHeight = PageSettings.PaperSize.Height - PageSettings.Margins.Top - PageSettings.Margins.Bottom
            ' For example, on a paper size of 827 by 1169 with the bottom margin at 100, the
            ' printable height is 1169-100-100 = 969 and the width is 827-30-5 = 792, before any
            ' landscape swap.
            Dim PrintableWidth = PageSettings.PaperSize.Width - PageSettings.Margins.Left - PageSettings.Margins.Right
            'Recupera los márgenes de la página
            Dim MarginLeft = PageSettings.Margins.Left
            Dim MarginTop = PageSettings.Margins.Top
            'Si el documento utiliza la orientación horizontal,cambia las dimensiones de impresión y obtiene los márgenes
            If PrintDocumento.DefaultPageSettings.Landscape Then
                ' In landscape the page is printed rotated, so the printable width and height
                ' trade places.
                Dim TempHeight = PrintableHeight
                PrintableHeight = PrintableWidth
                PrintableWidth = TempHeight
            End If

            Dim LineasPorPagina As Integer

            '/Crea una estructura para guardar la información de la página
            Dim PrintableArea As New RectangleF(MarginLeft, MarginTop, PrintableWidth, PrintableHeight)

            'Calcula el número de líneas que se pueden caber en la página y almacena esta información
            LineasPorPagina = CInt(PrintableHeight / Fuente.Height)

            'Crea el formato de cadena
            Dim Formato = New StringFormat(StringFormatFlags.LineLimit)

            ' In the loop below, each pass measures how many characters of the remaining text fit
            ' the printable area. It then either draws that page and leaves, or advances past it
            ' without drawing when the page number is outside the chosen From/To range. That way,
            ' skipped pages still consume the right amount of text.
            Dim CaractereActual, LineaActual As Integer

            'Realiza el proceso de impresión
            While ContadorCaracterImpresos < InformacionImpresion.Length
                'Actualiza el número de página que existe
                NumeroPaginaImpresion = NumeroPaginaImpresion + 1
                'Calcula el número de caracteres que pueden ser insertados en la página
                e.Graphics.MeasureString(Mid(InformacionImpresion, ContadorCaracterImpresos + 1), Fuente, New SizeF(PrintableWidth, PrintableHeight), Formato, CaractereActual, LineaActual)
                'Comprueba el tipo de impresión seleccionado antes';determina si se imprime la página 
                If (NumeroPaginaImpresion >= PrintDocumento.PrinterSettings.FromPage And NumeroPaginaImpresion <= PrintDocumento.PrinterSettings.ToPage) Or PrintDocumento.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.AllPages Then
                    ' The Descripcion row supplies the header fields. It is re-read for every
                    ' drawn page, with the same demo fallback rules as BtnLibro_Click except that
                    ' the period date limit here is 64.
                    If EstadoPrograma = "Demo" Then
                        SubAbrirTblBDSueldo8("SELECT * FROM Descripcion WHERE NombreSueldo = '1º ENERO 2006'")
                    Else
                        If Evaluacion = True Then
                            If FnDiasPrueba(CDate(GlbTexFecha)) <= 0 Or FnDiasPrueba(CDate(GlbTexFecha)) > 64 Or FnDiasPrueba(CDate(GlbTexFechaPeriodo)) <= 0 Or FnDiasPrueba(CDate(GlbTexFechaPeriodo)) > 64 Then
                                SubAbrirTblBDSueldo8("SELECT * FROM Descripcion WHERE NombreSueldo = '1º ENERO 2006'")
                            Else
                                SubAbrirTblBDSueldo8("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
                            End If
                        Else
                            SubAbrirTblBDSueldo8("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
                        End If
                    End If
                    ' An empty result makes Rows(0) throw. The Catch then shows the message and
                    ' resets the counters.
                    Dim TblSueldo8 As DataRow
                    TblSueldo8 = TTblSueldo8.Rows(0)
                    If ChcEncabezado.Checked = True Then
                        'Agrega el encabezado
                        e.Graphics.DrawString(Space(2) & "LIBRO DE SUELDOS Y JORNALES - LEY Nº 20.744 ART. 52 - EMPRESA: " & TblSueldo8("Empleador").ToString & "  C.U.I.T. Nº: " & TblSueldo8("CUIT").ToString, Fuente, Brushes.Black, 15, 60)
                        e.Graphics.DrawString(Space(3) & "Domicilio : " & TblSueldo8("Domicilio").ToString & "       Actividad : " & TblSueldo8("Actividad").ToString, Fuente, Brushes.Black, 15, 73)
                        If ChcNumeracion.Checked = True Then
                            ' The sheet number is zero-padded to five digits. For example,
                            ' NumeroHojaLibro 7 has length 1, so four zeros are added to give
                            ' "00007". It then advances for the next page.
                            e.Graphics.DrawString(Space(55) & "Hoja número : " & New String("0"c, 5 - NumeroHojaLibro.ToString.Length) & NumeroHojaLibro, Fuente, Brushes.Black, 15, 86)
                            NumeroHojaLibro = NumeroHojaLibro + 1
                        End If
                    End If
                    e.Graphics.DrawString(Space(3) & "Período : " & TblSueldo8("NombreSueldo").ToString, Fuente, Brushes.Black, 15, 86)
                    ' Up to 8000 characters are passed, but LineLimit clips drawing to whole lines
                    ' inside PrintableArea. MeasureString with the same area and format counted
                    ' CaractereActual, so the counter below advances by exactly what fit.
                    e.Graphics.DrawString(Mid(InformacionImpresion, ContadorCaracterImpresos + 1, 8000), Fuente, Brushes.Black, PrintableArea, Formato)
                    ' Exit While ends the call after one drawn page. HasMorePages below decides
                    ' whether the handler runs again.
                    ContadorCaracterImpresos = ContadorCaracterImpresos + CaractereActual
                    Exit While
                Else
                    ' A skipped page still advances the counter, so the next pass measures from
                    ' where that page would have ended.
                    ContadorCaracterImpresos = ContadorCaracterImpresos + CaractereActual
                End If
            End While
            'Comprueba el estado de las página
            BloqueoActivo = LanbeRen.TmrBloqueo.Enabled
            ' The timer is paused around the page-end bookkeeping and restarted only if it had
            ' been running.
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Stop()
            End If
            ' For all pages, printing continues while text remains. For a range, printing also
            ' stops once ToPage is reached. For example, with From 2 To 3, page 1 is skipped
            ' inside the loop, 2 and 3 are drawn, and after page 3 HasMorePages is False. Either
            ' end resets both counters.
            If PrintDocumento.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.AllPages Then
                If ContadorCaracterImpresos < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    ContadorCaracterImpresos = 0
                    NumeroPaginaImpresion = 0
                End If
            Else
                If ContadorCaracterImpresos < InformacionImpresion.Length And NumeroPaginaImpresion < PrintDocumento.PrinterSettings.ToPage Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    ContadorCaracterImpresos = 0
                    NumeroPaginaImpresion = 0
                End If
            End If
            ' The sheet number goes back to its start too, as in the header sheets, so printing from
            ' the preview numbers the sheets as the preview did.
            If Not e.HasMorePages And ChcNumeracion.Checked Then NumeroHojaLibro = TexNumeracion.Text
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Start()
            End If
        Catch ex As Exception
            ' A failure resets both counters so that the next print run begins at the first
            ' character and page 1.
            ContadorCaracterImpresos = 0
            NumeroPaginaImpresion = 0
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Start()
            End If
        Finally
            Fuente.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Draws the company header block on one sheet per call and nothing else. The Descripcion row
    ''' is chosen with the same demo and evaluation fallback as the book pages, and numbering uses
    ''' ChcNumeracionEncabezado with its own start box.
    ''' </summary>
    Private Sub PrintDocumentoEncabezado_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumentoEncabezado.PrintPage
        Dim Fuente As New Font("Courier New", 7.5F)
        Try
            If EstadoPrograma = "Demo" Then
                SubAbrirTblBDSueldo8("SELECT * FROM Descripcion WHERE NombreSueldo = '1º ENERO 2006'")
            Else
                If Evaluacion = True Then
                    If FnDiasPrueba(CDate(GlbTexFecha)) <= 0 Or FnDiasPrueba(CDate(GlbTexFecha)) > 64 Or FnDiasPrueba(CDate(GlbTexFechaPeriodo)) <= 0 Or FnDiasPrueba(CDate(GlbTexFechaPeriodo)) > 64 Then
                        SubAbrirTblBDSueldo8("SELECT * FROM Descripcion WHERE NombreSueldo = '1º ENERO 2006'")
                    Else
                        SubAbrirTblBDSueldo8("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
                    End If
                Else
                    SubAbrirTblBDSueldo8("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
                End If
            End If
            Dim TblSueldo8 As DataRow
            TblSueldo8 = TTblSueldo8.Rows(0)
            e.Graphics.DrawString(Space(2) & "LIBRO DE SUELDOS Y JORNALES - LEY Nº 20.744 ART. 52 - EMPRESA: " & TblSueldo8("Empleador").ToString & "  C.U.I.T. Nº: " & TblSueldo8("CUIT").ToString, Fuente, Brushes.Black, 15, 60)
            e.Graphics.DrawString(Space(3) & "Domicilio : " & TblSueldo8("Domicilio").ToString & "       Actividad : " & TblSueldo8("Actividad").ToString, Fuente, Brushes.Black, 15, 73)
            If ChcNumeracionEncabezado.Checked = True Then
                e.Graphics.DrawString(Space(55) & "Hoja número : " & New String("0"c, 5 - NumeroHojaLibro.ToString.Length) & NumeroHojaLibro, Fuente, Brushes.Black, 15, 86)
                NumeroHojaLibro = NumeroHojaLibro + 1
            End If
            ' NumeroHojaImpresion starts at 1 from BtnEncabezado_Click, so TexHoja = 3 prints 3
            ' sheets. The counter goes to 2 and 3 with more pages, then to 4, which is greater
            ' than 3 and stops. Val yields 0 on non-digits, giving a single sheet.
            NumeroHojaImpresion = NumeroHojaImpresion + 1
            If NumeroHojaImpresion <= Val(TexHoja.Text) Then
                e.HasMorePages = True
            Else
                e.HasMorePages = False
                ' At the end of a run both counters are put back to their starting values, so
                ' printing after a preview repeats the same sheets and numbers.
                NumeroHojaImpresion = 1
                If ChcNumeracionEncabezado.Checked = True Then
                    NumeroHojaLibro = TexNumeracionEncabezado.Text
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Fuente.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Prints the header sheets through a preview or a print dialog, pausing the timer as
    ''' BtnLibro_Click does.
    ''' </summary>
    Private Sub BtnEncabezado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEncabezado.Click
        Dim BloqueoActivo As Boolean = False
        Try
            Me.Cursor = Cursors.WaitCursor
            BloqueoActivo = LanbeRen.TmrBloqueo.Enabled
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Stop()
            End If
            ' Seeds the sheet number and the sheet count before PrintDocumentoEncabezado_PrintPage
            ' runs. That handler assumes both start values.
            If ChcNumeracionEncabezado.Checked = True Then
                NumeroHojaLibro = TexNumeracionEncabezado.Text
            End If
            NumeroHojaImpresion = 1
            'Comprueba si se configuró el reporte para previsualizar
            If ChcPrevisualizarEncabezado.Checked = True Then
                Dim objPrintPreview As New PrintPreviewDialog
                With objPrintPreview
                    .Document = PrintDocumentoEncabezado
                    .Text = "TelteRix LanbeRen 2010"
                    .Icon = New Icon(Windows.Forms.Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    ' Mono keeps the preview's controller on the document: put the standard one back.
                    .Document.PrintController = New StandardPrintController
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else
                Dim objPrint As New PrintDialog
                With objPrint
                    .Document = PrintDocumentoEncabezado
                    ' Page ranges are disabled here because PrintDocumentoEncabezado_PrintPage
                    ' decides the sheet count from TexHoja alone.
                    .AllowSomePages = False
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then
                        PrintDocumentoEncabezado.Print()
                    End If
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Start()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If BloqueoActivo Then
                LanbeRen.TmrBloqueo.Start()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The start-number box and its label are usable only while header numbering is on.
    ''' </summary>
    Private Sub ChcNumeracionEncabezado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcNumeracionEncabezado.CheckedChanged
        If ChcNumeracionEncabezado.Checked Then
            EqtNumeracionEncabezado.Enabled = True
            TexNumeracionEncabezado.Enabled = True
        Else
            EqtNumeracionEncabezado.Enabled = False
            TexNumeracionEncabezado.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same enabling rule for the book-page numbering controls. ChcEncabezado_CheckedChanged also
    ''' drives this handler by unchecking ChcNumeracion.
    ''' </summary>
    Private Sub ChcNumeracion_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcNumeracion.CheckedChanged
        If ChcNumeracion.Checked Then
            EqtNumeracion.Enabled = True
            TexNumeracion.Enabled = True
        Else
            EqtNumeracion.Enabled = False
            TexNumeracion.Enabled = False
        End If
    End Sub
End Class
