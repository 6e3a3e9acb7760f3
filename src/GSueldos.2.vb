' Runs the payroll valuation for the sueldo named in TexNombre. Each eligible employee row in
' TTbl2 is paired with its formula rows in TTbl4, and each formula is evaluated through
' SubCalculoFormula. One result row per concept is written through BDTblSueldo6, while running
' totals build up for each employee. The pairing is a merge walk on Legajo with two cursors,
' ListaI over employees and i over formula rows, so both tables and the ListaEmpleado items must
' share one ascending order. SubDatoEmpleado runs when an employee's first formula row is found,
' SubFinCalculoEmpleado runs when that block ends, and the module-level totals are zeroed between
' employees.
Option Strict Off
Option Explicit On
Imports System
Partial Friend Class GSueldos
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Demo mode always runs the simulated CalculoDemo. Evaluation mode runs it only when its dates
    ''' fall outside the trial range. Otherwise the real valuation runs.
    ''' </summary>
    Private Sub BtnCalculo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCalculo.Click
        ' efecto marks that a search found an employee with formula rows; efecto2 marks that a
        ' search ran out of employees or formula rows.
        Dim efecto As Boolean
        Dim efecto2 As Boolean
        Dim EstadoForm As New Estado
        Dim ListaI As Integer
        Dim i As Integer
        Dim ValorMulti As Double
        Dim FilaTblEmpleado2 As DataRow
        Dim FilaTblEmpleado As DataRow
        Dim FilaTblEmpleado4 As DataRow
        Dim FilaTblValor As DataRow
        Dim FilaTblFormula As DataRow
        Dim CadenaFMultiplicador As String
        Dim FilaTblValores As DataRow
        Dim CadenaFValor As String
        Dim FilaTblResultado As DataRow
        Try
            If EstadoPrograma = "Demo" Then
                MessageBox.Show("Disculpe, en el ""estado Demo"" del software no tiene permiso en este procedimiento. El software generará una valorización de datos simulado con los datos de la liquidación de sueldos modelo.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
                CalculoDemo()
            ElseIf Evaluacion Then
                ' Both the payment date and the period must give FnDiasPrueba a result from 1 to
                ' 32. Text that CDate cannot parse throws into the Catch.
                If FnDiasPrueba(CDate(TexFecha.Text)) <= 0 Or FnDiasPrueba(CDate(TexFecha.Text)) > 32 Or FnDiasPrueba(CDate(CmbFechaPeriodo.Text)) <= 0 Or FnDiasPrueba(CDate(CmbFechaPeriodo.Text)) > 32 Then
                    MessageBox.Show("Disculpe, la fecha de pago y/o período de pago está fuera del rango permitido para el estado Profesional modo prueba. SeDisculpe, en el ""estado Demo"" del software no tiene permiso en este procedimiento.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    CalculoDemo()
                End If
            Else
                FilaTblConcepto = 0
                TotalAdicional = 0
                TotalBruto = 0
                TotalInvisible = 0
                TotalDeduccion = 0
                NumeroEscrito = ""
                SubAbrirTblBDSueldo4("SELECT * FROM Hijos")
                SubAbrirTblBDSueldo5("SELECT * FROM Empleado")
                SubAbrirTblBDSueldo6("SELECT * FROM Parcial")
                SubAbrirTblBDSueldo7("SELECT * FROM Resultado")
                SubAbrirTblBDSueldo8("SELECT * FROM EmpleadoCampo")
                ' Each exit path below, the Catch included, closes EstadoForm and sets Me.Enabled
                ' back to True.
                With EstadoForm
                    .BtnCancelar.Visible = False
                    .Show()
                    System.Windows.Forms.Application.DoEvents()
                    ' Reading TTbl2.Rows(0) makes an empty employee table throw straight into the
                    ' Catch.
                    FilaTblEmpleado4 = TTbl2.Rows(0)
                    .EqtNombre.Text = FilaTblEmpleado4("Legajo").ToString & Space(2) & FilaTblEmpleado4("Apellido").ToString & Space(1) & FilaTblEmpleado4("Nombre").ToString
                    .EqtEstado.Text = "Valorizando.."
                    Me.Enabled = False
                End With 'de EstadoForm
                'ListaEmpleado
                Do
                    ' First search, for the first employee to process who owns formula rows. An
                    ' employee is skipped when it is selected while OpnNoSeleccionEmpleado is
                    ' checked, or when it is unselected while OpnSeleccionEmpleado and
                    ' OpnSeleccion are both checked. ListaEmpleado item n is read as TTbl2 row n.
                    If (ListaEmpleado.GetSelected(ListaI) And OpnNoSeleccionEmpleado.Checked) Or (Not ListaEmpleado.GetSelected(ListaI) And OpnSeleccionEmpleado.Checked And OpnSeleccion.Checked) Then
                        ListaI = ListaI + 1
                        If ListaI > TTbl2.Rows.Count - 1 Then
                            EstadoForm.Close()
                            Me.Enabled = True
                            MsgBox("No es posible realizar la valorización de los datos porque ningún empleado cumple con todas las condiciones necesarias, indicando que tendrían algún inconveniente la configuración de los datos.", MsgBoxStyle.Exclamation)
                            Exit Sub
                        End If
                        FilaTblEmpleado = TTbl2.Rows(ListaI)
                        EstadoForm.EqtNombre.Text = FilaTblEmpleado("Legajo").ToString & Space(2) & FilaTblEmpleado("Apellido").ToString & Space(1) & FilaTblEmpleado("Nombre").ToString
                    Else
                        If i > TTbl4.Rows.Count - 1 Then
                            EstadoForm.Close()
                            Me.Enabled = True
                            MsgBox("No es posible realizar los cálculos de valores porque no hay conceptos de liquidación de sueldos para los empleados que cumplen con todas las condiciones necesarias.", MsgBoxStyle.Exclamation)
                            Exit Sub
                        End If
                        Do While i <= TTbl4.Rows.Count - 1
                            FilaTblFormula = TTbl4.Rows(i)
                            FilaTblEmpleado = TTbl2.Rows(ListaI)
                            ' The sign of the Legajo difference drives the merge. Formula 12
                            ' against employee 10 gives 2: employee 10 has no formula rows left,
                            ' so ListaI moves on. Formula 8 against employee 10 gives -2, so that
                            ' row is skipped. Zero is a match, which loads the employee via
                            ' SubDatoEmpleado.
                            Select Case Val(FilaTblFormula("Legajo").ToString) - Val(FilaTblEmpleado("Legajo").ToString)
                                Case Is = 0
                                    efecto = True
                                    SubDatoEmpleado(ListaI)
                                    Exit Do
                                Case Is > 0
                                    ListaI = ListaI + 1
                                    FilaTblEmpleado2 = TTbl2.Rows(ListaI)
                                    EstadoForm.EqtNombre.Text = FilaTblEmpleado2("Legajo").ToString & Space(2) & FilaTblEmpleado2("Apellido").ToString & Space(1) & FilaTblEmpleado2("Nombre").ToString
                                    Exit Do
                                Case Is < 0
                                    i = i + 1
                                    If i > TTbl4.Rows.Count - 1 Then
                                        EstadoForm.Close()
                                        Me.Enabled = True
                                        MsgBox("No es posible realizar los cálculos de valores ya que el único empleado : " & FilaTblEmpleado("Legajo").ToString & Space(2) & FilaTblEmpleado("Apellido").ToString & Space(1) & FilaTblEmpleado("Nombre").ToString & ", que cumple con todas las condiciones necesarias, no tiene conceptos de liquidación de sueldos. Es lógico pensar que se produjo un error con anterioridad que no fue detectado.", MsgBoxStyle.Exclamation)
                                        Exit Sub
                                    End If
                            End Select
                        Loop
                    End If
                    ' efecto is cleared here so that, in the main loop, it reflects only the later
                    ' searches.
                    If efecto Then
                        efecto = False
                        Exit Do
                    End If
                Loop
                ' i walks the formula rows once. Rows carrying the current employee's Legajo are
                ' valued, and the first row with another Legajo closes the employee.
                Do While i <= TTbl4.Rows.Count - 1
                    FilaTblFormula = TTbl4.Rows(i)
                    FilaTblEmpleado = TTbl2.Rows(ListaI)
                    If Val(FilaTblEmpleado("Legajo").ToString) = Val(FilaTblFormula("Legajo").ToString) Then
                        ' Rows flagged Desactivado are not valued, nor are Alternativo rows while
                        ' OpnNoAlternativo is checked. Skipped rows still advance i. CBool needs
                        ' boolean or numeric text, otherwise the Catch takes over.
                        If (Not CBool(FilaTblFormula("Desactivado").ToString) Or Not CBool(FilaTblFormula("Desactivado").ToString)) AndAlso Not (CBool(FilaTblFormula("Alternativo").ToString) And OpnNoAlternativo.Checked) Then
                            Select Case FilaTblFormula("Tipo").ToString
                                Case Is = "FH"
                                    ' FH concepts need a Valores row for this sueldo, concept and
                                    ' employee. Single quotes in the text values are doubled to
                                    ' fit the SQL literals, and Legajo is appended as a bare
                                    ' number.
                                    SubAbrirTblBDSueldo3("SELECT * FROM " & "Valores WHERE NombreSueldo = '" & Replace(TexNombre.Text, "'", "''") & "' AND Concepto = '" & Replace(FilaTblFormula("Concepto").ToString, "'", "''") & "' AND Legajo = " & FilaTblFormula("Legajo").ToString)
                                    If TTblSueldo3.Rows.Count > 0 Then
                                        FilaTblValores = TTblSueldo3.Rows(0)
                                    Else
                                        ' A missing Valores row stops the run, but rows already
                                        ' written stay saved, since each one is sent to the
                                        ' database as soon as it is built.
                                        EstadoForm.Close()
                                        Me.Enabled = True
                                        BtnCalculo.Enabled = False
                                        TblConcepto.Enabled = False
                                        EqtIngresado.Enabled = False
                                        MessageBox.Show("Los datos tienen al menos un error. No tiene valor horario alguno de los conceptos configuradios.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        Exit Sub
                                    End If
                                Case Is = "FM" 'no va ningún caso siguente
                                    ' ValorMulti keeps the Multiplicador result because
                                    ' ResultadoFormula is read again after the Valor formula is
                                    ' evaluated.
                                    CadenaFMultiplicador = FilaTblFormula("Multiplicador").ToString
                                    ListaEmpleadoIndiceGeneral = ListaI
                                    SubCalculoFormula(CadenaFMultiplicador)
                                    ValorMulti = ResultadoFormula
                            End Select
                            'Calculo
                            CadenaFValor = FilaTblFormula("Valor").ToString
                            ListaEmpleadoIndiceGeneral = ListaI
                            SubCalculoFormula(CadenaFValor)
                            ' Cancelar is reset to False before leaving so the next run starts
                            ' clear. Earlier result rows remain saved.
                            If Cancelar Then
                                EstadoForm.Close()
                                BtnCalculo.Enabled = False
                                TblConcepto.Enabled = False
                                EqtIngresado.Enabled = False
                                Me.Enabled = True
                                Cancelar = False
                                Exit Sub
                            End If
                            ' Amounts are rounded as CInt(x * 100) / 100, and CInt rounds halves
                            ' to even: 10.125 gives 1012.5, which becomes 1012, so 10.12 is
                            ' stored. Hundredths beyond Int32.MaxValue throw OverflowException
                            ' into the Catch.
                            FilaTblResultado = TTblSueldo6.NewRow
                            FilaTblResultado("NombreSueldo") = TexNombre.Text
                            FilaTblResultado("Legajo") = FilaTblEmpleado("Legajo").ToString
                            FilaTblResultado("Apellido") = FilaTblEmpleado("Apellido").ToString
                            FilaTblResultado("Nombre") = FilaTblEmpleado("Nombre").ToString
                            FilaTblResultado("Orden") = FilaTblFormula("Orden").ToString
                            FilaTblResultado("Concepto") = FilaTblFormula("Concepto").ToString
                            FilaTblResultado("Tipo") = FilaTblFormula("Tipo").ToString
                            ' FF, FH and FM amounts go to Retencion and TotalBruto. FA goes to
                            ' Exento and TotalAdicional, FD to Descuento and TotalDeduccion, and
                            ' FI only to Resultado and TotalInvisible. Any other Tipo leaves just
                            ' the identifying fields.
                            Select Case FilaTblFormula("Tipo").ToString
                                Case Is = "FF"
                                    FilaTblResultado("Resultado") = CInt(ResultadoFormula * 100) / 100
                                    FilaTblResultado("Retencion") = CInt(ResultadoFormula * 100) / 100
                                    FilaTblResultado("FormulaValor") = FilaTblFormula("Valor").ToString
                                    TotalBruto = TotalBruto + CInt(ResultadoFormula * 100) / 100
                                Case Is = "FH"
                                    ' TTblSueldo3 still holds the Valores row fetched above for
                                    ' this formula row, since FH cannot get here unless that fetch
                                    ' succeeded. Its Multiplicador text converts implicitly under
                                    ' Option Strict Off: a result of 8 with multiplier 1.5 stores
                                    ' 12.
                                    FilaTblValor = TTblSueldo3.Rows(0)
                                    FilaTblResultado("Multiplicador") = FilaTblValor("Multiplicador").ToString
                                    FilaTblResultado("Resultado") = CInt(ResultadoFormula * FilaTblValor("Multiplicador").ToString * 100) / 100
                                    FilaTblResultado("Retencion") = CInt(ResultadoFormula * FilaTblValor("Multiplicador").ToString * 100) / 100
                                    FilaTblResultado("FormulaValor") = FilaTblFormula("Valor").ToString
                                    TotalBruto = TotalBruto + CInt(ResultadoFormula * FilaTblValor("Multiplicador").ToString * 100) / 100
                                ' FM multiplies the two evaluated formulas: multiplier 2 and value
                                ' 37.5 give 75.
                                Case Is = "FM"
                                    FilaTblResultado("Multiplicador") = ValorMulti
                                    FilaTblResultado("Resultado") = CInt(ValorMulti * ResultadoFormula * 100) / 100
                                    FilaTblResultado("Retencion") = CInt(ValorMulti * ResultadoFormula * 100) / 100
                                    FilaTblResultado("FormulaMulti") = FilaTblFormula("Multiplicador").ToString
                                    FilaTblResultado("FormulaValor") = FilaTblFormula("Valor").ToString
                                    TotalBruto = TotalBruto + CInt(ValorMulti * ResultadoFormula * 100) / 100
                                Case Is = "FA"
                                    FilaTblResultado("Resultado") = CInt(ResultadoFormula * 100) / 100
                                    FilaTblResultado("Exento") = CInt(ResultadoFormula * 100) / 100
                                    FilaTblResultado("FormulaValor") = FilaTblFormula("Valor").ToString
                                    TotalAdicional = TotalAdicional + CInt(ResultadoFormula * 100) / 100
                                Case Is = "FD"
                                    FilaTblResultado("Resultado") = CInt(ResultadoFormula * 100) / 100
                                    FilaTblResultado("Descuento") = CInt(ResultadoFormula * 100) / 100
                                    FilaTblResultado("FormulaValor") = FilaTblFormula("Valor").ToString
                                    TotalDeduccion = TotalDeduccion + CInt(ResultadoFormula * 100) / 100
                                Case Is = "FI"
                                    FilaTblResultado("Resultado") = CInt(ResultadoFormula * 100) / 100
                                    FilaTblResultado("FormulaValor") = FilaTblFormula("Valor").ToString
                                    TotalInvisible = TotalInvisible + CInt(ResultadoFormula * 100) / 100
                            End Select
                            ' Update sends the row to the database at once, and AcceptChanges
                            ' marks it Unchanged so later Update calls do not resend it.
                            TTblSueldo6.Rows.Add(FilaTblResultado)
                            BDTblSueldo6.Update(TTblSueldo6)
                            TTblSueldo6.AcceptChanges()
                        End If
                        i = i + 1
                    Else
                        ' The Legajo changed, so the current employee is closed. The search then
                        ' restarts at the same ListaI, and because that employee passed the
                        ' selection test, the Legajo comparison moves ListaI forward.
                        SubFinCalculoEmpleado(ListaI)
                        Do  'Siguiente empleado
                            If (ListaEmpleado.GetSelected(ListaI) And OpnNoSeleccionEmpleado.Checked) Or (Not ListaEmpleado.GetSelected(ListaI) And OpnSeleccionEmpleado.Checked And OpnSeleccion.Checked) Then
                                ListaI = ListaI + 1
                                ' efecto2 tells the code after the loop that this employee is
                                ' already closed.
                                If ListaI > TTbl2.Rows.Count - 1 Then
                                    efecto2 = True
                                    Exit Do
                                End If
                            Else
                                If i > TTbl4.Rows.Count - 1 Then
                                    efecto2 = True
                                    Exit Do
                                End If
                                ' Skipping formula rows here has no bound check of its own. When i
                                ' passes the end, the next pass of the search sets efecto2 at the
                                ' check above.
                                Do While i <= TTbl4.Rows.Count - 1
                                    FilaTblFormula = TTbl4.Rows(i)
                                    FilaTblEmpleado = TTbl2.Rows(ListaI)
                                    Select Case Val(FilaTblFormula("Legajo").ToString) - Val(FilaTblEmpleado("Legajo").ToString)
                                        Case Is = 0
                                            efecto = True
                                            SubDatoEmpleado(ListaI)
                                            Exit Do
                                        Case Is > 0
                                            ListaI = ListaI + 1
                                            FilaTblEmpleado4 = TTbl2.Rows(ListaI)
                                            EstadoForm.EqtNombre.Text = FilaTblEmpleado4("Legajo").ToString & Space(2) & FilaTblEmpleado4("Apellido").ToString & Space(1) & FilaTblEmpleado4("Nombre").ToString
                                            Exit Do
                                        Case Is < 0
                                            i = i + 1
                                    End Select
                                Loop
                            End If
                            If efecto Then
                                Exit Do
                            End If
                        Loop
                        If efecto Then
                            efecto = False
                        Else
                            Exit Do
                        End If
                        ' The totals are zeroed after SubFinCalculoEmpleado has run for the
                        ' previous employee and after SubDatoEmpleado has already run for the next
                        ' one.
                        TotalBruto = 0
                        TotalAdicional = 0
                        TotalDeduccion = 0
                        TotalInvisible = 0
                        NumeroEscrito = ""
                    End If
                Loop
                ' If the search above ran out of employees or formula rows, the last one was already closed before
                ' that search. Otherwise the loop ended because the formula rows ran out, and the
                ' last employee still needs closing.
                If Not efecto2 Then
                    SubFinCalculoEmpleado(ListaI)
                End If
                ' On success BtnDatos becomes "&Nuevo Sueldos", CalculoRealizado is set and
                ' BloqueoTbl is cleared.
                EstadoForm.Close()
                Me.Enabled = True
                BtnCalculo.Enabled = False
                BtnDatos.Enabled = True
                BtnDatos.Text = "&Nuevo Sueldos"
                EqtCorreccion.Visible = False
                TexValorMulti.Enabled = False
                EqtValorMulti.Enabled = False
                CalculoRealizado = True
                BloqueoTbl = False
                MessageBox.Show("Finalizó la valorización de datos de la liquidación de sueldos, puede proceder a la consulta e impresión de recibos de sueldos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch exc As Exception
            ' Like the other error exits, this path leaves BtnCalculo, TblConcepto and
            ' EqtIngresado disabled, and it shows the exception message.
            EstadoForm.Close()
            Me.Enabled = True
            BtnCalculo.Enabled = False
            TblConcepto.Enabled = False
            EqtIngresado.Enabled = False
            MessageBox.Show("Los datos tienen un error. No es posible continuar con la valorización de datos de sueldos." & vbCrLf & vbCrLf & exc.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' The mouse-move handlers only put a hint into the first status-bar panel of LanbeRen.
    ''' </summary>
    Private Sub BtnCalculo_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnCalculo.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Luego de ingresar los valores de sueldo, presione aquí para valorizar los datos de sueldos"

    End Sub
    Private Sub BtnCancelar_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles BtnCancelar.Click

        ' Answering Yes calls SubDeshacer under a wait cursor and sets OperacionCancelar.
        ' Answering No changes nothing.
        If MsgBox("Al cancelar se eliminarán todos los datos desarrollados e ingresados en ""Generación de sueldos"".¿Desea cancelar?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
            LanbeRen.Cursor = Cursors.WaitCursor
            SubDeshacer()
            OperacionCancelar = True
            LanbeRen.Cursor = Cursors.Default
        End If

    End Sub
    Private Sub BtnCancelar_MouseMove(ByVal eventSender As Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnCancelar.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para eliminar los datos de la liquidación de sueldos seleccionada"

    End Sub
End Class
