Imports VB = Microsoft.VisualBasic
Partial Friend Class ISueldos
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Works out every pay item of the selected employee in the selected run, stores each result,
    ''' then writes the totals, the rounded net and the amount in words to the employee's Resultado
    ''' row. It stops at the first formula error, leaving the items already saved.
    ''' </summary>
    Public Sub BtnCalculo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCalculo.Click
        Dim ValorFMHorario As Double
        Dim LetraNetoSuel As String = ""
        If Me.ListaEmpleado.Text = "" Then
            MessageBox.Show("Antes debe seleccionar los datos de un empleado.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        'Inicio de la variables, Totales del Recibo 
        TotalAdicional = 0
        TotalBruto = 0
        TotalInvisible = 0
        TotalDeduccion = 0
        'Llenado la Lista Empleado
        ListaEmpleado_SelectedIndexChanged(ListaEmpleado, New System.EventArgs())
        ' Every Rows(0) below leaves Err set when its query returns no row, and each following
        ' Err.Number check depends on that. The selection handler above runs before this line, so
        ' its errors are not suppressed.
        On Error Resume Next
        ' Abro la Tabla Parcial para incorpora el Ajuste Redondeo
        SubAbrirTblBDSueldo4("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
                "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")) & _
                " AND Concepto = 'Ajuste redondeo'")
        'Inicio de la tabla que contiene el Concepto Ajuste Redondeo en la Parcial
        With TTblSueldo4.Rows(0)
            If Err.Number <> 0 Then
                Err.Clear()
            Else
                'Inicia los datos de las celdas que contiene los valores a cero.
                .Item("Resultado") = 0
                .Item("Exento") = 0
                .Item("FormulaValor") = 0
                BDTblSueldo4.Update(TTblSueldo4)
                TTblSueldo4.AcceptChanges()
                If Err.Number <> 0 Then
                    MessageBox.Show("Ocurrio un error con el cálculo del redondeo de valores del recibo del legajo " & _
                            .Item("Legajo").ToString & "." & ControlChars.CrLf _
                    & "Error : " & Err.Description, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If
            End If
        End With
        'Inicio del Ciclo : Cálculo de la Fórmula
        Dim NombreConceptos As String
        Dim cicloL As Integer
        For cicloL = 0 To TblConcepto.Items.Count - 1
            'Inicia el dibujito del *reloj de arena*
            Cursor = Cursors.WaitCursor
            ' Se abre la Tabla Parcial
            SubAbrirTblBDSueldo("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
                "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")) & _
            " AND Concepto = '" & Replace(Me.TblConcepto.Items.Item(cicloL).SubItems(1).Text, "'", "''") & "'")
            With TTblSueldo.Rows(0)
                If Err.Number <> 0 Then
                    MessageBox.Show("No se puede encontrar el dato a modificar. La valorización de datos es incorrecta. Error : " _
                            & Err.Description, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cursor = Cursors.Default
                    On Error GoTo 0
                    Exit Sub
                End If
                ' Se guarda la fórmula del Concepto Horario del Item.
                If TblConcepto.Items.Item(cicloL).SubItems(2).Text = "FMHorario" Then
                    ' FM items take ValorFMHorario from this item, so the FMHorario item must come
                    ' before them in TblConcepto. If it does not, they use 0 or the value from an
                    ' earlier pass.
                    Dim FormulaHorario = .Item("FormulaMulti").ToString
                    Dim NomConHor = .Item("Concepto").ToString
                    ' Se abre la tabla Resultado, se abre la tabla Empleado
                    SubAbrirTblBDSueldo8("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
                    "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")))
                    SubAbrirTblBDSueldo7("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
                    "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")))
                    SubCalculoFormula(FormulaHorario, NomConHor)
                    ' Cancelar la ejecución del Cálculo por Error de Fórmula.
                    If Cancelar = True Then
                        Cancelar = False
                        Cursor = Cursors.Default
                        On Error GoTo 0
                        Exit Sub
                    End If
                    ' Keep the value now, because the next SubCalculoFormula call overwrites
                    ' ResultadoFormula.
                    ValorFMHorario = ResultadoFormula ' Fin FMHorario
                End If
                NombreConceptos = .Item("Concepto").ToString
                Dim FormulaV = .Item("FormulaValor").ToString
                ' Exportación del Código Empleado de la Tabla Resultado al Buffer
                SubAbrirTblBDSueldo8("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
                    "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")))
                ' Exportación del Código Empleado de la Tabla Empleado al Buffer
                SubAbrirTblBDSueldo7("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
                    "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")))
                SubCalculoFormula(FormulaV, NombreConceptos)
                ' Cancelar la ejecución del Cálculo por Error de Fórmula.
                If Cancelar = True Then
                    Cancelar = False
                    Cursor = Cursors.Default
                    On Error GoTo 0
                    Exit Sub
                End If
                ' FH, FM and FF count toward gross and Retencion. FA counts as an exempt extra, FD
                ' as a deduction, and FI only toward the hidden total.
                Select Case .Item("Tipo").ToString
                    Case "FH"
                        'Abrir la Tabla, Valores, si la celda no contenga datos vacios.
                        SubAbrirTblBDSueldo2("SELECT * FROM Valores WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
                                   "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")) & _
                                   " AND Concepto = '" & Replace(Me.TblConcepto.Items.Item(cicloL).SubItems(1).Text, "'", "''") & "'")
                        Dim FilaValores As System.Data.DataRow = TTblSueldo2.Rows(0)
                        If Err.Number <> 0 Then
                            MessageBox.Show("No se puede encontrar el dato a modificar. La valorización de datos es incorrecta. Error : " _
                                    & Err.Description, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Cursor = Cursors.Default
                            Exit Sub
                        End If
                        'Calculo del Resultado de la Fórmula que contiene Las Celdas Multiplicador y Resultado 
                        .Item("Resultado") = CInt(CSng(FilaValores.Item("Multiplicador").ToString) * ResultadoFormula * 100) / 100
                        .Item("Retencion") = CInt(CSng(FilaValores.Item("Multiplicador").ToString) * ResultadoFormula * 100) / 100
                        TotalBruto += CInt(CSng(FilaValores.Item("Multiplicador").ToString) * ResultadoFormula * 100) / 100
                    Case "FM"
                        .Item("Multiplicador") = ValorFMHorario
                        .Item("Resultado") = CInt(ValorFMHorario * ResultadoFormula * 100) / 100
                        .Item("Retencion") = CInt(ValorFMHorario * ResultadoFormula * 100) / 100
                        TotalBruto += CInt(ValorFMHorario * ResultadoFormula * 100) / 100
                    Case "FF"
                        .Item("Resultado") = CInt(ResultadoFormula * 100) / 100
                        .Item("Retencion") = CInt(ResultadoFormula * 100) / 100
                        TotalBruto += CInt(ResultadoFormula * 100) / 100
                    Case "FA"
                        .Item("Resultado") = CInt(ResultadoFormula * 100) / 100
                        .Item("Exento") = CInt(ResultadoFormula * 100) / 100
                        TotalAdicional += CInt(ResultadoFormula * 100) / 100
                    Case "FD"
                        .Item("Resultado") = CInt(ResultadoFormula * 100) / 100
                        .Item("Descuento") = CInt(ResultadoFormula * 100) / 100
                        TotalDeduccion += CInt(ResultadoFormula * 100) / 100
                    Case "FI"
                        .Item("Resultado") = CInt(ResultadoFormula * 100) / 100
                        TotalInvisible += CInt(ResultadoFormula * 100) / 100
                End Select 'Fin de la Operación
            End With
            BDTblSueldo.Update(TTblSueldo)
            TTblSueldo.AcceptChanges()
        Next
        'Inicio del Cálculo del Resultado
        SubAbrirTblBDSueldo3("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
         "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")))
        With TTblSueldo3.Rows(0)
            If Err.Number <> 0 Then
                MessageBox.Show("No es posible encontrar el registro a modificar.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                .Item("Bruto") = CInt(TotalBruto * 100) / 100
                .Item("Adicional") = CInt(TotalAdicional * 100) / 100
                .Item("Deduccion") = CInt(TotalDeduccion * 100) / 100
                .Item("Invisible") = CInt(TotalInvisible * 100) / 100
                ' Invisible items are left out of the net. For example, Bruto 1000, Adicional 200
                ' and Deduccion 170.25 give a net of 1029.75.
                .Item("Neto") = CInt(((TotalBruto + TotalAdicional) - TotalDeduccion) * 100) / 100
                ' AJUSTE REDONDEO
                SubAbrirTblBDSueldo4("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & _
                "' AND Legajo = " & VB.Left(Me.ListaEmpleado.Text, InStr(Me.ListaEmpleado.Text, " ")) & _
                " AND Concepto = 'Ajuste redondeo'")
                Dim FilaRedondeo As System.Data.DataRow = TTblSueldo4.Rows(0)
                If Err.Number <> 0 Then
                    Err.Clear()
                Else
                    Dim NetoR As Single
                    Dim NetoActual As Single
                    Dim NetoDiferencia As Single
                    ' Val only accepts a period as the decimal separator, so the text must use a
                    ' period when it gets here.
                    NetoR = Val(FnFormulaNumeroComaPorPunto(.Item("Neto").ToString))
                    NetoActual = NetoR ' Neto Actual lo guardo para cuando lo reste al Nuevo neto
                    ' The net is raised to a multiple of 0.5 and never lowered. For 1234.70, Tp is
                    ' 0.2 and the net becomes 1235, a difference of 0.30. For 1234.20, Tp is -0.3
                    ' and it becomes 1234.50. A net with no cents, such as 1234.00, gets Tp = -0.5
                    ' and stays as it is, as 1234.50 does.
                    Dim Tp As Double = NetoR - Int(NetoR) - 0.5
                    Select Case Tp
                        Case Is > 0
                            NetoR = Int(NetoR) + 1
                            NetoDiferencia = NetoR - NetoActual
                            Call SubConceptoFAdicionalRedondeo(NetoDiferencia, FilaRedondeo)
                        Case 0, -0.5
                        Case Is < 0
                            NetoR = Int(NetoR) + 0.5
                            NetoDiferencia = NetoR - NetoActual
                            Call SubConceptoFAdicionalRedondeo(NetoDiferencia, FilaRedondeo)
                    End Select
                    ' The adjustment was added to TotalAdicional, so Adicional is written again to
                    ' keep Neto equal to Bruto + Adicional - Deduccion.
                    .Item("Adicional") = CInt(TotalAdicional * 100) / 100
                    .Item("Neto") = NetoR
                End If
                ' FIN
                Dim NetoCalculo As Single
                ' The net is read back after the rounding so the amount in words matches the
                ' stored net.
                NetoCalculo = TTblSueldo3.Rows(0).Item("Neto").ToString
                Call ValorNetoLetras(NetoCalculo, LetraNetoSuel)
                .Item("Letra") = LetraNetoSuel
                BDTblSueldo3.Update(TTblSueldo3)
                TTblSueldo3.AcceptChanges()
                ' This runs only after Update, because reopening replaces TTblSueldo3 with every
                ' employee of the run for the grand totals.
                SubAbrirTblBDSueldo3("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
                SubGranTotal(TTblSueldo3)
                ListaEmpleado_SelectedIndexChanged(ListaEmpleado, New System.EventArgs())
            End If
        End With
        On Error GoTo 0
        Cursor = Cursors.Default
    End Sub
    'AjusteRedondeo
    Private Sub SubConceptoFAdicionalRedondeo(ByVal Valor As Single, ByVal FTblSueldo4 As System.Data.DataRow)
        Try
            FTblSueldo4.Item("Resultado") = CInt(Valor * 100) / 100
            FTblSueldo4.Item("Exento") = CInt(Valor * 100) / 100
            FTblSueldo4.Item("FormulaValor") = CInt(Valor * 100) / 100
            TotalAdicional += CInt(Valor * 100) / 100
            BDTblSueldo4.Update(TTblSueldo4)
            TTblSueldo4.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show("Ocurrio un error con el redondeo del valor ""Total Neto""." & ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    'Bucle
    Private Sub SubCalculoFormula(ByRef Formula As String, ByRef NombreConcepto As String)
        Dim FormulaCondicional As String
        Dim ValorCadena As Integer
        Try
            'Para la Coma Decimal transformar a Punto Decimal
            Dim Ciclo As Integer
            Do
                Ciclo = InStr(1, Formula, ",")
                If Ciclo <> 0 Then
                    Formula = VB.Left(Formula, Ciclo - 1) & "." & VB.Right(Formula, Len(Formula) - Ciclo)
                End If
            Loop Until Ciclo = 0
            Cancelar = False
            ' Caso existe una Fórmula Condicional
            If InStr(Formula, "#SI[") <> 0 Then
                ' Obtener la formula condicional.
                FormulaCondicional = Mid(Formula, 5, InStr(Formula, ";") - 5)
                'Limpiar la cadena para evitar errores en el cálculo.
                Call InterpretacionFormulaCondicional(FormulaCondicional, NombreConcepto)
                ' Cancelar la ejecución del Cálculo por Error de Fórmula.
                If Cancelar = True Then
                    Cancelar = False
                    Exit Sub
                End If
                ' Caso de existir una fórmula condicional se debe extraer la fórmula verdadera o falsa y reevaluar el cálculo
                If ResultadoFormulaCondicional = True Then
                    ' For "#SI[A>1;B;C]" the condition is "A>1". The true branch starts at 3 + 6 =
                    ' 9 and runs to the next ';' outside brackets, which gives "B".
                    ValorCadena = Len(FormulaCondicional) + 6
                    FormulaCondicional = Mid(Formula, ValorCadena, BuscarSeparador(Formula, ValorCadena) - ValorCadena)
                Else
                    ValorCadena = InStr(Formula, ";")
                    ' The false branch runs from after the second ';' and drops the last
                    ' character, which gives "C" in the same example. Either branch may hold a
                    ' nested condition.
                    FormulaCondicional = Mid(Formula, BuscarSeparador(Formula, ValorCadena + 1) + 1, Len(Formula) - BuscarSeparador(Formula, ValorCadena + 1) - 1)
                End If
                If InStr(FormulaCondicional, "#SI[") <> 0 Then
                    SubCalculoFormula(FormulaCondicional, NombreConcepto)
                Else
                    ' Caso No existe una Fórmula Condicional
                    InterpretacionFormula(FormulaCondicional, NombreConcepto)
                End If
            Else
                ' Caso No existe una Fórmula Condicional
                InterpretacionFormula(Formula, NombreConcepto)
            End If
        Catch ex As Exception
            MessageBox.Show("No es válida la sintaxis de la ecuación : " & Formula & vbCrLf & vbCrLf _
                & ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The caller checks Cancelar and stops the whole calculation.
            Cancelar = True
        End Try
    End Sub
    ''' <summary>
    ''' Deletes every row of the selected run from eight tables, then rebuilds the run list from
    ''' Descripcion.
    ''' </summary>
    Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
        Dim IS2 As DataRow
        Try
            If ListaSueldo.Text = "" Then
                MessageBox.Show("Antes debe seleccionar el nombre de una liquidación de sueldos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' In demo or evaluation mode the sample run cannot be deleted.
            If (Evaluacion = True Or EstadoPrograma = "Demo") And ListaSueldo.Text = "1º ENERO 2006" Then
                MsgBox("Disculpe, en ""estado Demo"", o prueba, no es posible eliminar los datos de la liquidación de sueldos modelo.", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If MsgBox("¿Desea eliminar los datos  de la liquidación de sueldos " & StrConv(Me.ListaSueldo.Text, VbStrConv.Uppercase) & "?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") <> MsgBoxResult.Yes Then
                Exit Sub
            End If
            ' Cursor Ocupado
            Cursor = Cursors.WaitCursor
            ' Abrir el archivo : Resultado.
            SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            ' Abrir el archivo : Descripción.
            SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            ' Abrir el archivo : Empleado.
            SubAbrirTblBDSueldo3("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            ' Abrir el archivo : Parcial. 
            SubAbrirTblBDSueldo4("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            ' Abrir el archivo : Valores.
            SubAbrirTblBDSueldo5("SELECT * FROM Valores WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            ' Abrir el archivo : Hijo
            SubAbrirTblBDSueldo6("SELECT * FROM Hijos WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            ' Abrir el archivo : CampoSIJP.
            SubAbrirTblBDSueldo7("SELECT * FROM CampoSIJP WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            ' Abrir el archivo : EmpleadoCampo.
            SubAbrirTblBDSueldo8("SELECT * FROM EmpleadoCampo WHERE NombreSueldo = '" & Replace(ListaSueldo.Text, "'", "''") & "'")
            SubEliminarSueldo(TTblSueldo8, BDTblSueldo8)
            SubEliminarSueldo(TTblSueldo4, BDTblSueldo4)
            SubEliminarSueldo(TTblSueldo, BDTblSueldo)
            SubEliminarSueldo(TTblSueldo6, BDTblSueldo6)
            SubEliminarSueldo(TTblSueldo3, BDTblSueldo3)
            SubEliminarSueldo(TTblSueldo5, BDTblSueldo5)
            SubEliminarSueldo(TTblSueldo7, BDTblSueldo7)
            ' The run list is rebuilt from Descripcion, so the run leaves the list only once these
            ' rows are gone.
            SubEliminarSueldo(TTblSueldo2, BDTblSueldo2)
            ' No run is selected after deletion, so the actions that need one are turned off.
            Me.BtnEliminar.Enabled = False
            Me.BtnRecibos.Enabled = False
            Me.ChcPrevisualizar.Enabled = False
            Me.Chc2Recibos.Enabled = False
            Me.BtnLibro.Enabled = False
            Me.BtnCImpresionR.Enabled = False
            Me.BtnHijoSueldo.Enabled = False
            Me.BtnExportacionSIJP.Enabled = False
            Me.TblConcepto.Items.Clear()
            Me.ListaEmpleado.Items.Clear()
            SubLimpiarTex()
            Me.ListaSueldo.Items.Clear()
            ' The list is ordered by FechaPeriodoDerecho, then by name.
            SubAbrirTblBDSueldo2("SELECT * FROM Descripcion ORDER BY FechaPeriodoDerecho, NombreSueldo")
            For Ciclo = 0 To TTblSueldo2.Rows.Count - 1
                IS2 = TTblSueldo2.Rows(Ciclo)
                Me.ListaSueldo.Items.Add(IS2.Item("NombreSueldo").ToString)
            Next
            ' Cursor del Mouse Desocupado
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
    End Sub
    Private Sub BtnEliminar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnEliminar.MouseMove
        My.Forms.LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para eliminar el archivo de liquidación de sueldos seleccionado"
    End Sub
End Class
