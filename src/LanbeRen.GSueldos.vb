' Drives the start of a payroll run. BtnDatos works in two steps chosen by its caption: first it
' resets the form through SubInicioControl, then it validates the header, stores it with the
' selected SIJP field layout, and walks the employees to the first one with an active FH concept
' so value entry can begin. Activated refills ListaEmpleado in the same Legajo order used for
' TTbl2, because the click handler reads selections by row index. ValoresRealizado,
' CalculoRealizado and OperacionCancelar are shared with FormClosing, which hides the form and can
' undo a run left half done.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class GSueldos
	Inherits System.Windows.Forms.Form

	Private Sub BtnDatos_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnDatos.Click

		Try
			' The caption acts as the step marker. The first press only resets and relabels the
			' button, so the same button then runs the rest of this method.
			If BtnDatos.Text = "&Nuevo Sueldos" Then
				SubInicioControl()
				BtnDatos.Text = "&Valores de sueldo"
				Exit Sub
			End If
			'Verificación verificación
			Dim OpcionVerificacion As Boolean = Not LanbeRen.MainMenu.MenuItems(2).MenuItems(0).MenuItems(0).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(0).MenuItems(1).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(0).MenuItems(2).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(0).MenuItems(4).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(1).MenuItems(0).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(1).MenuItems(1).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(1).MenuItems(2).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(2).MenuItems(0).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(2).MenuItems(1).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(2).MenuItems(2).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(4).MenuItems(0).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(4).MenuItems(1).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(4).MenuItems(2).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(5).MenuItems(0).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(5).MenuItems(1).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(5).MenuItems(2).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(6).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(7).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(9).MenuItems(0).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(9).MenuItems(1).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(9).MenuItems(3).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(11).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(12).Enabled Or Not LanbeRen.MainMenu.MenuItems(2).MenuItems(13).Enabled Or Not LanbeRen.MainMenu.MenuItems(1).MenuItems(1).Enabled Or Not LanbeRen.MainMenu.MenuItems(1).MenuItems(2).Enabled Or Not LanbeRen.MainMenu.MenuItems(0).MenuItems(1).Enabled
			If OpcionVerificacion Then
				MessageBox.Show("Si alguna/s de las ventanas que modifican datos se encuentra/n activa/s, no es posible iniciar la liquidación de sueldos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Warning)
				Exit Sub
			ElseIf TexNombre.Text = "" Or TexFecha.Text = "" Then
				MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			ElseIf MsgBox("Recuerde que los ""Datos de sueldo"" no pueden modificarse luego de continuar con ""Valores de sueldo"".¿Desea continuar con ""Valores de sueldos""?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = vbNo Then
				Exit Sub
			End If

			' Every exit path after this line puts the cursor back to Default, including the
			' Catch.
			LanbeRen.Cursor = System.Windows.Forms.Cursors.WaitCursor
			' Load order matters. TTbl must hold the Empresa query when row 0 is read below. TTbl2
			' (employees) and TTbl4 (their concepts) are both ordered by Legajo, which lets the
			' concept scan stop early.
			SubAbrirTblBDSueldo("SELECT * FROM Descripcion")
			SubAbrirTblBDSueldo2("SELECT * FROM CampoSIJP")
			SubAbrirTblBD("SELECT * FROM Empresa")
			SubAbrirTblBD2("SELECT * FROM SEmpleados WHERE Egreso Is Null ORDER BY Legajo")
			SubAbrirTblBD3("SELECT * FROM SCampoSIJP WHERE Inicio <> 0")
			SubAbrirTblBD4("SELECT SEmpleadosConceptos.Empleador, SEmpleadosConceptos.Legajo, SEmpleadosConceptos.Orden, SEmpleadosConceptos.Concepto, SEmpleadosConceptos.Categoria, SEmpleadosConceptos.Tipo, SEmpleadosConceptos.Valor, SEmpleadosConceptos.Multiplicador, SEmpleadosConceptos.[Desactivado], SEmpleadosConceptos.Alternativo FROM SEmpleados LEFT JOIN SEmpleadosConceptos ON SEmpleados.Legajo = SEmpleadosConceptos.Legajo WHERE((Not (SEmpleados.Egreso) Is Not Null) AND (SEmpleadosConceptos.Legajo) Is Not Null) ORDER BY SEmpleadosConceptos.Legajo, SEmpleadosConceptos.Orden, SEmpleadosConceptos.Concepto")
			SubAbrirConfiguracionGral2("SELECT * FROM Documentacion")
			SubAbrirConfiguracionGral("SELECT * FROM Configuracion")

			Dim Datos As DataRow
			Datos = TTbl.Rows(0)
			' Single quotes are doubled for the SQL literal. For example, an employer O'Neil
			' becomes 'O''Neil'.
			SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & Replace(Datos.Item("Empleador").ToString, "'", "''") & "'")

			Dim TRegistro4 As DataRow
			' Builds the single header row of the run. It combines the form fields, the first TTbl
			' row and the configuration tables.
			TRegistro4 = TTblSueldo.NewRow
			TRegistro4.Item("NombreSueldo") = TexNombre.Text
			TRegistro4.Item("FechaDerecha") = TexFecha.Text
			TRegistro4.Item("FechaPeriodoDerecho") = CmbFechaPeriodo.Text
			TRegistro4.Item("Empleador") = Datos.Item("Empleador").ToString
			TRegistro4.Item("Domicilio") = Datos.Item("Domicilio").ToString
			TRegistro4.Item("Actividad") = Datos.Item("Actividad").ToString
			TRegistro4.Item("LugarPago") = Datos.Item("LugarPago").ToString

			Dim TConfiguracionRegistro1 As DataRow
			TConfiguracionRegistro1 = TConfiguracion.Rows(0)

			'RedondeoTotalNeto Vericador Redondeo de Neto
			If TConfiguracionRegistro1.Item("RedondeoTotalNeto").ToString Then ConRedondeoNeto = True Else ConRedondeoNeto = False

			Dim TConfiguracion2Registro1 As DataRow
			TConfiguracion2Registro1 = TConfiguracion2.Rows(0)
			' Documentacion is read by position. Rows 0–4 name the employee documents and rows 5–7
			' the employer ones, so at least eight rows are required. With fewer, an exception
			' occurs before the header is added.
			TRegistro4.Item("DocEmpleado1") = TConfiguracion2Registro1.Item("NombreDocumento").ToString

			Dim TConfiguracion2Registro2 As DataRow
			TConfiguracion2Registro2 = TConfiguracion2.Rows(1)
			TRegistro4.Item("DocEmpleado2") = TConfiguracion2Registro2.Item("NombreDocumento").ToString

			Dim TConfiguracion2Registro3 As DataRow
			TConfiguracion2Registro3 = TConfiguracion2.Rows(2)
			TRegistro4.Item("DocEmpleado3") = TConfiguracion2Registro3.Item("NombreDocumento").ToString

			Dim TConfiguracion2Registro4 As DataRow
			TConfiguracion2Registro4 = TConfiguracion2.Rows(3)
			TRegistro4.Item("DocEmpleado4") = TConfiguracion2Registro4.Item("NombreDocumento").ToString

			Dim TConfiguracion2Registro5 As DataRow
			TConfiguracion2Registro5 = TConfiguracion2.Rows(4)
			TRegistro4.Item("DocEmpleadoA") = TConfiguracion2Registro5.Item("NombreDocumento").ToString

			Dim TConfiguracion2Registro6 As DataRow
			TConfiguracion2Registro6 = TConfiguracion2.Rows(5)
			TRegistro4.Item("DocEmpleador1") = TConfiguracion2Registro6.Item("NombreDocumento").ToString
			TRegistro4.Item("CUIT") = Datos.Item("CUIT").ToString

			Dim TConfiguracion2Registro7 As DataRow
			TConfiguracion2Registro7 = TConfiguracion2.Rows(6)
			TRegistro4.Item("DocEmpleador2") = TConfiguracion2Registro7.Item("NombreDocumento").ToString
			TRegistro4.Item("Inscripcion") = "" & Datos.Item("Inscripcion").ToString

			Dim TConfiguracion2Registro8 As DataRow
			TConfiguracion2Registro8 = TConfiguracion2.Rows(7)
			TRegistro4.Item("DocEmpleador3") = TConfiguracion2Registro8.Item("NombreDocumento").ToString
			TRegistro4.Item("Caja") = "" & Datos.Item("Caja").ToString
			TRegistro4.Item("PeriodoDeposito") = Datos.Item("PeriodoDeposito").ToString

			' FechaDeposito is assigned only when the employer has one; otherwise the column is
			' left unassigned.
			If Datos.Item("FechaDeposito").ToString <> "" Then TRegistro4.Item("FechaDeposito") = Datos.Item("FechaDeposito").ToString
			TRegistro4.Item("BancoDeposito") = Datos.Item("BancoDeposito").ToString

			TRegistro4.Item("Descripcion") = TexObservacion.Text
			TTblSueldo.Rows.Add(TRegistro4)
			' The row is saved, then AcceptChanges marks it unchanged so a later Update on
			' TTblSueldo does not send it again.
			BDTblSueldo.Update(TTblSueldo)
			TTblSueldo.AcceptChanges()
			' ValoresRealizado stops GSueldos_Activated from reloading the list. It also makes
			' FormClosing ask before leaving, and undo the stored header, until a calculation is
			' done or the run is cancelled.
			ValoresRealizado = True
			' The run starts neither cancelled nor calculated, so FormClosing will prompt from now
			' on.
			OperacionCancelar = False
			CalculoRealizado = False

			' In Demo state no SIJP layout is copied. Under Evaluacion it is copied only when
			' FnDiasPrueba for both dates lies in 1..32. For example, 0 or 33 for either date
			' skips the copy.
			If EstadoPrograma <> "Demo" Then
				If Not Evaluacion Then
					' Each selected SIJP field is copied under this run's name and saved one row
					' at a time.
					For Ciclo = 0 To TTbl3.Rows.Count - 1 'Cantidad de campos SIJP seleccionados.
						Dim Datos3 As DataRow
						Datos3 = TTbl3.Rows(Ciclo)

						Dim TRegistro3 As DataRow = TTblSueldo2.NewRow
						TRegistro3("NombreSueldo") = TexNombre.Text
						TRegistro3("NombreCampo") = Datos3.Item("NombreCampo").ToString
						TRegistro3("Tipo") = Datos3.Item("Tipo").ToString
						TRegistro3("Expresion") = Datos3.Item("Expresion").ToString
						TRegistro3("Inicio") = Datos3.Item("Inicio").ToString
						TRegistro3("Largo") = Datos3.Item("Largo").ToString
						TTblSueldo2.Rows.Add(TRegistro3)
						BDTblSueldo2.Update(TTblSueldo2)
						TTblSueldo2.AcceptChanges()
					Next Ciclo
				ElseIf Not (FnDiasPrueba(CDate(TexFecha.Text)) <= 0 Or FnDiasPrueba(CDate(TexFecha.Text)) > 32 Or FnDiasPrueba(CDate(CmbFechaPeriodo.Text)) <= 0 Or FnDiasPrueba(CDate(CmbFechaPeriodo.Text)) > 32) Then
					For Ciclo = 0 To TTbl3.Rows.Count - 1 'Cantidad de campos SIJP seleccionados.
						Dim Datos3 As DataRow
						Datos3 = TTbl3.Rows(Ciclo)

						Dim TRegistro3 As DataRow = TTblSueldo2.NewRow
						TRegistro3("NombreSueldo") = TexNombre.Text
						TRegistro3("NombreCampo") = Datos3.Item("NombreCampo").ToString
						TRegistro3("Tipo") = Datos3.Item("Tipo").ToString
						TRegistro3("Expresion") = Datos3.Item("Expresion").ToString
						TRegistro3("Inicio") = Datos3.Item("Inicio").ToString
						TRegistro3("Largo") = Datos3.Item("Largo").ToString
						TTblSueldo2.Rows.Add(TRegistro3)
						BDTblSueldo2.Update(TTblSueldo2)
						TTblSueldo2.AcceptChanges()
					Next Ciclo
				End If
			End If

			' Walks TTbl2 from the top. Every employee visited gets a row in TblConcepto. The walk
			' stops at the first employee with a usable FH concept (FlagFH) or at the end of the
			' table.
			Dim IndiceEmpleado As Integer
			Dim FlagFH As Boolean 'Indicador que esta activado el flag "g" de F.H.
			IndiceEmpleado = 0
			FilaTblConcepto = 0
			Dim TRegistro As DataRow
			Do Until FlagFH
				'Control General por ciclo
				If IndiceEmpleado > TTbl2.Rows.Count - 1 Then Exit Do
				' These are declared without an initializer inside the loop, so they keep their
				' value across iterations. The message below can therefore fire only before any
				' employee has been matched.
				Dim TOpcionTodosEmpleado As Boolean
				Dim TOpcionNoSeleccionEmpleado As Boolean
				If Not OpnTodosEmpleado.Checked Then
					' "Not selected" mode skips forward past selected list entries. Ciclo only
					' bounds the count; IndiceEmpleado is what moves.
					If OpnNoSeleccionEmpleado.Checked Then
						'Desactiva todos y activa el seleccionado
						For Ciclo = IndiceEmpleado To TTbl2.Rows.Count - 1
							If ListaEmpleado.GetSelected(IndiceEmpleado) Then
								IndiceEmpleado = IndiceEmpleado + 1
							Else
								TOpcionTodosEmpleado = True
								Exit For
							End If
						Next Ciclo
					Else
						'Activa el seleccionado
						For Ciclo = IndiceEmpleado To TTbl2.Rows.Count - 1
							If ListaEmpleado.GetSelected(IndiceEmpleado) Then
								TOpcionNoSeleccionEmpleado = True
								Exit For
							End If
							IndiceEmpleado = IndiceEmpleado + 1
						Next Ciclo
					End If
				End If

				'Si no se elige Todos los empleados
				If Not TOpcionTodosEmpleado And Not TOpcionNoSeleccionEmpleado And Not OpnTodosEmpleado.Checked Then
					MsgBox("No informó, al menos, un empleado para liquidar sueldos. Modifique la selección e intente de nuevo.", MsgBoxStyle.Critical)
					LanbeRen.Cursor = System.Windows.Forms.Cursors.Default
					Exit Sub
				End If

				' Also reached on later passes, where the kept flags skip the message.
				If IndiceEmpleado > TTbl2.Rows.Count - 1 Then 'Si se llego al final de la tabla.
					Exit Do
				End If

				TRegistro = TTbl2.Rows(IndiceEmpleado)

				Dim IndiceConcepto As Integer
				' ListView.Items.Add(text, imageIndex) takes the second argument as an image
				' index. The new item lands at the end, so IndiceConcepto + 1 addresses it.
				IndiceConcepto = TblConcepto.Items.Count - 1
				TblConcepto.Items.Add(" " & TRegistro.Item("Legajo").ToString & " " & TRegistro.Item("Apellido").ToString & " " & TRegistro.Item("Nombre").ToString, IndiceConcepto)
				' The three sub-items fill the Concepto, Multiplicador and Histórico columns, in
				' that order.
				TblConcepto.Items.Item(IndiceConcepto + 1).SubItems.Add("")
				TblConcepto.Items.Item(IndiceConcepto + 1).SubItems.Add("")
				TblConcepto.Items.Item(IndiceConcepto + 1).SubItems.Add("Sí")

				FilaTblConcepto = CShort(FilaTblConcepto + 1)
				Dim IndiceEmpleadoConcepto As Integer

				' The scan restarts at row 0 for each employee. Because TTbl4 is sorted by Legajo,
				' a positive difference means this employee's concepts are passed. For example,
				' for Legajo 12 over rows 5, 12, 12, 15, row 5 is skipped, both 12s are tested,
				' and the scan stops at 15.
				For IndiceEmpleadoConcepto = 0 To TTbl4.Rows.Count - 1
					Dim TRegistroConcepto As DataRow
					Dim ValorLegajo As Integer
					TRegistroConcepto = TTbl4.Rows(IndiceEmpleadoConcepto)

					'Comparar Legajo. Si es mayor termina, si es igual sigue.
					ValorLegajo = CInt(TRegistroConcepto.Item("Legajo").ToString) - CInt(TRegistro.Item("Legajo").ToString)
					If ValorLegajo > 0 Then
						Exit For
					ElseIf ValorLegajo = 0 Then 'Si nuevamente donde esta es fila es la que corresponde.
						' A concept qualifies when its Tipo is FH, it is not Desactivado, and it
						' is not an Alternativo one while OpnNoAlternativo is checked.
						If Not (CBool(TRegistroConcepto.Item("Alternativo").ToString) And OpnNoAlternativo.Checked) And Not CBool(TRegistroConcepto.Item("Desactivado").ToString) And TRegistroConcepto.Item("Tipo").ToString = "FH" Then
							FlagFH = True
							TexEmpleadoValor.Text = TRegistro.Item("Legajo").ToString & Space(3) & TRegistro.Item("Apellido").ToString & Space(3) & TRegistro.Item("Nombre").ToString
							ListaEmpleadoIndiceGeneral = IndiceEmpleado
							ListaEmpleadoConceptoIndiceGeneral = IndiceEmpleadoConcepto
							TexConcepto.Text = TRegistroConcepto.Item("Concepto").ToString
							TexValor.Text = TRegistroConcepto.Item("Valor").ToString
							Exit For
						End If
					End If
				Next IndiceEmpleadoConcepto
				' Runs even after a match. The Do Until test then ends the loop, leaving the
				' stored indexes as the only record of the match.
				IndiceEmpleado = IndiceEmpleado + 1
			Loop
			SubAbrirTblBDSueldo3("SELECT * FROM Valores")
			'Prender
			EqtIngresado.Enabled = True
			EqtEmpleadoValor.Enabled = True
			TexEmpleadoValor.Enabled = True
			EqtConcepto.Enabled = True
			TexConcepto.Enabled = True
			TexValor.Enabled = True
			EqtValor.Enabled = True
			TexValorMulti.Enabled = True
			EqtValorMulti.Enabled = True
			BtnCancelar.Enabled = True

			'Apagar
			TexFecha.Enabled = False
			CmbFechaPeriodo.Enabled = False
			EqtFecha.Enabled = False
			EqtFechaPeriodo.Enabled = False
			EqtFormatoFecha.Enabled = False
			EqtNombre.Enabled = False
			TexNombre.Enabled = False
			EqtObservacion.Enabled = False
			TexObservacion.Enabled = False
			OpnTodosConcepto.Enabled = False
			OpnNoAlternativo.Enabled = False
			OpnTodosEmpleado.Enabled = False
			OpnSeleccion.Enabled = False
			OpnSeleccionEmpleado.Enabled = False
			OpnNoSeleccionEmpleado.Enabled = False
			ListaEmpleado.Enabled = False
			EqtEmpleado.Enabled = False
			BtnDatos.Enabled = False

			TexValorMulti.Focus()

			IngresoRealizado = False
			TblConcepto.Enabled = True

			' When no employee has a usable FH concept, there are no hourly values to enter, and
			' EqtIngresado stays disabled.
			If Not FlagFH Then
				SubNoTieneFH("No hay valores horarios")
				EqtIngresado.Enabled = False
			End If

			BloqueoTbl = True
			LanbeRen.Cursor = System.Windows.Forms.Cursors.Default

		Catch ex As Exception
			' After a failure only BtnCancelar stays available. Any rows stored before the
			' exception are left to the cancel or close path.
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			BtnCancelar.Enabled = True
			BtnDatos.Enabled = False
			LanbeRen.Cursor = System.Windows.Forms.Cursors.Default
		End Try

	End Sub

	Private Sub BtnDatos_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnDatos.MouseMove
		' The hint follows the same caption test as the click handler, so it describes whichever
		' step the next press will run.
		With LanbeRen.BarraEstado
			If BtnDatos.Text = "&Nuevo Sueldos" Then
				.Panels(0).Text = "Presione aquí para  generar una nueva liquidación"
			Else
				.Panels(0).Text = "Luego de ingresar los datos de liquidación de sueldos, presione aquí para ingresar los valores de sueldos"
			End If
		End With
	End Sub

	Private Sub CmbFechaPeriodo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles CmbFechaPeriodo.KeyPress
		' Enter in the period combo runs the click handler for whichever step the caption
		' currently selects.
		If eventArgs.KeyChar = Chr(13) Then
			BtnDatos_Click(BtnDatos, New System.EventArgs())
		End If
	End Sub

	Private Sub GSueldos_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
		Try
			' The list is rebuilt on every activation until values are started. The same query and
			' order as TTbl2 keep list indexes aligned with table rows for GetSelected.
			If Not ValoresRealizado Then
				Dim TRegistro As DataRow
				SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Egreso Is Null ORDER BY Legajo")

				' Clearing the items also drops any earlier selection.
				ListaEmpleado.Items.Clear()

				For Ciclo = 0 To TTbl.Rows.Count - 1
					TRegistro = TTbl.Rows(Ciclo)
					ListaEmpleado.Items.Add(TRegistro.Item("Legajo").ToString & Space(3) & TRegistro.Item("Apellido").ToString & Space(3) & TRegistro.Item("Nombre").ToString)
				Next Ciclo
			End If
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub

	Private Sub SubInicioTblConcepto()

		With TblConcepto
			.FullRowSelect = True
			With .Columns
				' These columns match the text and three sub-items added for each employee in the
				' click handler.
				.Add("Nombre", 140, System.Windows.Forms.HorizontalAlignment.Left)
				.Add("Concepto", 140, System.Windows.Forms.HorizontalAlignment.Left)
				.Add("Multiplicador", 80, System.Windows.Forms.HorizontalAlignment.Right)
				.Add("Histórico", 70, System.Windows.Forms.HorizontalAlignment.Right)
			End With
		End With

	End Sub

	Private Sub GSueldos_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
		' The close is always cancelled, so this form is only ever hidden here.
		e.Cancel = True
		' Prompts only while a run has started but was neither calculated nor cancelled. Answering
		' No leaves the form open as it is.
		If ValoresRealizado And Not CalculoRealizado And Not OperacionCancelar Then
			If MsgBox("Tiene una tarea iniciada, si continúa perderá los datos actuales generados. ¿Desea salir del formulario ""Generación de sueldos""?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = vbYes Then
				LanbeRen.Cursor = System.Windows.Forms.Cursors.WaitCursor
				' Removes what the run stored, then marks the run cancelled so a later close does
				' not prompt again.
				SubDeshacer()
				OperacionCancelar = True
				CType(MdiParent, LanbeRen).MainMenu.MenuItems(1).MenuItems(0).Enabled = True
				frmMaestro.BtnGSueldo.Enabled = True
				Me.Visible = False
				LanbeRen.Cursor = System.Windows.Forms.Cursors.Default
			End If

		Else
			' The menu item and BtnGSueldo are re-enabled in both paths before hiding, so the
			' generation can be opened again.
			CType(MdiParent, LanbeRen).MainMenu.MenuItems(1).MenuItems(0).Enabled = True
			frmMaestro.BtnGSueldo.Enabled = True
			Me.Visible = False
		End If
	End Sub

End Class
