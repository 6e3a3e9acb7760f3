Option Strict On
Option Explicit On
Imports JRO
Imports System.Data.OleDb

Partial Module Operacion

#Region "Operación GalveTor 5° Parte"

    ''' <summary>
    ''' Returns the highest (EsMayor) or lowest monthly total of one Resultado column over the date
    ''' range, counting only this employee's Historico rows. Sets Cancelar when the calculation must
    ''' stop.
    ''' </summary>
    Public Function FnMayorMenor(ByRef ExpresionFuncion As String, ByRef EsMayor As Boolean, ByRef Legajo As Integer, ByRef Apellido As String, ByRef Nombre As String, ByRef NombreSueldo As String, ByRef FechaPeriodo As String, ByRef FechaPago As String) As Single
        'Estructura de la función a determinar el mayor/menor:
        'PERIODO,NombreSu,NombreConc;[FechaInicio:FechaFinaliza]

        Dim FechaPerA As String 'Maneja el cambio de mes entre los períodos.
        Dim Evaluar As Single 'Acumula los totales del mes.
        Dim Mayor As Single 'Siempre se conserva el mayor de los totales.
        Dim AdFeriado As DataRow 'Maneja el puntero de la tabla de sueldos.
        Dim ResultadoSueldo As DataRow 'Logra acceder a tabla del NombreSueldo, en la variable del empleado.
        Dim Sueldo9 As DataRow 'Logra acceder a la tabla Sueldo9 (descripción de sueldos).
        Dim InicioCadena As String 'Almacena la fecha inicio de la consulta.
        Dim FinCadena As String 'Almacena la fecha final de la consulta.
        Dim SinSueldo As Boolean 'Comprueba si se abrió o no la tabla de resultados.
        Dim NombreTblDef As String 'Almacena el tipo de Total a determinar.

        NombreTblDef = ""
        Mayor = 0
        'Obtiene la fecha inicio
        InicioCadena = Mid(ExpresionFuncion, InStr(ExpresionFuncion, "[") + 1, 10)
        'Obtiene la fecha final
        FinCadena = Mid(ExpresionFuncion, InStr(ExpresionFuncion, ":") + 1, 10)

        'Prepara los referentes temporales si lo hubiera y da formateo a las fechas consultadas.
        If StrConv(Right(InicioCadena, 4), vbUpperCase) = "EEEE" Then InicioCadena = Left(InicioCadena, 6) & Right(FechaPeriodo, 4)
        ' Dates are positional dd/mm/yyyy, ten characters long. A placeholder field takes the same
        ' field from FechaPeriodo (EE) or FechaPago (AA). For example, "01/EE/EEEE" with period
        ' "15/03/2010" becomes "01/03/2010".
        If StrConv(Mid(InicioCadena, 4, 2), vbUpperCase) = "EE" Then InicioCadena = Left(InicioCadena, 3) & Mid(FechaPeriodo, 4, 2) & Right(InicioCadena, 5)
        If StrConv(Left(InicioCadena, 2), vbUpperCase) = "EE" Then InicioCadena = Left(FechaPeriodo, 2) & Right(InicioCadena, 8)
        'Prepara los referentes temporales si lo hubiera y da formateo a las fechas consultadas.
        If StrConv(Right(FinCadena, 4), vbUpperCase) = "EEEE" Then FinCadena = Left(FinCadena, 6) & Right(FechaPeriodo, 4)
        If StrConv(Mid(FinCadena, 4, 2), vbUpperCase) = "EE" Then FinCadena = Left(FinCadena, 3) & Mid(FechaPeriodo, 4, 2) & Right(FinCadena, 5)
        If StrConv(Left(FinCadena, 2), vbUpperCase) = "EE" Then FinCadena = Left(FechaPeriodo, 2) & Right(FinCadena, 8)

        'Prepara los referentes temporales si lo hubiera y da formateo a las fechas consultadas.
        If StrConv(Right(InicioCadena, 4), vbUpperCase) = "AAAA" Then InicioCadena = Left(InicioCadena, 6) & Right(FechaPago, 4)
        If StrConv(Mid(InicioCadena, 4, 2), vbUpperCase) = "AA" Then InicioCadena = Left(InicioCadena, 3) & Mid(FechaPago, 4, 2) & Right(InicioCadena, 5)
        If StrConv(Left(InicioCadena, 2), vbUpperCase) = "AA" Then InicioCadena = Left(FechaPago, 2) & Right(InicioCadena, 8)
        'Prepara los referentes temporales si lo hubiera y da formateo a las fechas consultadas.
        If StrConv(Right(FinCadena, 4), vbUpperCase) = "AAAA" Then FinCadena = Left(FinCadena, 6) & Right(FechaPago, 4)
        If StrConv(Mid(FinCadena, 4, 2), vbUpperCase) = "AA" Then FinCadena = Left(FinCadena, 3) & Mid(FechaPago, 4, 2) & Right(FinCadena, 5)
        If StrConv(Left(FinCadena, 2), vbUpperCase) = "AA" Then FinCadena = Left(FechaPago, 2) & Right(FinCadena, 8)

        ' Err keeps the first error until it is cleared. A date CDate cannot read, a failed query
        ' and an empty range (Rows(0) throws) all reach the check below.
        On Error Resume Next
        'Abre el rango de fechas de la tabla de sueldos que se necesita consultar.
        SubAbrirTblBDSueldo9("SELECT * FROM Descripcion WHERE FechaPeriodoDerecho >= #" & CDate(InicioCadena) & "# AND FechaPeriodoDerecho <= #" & CDate(FinCadena) & "# ORDER BY FechaPeriodoDerecho")
        AdFeriado = TTblSueldo9.Rows(0) 'Mueve el cursor al principio.

        If Err.Number <> 0 Then 'Si hubiera error de acceso a la tabla o que no hubiera datos infomará un mensaje.
            MsgBox("En la función #MAYOR o #MENOR del empleado " & Legajo & Space(2) & Apellido.ToUpper & Space(1) & Nombre.ToUpper & " No se puede acceder a la Tbl de sueldos, o la consulta no tiene registros.   Error : " & Err.Description, MsgBoxStyle.Critical)
            Cancelar = True
            On Error GoTo 0
            Exit Function
        End If
        On Error GoTo 0

        'Determina que tipo de Total se desea buscar.
        If Mid(ExpresionFuncion, 2, 10) = "TotalBruto" Then
            NombreTblDef = "Bruto"
        ElseIf Mid(ExpresionFuncion, 2, 14) = "TotalAdicional" Then
            NombreTblDef = "Adicional"
        ElseIf Mid(ExpresionFuncion, 2, 9) = "TotalNeto" Then
            NombreTblDef = "Neto"
        ElseIf Mid(ExpresionFuncion, 2, 14) = "TotalInvisible" Then
            NombreTblDef = "Invisible"
        ElseIf Mid(ExpresionFuncion, 2, 14) = "TotalDeduccion" Then
            NombreTblDef = "Deduccion"
        End If

        ' The month is read as characters 4-5 of the date text, so dates must render as
        ' dd/mm/yyyy. All runs in the same month are summed and compared as one total.
        FechaPerA = Mid(AdFeriado.Item("FechaPeriodoDerecho").ToString, 4, 2)

        'Recorre la tabla de descripción de sueldos.
        For Ciclo = 0 To TTblSueldo9.Rows.Count - 1
            Sueldo9 = TTblSueldo9.Rows(Ciclo)
            ' A run in the range with the same name as the run being calculated would make the
            ' result depend on itself. The loop stops with Cancelar set, and the value returned is
            ' whatever was accumulated before.
            If NombreSueldo = Sueldo9.Item("NombreSueldo").ToString Then
                MsgBox("El período que se determinó en el índice de una función #MAYOR o #MENOR del empleado :   " & UCase(Str(Legajo) & " " & Apellido & " " & Nombre) & ",   se llama a sí mismo.", MsgBoxStyle.Critical)
                Cancelar = True
                Exit For
            End If
            Dim FechaPer As String

            FechaPer = Mid(Sueldo9.Item("FechaPeriodoDerecho").ToString, 4, 2)
            'Abre la tabla del período y el número de recibo de éste empleado.
            On Error Resume Next
            ' The employee is matched on Legajo, Apellido and Nombre together. Doubled quotes keep
            ' names with apostrophes valid inside the Jet literal.
            SubAbrirTblBDSueldo8("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(Sueldo9.Item("NombreSueldo").ToString, "'", "''") & "' AND Legajo = " & Legajo & " AND Apellido = '" & Replace(Apellido, "'", "''") & "' AND Nombre = '" & Replace(Nombre, "'", "''") & "'")
            If Err.Number <> 0 Then
                ' The default button is No, so pressing Enter skips this run and continues.
                If MessageBox.Show("No es posible obtener los datos de la liquidación de sueldos :   " & StrConv(Sueldo9.Item("NombreSueldo").ToString, vbUpperCase) & ".   Si dicha liquidación de sueldos se necesita, suspenda la ""Valorizar datos"" y estudie el inconveniente.   Error : " + Err.Description & vbCrLf & "¿Desea suspender la valorización de datos?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Cancelar = True
                    On Error GoTo 0
                    Exit Function
                Else
                    SinSueldo = True
                End If
            End If

            ' Cleared so that only the Rows(0) read is tested. An employee with no row in this run
            ' is skipped as well.
            Err.Clear()
            ResultadoSueldo = TTblSueldo8.Rows(0) 'Mueve el cursor de tblsueldo8 al principio.
            If Err.Number <> 0 Then SinSueldo = True
            On Error GoTo 0

            If Not SinSueldo Then
                Dim Historico As DataRow

                Historico = TTblSueldo8.Rows(0)
                If Err.Number = 0 Then
                    ' Only result rows flagged Historico count. Other runs leave both the month
                    ' total and FechaPerA unchanged.
                    If CBool(Historico.Item("Historico").ToString) Then
                        If EsMayor Then
                            ' A month change closes the previous month's total before this run is
                            ' added. For example, March runs of 1000 and 1200 followed by April
                            ' 2000 set Mayor to 2200 when April arrives.
                            If FechaPer <> FechaPerA Then
                                If Evaluar > Mayor Then Mayor = Evaluar
                                Evaluar = 0
                            End If
                        Else
                            If FechaPer <> FechaPerA Then
                                ' Zero means no minimum yet, so the first closed month always
                                ' replaces it.
                                If Mayor = 0 Or Evaluar < Mayor Then Mayor = Evaluar
                                Evaluar = 0
                            End If
                        End If

                        Evaluar = Evaluar + CSng(Historico.Item(NombreTblDef).ToString)
                        FechaPerA = Mid(Sueldo9.Item("FechaPeriodoDerecho").ToString, 4, 2)
                    End If
                End If
            Else
                ' Reset so that a skip applies to one run only.
                SinSueldo = False
            End If
        Next

        ' The last month never meets a month change inside the loop, so it is compared here. In
        ' the example, April's 2000 loses to 2200.
        If EsMayor Then
            If Evaluar > Mayor Then Mayor = Evaluar
        Else
            If Mayor = 0 Or Evaluar < Mayor Then Mayor = Evaluar
        End If

        FnMayorMenor = Mayor
    End Function

    ''' <summary>
    ''' Sums one variable for this employee over the pay runs in a half-month or whole-month range.
    ''' </summary>
    Public Function FnCorchetesFecha(ByRef ExpresionFecha As String, ByRef Variable As String, ByRef Legajo As Integer, ByRef Apellido As String, ByRef Nombre As String, ByRef NombreSueldo As String, ByRef FechaPeriodo As String, ByRef FechaPago As String) As Single
        'Estructura de la función a determinar el mayor/Menor:
        'VARIABLE,NombreSu,NombreConc;[FechaInicio:FechaFinaliza]

        Dim Evaluar As Single
        Dim FechaInicio As String
        Dim FechaFinaliza As String
        Dim SinSueldo As Boolean 'Comprueba si se abrió o no la tabla de resultados.

        Evaluar = 0
        'Prepara los referentes temporales si lo hubiera y da formateo a las fechas consultadas.
        If StrConv(Right(ExpresionFecha, 4), vbUpperCase) = "AAAA" Then ExpresionFecha = Microsoft.VisualBasic.Left(ExpresionFecha, 6) & Right(FechaPago, 4)
        If StrConv(Mid(ExpresionFecha, 4, 2), vbUpperCase) = "AA" Then ExpresionFecha = Left(ExpresionFecha, 3) & Mid(FechaPago, 4, 2) & Right(ExpresionFecha, 5)
        If StrConv(Left(ExpresionFecha, 2), vbUpperCase) = "AA" Then ExpresionFecha = Left(FechaPago, 2) & Right(ExpresionFecha, 8)

        'Prepara los referentes temporales si lo hubiera y da formateo a las fechas consultadas.
        If StrConv(Right(ExpresionFecha, 4), vbUpperCase) = "EEEE" Then ExpresionFecha = Left(ExpresionFecha, 6) & Right(FechaPeriodo, 4)
        If StrConv(Mid(ExpresionFecha, 4, 2), vbUpperCase) = "EE" Then ExpresionFecha = Left(ExpresionFecha, 3) & Mid(FechaPeriodo, 4, 2) & Right(ExpresionFecha, 5)
        If StrConv(Left(ExpresionFecha, 2), vbUpperCase) = "EE" Then ExpresionFecha = Left(FechaPeriodo, 2) & Right(ExpresionFecha, 8)

        'Determina el periodo inicio y el periodo de finalización que desea acotar.
        Select Case UCase(Left(ExpresionFecha, 2))
            ' After placeholder replacement, the first two characters must be PP (days 1-15), SS
            ' (16-28) or MM (1-28). Any other value ends with Cancelar set, including a day filled
            ' in from EE or AA.
            Case "PP"
                FechaFinaliza = "01" & Right(ExpresionFecha, 8)
                FechaInicio = "15" & Right(ExpresionFecha, 8)
            Case "SS"
                FechaFinaliza = "16" & Right(ExpresionFecha, 8)
                FechaInicio = "28" & Right(ExpresionFecha, 8)
            Case "MM"
                FechaFinaliza = "01" & Right(ExpresionFecha, 8)
                FechaInicio = "28" & Right(ExpresionFecha, 8)
            Case Else
                MsgBox("No se determinó el período en el índice de uno de los conceptos del empleado :   " & UCase(Apellido & " " & Nombre), MsgBoxStyle.Critical)
                Cancelar = True
                Exit Function
        End Select

        On Error Resume Next
        'Abre el rango de fechas de la tabla de sueldos que se necesita consultar.
        SubAbrirTblBDSueldo9("SELECT * FROM Descripcion WHERE FechaPeriodoDerecho >= #" & CDate(FechaFinaliza) & "# AND FechaPeriodoDerecho <= #" & CDate(FechaInicio) & "#")
        If Err.Number <> 0 Then
            MsgBox("No se puede acceder a la Tbl de sueldos.   Error : " & Err.Description, MsgBoxStyle.Critical)
            Cancelar = True
            On Error GoTo 0
            Exit Function
        End If
        On Error GoTo 0

        'Abre la tabla de concepto sueldo.
        For Ciclo = 0 To TTblSueldo9.Rows.Count - 1
            Dim Sueldo9, ResultadoSueldo As DataRow

            Sueldo9 = TTblSueldo9.Rows(Ciclo)

            If NombreSueldo = Sueldo9.Item("NombreSueldo").ToString Then
                MsgBox("El período que se determinó en el índice, de uno de los conceptos del empleado :   " & StrConv(Apellido + " " + Nombre, vbUpperCase) & ",   se llama a sí mismo.", MsgBoxStyle.Critical)
                Cancelar = True
                Exit For
            End If

            'Abre la tabla del período y el número de recibo de éste empleado.
            On Error Resume Next
            ' This unfiltered query only tests whether the run has any result rows. The employee's
            ' own row is read further down.
            SubAbrirTblBDSueldo8("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(Sueldo9.Item("NombreSueldo").ToString, "'", "''") & "'")
            If Err.Number <> 0 Then
                If MessageBox.Show("No es posible obtener los datos la liquidación de sueldos :   " & StrConv(Sueldo9.Item("NombreSueldo").ToString, vbUpperCase) & ".   Si dicha liquidación de sueldos se necesita, suspenda la valorización de datos y estudie el inconveniente.   Error : " + Err.Description & vbCrLf & "¿Desea suspender la valorización de datos?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Cancelar = True
                    On Error GoTo 0
                    Exit Function
                Else
                    SinSueldo = True
                End If
            End If

            Err.Clear()
            ResultadoSueldo = TTblSueldo8.Rows(0) 'Mueve el cursor de tblsueldo8 al principio.
            If Err.Number <> 0 Then SinSueldo = True
            On Error GoTo 0

            If Not SinSueldo Then
                Dim ResultadoSueldo2 As DataRow

                'Abre la tabla del período y el número de recibo de éste empleado.
                SubAbrirTblBDSueldo8("SELECT * FROM Resultado WHERE NombreSueldo = '" & Replace(Sueldo9.Item("NombreSueldo").ToString, "'", "''") & "' AND Legajo = " & Legajo & " AND Apellido = '" & Replace(Apellido, "'", "''") & "' AND Nombre = '" & Replace(Nombre, "'", "''") & "'")

                ' An employee with no row in that run adds nothing.
                On Error Resume Next
                ResultadoSueldo2 = TTblSueldo8.Rows(0) 'Mueve el cursor de tblsueldo8 al principio.
                ' Adds the column named by Variable from this employee's row in each run.
                If Err.Number = 0 Then Evaluar = Evaluar + CSng(ResultadoSueldo2.Item(Variable).ToString)
                On Error GoTo 0
            Else
                SinSueldo = False
            End If
        Next

        FnCorchetesFecha = Evaluar
    End Function

    Public Sub SubVariablesFormula(ByRef ListaConcepto As ListBox)
        Dim ChequConcSue As String
        Dim ChecConcFor As String
        Dim Historico As DataRow

        ChequConcSue = ""
        Try
            Call SubAbrirTblBD("SELECT * FROM SConceptos")

            With ListaConcepto
                .Items.Clear()

                For Ciclo = 0 To TTbl.Rows.Count - 1
                    Historico = TTbl.Rows(Ciclo)
                    ChecConcFor = Historico("Tipo").ToString
                    Select Case ChecConcFor
                        Case "FH"
                            ' ChequConcSue holds the last hourly concept added. Consecutive FH or
                            ' FM rows with the same Concepto therefore add their pair of entries
                            ' once. Other types are never deduplicated, and unknown types are
                            ' ignored.
                            If ChequConcSue = Historico("Concepto").ToString Then
                            Else
                                .Items.Add("FHorario:" & Historico("Concepto").ToString)
                                .Items.Add("FHorario:Multi" & Historico("Concepto").ToString)
                                ChequConcSue = Historico("Concepto").ToString
                            End If
                        Case "FM"
                            If ChequConcSue = Historico("Concepto").ToString Then
                            Else
                                .Items.Add("FMHorario:" & Historico("Concepto").ToString)
                                .Items.Add("FMHorario:Multi" & Historico("Concepto").ToString)
                                ChequConcSue = Historico("Concepto").ToString
                            End If
                        Case "FF"
                            .Items.Add("FFijo:" & Historico("Concepto").ToString)
                        Case "FA"
                            .Items.Add("FAdicional:" & Historico("Concepto").ToString)
                        Case "FD"
                            .Items.Add("FDeductivo:" & Historico("Concepto").ToString)
                        Case "FI"
                            .Items.Add("FInvisible:" & Historico("Concepto").ToString)
                    End Select
                Next
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub SubSeleccionFuncion(ByRef ListaFuncion As ListBox, ByRef TexFormula As TextBox)
        'Muestra en el cuadro de texto la función seleccionada en la lista de funciones (de la formula a crear).
        Dim MostFunc As String 'ListaFuncion a mostrar.

        ' #SI, #MAYOR and #MENOR insert only their opening bracket, left for the user to complete.
        ' Any other entry is inserted wrapped in double quotes. Text goes in at the caret, and any
        ' selected text is kept rather than replaced.
        Select Case ListaFuncion.Text
            Case "#SI[  ;  ;  ]"
                MsgBox("Recuerde que al introducir la función #SI, no puede colocar otra función igual dentro de la sección lógica, ni niguna expresión fuera de ella. Pero a partir de la versión 3.00 puede ingresar funciones condicionales en las ecuaciones verdaderas o falsas.", MsgBoxStyle.Exclamation)
                MostFunc = "#SI["
            Case "#MAYOR[   ]"
                MostFunc = "#MAYOR["
            Case "#MENOR[   ]"
                MostFunc = "#MENOR["
            Case Else
                MostFunc = """" & ListaFuncion.Text & """"
        End Select

        'Muestra la función en el cuadro de la formula en la ubicación del punto de inserción.
        TexFormula.Text = Microsoft.VisualBasic.Left(TexFormula.Text, TexFormula.SelectionStart) & MostFunc & Microsoft.VisualBasic.Right(TexFormula.Text, Microsoft.VisualBasic.Len(TexFormula.Text) - TexFormula.SelectionStart)
    End Sub

    Public Sub SubCmbSIJP(ByRef Archivo As String, ByRef ObjCmb As ComboBox)
        'Carga el ComboBox con los elementos del archivo .Txt

        Dim basura As String
        Try
            ' The file number 1 is fixed and shared by every caller. Items are appended without
            ' clearing, one per line of the file.
            FileOpen(1, Application.StartupPath & "\" & Archivo & ".txt", OpenMode.Input)
            While Not EOF(1)
                basura = LineInput(1)
                ObjCmb.Items.Add(basura)
            End While
            FileClose(1)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub SubAbrirTblBD(ByVal SeleccionSQL As String)
        'Abre el rango de resultados que se necesita consultar y abre la sección de seguridad de datos del motor de Base de Datos.
        Try
            BDTbl = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & Directorio & "director.mdb;Jet OLEDB:Database Password=" & ContrasenPrincipal)

            Dim CmdBDTbl As New OleDbCommandBuilder(BDTbl)

            ' Bracket quoting lets the generated commands handle column names with spaces or
            ' reserved words.
            CmdBDTbl.QuotePrefix = "["
            CmdBDTbl.QuoteSuffix = "]"

            'Indica al adaptador de datos cuales son los statement de insert,update y delete.
            BDTbl.UpdateCommand = CmdBDTbl.GetUpdateCommand
            BDTbl.InsertCommand = CmdBDTbl.GetInsertCommand
            BDTbl.DeleteCommand = CmdBDTbl.GetDeleteCommand

            TTbl = New DataTable

            BDTbl.Fill(TTbl)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Module
