' Maintains per-employee values of variable payroll fields. A combo lists the field definitions in
' SCampoSIJP with Tipo 'V'. Picking one loads every employee row for that field from
' SEmpleadosCampoSIJP into TblCampo, and selecting a list row copies its value into either the
' numeric or the alphanumeric box, chosen by the field's Expresion. Modify writes the value back
' and renames the definition when the name box differs from CampoSeleccion, while Delete removes
' the definition. The DatosNoGuardados flag is raised by edits and cleared after each load or
' save, and it drives the unsaved-changes prompts on field switch and close. Listado builds one
' text block grouped by employee, and PrintPage then paginates it using the Posicion and Caracter
' fields, which persist between pages.
Option Strict Off
Option Explicit On
Friend Class MACampoSIJP
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Handed to SubTablaOrdenarDatos on each TblCampo column click.
    ''' </summary>
    Private lvwColumnSorter As ListViewColumnSorter
    ''' <summary>
    ''' A single formula editor instance kept for the form's lifetime, so each use of BtnFormula
    ''' reuses the same window object and its state.
    ''' </summary>
    Dim frmEformula As New EFormula

    ''' <summary>
    ''' Name of the field whose employee rows are loaded in TblCampo; Modify and Delete use it as
    ''' the lookup key, and Modify compares the name box against it to detect a rename.
    ''' </summary>
    Private CampoSeleccion As String
    ''' <summary>
    ''' Set by edits to the name and value boxes and cleared after every load, save or delete; while
    ''' set, switching fields or closing asks first, and a Yes answer aborts the switch or close so
    ''' the data can be saved.
    ''' </summary>
    Private DatosNoGuardados As Boolean
    Dim InformacionImpresion As String 'Variable de la información a imprimir

    '-------Variable públicas de control del cursor de impresión----------
    Dim Caracter As Integer
    ''' <summary>
    ''' Posicion is the 0-based offset into InformacionImpresion where the next page starts, and
    ''' Caracter counts pages measured so far; both survive between PrintPage calls and are reset to
    ''' 0 when a job ends or fails.
    ''' </summary>
    Dim Posicion As Integer

    '================================================BOTON ELIMINAR=====================================
    Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
        Try
            If MsgBox("¿Desea eliminar los datos del campo " & UCase(CampoSeleccion) & "?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                'Acá eliminamos en la tabla SCampoSIJP los datos referidos al Campo Seleccionado
                Call SubAbrirTblBD("SELECT * FROM SCampoSIJP WHERE NombreCampo = '" & Replace(CampoSeleccion, "'", "''") & "'")
                ' Only the first matching definition row is deleted; if none matches, Item(0)
                ' throws and the Catch shows the message without clearing the form.
                With TTbl.Rows.Item(0)
                    .Delete()
                End With
                ' The adapter must send the pending delete before AcceptChanges, because accepting
                ' first would drop the Deleted row state the adapter needs to issue the DELETE.
                BDTbl.Update(TTbl)
                TTbl.AcceptChanges()
                ' After deletion the combo, text boxes and list are reset so the removed field can
                ' no longer be picked.
                Call SubLimpiar()
                DatosNoGuardados = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Returns the form to a no-field-selected state: the combo is refilled through the Activated
    ''' handler, top-level text boxes and the list are emptied, both editors are locked, and Modify
    ''' and Delete stay off until a field is chosen.
    ''' </summary>
    Sub SubLimpiar()
        CmbCampo.Items.Clear()
        Call MACampoSIJP_Activated(Me, New System.EventArgs())
        Call SubLimpiarTex()
        TblCampo.Items.Clear()
        Call SubActivarDesactivar(False, False)
        BtnModificar.Enabled = False
        BtnEliminar.Enabled = False
    End Sub
    Private Sub BtnFormula_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnFormula.Click
        ' Seeds the editor with the current numeric value so an existing formula is edited rather
        ' than retyped.
        frmEformula.TexExpresionFormula.Text = TexValorNumerico.Text
        Call SubLlamarEFormula(TexValorNumerico, frmEformula)
    End Sub

    '-----------------------INICIO DE BOTON LISTADO-------------------------------------
    Private Sub BtnListado_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnListado.Click
        Dim dTbl As System.Windows.Forms.PrintPreviewDialog
        Dim ImpDialog As System.Windows.Forms.PrintDialog
        '------JUNIO 2003-----------
        Dim TTbl3 As System.Data.DataRow
        Dim FilaCampo As System.Data.DataRow
        '---------------------------

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Ordering by Legajo is required, because the loops below assume all rows of one
            ' employee are contiguous; otherwise an employee would appear under several headers.
            Call SubAbrirTblBD("SELECT * FROM SEmpleadosCampoSIJP ORDER BY Legajo, NombreCampo")
            InformacionImpresion = "" 'Reinicio la variable
            Ciclo = 0
            ' The outer loop never advances Ciclo itself; the inner loop consumes rows, including
            ' the group's first, until Legajo changes, and the outer loop starts a new header at
            ' that row. For example, Legajo rows 7, 7, 9 give one header with two fields for 7,
            ' then one for 9.
            While Ciclo <= TTbl.Rows.Count - 1
                TTbl3 = TTbl.Rows.Item(Ciclo)
                InformacionImpresion = InformacionImpresion & " ___________________________________________________________________________________________________________" & Chr(13) & Chr(10) & Chr(9)
                InformacionImpresion = InformacionImpresion & "Legajo : " & TTbl3.Item("Legajo").ToString & "  Nombre : " & Trim(TTbl3.Item("Apellido").ToString) & " " & Trim(TTbl3.Item("Nombre").ToString) & Chr(13) & Chr(10) & Chr(9)
                Dim iLegajo As Integer = CInt(TTbl3.Item("Legajo").ToString)
                While Ciclo <= TTbl.Rows.Count - 1
                    FilaCampo = TTbl.Rows.Item(Ciclo)
                    If CInt(FilaCampo.Item("Legajo").ToString) <> iLegajo Then Exit While

                    ' Pads the field name to 52 characters so that, in the monospace print font,
                    ' Expresion always starts in the same column: a 10-character name gets 42
                    ' spaces. Each line ends in CR LF plus a tab, which indents the following
                    ' line.
                    InformacionImpresion = InformacionImpresion & FilaCampo.Item("NombreCampo").ToString & Space(52 - Len(FilaCampo.Item("NombreCampo").ToString)) & FilaCampo.Item("Expresion").ToString & Space(2) & FilaCampo.Item("Valor").ToString & Chr(13) & Chr(10) & Chr(9)
                    Ciclo = Ciclo + 1
                End While
                '----Acá terminamos la impresión de este modelo----
            End While
            'Chr(9) : Caracter de tabulador
            'Chr(13) : Caracter de retorno de carro (CR - Carriage Return)
            'Chr(10) : Caracter de avance de línea (LF - Line Feed)
            'Chr(13) + Chr(10) : Ambos caracteres
            If ChcPrevisualizar.Checked Then 'Si esta tildado el Check el informe se mostrará en pantalla 
                dTbl = New System.Windows.Forms.PrintPreviewDialog()
                With dTbl
                    .Document = PrintDocumento
                    .Text = "TelteRix LanbeRen 2010"
                    ' The icon is loaded from the application's start folder; if the file is
                    ' missing, the constructor throws and the Catch reports it.
                    .Icon = New System.Drawing.Icon(Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    .Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
                    ' The icon and dialog are disposed after the preview closes, while
                    ' PrintDocumento is kept for later runs.
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else 'Imprimimos el informe en papel
                ImpDialog = New System.Windows.Forms.PrintDialog()
                With ImpDialog
                    .Document = PrintDocumento
                    ' Lets the user choose a From/To range, which PrintPage reads from
                    ' PrinterSettings to decide which pages to skip.
                    .AllowSomePages = True
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        ' Print raises PrintPage once per page until a handler call sets
                        ' HasMorePages to False.
                        PrintDocumento.Print()
                    End If
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If
            Me.Cursor = Cursors.Default

            Exit Sub
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    '-----------------------INICIO DE BOTON MODIFICAR------------------------------ 
    Private Sub BtnModificar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnModificar.Click
        Try
            ' The Legajo is cut from the selected row's text, built as a space, the Legajo, two
            ' spaces and the name. For " 105  ...", InStr finds the double space at 5, so Left
            ' keeps " 105" and the query compares Legajo with 105. With no row selected,
            ' SelectedItems.Item(0) throws and the Catch reports it.
            Call SubAbrirTblBD("SELECT * FROM SEmpleadosCampoSIJP WHERE NombreCampo = '" & Replace(CampoSeleccion, "'", "''") & "'" & _
            " AND Legajo = " & Strings.Left(TblCampo.SelectedItems.Item(0).SubItems(0).Text, InStr(TblCampo.SelectedItems.Item(0).SubItems(0).Text, Space(2)) - 1))
            'Acá guardamos los datos en la tabla SEmpleadosCampoSIJP
            Call SubAbrirTblBD2("SELECT * FROM SCampoSIJP WHERE NombreCampo = '" & Replace(CampoSeleccion, "'", "''") & "'")
            ' TTbl holds the employee's row from the first query and TTbl2 the field definition,
            ' so the value and the name are saved through the separate BDTbl and BDTbl2 adapters.
            With TTbl.Rows.Item(0)
                'Acá guardamos el valor según sea numérico o alfanumérico
                If TexTipo.Text = "Numérico" Then
                    .Item("Valor") = TexValorNumerico.Text
                Else
                    .Item("Valor") = TexValorAlfanumerico.Text
                End If
            End With
            BDTbl.Update(TTbl)
            TTbl.AcceptChanges()
            DatosNoGuardados = False
            'Acá guardamos el nuevo nombre del Campo en la tabla SCampoSIJP
            If TexNombreCampo.Text <> CampoSeleccion Then
                With TTbl2.Rows.Item(0)
                    .Item("NombreCampo") = TexNombreCampo.Text
                End With
                BDTbl2.Update(TTbl2)
                TTbl2.AcceptChanges()
                Call MACampoSIJP_Activated(Me, New System.EventArgs())
                Call SubLimpiar()
                DatosNoGuardados = False
            Else
                ' With the name unchanged, the list is reloaded through the combo handler so it
                ' shows the saved value; DatosNoGuardados is already False, so no prompt
                ' interrupts the reload.
                Call CmbCampo_SelectedIndexChanged(CmbCampo, New System.EventArgs())
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    '-----------------------FIN DE BOTON MODIFICAR------------------------------ 
    '
    '-----------------------INICIO LISTA DESPLEGABLE------------------------------
    Private Sub CmbCampo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCampo.SelectedIndexChanged
        Dim TItem As Integer

        'Variables para el ItemData del mantenimiento de tablas
        Dim TTbl4 As System.Data.DataRow
        Dim FilaEmpleado As System.Data.DataRow
        Try
            If CmbCampo.Text <> "" Then
                If DatosNoGuardados Then
                    ' A Yes answer means the user wants to save first, so the switch is abandoned
                    ' and the previously loaded values stay on screen.
                    If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then Exit Sub
                End If

                Call SubAbrirTblBD("SELECT * FROM SEmpleadosCampoSIJP WHERE NombreCampo = '" & Replace(CmbCampo.Text, "'", "''") & "'")
                ' The first employee row decides the type for the whole field: Expresion "A" means
                ' alphanumeric and anything else numeric. If no employee has the field, Item(0)
                ' throws and the list is not refreshed.
                TTbl4 = TTbl.Rows.Item(0)

                If TTbl4.Item("Expresion").ToString = "A" Then
                    TexTipo.Text = "Alfa numérico"
                Else
                    TexTipo.Text = "Numérico"
                End If
                TblCampo.Items.Clear()

                TexNombreCampo.Text = CmbCampo.Text

                With TblCampo
                    For Ciclo = 0 To TTbl.Rows.Count - 1
                        FilaEmpleado = TTbl.Rows.Item(Ciclo)

                        ' Add appends at index Count, which is TItem + 1: with 3 items, TItem is 2
                        ' and the new row is item 3, which then gets the value as its second
                        ' column.
                        TItem = .Items.Count - 1
                        .Items.Add(" " & FilaEmpleado.Item("Legajo").ToString & Space(2) & FilaEmpleado.Item("Apellido").ToString & " " & FilaEmpleado.Item("Nombre").ToString, TItem)
                        .Items.Item(TItem + 1).SubItems.Add(FilaEmpleado.Item("Valor").ToString)

                    Next
                End With
                ' Called right after clearing, with nothing selected, so it only empties both
                ' value boxes.
                Call TblCampo_SelectedIndexChanged(TblCampo, New System.EventArgs())
                BtnModificar.Enabled = True
                BtnEliminar.Enabled = True
                ' CampoSeleccion changes only after a successful load, so Modify and Delete act on
                ' the field actually shown.
                CampoSeleccion = CmbCampo.Text
                DatosNoGuardados = False
            End If

            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    Private Sub MACampoSIJP_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        '------JUNIO 2003-----------
        Dim Campo As String = ""
        Dim TTbl3 As System.Data.DataRow
        'Variable para el ItemData del mantenimiento de tablas
        '----------------------

        Try
            ' Other code can suppress one refresh through CancelarOperacion: when it is set, this
            ' activation is skipped and the flag cleared.
            If CancelarOperacion Then
                CancelarOperacion = False
                Exit Sub
            End If

            ' Runs on each activation and from SubLimpiar and Modify, so the combo reflects the
            ' current Tipo 'V' definitions.
            Call SubAbrirTblBD("SELECT * FROM SCampoSIJP WHERE Tipo = 'V'")
            ' The current text is saved before the items are cleared so the same field can be put
            ' back into the combo after the refill.
            Campo = CmbCampo.Text

            CmbCampo.Items.Clear()

            For Ciclo = 0 To TTbl.Rows.Count - 1
                TTbl3 = TTbl.Rows.Item(Ciclo)
                CmbCampo.Items.Add(TTbl3.Item("NombreCampo").ToString)
            Next
            If Campo <> "" Then
                CmbCampo.Text = Campo
                If Err.Number Then
                    Call SubLimpiarTex()
                    TblCampo.Items.Clear()
                    DatosNoGuardados = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

    End Sub

    Private Sub MACampoSIJP_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        '------Estas líneas implementan la exigencia de cargar los datos antes de salir del formulario------
        If DatosNoGuardados And CampoSeleccion <> "" Then
            If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                ' Yes cancels the close so the user can save; No discards the edits and lets the
                ' form close.
                e.Cancel = True
                Exit Sub
            End If
        End If
        '---------------------------------Habilita otro formulario--------------------------------
        LanbeRen.MainMenu.MenuItems.Item(2).MenuItems.Item(9).MenuItems.Item(1).Enabled = True
        'nombre del formulario = Maestro de Fórmulas---------------------
        frmMaestro.BtnCamposSIJP.Enabled = True
        '----------------------------------------------------------------
    End Sub

    '----------------------------FIN DE LISTA DESPLEGABLE-----------------------------

    '=************************INICIO DEL CONTROL LOAD DEL FORMULARIO*********************
    Private Sub MACampoSIJP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Para activar los iconos del Botón cuando esta habilitado
        Call SubIconGuarDat(Image3)
        Call SubIconListado(Image1)
        Call SubIconEliminar(Image7)
        'Para cambiar el tamaño de la ventana
        Me.Height = 456 : Me.Width = 642
        'Acá definimos las columnas que contendrá la lista del mantenimiento de tablas
        With TblCampo
            .FullRowSelect = True '-----Esto hace que se seleccione el Row completo----
            With .Columns
                ' Column 0 holds the Legajo-and-name text that Modify parses, and column 1 holds
                ' the value copied into the editors.
                .Add("Empleado", 200, HorizontalAlignment.Left)
                .Add("Valor", 250, HorizontalAlignment.Left)
            End With
        End With
        DatosNoGuardados = False
    End Sub
    'Habilita o deshabilita los campos según sea numérico o no
    Private Sub SubActivarDesactivar(ByRef Alfanumerico As Boolean, ByRef Numerico As Boolean)
        ' When a row is shown, exactly one editor pair is enabled, with the formula button tied to
        ' the numeric one; SubLimpiar passes False twice to lock both.
        TexValorAlfanumerico.Enabled = Alfanumerico
        EqtAlfanumerico.Enabled = Alfanumerico
        TexValorNumerico.Enabled = Numerico
        EqtNumerico.Enabled = Numerico
        BtnFormula.Enabled = Numerico
    End Sub
    '------Estas líneas implementan la exigencia de cargar los datos antes de salir del formulario------
    Private Sub TexNombreCampo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombreCampo.KeyPress
        DatosNoGuardados = True
    End Sub
    Private Sub TexValorAlfanumerico_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorAlfanumerico.KeyPress
        DatosNoGuardados = True
    End Sub
    Private Sub TexValorNumerico_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexValorNumerico.TextChanged
        ' Unlike the KeyPress handlers, TextChanged also fires when code sets the text, so the
        ' loaders clear DatosNoGuardados after filling this box.
        DatosNoGuardados = True
    End Sub
    '---------------------------------------------------------------
    Private Sub TexValorNumerico_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorNumerico.KeyPress
        Call SubCondicionVentanaEcuacion()
    End Sub
    Private Sub PrintDocumento_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
        '---------Declaración de diferentes tipos de fuentes para imprimir------------------
        Dim oFont As New System.Drawing.Font("Courier New", 8)
        Dim oFont13 As New System.Drawing.Font("Times New Roman", 25, FontStyle.Bold)
        Dim iHoja As Integer, iLineas As Integer, iFilas As Integer, iRefY As Integer
        Dim oFormato As System.Drawing.StringFormat
        Dim iCharFit As Integer, iLineFit As Integer, rectImp As RectangleF
        Dim iTemp As Integer
        '------JUNIO 2003-----------
        Dim TTbl3 As System.Data.DataRow
        '---------------------------

        Try
            ' Obtenemos los márgenes de las settings del documento
            ' tener en cuenta que los valores por defecto de los 
            ' márgenes no son 0 se deben fijar explícitamente. 
            With PrintDocumento.DefaultPageSettings
                ' These margins override whatever page setup chose for left, right and top, while
                ' bottom keeps the document's setting. iFilas is the printable height and iLineas
                ' the width: an 850 x 1100 page with bottom margin 100 gives a 810 wide, 830 high
                ' area at (35, 170).
                .Margins.Left = 35
                .Margins.Right = 5
                .Margins.Top = 170
                iFilas = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                iLineas = .PaperSize.Width - .Margins.Left - .Margins.Right
                iRefY = .Margins.Left
                iHoja = .Margins.Top
            End With
            'Corroboro la orientación de la hoja
            If PrintDocumento.DefaultPageSettings.Landscape Then 'Para horizontal
                ' PaperSize reports portrait dimensions, so landscape swaps height and width.
                iTemp = iFilas
                iFilas = iLineas
                iLineas = iTemp
            End If
            iLineFit = CInt(iFilas / Me.Font.Height) 'Número de líneas que van en la página
            ' Cálculo de Líneas y Filas por página 
            ' para el rectangulo de impresión
            rectImp = New RectangleF(CSng(iRefY), CSng(iHoja), CSng(iLineas), CSng(iFilas))
            ' Formato texto para GDI
            oFormato = New StringFormat(StringFormatFlags.LineLimit)
            ' Each pass measures one page of text from Posicion, and MeasureString returns in
            ' iCharFit how many characters fit. Pages outside a From/To range are only measured
            ' and skipped, so one call can advance several pages before drawing. An empty
            ' InformacionImpresion skips the loop and yields a blank page.
            Do While Posicion < InformacionImpresion.Length
                Caracter = Caracter + 1
                ' Encaja los caracteres que no son visibles
                ' para calcular el tamaño de la fuente de impresión, la cantidad de
                ' caracteres a imprimir, y las líneas de impresión
                e.Graphics.MeasureString(Mid(InformacionImpresion, Posicion + 1), oFont, New SizeF(iLineas, iFilas), oFormato, iCharFit, iLineFit)
                ' And binds tighter than Or, so a page is drawn when it lies within
                ' FromPage..ToPage or when all pages are requested. With From 3 To 4, the first
                ' call skips pages 1 and 2 and draws page 3.
                If Caracter >= PrintDocumento.PrinterSettings.FromPage And Caracter <= PrintDocumento.PrinterSettings.ToPage Or PrintDocumento.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.AllPages Then
                    ' The employer name in the header comes from the first row of
                    ' SEmpleadosCampoSIJP, queried on every drawn page; an empty table makes
                    ' Item(0) throw, and the Catch then resets the counters.
                    Call SubAbrirTblBD6("SELECT * FROM SEmpleadosCampoSIJP")
                    TTbl3 = TTbl6.Rows.Item(0)
                    e.Graphics.DrawString("Listado de Campos SICOSS variables por empleado", oFont13, Brushes.Blue, 50, 60)
                    e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
                    e.Graphics.DrawString(Date.Today & "  Empleador : " & TTbl3.Item("Empleador").ToString, oFont, Brushes.Black, 35, 112)
                    e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)
                    e.Graphics.DrawString("Campo SICOSS                                         Exp.            Valor", oFont, Brushes.Black, 35, 145)
                    ' Drawn into rectImp with the same LineLimit format used for measuring, so
                    ' exactly the iCharFit characters counted appear and no partial last line is
                    ' printed.
                    e.Graphics.DrawString(Mid(InformacionImpresion, Posicion + 1), oFont, Brushes.Black, rectImp, oFormato)
                    Posicion = Posicion + iCharFit
                    Exit Do
                End If
                Posicion = Posicion + iCharFit
            Loop

            ' With AllPages, printing continues until the text is used up; the reset lets the next
            ' preview or print start from the top.
            If PrintDocumento.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.AllPages Then 'Caso que quiera imprimirse todo
                If Posicion < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    Posicion = 0 : Caracter = 0 'Reinicio las Variables
                End If
            Else 'Caso que solo quiera imprimirse parte del documento
                ' For a range, printing also stops once page ToPage has been drawn, even if text
                ' remains.
                If Posicion < InformacionImpresion.Length And Caracter < PrintDocumento.PrinterSettings.ToPage Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    Posicion = 0 : Caracter = 0 'Reinicio las Variables
                End If
            End If
            Exit Sub
        Catch ex As Exception
            Posicion = 0 : Caracter = 0
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            ' Finally disposes both fonts on every path, including Exit Sub and exceptions.
            oFont.Dispose()
            oFont13.Dispose()
        End Try
    End Sub
    Private Sub BtnCImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        Dim sDialog As System.Windows.Forms.PageSetupDialog
        Try
            sDialog = New System.Windows.Forms.PageSetupDialog()
            With sDialog
                .Document = PrintDocumento
                ' The dialog starts from the document's current settings, and they are stored back
                ' only on OK; PrintPage still overrides the left, right and top margins.
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With

            If sDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                PrintDocumento.DefaultPageSettings = sDialog.PageSettings
            End If

            Exit Sub
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    Private Sub SubLimpiarTex()
        Dim Ctrl As System.Windows.Forms.Control
        ' Only controls placed directly on the form are visited, so text boxes inside a container
        ' such as a panel or group box are not cleared.
        For Each Ctrl In Controls
            If TypeOf Ctrl Is System.Windows.Forms.TextBox Then
                Ctrl.Text = ""
            End If
        Next Ctrl
    End Sub
    Private Sub TblCampo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TblCampo.SelectedIndexChanged
        ' Both boxes are emptied first so that a deselected list leaves no stale value.
        TexValorAlfanumerico.Text = ""
        TexValorNumerico.Text = ""

        With TblCampo
            If .SelectedItems.Count > 0 Then
                TexEmpleado.Text = .SelectedItems.Item(0).SubItems(0).Text
                'Acá ponemos o sacamos la Foco en los campos según sea alfanumérico ó numérico
                If TexTipo.Text = "Numérico" Then
                    Call SubActivarDesactivar(False, True)
                    TexValorNumerico.Text = .SelectedItems.Item(0).SubItems(1).Text
                Else
                    Call SubActivarDesactivar(True, False)
                    TexValorAlfanumerico.Text = .SelectedItems.Item(0).SubItems(1).Text
                End If
                ' Filling TexValorNumerico fires its TextChanged handler, so the flag is cleared
                ' here to keep a freshly shown value from counting as an unsaved edit.
                DatosNoGuardados = False
            End If
        End With
    End Sub
    Private Sub TblCampo_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblCampo.ColumnClick
        Call SubTablaOrdenarDatos(TblCampo, e, lvwColumnSorter, "String")
    End Sub

End Class
