' A form for viewing and editing the layout of the fixed-width export fields stored in the
' SCampoSIJP table. Each row holds a name, a type (F for fixed, otherwise variable), an expression
' kind (A or numeric), a start, a length and a value. Activated loads the rows into the TblDato
' list. Selecting a row copies it into the edit boxes and enables the matching value editor, and
' Modificar writes the boxes back and can copy the value to SEmpleadosCampoSIJP. The
' DatosNoGuardados flag ties these together: keystrokes and the formula button set it, while
' saving and selecting clear it. The flag decides whether Activated reloads and whether closing
' prompts or checks that field positions are contiguous.
Option Strict Off
Option Explicit On
''' <summary>
''' Field editor window; the main menu item and the master form's BtnEstructuraSIJP button are
''' re-enabled whenever it closes.
''' </summary>
Friend Class EDatosSIJP
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Sorter held for the form's lifetime, so SubTablaOrdenarDatos can keep updating the same
    ''' instance on each column click.
    ''' </summary>
    Dim lvwColumnSorter As ListViewColumnSorter

    ''' <summary>
    ''' Text written into the value column for fixed (Tipo F) fields. TblDato_SelectedIndexChanged
    ''' checks for it to disable both value editors.
    ''' </summary>
    Const CntNoaplicable As String = "No aplicable"
    ''' <summary>
    ''' True while the edit boxes hold changes not written to the database. Activated skips
    ''' reloading while it is set, and FormClosing prompts instead of validating.
    ''' </summary>
    Dim DatosNoGuardados As Boolean
    Sub New()

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()

        ' Create an instance of a ColumnHeader sorter object and assign it to the 
        ' ListView control.
        lvwColumnSorter = New ListViewColumnSorter()
        ' From here on the ListView uses this comparer whenever it sorts its items.
        Me.TblDato.ListViewItemSorter = lvwColumnSorter


    End Sub
    ''' <summary>
    ''' Report text built by BtnListado_Click. PrintDocumento_PrintPage reads it page by page
    ''' through character offsets.
    ''' </summary>
    Dim InformacionImpresion As String
    ''' <summary>
    ''' Created once with this form and reused on every click, so it is the same instance each time.
    ''' </summary>
    Dim frmEformula As New EFormula
    Private Sub BtnFormula_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnFormula.Click


        ' Seeds the formula editor with the current numeric value, so the user edits it instead of
        ' starting blank.
        frmEformula.TexExpresionFormula.Text = Me.TexValorNumerico.Text ' el contenido de vlados se traslada al formulario EFormula

        Call Operacion.SubLlamarEFormula(TexValorNumerico, frmEformula)
        ' The form is marked as changed only when Cancelar is False after the formula call
        ' returns.
        If Not Cancelar Then DatosNoGuardados = True

    End Sub

    Private Sub BtnListado_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnListado.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Sorted by Inicio so the listing follows the field positions in the export record.
            Call Operacion.SubAbrirTblBD("SELECT * FROM SCampoSIJP " & _
                                     "ORDER BY Inicio")

            Dim TFila As DataRow
            InformacionImpresion = ""

            ' Each field yields one header line, a tab-indented "Expresión" line and a
            ' tab-indented blank line. For example, two fields give six report lines.
            For Ciclo = 0 To TTbl.Rows.Count - 1
                TFila = TTbl.Rows(Ciclo)
                InformacionImpresion = InformacionImpresion & "Campo : " & TFila("NombreCampo").ToString & _
                "  Tipo : " & TFila("Tipo").ToString & Space(2) & _
                "  T. Expr. : " & TFila("Expresion").ToString & _
                "  Inicio : " & TFila("Inicio").ToString & _
                "  Largo : " & TFila("Largo").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "Expresión : " & TFila("Valor").ToString & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & vbCrLf & vbTab
            Next

            ' Both branches use PrintDocumento, so the pages are drawn in PrintDocumento_PrintPage
            ' either way.
            If ChcPrevisualizar.Checked Then ' Muestra al usuario antes de imprimir el informe
                Dim Vista As New PrintPreviewDialog
                With Vista
                    .Document = PrintDocumento ' utiliza el documento creado
                    .Text = "TelteRix LanbeRen 2010"
                    .Icon = New System.Drawing.Icon(Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    .Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else ' El usuario imprime sin previsualizar el informe
                Dim Imprimir As New PrintDialog
                With Imprimir
                    .Document = PrintDocumento
                    ' The page range chosen here is read back through PrinterSettings in
                    ' PrintDocumento_PrintPage.
                    .AllowSomePages = True
                    If .ShowDialog() = DialogResult.OK Then PrintDocumento.Print()
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnModificar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnModificar.Click
        Try
            ' The field is found by its name in sub-item 2, with single quotes doubled for the SQL
            ' literal. With no row selected, SelectedItems(0) throws and the Catch shows the
            ' message.
            Call Operacion.SubAbrirTblBD("SELECT * FROM SCampoSIJP " & _
                                     "WHERE NombreCampo = '" & Replace(TblDato.SelectedItems(0).SubItems(2).Text, "'", "''") & "'")

            Dim TFila As DataRow
            TFila = TTbl.Rows(0)
            ' The box texts are written straight into the row. Column type conversion happens on
            ' assignment, so a failure ends up in the Catch before anything is saved.
            TFila("Inicio") = TexInicio.Text
            TFila("Largo") = TexLargo.Text



            ' Fixed fields always store the "not applicable" text, whatever the value boxes
            ' contain.
            If TFila("Tipo").ToString = "F" Then
                TFila("Valor") = CntNoaplicable
            Else
                ' The value box is chosen from the list text built in Activated from Expresion,
                ' not from the database row itself.
                If TblDato.SelectedItems(0).SubItems(1).Text = "Numérico" Then
                    TFila("Valor") = TexValorNumerico.Text
                Else
                    TFila("Valor") = TexValorAlfanumerico.Text
                End If
            End If

            ' Sends the edited row to the database, then AcceptChanges marks it unchanged so a
            ' later Update does not resend it.
            BDTbl.Update(TTbl)
            TTbl.AcceptChanges()
            MessageBox.Show("El campo se modificó con éxito.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)


            ' SubItems(0) holds the "Fijo"/"Variable" text written in EDatosSIJP_Activated.
            ' Only Variable fields are copied to employees.
            If TblDato.SelectedItems(0).SubItems(0).Text = "Variable" Then ' verifica si el campo es Variable
                ' Luego de modificar los datos realiza el traslado para el empleado seleccionado
                If MsgBox("El campo se modificó con éxito. ¿Desea trasladar el valor de Expresión genérica a todos los empleados?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                    ' Loads every employee row for this field name, so the generic value is copied
                    ' to all employees at once.
                    Call Operacion.SubAbrirTblBD2("SELECT * FROM SEmpleadosCampoSIJP " & _
                                              "WHERE NombreCampo = '" & Replace(TblDato.SelectedItems(0).SubItems(2).Text, "'", "''") & "'")
                    Dim TFila2 As DataRow
                    For Ciclo = 0 To TTbl2.Rows.Count - 1
                        TFila2 = TTbl2.Rows(Ciclo)
                        If TblDato.SelectedItems(0).SubItems(1).Text = "Numérico" Then
                            TFila2("Valor") = TexValorNumerico.Text
                        Else
                            TFila2("Valor") = TexValorAlfanumerico.Text
                        End If
                        ' Update runs once per row inside the loop, so each employee row is
                        ' written right after it is changed.
                        BDTbl2.Update(TTbl2)
                        TTbl2.AcceptChanges()
                    Next
                End If
            End If

            ' Must be cleared before the call below, otherwise Activated would exit at once and
            ' the list would not refresh.
            DatosNoGuardados = False

            ' Rebuilding the list clears the selection, so the edit boxes come back empty after a
            ' save.
            Call EDatosSIJP_Activated(Me, New System.EventArgs()) ' actualiza los datos en la lista
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnSalir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnSalir.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs each time the form regains focus, for example after the EFormula window closes.
    ''' </summary>
    Private Sub EDatosSIJP_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Try
            ' Unsaved edits stay on screen; Modificar reloads the list once they are saved.
            If DatosNoGuardados Then Exit Sub
            ' Sorted by Inicio and then by name, so fields with equal starts keep a stable order.
            Call Operacion.SubAbrirTblBD("SELECT * FROM SCampoSIJP " & _
                                         "ORDER BY Inicio, NombreCampo")
            Dim TIndice As Integer
            Dim TFila As DataRow

            Me.TblDato.Items.Clear()

            With Me.TblDato
                For Ciclo = 0 To TTbl.Rows.Count - 1
                    TFila = TTbl.Rows(Ciclo)
                    ' Count - 1 is read before adding, so the new item lands at TIndice + 1. For
                    ' example, with an empty list TIndice is -1 and the item is at index 0. The
                    ' second argument of Add is the image index, not a position.
                    TIndice = .Items.Count - 1

                    ' Sub-items are built in the order Tipo, Expresión, Campo, Inicio, Largo,
                    ' value (indices 0 to 5). The other handlers read them by these indices, and
                    ' the columns added in Load follow the same order.
                    If TFila("Tipo").ToString = "F" Then
                        .Items.Add("Fijo", TIndice)
                    Else
                        .Items.Add("Variable", TIndice)
                    End If
                    If TFila("Expresion").ToString = "A" Then
                        .Items(TIndice + 1).SubItems.Add("Alfa numérico")
                    Else
                        .Items(TIndice + 1).SubItems.Add("Numérico")
                    End If

                    .Items(TIndice + 1).SubItems.Add(TFila("NombreCampo").ToString)
                    .Items(TIndice + 1).SubItems.Add(TFila("Inicio").ToString)
                    .Items(TIndice + 1).SubItems.Add(TFila("Largo").ToString)

                    ' Fixed fields show the "not applicable" text instead of their stored Valor,
                    ' which later makes the selection disable both editors.
                    If TFila("Tipo").ToString = "F" Then
                        .Items(TIndice + 1).SubItems.Add(CntNoaplicable)
                    Else
                        .Items(TIndice + 1).SubItems.Add(TFila("Valor").ToString)
                    End If

                Next
            End With

            ' Refreshes the edit boxes; right after the rebuild nothing is selected, so they stay
            ' empty.
            Call TblDato_SelectedIndexChanged(TblDato, New System.EventArgs())

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub EDatosSIJP_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If DatosNoGuardados Then
                ' Answering No closes the form with no layout check.
                If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                    ' Answering Yes keeps the form open; the save itself is left to the user
                    ' through Modificar.
                    e.Cancel = True ' cancela el cierre del formulario para que el usuario pueda guardar los datos cargados
                Else
                    ' Even without saving, the main menu item and the master form's button are
                    ' re-enabled as the form closes.
                    LanbeRen.MainMenu.MenuItems.Item(2).MenuItems.Item(9).MenuItems.Item(3).Enabled = True ' Muestra el ítem
                    frmMaestro.BtnEstructuraSIJP.Enabled = True
                End If
            Else
                ' Rows with Inicio 0 are left out, so they take part in neither the length nor the
                ' gap checks.
                Call Operacion.SubAbrirTblBD("SELECT * FROM SCampoSIJP " & _
                                             "WHERE Inicio <> 0 " & _
                                             "ORDER BY Inicio")
                Dim TFila, TFilaSig As DataRow
                Dim Campo As String
                Dim Inicio, Largo As Integer

                For Ciclo = 0 To TTbl.Rows.Count - 1
                    TFila = TTbl.Rows(Ciclo)
                    Campo = TFila("NombreCampo").ToString

                    ' Option Strict Off lets the text convert implicitly to Integer. Non-numeric
                    ' text throws, and the Catch then lets the form close.
                    Inicio = TFila("Inicio").ToString
                    Largo = TFila("Largo").ToString

                    ' Names are compared exactly, accent included. Only these two fields have a
                    ' required length.
                    If Campo = "Cónyuge" Then
                        If Largo <> 1 Then
                            ' Answering No moves on to the remaining checks, so the form still
                            ' closes unless a later prompt is answered Yes.
                            If MsgBox("En el campo CONYUGE el largo es necesario que sea 1 en vez de " & Largo & ". No es posible realizar la exportación. ¿Desea anular la salida del formulario para solucionar el problema?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                                e.Cancel = True
                                Exit Sub
                            End If
                        End If
                    ElseIf Campo = "CUIL" Then
                        If Largo <> 11 Then
                            If MsgBox("En el campo CUIL el largo es necesario que sea 11 en vez de " & Largo & ". No es posible realizar la exportación. ¿Desea anular la salida del formulario para solucionar el problema?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                                e.Cancel = True
                                Exit Sub
                            End If
                        End If
                    End If

                    ' Confirma que no existan brechas entre registros
                    If (Ciclo + 1) <= TTbl.Rows.Count - 1 Then
                        ' Each field must end exactly where the next one starts. For example,
                        ' Inicio 1 with Largo 11 means the next Inicio must be 12. The last row
                        ' has no successor and is not checked.
                        TFilaSig = TTbl.Rows(Ciclo + 1)
                        If CInt(TFilaSig("Inicio").ToString) <> (Inicio + Largo) Then
                            ' Unlike the length checks this does not exit, so later gaps still
                            ' prompt, and any Yes cancels the close.
                            If MsgBox("Entre los campos " & UCase(Campo) & " y " & UCase(TFilaSig("NombreCampo").ToString) & " se generó un error de datos entre Largo e Inicio. No es posible realizar la exportación. ¿Desea anular la salida del formulario para solucionar el problema?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then e.Cancel = True
                        End If
                    End If
                Next

                LanbeRen.MainMenu.MenuItems.Item(2).MenuItems.Item(9).MenuItems.Item(3).Enabled = True ' Muestra el ítem

                ' Verifica que en el el módulo no se visualicen ítems importantes en menués
                frmMaestro.BtnEstructuraSIJP.Enabled = True
            End If

        Catch ex As Exception
            ' Cancel keeps whatever value it had before the error, so the form normally closes
            ' after this message.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Verifica que en el el módulo no se visualicen ítems importantes en menués
            LanbeRen.MainMenu.MenuItems.Item(2).MenuItems.Item(9).MenuItems.Item(3).Enabled = True ' Muestra el ítem
            frmMaestro.BtnEstructuraSIJP.Enabled = True
        End Try
    End Sub

    Private Sub EDatosSIJP_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Como el formulario no esta maximizado es necesario adaptar el tamaño que ocupara en la pantalla
        Me.Height = 414
        Me.Width = 788

        ' Carga los iconos 
        Call Icono.SubIconListado(Image1)
        Call Icono.SubIconGuarDat(Image3)
        Call Icono.SubIconSalir(Image2)

        ' Configura la lista 
        With Me.TblDato
            ' Lets a click anywhere in the row select the field. The six columns below match the
            ' sub-item indices filled in Activated.
            .FullRowSelect = True
            With .Columns
                .Add("Tipo", 70, HorizontalAlignment.Left)
                .Add("Expresión", 90, HorizontalAlignment.Left)
                .Add("Campo", 200, HorizontalAlignment.Left)
                .Add("Inicio", 50, HorizontalAlignment.Right)
                .Add("Largo", 50, HorizontalAlignment.Right)
                .Add("Sintaxis genérica", 200, HorizontalAlignment.Left)
            End With
        End With
    End Sub

    ''' <summary>
    ''' Called with (False, True) for numeric fields, (True, False) for alphanumeric ones and
    ''' (False, False) for fixed fields.
    ''' </summary>
    Private Sub SubActivarDesactivar(ByRef Alfanumerico As Boolean, ByRef Numerico As Boolean)
        ' Activa o desactiva los controles en EDatosSIJP
        TexValorAlfanumerico.Enabled = Alfanumerico
        EqtValorAlfanumerico.Enabled = Alfanumerico
        TexValorNumerico.Enabled = Numerico
        EqtValorNumerico.Enabled = Numerico
        ' The formula editor is only offered for numeric values.
        BtnFormula.Enabled = Numerico
    End Sub

    Private Sub TexInicio_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexInicio.KeyPress
        ' The flag is set before the key is handed on, so any key pressed here counts as an edit,
        ' even one that leaves the text unchanged.
        DatosNoGuardados = True
        Call Operacion.SubCondicionNumeroEntero(TexInicio, eventArgs.KeyChar)
    End Sub

    Private Sub TexLargo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexLargo.KeyPress
        DatosNoGuardados = True
        Call Operacion.SubCondicionNumeroEntero(TexLargo, eventArgs.KeyChar)
    End Sub

    Private Sub TexValorAlfanumerico_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValorAlfanumerico.KeyPress
        ' This class has no KeyPress handler for TexValorNumerico, so numeric value changes are
        ' marked only through the formula button.
        DatosNoGuardados = True
    End Sub


    Private Sub PrintDocumento_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
        Try
            ' These static counters persist between PrintPage calls of one print job. They are
            ' reset to 0 when the last page is reached, so the next job starts from the beginning.
            Static PaginaActual As Integer
            Static CaracteresImpresos As Integer


            ' Obtiene las fuentes a utilizar
            Dim Letra As New System.Drawing.Font("Courier New", 8)
            Dim Titulo As New System.Drawing.Font("Times New Roman", 25, FontStyle.Bold)

            ' Calcula el alto y el ancho de la página


            ' Configura márgenes y adapta la hoja
            With PrintDocumento.DefaultPageSettings
                ' These margins are set again on every page, so only the bottom margin, paper size
                ' and orientation from page setup take effect.
                .Margins.Left = 35
                .Margins.Right = 5
                .Margins.Top = 170

                Dim Alto, Ancho As Integer
                ' The printable area is the paper size minus the margins; with landscape the width
                ' and height are swapped below.
                Alto = .PaperSize.Height - .Margins.Top - .Margins.Bottom
                Ancho = .PaperSize.Width - .Margins.Left - .Margins.Right

                ' Gira la hoja si es necesario
                If PrintDocumento.DefaultPageSettings.Landscape Then
                    Dim Aux As Integer
                    Aux = Alto
                    Alto = Ancho
                    Ancho = Aux
                End If

                ' Calcula el número de caracteres para juntar párrafos posteriormente
                Dim CaracteresPorHoja As Integer
                CaracteresPorHoja = (Alto / Me.Font.Height) ' calcula la cantidad de caracteres que soporta una fila

                ' Crea un área rectangular para imprimir
                Dim Areaembase As System.Drawing.RectangleF
                ' Text rectangle starting at the left and top margins; the title and header lines
                ' above it are drawn at fixed coordinates.
                Areaembase = New System.Drawing.RectangleF(.Margins.Left, .Margins.Top, Ancho, Alto)

                ' Establece como imprimir el texto, lineas truncadas y la cantidad de párrafos que se desea
                Dim FormatoTxt As New StringFormat(StringFormatFlags.LineLimit)
                ' Limita la cantidad de líneas



                Dim Linhoj, Carhoj As Integer
                ' Pages outside the chosen range are skipped by measuring how many characters they
                ' would hold and advancing without drawing. The loop exits after drawing the first
                ' page that is in range.
                While CaracteresImpresos < InformacionImpresion.Length
                    PaginaActual = PaginaActual + 1

                    ' Cuenta la cantidad de líneas que entran en la página actual
                    e.Graphics.MeasureString(Mid(InformacionImpresion, CaracteresImpresos + 1), _
                                             Letra, New SizeF(Ancho, Alto), FormatoTxt, Carhoj, Linhoj)

                    ' Verifica que se soliciten impresoras selecionadas correctamente por el usuario
                    If PaginaActual >= PrintDocumento.PrinterSettings.FromPage And PaginaActual <= PrintDocumento.PrinterSettings.ToPage Or PrintDocumento.PrinterSettings.PrintRange = PrintRange.AllPages Then
                        ' Reloads the table on each printed page only to read Empleador from its
                        ' first row for the header.
                        Call Operacion.SubAbrirTblBD("SELECT * FROM SCampoSIJP")

                        Dim TFila As DataRow

                        TFila = TTbl.Rows(0)

                        e.Graphics.DrawString("Listado de Campos", Titulo, Brushes.Blue, 270, 60) ' Título de la página
                        e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
                        e.Graphics.DrawString(Date.Today & "  Empleador : " & TFila("Empleador").ToString, Letra, Brushes.Black, 35, 112)
                        e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)

                        ' LineLimit keeps only whole lines, matching the count from MeasureString,
                        ' so the next page resumes where this one stopped.
                        e.Graphics.DrawString(Mid(InformacionImpresion, CaracteresImpresos + 1), Letra, Brushes.Black, Areaembase, FormatoTxt)
                        CaracteresImpresos = CaracteresImpresos + Carhoj

                        Exit While
                    End If

                    CaracteresImpresos = CaracteresImpresos + Carhoj
                End While
                ' Example: a 5000-character report at 2000 characters per page prints pages from
                ' offsets 0, 2000 and 4000. After the third page the counters reset.
                If PrintDocumento.PrinterSettings.PrintRange = PrintRange.AllPages Then
                    If CaracteresImpresos < InformacionImpresion.Length Then ' posee más de un página
                        e.HasMorePages = True ' avisa que tiene más de una página y solicita una más
                    Else
                        e.HasMorePages = False
                        CaracteresImpresos = 0 ' si posee otra página la imprime desde el inicio
                        PaginaActual = 0
                    End If
                Else ' Evaluación por páginas seleccionadas
                    ' For a page range, printing also stops once ToPage has been printed, even if
                    ' text remains.
                    If CaracteresImpresos < InformacionImpresion.Length And PaginaActual < PrintDocumento.PrinterSettings.ToPage Then
                        e.HasMorePages = True
                    Else
                        e.HasMorePages = False
                        CaracteresImpresos = 0 ' si posee otra página la imprime desde el inicio
                        PaginaActual = 0
                    End If
                End If
            End With
            ' Fonts are created and disposed on every page.
            Letra.Dispose()
            Titulo.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private Sub BtnCImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        Try
            Dim Cimp As PageSetupDialog
            Cimp = New PageSetupDialog ' configura los valores de impresión por defecto
            With Cimp
                .Document = PrintDocumento
                ' Starts the dialog from the document's current settings and stores them back only
                ' on OK.
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With

            If Cimp.ShowDialog() = DialogResult.OK Then
                PrintDocumento.DefaultPageSettings = Cimp.PageSettings
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SubLimpiarTex()
        ' Limpia las textbox en el formulario
        Dim Control As Control
        ' Only controls placed directly on the form are cleared; text boxes inside containers are
        ' not reached.
        For Each Control In Me.Controls
            If (TypeOf Control Is TextBox) Then
                Control.Text = ""
            End If
        Next Control
    End Sub

    Private Sub TblDato_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblDato.SelectedIndexChanged
        ' Established the defaults for the form
        TexValorAlfanumerico.Text = ""
        TexValorNumerico.Text = ""
        TexInicio.Text = ""
        TexLargo.Text = ""

        Call SubLimpiarTex()

        With TblDato
            ' With no selection the boxes stay empty and the editors keep their previous enabled
            ' state.
            If .SelectedItems.Count > 0 Then
                TexInicio.Text = .SelectedItems(0).SubItems(3).Text
                TexLargo.Text = .SelectedItems(0).SubItems(4).Text

                If .SelectedItems(0).SubItems(1).Text = "Numérico" Then
                    ' The "not applicable" text marks a fixed field, so both value editors are
                    ' disabled.
                    If .SelectedItems(0).SubItems(5).Text <> CntNoaplicable Then
                        SubActivarDesactivar(False, True)
                        TexValorNumerico.Text = .SelectedItems(0).SubItems(5).Text
                    Else
                        SubActivarDesactivar(False, False)
                    End If
                Else
                    If .SelectedItems(0).SubItems(5).Text <> CntNoaplicable Then
                        SubActivarDesactivar(True, False)
                        TexValorAlfanumerico.Text = .SelectedItems(0).SubItems(5).Text
                    Else
                        SubActivarDesactivar(False, False)
                    End If

                End If
                ' Selecting a row resets the flag, so edits typed for the previous row are dropped
                ' without a prompt.
                DatosNoGuardados = False
            End If
        End With
    End Sub


    Private Sub TblDato_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblDato.ColumnClick
        Dim Tipo As String
        ' Columns 3 and 4 are Inicio and Largo, which are compared as numbers. All other columns
        ' are compared as text.
        If e.Column = 3 Or e.Column = 4 Then
            Tipo = "Numeric"
        Else
            Tipo = "String"
        End If
        Call Operacion.SubTablaOrdenarDatos(TblDato, e, lvwColumnSorter, Tipo)
    End Sub

End Class
