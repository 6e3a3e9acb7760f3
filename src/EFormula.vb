' Runs a formula editor in which the user builds an expression in a text box, either by typing or
' by double-clicking entries in a concept list and a function list. A status bar panel shows a
' hint for whichever control the pointer is over. Accepting passes the expression and the concept
' list to SubComputoFormula and stores the text in GlbEcuacionModificada. The form then closes
' unless Cancelar is found raised. The shared flags Cancelar and CancelarOperacion carry the
' outcome to the code that opens this form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Friend Class EFormula
	Inherits System.Windows.Forms.Form
	
	Private Sub BtnAceptar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnAceptar.Click
		' An empty expression raises CancelarOperacion and leaves the form open without running
		' the computation.
		If TexExpresionFormula.Text = "" Then
			MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
			CancelarOperacion = True
			Exit Sub
		Else
			Me.Cursor = Cursors.WaitCursor
			Call SubComputoFormula(TexExpresionFormula.Text, ListaConcepto)
			' The text is stored even when Cancelar proves True below; in that case the flag is
			' cleared, CancelarOperacion is raised instead, and the editor stays open.
			GlbEcuacionModificada = TexExpresionFormula.Text
			If Cancelar Then
				CancelarOperacion = True
				Cancelar = False
			Else
				Me.Close()
			End If
			Me.Cursor = Cursors.Default
		End If
	End Sub
	
	Private Sub BtnAceptar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnAceptar.MouseMove
		BarraEditor.Panels.Item(0).Text = "Presione aquí para salir del Editor de fórmulas salvando los cambios"
	End Sub
	
	Private Sub EFormula_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
		' A dialog's Close only hides it; hiding it from here would leave the other windows
		' disabled. Otherwise closing is cancelled and the form only hidden, so this instance and
		' its typed expression survive every Close call for later reuse.
		If Modal Then Exit Sub
		e.Cancel = True
		Me.Visible = False
	End Sub
	
	Private Sub EFormula_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call SubIconGuarDat(Image1)
		Call SubVariablesFormula(ListaConcepto)
		' The form is shown before Focus is called so that the expression box can take the caret,
		' because a control on a hidden form cannot receive focus.
		Me.Show()
		TexExpresionFormula.Focus()
	End Sub
	
	''' <summary>
	''' Moving the pointer over the bare form or over DisInsertar clears the hint, so a hint lasts
	''' only while the pointer is over its own control.
	''' </summary>
	Private Sub EFormula_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		BarraEditor.Panels.Item(0).Text = ""
	End Sub
	
	Private Sub ListaConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ListaConcepto.MouseMove
		BarraEditor.Panels.Item(0).Text = "Realice doble clic aquí, para insertar en la ecuación el concepto seleccionado de la lista"
	End Sub
	
	Private Sub ListaFuncion_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ListaFuncion.MouseMove
		BarraEditor.Panels.Item(0).Text = "Realice doble clic aquí, para insertar en la ecuación la función seleccionada de la lista"
	End Sub
	
	Private Sub TexExpresionFormula_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexExpresionFormula.KeyPress
		Call SubCondicionEcuacion(eventArgs.KeyChar)
	End Sub
	
	Private Sub ListaConcepto_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaConcepto.DoubleClick
		' The concept is inserted at SelectionStart and any selection length is ignored: with text
		' a+b and the caret at 2, concept X gives a+"X"b. Only when the whole text is the quoted
		' ProporcionalSAC[   ] template is the concept inserted without surrounding quotes.
		If TexExpresionFormula.Text = """ProporcionalSAC[   ]""" Then
			TexExpresionFormula.Text = VB.Left(TexExpresionFormula.Text, TexExpresionFormula.SelectionStart) & ListaConcepto.Text & VB.Right(TexExpresionFormula.Text, Len(TexExpresionFormula.Text) - TexExpresionFormula.SelectionStart)
		Else
			TexExpresionFormula.Text = VB.Left(TexExpresionFormula.Text, TexExpresionFormula.SelectionStart) & Chr(34) & ListaConcepto.Text & Chr(34) & VB.Right(TexExpresionFormula.Text, Len(TexExpresionFormula.Text) - TexExpresionFormula.SelectionStart)
		End If
	End Sub
	
	Private Sub ListaFuncion_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaFuncion.DoubleClick
		Call SubSeleccionFuncion(ListaFuncion, TexExpresionFormula)
	End Sub
	
	Private Sub DisInsertar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisInsertar.MouseMove
		BarraEditor.Panels.Item(0).Text = ""
	End Sub
	
	Private Sub BtnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
		' Setting Cancelar before Close marks this exit as a cancellation for any code that later
		' reads the flag.
		Cancelar = True
		Me.Close()
	End Sub
	
	Private Sub BtnCancelar_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnCancelar.MouseMove
		BarraEditor.Panels.Item(0).Text = "Presione aquí para salir del Editor de fórmulas sin salvar los cambios"
	End Sub
End Class
