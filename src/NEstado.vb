Option Strict Off
Option Explicit On
''' <summary>
''' Form for choosing an employer, showing a state code derived from the configuration row, and
''' saving an entered number into that employer's record. It reloads the shared TEmpresas and
''' TConfiguracion tables in every handler before reading their first rows.
''' </summary>
Friend Class NEstado
	Inherits System.Windows.Forms.Form
	
	Public Sub New()
		InitializeComponent()
	End Sub
	
	''' <summary>
	''' Reloads the selected employer and the configuration, and writes only after the user answers
	''' Yes. Whatever the answer, it then recomputes the state and refreshes the parent's title and
	''' the shared Directorio path.
	''' </summary>
	Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
		Dim FEmpresas As DataRow
		Try
			
			If CmbEmpleador.Text = "" Or TexVersion.Text = "" Then
				MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End If
			
			' Apostrophes are doubled so that a name containing one stays inside the SQL literal.
			SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleador.Text, "'", "''") & "'")
			SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
			
			If MsgBox("ATENCION: Los datos definidos pueden modificar el funcionamiento del software. ¿Desea continuar?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
				
				' Rows(0) throws if no employer matched; the Catch below reports that as a message
				' box.
				FEmpresas = TEmpresas.Rows(0)
				' Stores the typed number plus a fixed offset, so 5 becomes 1436263. Non-numeric
				' text makes CDbl throw before anything is written.
				FEmpresas.Item("DocEmpleador") = CDbl(TexVersion.Text) + 1436258
				
				BDEmpresas.Update(TEmpresas)
				' Called after Update so the row is no longer marked as modified.
				TEmpresas.AcceptChanges()
				
				MessageBox.Show("Los datos se guardaron en las BDs.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
				
			End If
			
			' Runs on both answers, so the title always reflects what is stored.
			SubDeterminarEstado(TEmpresas, TConfiguracion)
			
			' Needed because the earlier assignment only happens on the Yes branch.
			FEmpresas = TEmpresas.Rows(0)
			
			If Evaluacion Then
				CType(MdiParent, LanbeRen).Text = "LanbeRen 2010 - Sueldos y jornales  -  Empresa : " & FEmpresas.Item("Empleador").ToString & "  -  Estado actual del software : ""estado " & EstadoPrograma & """ modo prueba"
			Else
				CType(MdiParent, LanbeRen).Text = "LanbeRen 2010 - Sueldos y jornales  -  Empresa : " & FEmpresas.Item("Empleador").ToString & "  -  Estado actual del software : ""estado " & EstadoPrograma & """"
			End If
			
			' A stored "0" yields "\". Any other value, such as Emp1, yields "\Emp1\".
			If FEmpresas.Item("Directorio").ToString = "0" Then
				Directorio = "\"
			Else
				Directorio = "\" & FEmpresas.Item("Directorio").ToString & "\"
			End If
			
			Me.Focus()
			
		Catch ExceptionoError As Exception
			MessageBox.Show(ExceptionoError.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
	
	Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
		LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para registrar los datos ingresados"
	End Sub
	
	''' <summary>
	''' Refreshes the root/non-root label and the displayed code whenever a different employer is
	''' picked.
	''' </summary>
	Private Sub CmbEmpleador_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbEmpleador.SelectedIndexChanged
		Try
			
			SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleador.Text, "'", "''") & "'")
			SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
			
			Dim FEmpresas As DataRow = TEmpresas.Rows(0)
			Dim FConfiguracion As DataRow = TConfiguracion.Rows(0)
			
			If FEmpresas.Item("Directorio").ToString = "0" Then
				TexRaiz.Text = "con ""datos raíz"""
			Else
				TexRaiz.Text = "con ""datos no raíz"""
			End If
			
			TexCodigo.Text = FnCalculoCodigo(FEmpresas, FConfiguracion)
			
		Catch ExceptionoError As Exception
			MessageBox.Show(ExceptionoError.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
		
	End Sub
	
	''' <summary>
	''' Takes the square root of the configuration's DocEmpleado minus 315 and pads it. It then
	''' joins that number, CUIT characters 7–8 and the employer name length plus 13 in one of four
	''' orders picked by Rnd. A final digit 1–4 marks which order was used.
	''' </summary>
	Private Function FnCalculoCodigo(ByVal FEmpresas As DataRow, ByVal FConfiguracion As DataRow) As String
		
		Dim FNumero As Double
		Dim FCodigo As String
		Dim RNumero As Double
		Dim Numero As Single
		
		Dim FConfiguracion2 As DataRow = TConfiguracion.Rows(0)
		
		RNumero = Math.Sqrt(CDbl(FConfiguracion.Item("DocEmpleado").ToString) - 315)
		
		' Padding goes by the length of the root's text: 9 becomes 9220, 12 becomes 1212 and 144
		' becomes 1442. Roots of four or more characters are kept as they are.
		If RNumero.ToString.Length < 4 Then
			Select Case RNumero.ToString.Length
				Case 3
					FNumero = CSng(RNumero.ToString & "2")
				Case 2
					FNumero = CSng(RNumero.ToString & "12")
				Case 1
					FNumero = CSng(RNumero.ToString & "220")
			End Select
		Else
			FNumero = RNumero
		End If
		
		' Each call draws a new Rnd value, so repeated calls for the same employer can return
		' different codes.
		Numero = Rnd()
		
		' Because this branch is tested first, exactly 0.5 falls in the second branch. Example:
		' CUIT 20123456789 gives "56", name ACME gives 17, FNumero is 9220, and Numero 0.1 yields
		' "569220171".
		If Numero < 0.25 Then
			FCodigo = Mid(FEmpresas.Item("CUIT").ToString, 7, 2) & FNumero & Len(FEmpresas.Item("Empleador").ToString) + 13 & "1"
		ElseIf (Numero >= 0.25) And (Numero <= 0.5) Then 
			FCodigo = Len(FEmpresas.Item("Empleador").ToString) + 13 & FNumero & Mid(FEmpresas.Item("CUIT").ToString, 7, 2) & "2"
		ElseIf (Numero >= 0.5) And (Numero <= 0.75) Then 
			FCodigo = FNumero & Len(FEmpresas.Item("Empleador").ToString) + 13 & Mid(FEmpresas.Item("CUIT").ToString, 7, 2) & "3"
		Else
			FCodigo = Len(FEmpresas.Item("Empleador").ToString) + 13 & Mid(FEmpresas.Item("CUIT").ToString, 7, 2) & FNumero & "4"
		End If
		
		Return FCodigo
		
	End Function
	
	''' <summary>
	''' Rebuilds the list from every employer row on each activation, in name order.
	''' </summary>
	Private Sub NEstado_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		
		Dim FEmpresas As DataRow
		
		Try
			
			SubAbrirEmpresasGral("SELECT * FROM Empresas ORDER BY Empleador")
			
			CmbEmpleador.Items.Clear()
			
			For Ciclo = 0 To TEmpresas.Rows.Count - 1
				FEmpresas = TEmpresas.Rows(Ciclo)
				CmbEmpleador.Items.Add(FEmpresas.Item("Empleador").ToString)
			Next 
			
		Catch ExceptionoError As Exception
			MessageBox.Show(ExceptionoError.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
		
	End Sub
	
	Private Sub NEstado_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		' Turns this menu entry back on once the form has closed.
		LanbeRen.MainMenu.MenuItems(2).MenuItems(13).Enabled = True
	End Sub
	
	Private Sub NEstado_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call SubIconGuarDat(Imagen1)
		Call SubIconSalir(Imagen2)
		Call SubIconVentana(Me, "Argentina")
		' Fixes the form size on each load.
		Me.Height = 339
		Me.Width = 466
	End Sub
	
	Private Sub NEstado_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		' Clears the hint set by the button's MouseMove once the pointer is over the form itself.
		LanbeRen.BarraEstado.Panels(0).Text = ""
	End Sub
	
	''' <summary>
	''' Builds a mailto address with the link's text, a freshly computed code and the selected
	''' employer, then passes it to the system's default mail handler. Because the code comes from a
	''' new call, it may differ from the one shown in TexCodigo.
	''' </summary>
	Private Sub VnlEmailTelteRix_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VnlEmailTelteRix.LinkClicked
		
		Dim FConfiguracion As DataRow
		Dim FEmpresas As DataRow
		
		Try
			
			If CmbEmpleador.Text = "" Then
				MessageBox.Show("Antes debe seleccionar el nombre de un empleador en el software.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End If
			
			SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(CmbEmpleador.Text, "'", "''") & "'")
			SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
			
			FEmpresas = TEmpresas.Rows(0)
			FConfiguracion = TConfiguracion.Rows(0)
			
			System.Diagnostics.Process.Start("mailto:" & VnlEmailTelteRix.Text & "?subject=Activar software LanbeRen® 2010&body=""Código estado"" " & FnCalculoCodigo(FEmpresas, FConfiguracion) & " - Empleador seleccionado en el software LanbeRen 2010 : " & CmbEmpleador.Text)
			
		Catch ExceptionoError As Exception
			MessageBox.Show(ExceptionoError.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
		
	End Sub
	
	Private Sub BtnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
		' Closes without saving anything.
		Me.Close()
	End Sub
	
End Class
