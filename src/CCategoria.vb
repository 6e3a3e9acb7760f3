' Shows the categories from the SCategoria table in a combo box, fills the name and note boxes for
' the chosen category, and prints or previews a fixed-width listing of every category. Each query
' goes through SubAbrirTblBD, and its rows are then read from TTbl. A listing click builds
' InformacionImpresion once. The print dialog or preview then drives PrintDocumento_PrintPage,
' which walks through that text one page at a time using static offsets kept between calls. The
' row named "Sin Categoría" is left out of both the combo box and the listing.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Data.OleDb
Imports Microsoft.Win32
Friend Class CCategoria
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Whole listing text, one line per category; it is rebuilt on each listing click and consumed
	''' by PrintPage through its character offset.
	''' </summary>
	Dim InformacionImpresion As String
	
	Private Sub BtnListado_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnListado.Click
		
		Dim RSCategoria As DataRow
		
		Try
			
			Me.Cursor = Cursors.WaitCursor
			
			SubAbrirTblBD("SELECT * FROM SCategoria ORDER BY Categoria")
			
			InformacionImpresion = ""
			
			For Ciclo = 0 To TTbl.Rows.Count - 1
				
				RSCategoria = TTbl.Rows(Ciclo)
				
				If RSCategoria.Item("Categoria").ToString <> "Sin Categoría" Then
					
					' Pads the name to 23 columns so the note lines up: "Ventas" (6 characters)
					' gets 17 spaces. A name over 23 characters gives Space a negative count,
					' which throws and ends in the message box below. Each line ends with a line
					' break plus a tab, so every line after the first starts indented.
					InformacionImpresion = InformacionImpresion & RSCategoria.Item("Categoria").ToString & Space(23 - Len(RSCategoria.Item("Categoria").ToString)) & RSCategoria.Item("Observacion").ToString & vbCrLf & vbTab
					
				End If
				
			Next
			
			' Preview and print share PrintDocumento, so both routes run the same PrintPage
			' handler against the text built above.
			If ChcPrevisualizar.Checked = True Then
				
				Dim Vista As New PrintPreviewDialog
				
				With Vista
					
					.Document = PrintDocumento
					
					.Text = "TelteRix LanbeRen 2010"
					
					.Icon = New System.Drawing.Icon(Application.StartupPath & "\TelteRix.ico")
					
					.ShowDialog()
					.Document.PrintController = New StandardPrintController ' Mono keeps the preview's controller on the document
					' The icon loaded from the startup folder is disposed along with the dialog,
					' since each click creates new ones.
					.Icon.Dispose()
					.Dispose()
					
				End With
				
			Else
				
				Dim pDiag As New PrintDialog
				
				With pDiag
					
					.Document = PrintDocumento
					
					' Allowing page ranges lets the user pick From and To pages, which PrintPage
					' honours by skipping pages outside the range.
					.AllowSomePages = True
					
					' Nothing prints when the dialog is cancelled.
					If .ShowDialog = Windows.Forms.DialogResult.OK Then PrintDocumento.Print()
					
					.Document.PrintController = New StandardPrintController ' Mono's print dialog leaves its controller on the document
				End With
				
			End If
			
			Me.Cursor = Cursors.Default
			
		Catch ex As Exception
			
			Me.Cursor = Cursors.Default
			
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			
		End Try
		
	End Sub
	
	Private Sub BtnListado_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnListado.MouseMove
		
		LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para previsualizar el listado de categorías"
		
	End Sub
	
	Private Sub PrintDocumento_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocumento.PrintPage
		
		' Both statics persist across calls and across print jobs; they return to zero when a page
		' ends the job with HasMorePages False, or fails.
		Static _Pagina As Integer
		
		Static _CImpresion As Integer
		
		' Both fonts are created on every page and disposed at the end of this handler, whether or
		' not drawing failed.
		Dim fuente As New Drawing.Font("Courier New", 8)
		
		Dim fuente2 As New Drawing.Font("Times New Roman", 25, Drawing.FontStyle.Bold)
		
		Dim Alto, Ancho, MargenIzquierdo, MargenSuperior As Integer
		
		Dim RSEmpleador As DataRow
		
		Try
			
			With PrintDocumento.DefaultPageSettings
				
				' Margins are forced on every page, on top of whatever the page setup dialog
				' chose. The 170 top margin leaves room for the header drawn between y=60 and
				' y=145.
				.Margins.Left = 35
				.Margins.Right = 5
				.Margins.Top = 170
				
				Alto = .PaperSize.Height - .Margins.Top - .Margins.Bottom
				Ancho = .PaperSize.Width - .Margins.Left - .Margins.Right
				MargenIzquierdo = .Margins.Left
				MargenSuperior = .Margins.Top
				
			End With
			
			'Si está orientacion horizontal intercambiamos
			If PrintDocumento.DefaultPageSettings.Landscape Then
				
				Dim var As Integer = Alto
				
				Alto = Ancho
				
				Ancho = var
				
			End If
			
			'Calculamos la cantidad de líneas que caben en la página
			Dim LineasPorPagina As Integer = CInt(Alto / Me.Font.Height)
			
			Dim miRectangulo As New RectangleF(MargenIzquierdo, MargenSuperior, Ancho, Alto)
			
			'Formato de cadena alineación a la izquierda
			Dim Formato As New StringFormat(StringFormatFlags.LineLimit)
			
			Dim Lineas As Integer, Caracteres As Integer
			
			' Each pass measures how many characters fit in the page rectangle from the current
			' offset. Pages outside a chosen range are measured and skipped without drawing; the
			' first page inside the range is drawn and the loop exits. Example: with pages 3 to 4,
			' the first call advances past pages 1 and 2, draws page 3, and returns with
			' HasMorePages set because 3 < 4.
			While _CImpresion < InformacionImpresion.Length
				
				_Pagina += 1
				
				e.Graphics.MeasureString(Mid(InformacionImpresion, _CImpresion + 1), fuente, New SizeF(Ancho, Alto), Formato, Caracteres, Lineas)
				
				' And binds tighter than Or, so this reads as (page within From..To) Or all pages
				' selected.
				If _Pagina >= PrintDocumento.PrinterSettings.FromPage And _Pagina <= PrintDocumento.PrinterSettings.ToPage Or PrintDocumento.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
					
					SubAbrirTblBD("SELECT * FROM SCategoria ORDER BY Categoria")
					
					' Takes the first row of the query; an empty table raises an exception, and
					' the Catch then resets the page state.
					RSEmpleador = TTbl.Rows(0)
					
					e.Graphics.DrawString("Listado de Categorías", fuente2, System.Drawing.Brushes.Blue, 200, 60)
					
					e.Graphics.DrawLine(System.Drawing.Pens.Red, 35, 104, 800, 104)
					
					e.Graphics.DrawString(Date.Today & "  Empleador : " & RSEmpleador.Item("Empleador").ToString, fuente, System.Drawing.Brushes.Black, 35, 112)
					
					e.Graphics.DrawLine(System.Drawing.Pens.Red, 35, 130, 800, 130)
					
					e.Graphics.DrawString("Categoría                   Observación", fuente, System.Drawing.Brushes.Black, 35, 145)
					
					' Drawing uses the same rectangle and LineLimit format as the measurement, so
					' the text shown matches the Caracteres count used to advance the offset.
					e.Graphics.DrawString(Mid(InformacionImpresion, _CImpresion + 1, 8000), fuente, System.Drawing.Brushes.Black, miRectangulo, Formato)
					
					_CImpresion += Caracteres
					
					Exit While
					
				End If
				
				_CImpresion += Caracteres
				
			End While
			
			' The lock timer is paused while the page result is decided and restarted only if it
			' was running before.
			Dim BloqueoActivo As Boolean = LanbeRen.TmrBloqueo.Enabled
			
			If BloqueoActivo Then LanbeRen.TmrBloqueo.Stop()
			
			' With all pages, the job continues until the text runs out. With a range, it also
			' stops once ToPage is reached; for example, page 4 of a 3 to 4 range ends the job.
			' Ending the job zeroes both statics so the next print starts from the beginning.
			If PrintDocumento.PrinterSettings.PrintRange = Printing.PrintRange.AllPages Then
				
				If _CImpresion < InformacionImpresion.Length Then
					
					e.HasMorePages = True
					
				Else
					
					e.HasMorePages = False
					
					_CImpresion = 0
					
					_Pagina = 0
					
				End If
				
			Else
				
				If _CImpresion < InformacionImpresion.Length And _Pagina < PrintDocumento.PrinterSettings.ToPage Then
					
					e.HasMorePages = True
					
				Else
					
					e.HasMorePages = False
					
					_CImpresion = 0
					
					_Pagina = 0
					
				End If
				
			End If
			
			If BloqueoActivo Then LanbeRen.TmrBloqueo.Start()
			
		Catch ex As Exception
			
			_CImpresion = 0
			
			_Pagina = 0
			
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			
		End Try
		
		fuente.Dispose()
		
		fuente2.Dispose()
		
	End Sub
	
	Private Sub CmbCategoria_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCategoria.SelectedIndexChanged
		
		Try
			
			' An empty combo text leaves the fields as they are.
			If CmbCategoria.Text <> "" Then
				
				SubLimpiarTex()
				
				Me.Cursor = Cursors.WaitCursor
				
				' Doubling single quotes keeps a name containing an apostrophe inside the SQL
				' string literal.
				SubAbrirTblBD("SELECT * FROM SCategoria WHERE Categoria = '" & Replace(CmbCategoria.Text, "'", "''") & "'")
				
				' If no row matches, Rows(0) throws and the Catch blanks both text boxes.
				Dim RSCategoria As DataRow = TTbl.Rows(0)
				
				TexNombre.Text = RSCategoria.Item("Categoria").ToString
				TexObservacion.Text = "" & RSCategoria.Item("Observacion").ToString
				
				Me.Cursor = Cursors.Default
				
			End If
			
		Catch ex As Exception
			
			Me.Cursor = Cursors.Default
			
			TexNombre.Text = ""
			TexObservacion.Text = ""
			
			Me.Cursor = Cursors.Default
			
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			
		End Try
		
	End Sub
	
	''' <summary>
	''' Runs each time the form regains focus, so every activation refills the combo box from the
	''' table and clears the text boxes.
	''' </summary>
	Private Sub CCategoria_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
		Dim RSCategoria As DataRow
		
		Try
			
			SubAbrirTblBD("SELECT * FROM SCategoria ORDER BY Categoria")
			
			SubLimpiarTex()
			
			CmbCategoria.Items.Clear()
			
			For Ciclo = 0 To TTbl.Rows.Count - 1
				
				RSCategoria = TTbl.Rows(Ciclo)
				
				If RSCategoria.Item("Categoria").ToString <> "Sin Categoría" Then CmbCategoria.Items.Add(RSCategoria.Item("Categoria").ToString)
				
			Next
			
		Catch ex As Exception
			
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			
		End Try
		
	End Sub
	
	Private Sub CCategoria_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		
		' Re-enables the main menu entry at this nested index path when the form closes.
		LanbeRen.MainMenu.MenuItems(2).MenuItems(4).MenuItems(0).Enabled = True
		
	End Sub
	
	Private Sub CCategoria_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		SubIconListado(Image1)
		
		Me.Height = 274
		
		Me.Width = 514
		
		Me.Top = 25
		
	End Sub
	
	Private Sub CCategoria_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		
		LanbeRen.BarraEstado.Panels(0).Text = ""
		
	End Sub
	
	Private Sub BtnCImpresion_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCImpresion.Click
		
		Try
			
			Dim ConfiguraciondePagina As New PageSetupDialog
			
			With ConfiguraciondePagina
				
				.Document = PrintDocumento
				
				.PageSettings = PrintDocumento.DefaultPageSettings
				
			End With
			
			' Page settings are copied back only on OK; PrintPage still overrides the left, right
			' and top margins.
			If ConfiguraciondePagina.ShowDialog = Windows.Forms.DialogResult.OK Then
				
				PrintDocumento.DefaultPageSettings = ConfiguraciondePagina.PageSettings
				
			End If
			
		Catch ex As Exception
			
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			
		End Try
		
	End Sub
	
    Private Sub DiseñoCategoria_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoCategoria.MouseMove
		
		LanbeRen.BarraEstado.Panels(0).Text = ""
		
	End Sub
	
	
	''' <summary>
	''' Clears only TextBox controls placed directly in DiseñoCategoria; text boxes inside nested
	''' containers are not reached.
	''' </summary>
	Private Sub SubLimpiarTex()
		
		Dim tex As Control
		
		For Each tex In DiseñoCategoria.Controls
			
			If TypeOf tex Is TextBox Then
				
				tex.Text = ""
				
			End If
			
		Next tex
		
	End Sub
End Class
