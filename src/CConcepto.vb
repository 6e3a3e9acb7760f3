' Shows the rows of the SConceptos table in a combo box, loads the chosen one into the form's
' fields, and prints a text listing of all of them. Each time the form is activated, the combo is
' rebuilt from the table as prefix-coded entries. Picking an entry parses that text back into a
' concept name and category, and the row is fetched again. The listing button builds the whole
' report into InformacionImpresion, and the PrintPage handler cuts that string into pages by
' measuring how much fits, keeping its page count and character offset in static variables between
' calls. Query results are read from TTbl and TTbl2 after calling SubAbrirTblBD and
' SubAbrirTblBD2.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Drawing.Drawing2D
Imports System.Data
Imports System.Data.DataTable
Imports System.Data.Odbc
Imports System.Data.OleDb
Imports System.Math

Friend Class CConcepto
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Full listing text, built by BtnListado_Click before printing starts and read page by page by
    ''' PrintDocumento_PrintPage.
    ''' </summary>
    Dim InformacionImpresion As String
    ''' <summary>
    ''' Combo text of the last concept loaded, so that CConcepto_Activated can put the same entry
    ''' back after it rebuilds the list.
    ''' </summary>
    Dim ConceptoAnterior As String
    Public Sub New()
        InitializeComponent()
    End Sub
    Private Sub BtnListado_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnListado.Click
        Dim FilaFormula As DataRow
        Try
            Cursor = Cursors.WaitCursor
            ' The ORDER BY sorts the listing by concept name, unlike the combo list, which uses
            ' the table's own order.
            SubAbrirTblBD("SELECT * FROM SConceptos ORDER BY Concepto")
            InformacionImpresion = ""
            For Ciclo = 0 To TTbl.Rows.Count - 1
                FilaFormula = TTbl.Rows(Ciclo)
                ' Every line ends with vbCrLf plus a tab, so each line after the first of an entry
                ' starts indented by one tab.
                InformacionImpresion = InformacionImpresion & "Concepto :  " & FilaFormula("Concepto").ToString & "  Tipo : " & FilaFormula("Tipo").ToString & "  Categoría : " & FilaFormula("Categoria").ToString & "  Automático : " & FilaFormula("General").ToString & vbCrLf & vbTab
                ' The multiplier is cut to 80 characters and padded with spaces to column 82 so
                ' "Alter :" lines up; a 30-character multiplier gets 82 - 30 = 52 spaces.
                InformacionImpresion = InformacionImpresion & "Multiplicador : " & VB.Left(FilaFormula("Multiplicador").ToString, 80) & Space(82 - Len(VB.Left(FilaFormula("Multiplicador").ToString, 80))) & "Alter : " & FilaFormula("Alternativo").ToString & vbCrLf & vbTab
                ' Any text past the 80 characters shown above goes on its own continuation line,
                ' so long multipliers are split rather than lost.
                If Len(FilaFormula("Multiplicador").ToString) > 80 Then InformacionImpresion = InformacionImpresion & VB.Right(FilaFormula("Multiplicador").ToString, Len(FilaFormula("Multiplicador").ToString) - 80) & vbCrLf & vbTab
                ' Same layout as the multiplier, using 88 characters padded to column 90 before
                ' "Orden :".
                InformacionImpresion = InformacionImpresion & "Valor : " & VB.Left(FilaFormula("Valor").ToString, 88) & Space(90 - Len(VB.Left(FilaFormula("Valor").ToString, 88))) & "Orden : " & FilaFormula("Orden").ToString & vbCrLf & vbTab
                If Len(FilaFormula("Valor").ToString) > 88 Then InformacionImpresion = InformacionImpresion & VB.Right(FilaFormula("Valor").ToString, Len(FilaFormula("Valor").ToString) - 88) & vbCrLf & vbTab
                InformacionImpresion = InformacionImpresion & "_________________________________________________________________________________________________________________" & vbCrLf & vbTab
            Next
            ' The checkbox chooses between an on-screen preview and a print dialog; both print
            ' through PrintDocumento, so the same PrintPage handler draws the pages.
            If ChcPrevisualizar.Checked = True Then
                With New PrintPreviewDialog
                    .Document = PrintDocumento
                    .Text = "TelteRix LanbeRen 2010"
                    .Icon = New Icon(Application.StartupPath & "\TelteRix.ico")
                    .ShowDialog()
                    .Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
                    ' The icon is loaded from the startup folder on each preview, so it is
                    ' disposed with the dialog.
                    .Icon.Dispose()
                    .Dispose()
                End With
            Else
                With New PrintDialog
                    .Document = PrintDocumento
                    ' Enabling page ranges lets the user set FromPage/ToPage, which
                    ' PrintDocumento_PrintPage checks to skip or stop pages.
                    .AllowSomePages = True
                    If .ShowDialog = Windows.Forms.DialogResult.OK Then PrintDocumento.Print()
                    .Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
                End With
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BtnListado_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnListado.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para previsualizar el listado de conceptos"
    End Sub
    ''' <summary>
    ''' Unchecks all six type options so that only the one for the selected concept ends up checked.
    ''' </summary>
    Private Sub SubBorrarOpn()
        OpnFFijo.Checked = False
        OpnFHorario.Checked = False
        OpnFMHorario.Checked = False
        OpnFAdicional.Checked = False
        OpnFDeduccion.Checked = False
        OpnFInvisible.Checked = False
    End Sub
    Private Sub CmbConcepto_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbConcepto.SelectedIndexChanged
        Dim FilaFormula As DataRow
        Try
            If CmbConcepto.Text <> "" Then
                ' Entries look like "Prefix:Categoria:Concepto" for hour-based types and
                ' "Prefix:Concepto" for the rest; the prefix is the text before the first colon.
                ' If there is no colon, InStr returns 0, Left gets -1 and throws, and the Catch
                ' shows the message.
                If VB.Left(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") - 1) = "FHorario" OrElse VB.Left(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") - 1) = "FMHorario" Then
                    ' For "FHorario:Noche:Extra" the first colon is at 9 and the second at 15, so
                    ' Right takes 20 - 15 = 5 characters ("Extra") and Mid takes 15 - 9 - 1 = 5
                    ' from position 10 ("Noche"). Single quotes are doubled so they stay inside
                    ' the SQL literal.
                    SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(VB.Right(CmbConcepto.Text, Len(CmbConcepto.Text) - InStr(InStr(CmbConcepto.Text, ":") + 1, CmbConcepto.Text, ":")), "'", "''") & "' And Categoria = '" & Replace(Mid(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") + 1, InStr(InStr(CmbConcepto.Text, ":") + 1, CmbConcepto.Text, ":") - InStr(CmbConcepto.Text, ":") - 1), "'", "''") & "'")
                Else
                    ' For "FFijo:Bono" the colon is at 6, so Right takes 10 - 6 = 4 characters
                    ' ("Bono"). These types are looked up under the fixed category 'Sin
                    ' Categoría'.
                    SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(VB.Right(CmbConcepto.Text, Len(CmbConcepto.Text) - InStr(CmbConcepto.Text, ":")), "'", "''") & "' And Categoria = 'Sin Categoría'")
                End If
                ' Fields are reset before filling, so values from the previous concept do not
                ' remain where the new type leaves a field unset.
                SubLimpiarTex()
                ChcGeneralFormula.Checked = False
                ChcAlternativo.Checked = False
                SubBorrarOpn()
                ' If the query returned no row, Rows(0) throws and the Catch shows the error,
                ' leaving the fields cleared.
                FilaFormula = TTbl.Rows(0)
                ' Only the two hour-based types enable the category field, and only FMHorario also
                ' enables the multiplier. The other types disable both and enable the General
                ' checkbox instead, which the hour-based types leave unchecked from the reset
                ' above.
                Select Case VB.Left(CmbConcepto.Text, InStr(CmbConcepto.Text, ":") - 1)
                    Case "FHorario"
                        EqtMultiFormula.Enabled = False
                        TexMultiFormula.Enabled = False
                        TexCategoriaHorario.Enabled = True
                        EqtCategoria.Enabled = True
                        ChcGeneralFormula.Enabled = False
                        OpnFHorario.Checked = True
                        TexCategoriaHorario.Text = FilaFormula("Categoria").ToString
                        TexFormulaObservacion.Text = "" & FilaFormula("Observacion").ToString
                    Case "FFijo"
                        TexCategoriaHorario.Enabled = False
                        EqtCategoria.Enabled = False
                        EqtMultiFormula.Enabled = False
                        TexMultiFormula.Enabled = False
                        ChcGeneralFormula.Enabled = True
                        OpnFFijo.Checked = True
                        ' Under Option Strict Off the column text is converted to Boolean. A
                        ' DBNull gives an empty string, whose conversion throws into the Catch.
                        If FilaFormula("General").ToString Then
                            ChcGeneralFormula.Checked = True
                        Else
                            ChcGeneralFormula.Checked = False
                        End If
                        TexFormulaObservacion.Text = "" & FilaFormula("Observacion").ToString
                    Case "FMHorario"
                        EqtMultiFormula.Enabled = True
                        TexMultiFormula.Enabled = True
                        TexCategoriaHorario.Enabled = True
                        EqtCategoria.Enabled = True
                        ChcGeneralFormula.Enabled = False
                        TexMultiFormula.Text = FilaFormula("Multiplicador").ToString
                        TexCategoriaHorario.Text = FilaFormula("Categoria").ToString
                        OpnFMHorario.Checked = True
                        TexFormulaObservacion.Text = "" & FilaFormula("Observacion").ToString
                    Case "FAdicional"
                        TexCategoriaHorario.Enabled = False
                        EqtCategoria.Enabled = False
                        EqtMultiFormula.Enabled = False
                        TexMultiFormula.Enabled = False
                        ChcGeneralFormula.Enabled = True
                        OpnFAdicional.Checked = True
                        If FilaFormula("General").ToString Then
                            ChcGeneralFormula.Checked = True
                        Else
                            ChcGeneralFormula.Checked = False
                        End If
                        TexFormulaObservacion.Text = "" & FilaFormula("Observacion").ToString
                    Case "FInvisible"
                        TexCategoriaHorario.Enabled = False
                        EqtCategoria.Enabled = False
                        EqtMultiFormula.Enabled = False
                        TexMultiFormula.Enabled = False
                        ChcGeneralFormula.Enabled = True
                        OpnFInvisible.Checked = True
                        If FilaFormula("General").ToString Then
                            ChcGeneralFormula.Checked = True
                        Else
                            ChcGeneralFormula.Checked = False
                        End If
                        TexFormulaObservacion.Text = "" & FilaFormula("Observacion").ToString
                    ' The FDeductivo prefix is shown with the OpnFDeduccion option.
                    Case "FDeductivo"
                        TexCategoriaHorario.Enabled = False
                        EqtCategoria.Enabled = False
                        EqtMultiFormula.Enabled = False
                        TexMultiFormula.Enabled = False
                        ChcGeneralFormula.Enabled = True
                        OpnFDeduccion.Checked = True
                        If FilaFormula("General").ToString Then
                            ChcGeneralFormula.Checked = True
                        Else
                            ChcGeneralFormula.Checked = False
                        End If
                        TexFormulaObservacion.Text = "" & FilaFormula("Observacion").ToString
                End Select
                TexOrden.Text = FilaFormula("Orden").ToString
                TexNombreFormula.Text = FilaFormula("Concepto").ToString
                TexExpresionFormula.Text = FilaFormula("Valor").ToString
                ' The same string-to-Boolean conversion as for General applies to the Alternativo
                ' column.
                If FilaFormula("Alternativo").ToString Then
                    ChcAlternativo.Checked = True
                Else
                    ChcAlternativo.Checked = False
                End If
                ' Stored only after every field has loaded, so a failed load does not replace the
                ' remembered selection.
                ConceptoAnterior = CmbConcepto.Text
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Runs each time the form regains focus, so concepts changed elsewhere show up without
    ''' reopening the form.
    ''' </summary>
    Private Sub CConcepto_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        Dim FilaFormula As DataRow
        Try
            'Cargar los conceptos de forma consecutiva
            SubAbrirTblBD("SELECT * FROM SConceptos")
            CmbConcepto.Items.Clear()
            For Ciclo = 0 To TTbl.Rows.Count - 1
                FilaFormula = TTbl.Rows(Ciclo)
                ' Each two-letter Tipo code maps to the prefix that
                ' CmbConcepto_SelectedIndexChanged parses back. Rows with any other Tipo are left
                ' out of the list.
                Select Case FilaFormula("Tipo").ToString
                    Case "FH"
                        CmbConcepto.Items.Add("FHorario:" & FilaFormula("Categoria").ToString & ":" & FilaFormula("Concepto").ToString)
                    Case "FF"
                        CmbConcepto.Items.Add("FFijo:" & FilaFormula("Concepto").ToString)
                    Case "FM"
                        CmbConcepto.Items.Add("FMHorario:" & FilaFormula("Categoria").ToString & ":" & FilaFormula("Concepto").ToString)
                    Case "FA"
                        CmbConcepto.Items.Add("FAdicional:" & FilaFormula("Concepto").ToString)
                    Case "FI"
                        CmbConcepto.Items.Add("FInvisible:" & FilaFormula("Concepto").ToString)
                    Case "FD"
                        CmbConcepto.Items.Add("FDeductivo:" & FilaFormula("Concepto").ToString)
                End Select
            Next
            ' Puts back the previously chosen entry after the list has been cleared and refilled;
            ' it is skipped on the first activation because Load empties it.
            If ConceptoAnterior <> "" Then CmbConcepto.Text = ConceptoAnterior
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            SubLimpiarTex()
        End Try
    End Sub
    Private Sub CConcepto_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the entry at indices 2, 5, 0 of LanbeRen's main menu when this form closes.
        LanbeRen.MainMenu.MenuItems(2).MenuItems(5).MenuItems(0).Enabled = True
    End Sub
    Private Sub CConcepto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Width = 720
        Me.Height = 395
        Me.Top = 10
        SubIconListado(Image1)
        Cancelar = False
        ' Cleared so the first Activated call does not try to reselect an entry.
        ConceptoAnterior = ""
    End Sub
    Private Sub CConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub
    ''' <summary>
    ''' Prints InformacionImpresion one page per call. The two Static counters keep their values
    ''' across calls within a job and are set back to 0 when the last page is reached or a page fails.
    ''' </summary>
    Private Sub PrintDocumento_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocumento.PrintPage
        'Requiere System.Drawing.Printing
        Dim Fuentedos As Font = New Font("Courier New", 8)
        Dim FuenteTres As Font = New Font("Times New Roman", 25, FontStyle.Bold)
        Dim BloqueoActivo As Boolean = False
        ' Counts pages, including skipped ones, within the current print job.
        Static Caracteres As Integer
        ' Zero-based offset into InformacionImpresion where the next page's text begins.
        Static de_Charpagina As Integer
        Dim Desdechar As Integer
        Dim Unalinea As Integer
        Dim Entornoimpresion As PageSettings
        Dim AlturaEntornoHoja As Integer
        Dim AlturaZonaImpresion As Integer
        Dim AnchuraZonaImpresion As Integer
        Dim MargenIzquierdo As Integer
        Dim MargenSuperior As Integer
        Dim FormatoDocumento As StringFormat
        Dim LimiteLineas As Integer
        Dim MargenLateralZona As RectangleF
        Dim Sitio As Integer
        Dim FilaFormula As DataRow
        Try

            Entornoimpresion = PrintDocumento.DefaultPageSettings
            ' Margins are in hundredths of an inch; the 170 top margin leaves room for the header
            ' drawn between y = 60 and y = 130.
            Entornoimpresion.Margins.Left = 35
            Entornoimpresion.Margins.Right = 5
            Entornoimpresion.Margins.Top = 170
            ' The usable area is the paper size minus the margins; on 850 x 1100 paper with a
            ' bottom margin of 100 this gives 810 wide and 1100 - 170 - 100 = 830 high.
            AlturaZonaImpresion = Entornoimpresion.PaperSize.Height - Entornoimpresion.Margins.Top - Entornoimpresion.Margins.Bottom
            AnchuraZonaImpresion = Entornoimpresion.PaperSize.Width - Entornoimpresion.Margins.Left - Entornoimpresion.Margins.Right
            MargenIzquierdo = Entornoimpresion.Margins.Left
            MargenSuperior = Entornoimpresion.Margins.Top
            Entornoimpresion = Nothing
            ' PaperSize keeps its portrait dimensions, so in landscape the computed height and
            ' width are swapped.
            If PrintDocumento.DefaultPageSettings.Landscape = True Then
                Sitio = AlturaZonaImpresion
                AlturaZonaImpresion = AnchuraZonaImpresion
                AnchuraZonaImpresion = Sitio
            End If
            LimiteLineas = CInt(AlturaZonaImpresion / Font.Height)
            MargenLateralZona = New RectangleF(MargenIzquierdo, MargenSuperior, AnchuraZonaImpresion, AlturaZonaImpresion)
            ' LineLimit lays out only whole lines, so the character count from MeasureString
            ' matches what DrawString shows in the same rectangle.
            FormatoDocumento = New StringFormat(StringFormatFlags.LineLimit)
            ' Each pass is one page: MeasureString returns in Desdechar how many characters fit
            ' from the current offset. Pages outside the requested range only advance the offset,
            ' so with FromPage = 3 the first call measures and skips pages 1 and 2, then draws
            ' page 3.
            Do Until de_Charpagina >= InformacionImpresion.Length
                Caracteres = Caracteres + 1
                e.Graphics.MeasureString(Mid(InformacionImpresion, de_Charpagina + 1), Fuentedos, New SizeF(AnchuraZonaImpresion, AlturaZonaImpresion), FormatoDocumento, Desdechar, Unalinea)
                ' When all pages are requested, the range test is ignored and every page is drawn.
                If (Caracteres >= PrintDocumento.PrinterSettings.FromPage And Caracteres <= PrintDocumento.PrinterSettings.ToPage) Or PrintDocumento.PrinterSettings.PrintRange = PrintRange.AllPages Then
                    'Instrucciones para impresión
                    SubAbrirTblBD2("SELECT * FROM SCategoria")
                    FilaFormula = TTbl2.Rows(0)
                    e.Graphics.DrawString("Listado de Conceptos", FuenteTres, Brushes.Blue, 200, 60)
                    e.Graphics.DrawLine(Pens.Red, 35, 104, 800, 104)
                    e.Graphics.DrawString(CStr(Date.Today) & "  Empleador : " & FilaFormula("Empleador").ToString, Fuentedos, Brushes.Black, 35, 112)
                    e.Graphics.DrawLine(Pens.Red, 35, 130, 800, 130)
                    ' Mid is one-based, hence the + 1. The 8000-character slice is clipped to the
                    ' rectangle, so only the measured Desdechar characters appear.
                    e.Graphics.DrawString(Mid(InformacionImpresion, de_Charpagina + 1, 8000), Fuentedos, Brushes.Black, MargenLateralZona, FormatoDocumento)
                    'Límite de instrucciones
                    de_Charpagina = de_Charpagina + Desdechar
                    Exit Do
                Else
                    de_Charpagina = de_Charpagina + Desdechar
                End If
            Loop
            'Tiempo de bloqueo
            BloqueoActivo = LanbeRen.TmrBloqueo.Enabled
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Stop()
            ' When the text runs out, the static counters go back to 0 so the next job starts at
            ' page 1 and character 0.
            If PrintDocumento.PrinterSettings.PrintRange = PrintRange.AllPages Then
                If de_Charpagina < InformacionImpresion.Length Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    de_Charpagina = 0
                    Caracteres = 0
                End If
            Else
                ' With a page range, printing also stops once the page count reaches ToPage; with
                ' ToPage = 2, after page 2 is drawn the count is 2, which is not less than 2, so
                ' the job ends.
                If de_Charpagina < InformacionImpresion.Length And Caracteres < PrintDocumento.PrinterSettings.ToPage Then
                    e.HasMorePages = True
                Else
                    e.HasMorePages = False
                    de_Charpagina = 0
                    Caracteres = 0
                End If
            End If
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()
        Catch ex As Exception
            ' Resetting here keeps a failed job from making the next one resume in the middle of
            ' the text.
            de_Charpagina = 0
            Caracteres = 0
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()
        Finally
            ' Both fonts are created on every page call, so they are disposed on every call
            ' whatever the outcome.
            Fuentedos.Dispose()
            FuenteTres.Dispose()
        End Try
    End Sub
    Private Sub BtnCImpresion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
        Dim DialogoPagina As PageSetupDialog
        Try
            DialogoPagina = New PageSetupDialog
            With DialogoPagina
                .Document = PrintDocumento
                ' The dialog starts from the document's current settings, and they are written
                ' back only on OK, so Cancel keeps the previous page setup.
                .PageSettings = PrintDocumento.DefaultPageSettings
            End With
            If DialogoPagina.ShowDialog() = Windows.Forms.DialogResult.OK Then
                PrintDocumento.DefaultPageSettings = DialogoPagina.PageSettings
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Frame1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Frame1.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub
    Private Sub SubLimpiarTex()
        ' Only TextBoxes placed directly in Frame1 are cleared; controls inside nested containers
        ' are not reached.
        For Each Componente As Control In Frame1.Controls
            If TypeOf Componente Is TextBox Then
                Componente.Text = ""
            End If
        Next
    End Sub
End Class
