' Evaluates comparison formulas, spells amounts in Spanish words and computes seniority-based
' payroll figures. The conditional evaluator splits a formula at its single relational operator
' and passes each side to SubInterpreteEcuacion. Another routine looks up a value already computed
' for an earlier concept of the same employee in the Parcial table. The remaining functions turn a
' base amount and dates into notice, end-of-month integration, severance, bonus and vacation
' amounts. Ciclo, Cancelar, ExpresionAccessOriginal and TTblSueldo10 are not declared here and are
' shared with other code, so a caller looping on Ciclo has its counter overwritten by the routines
' that use it. Errors are shown in message boxes instead of being thrown, and the evaluator also
' sets Cancelar so the caller can stop.
Option Explicit On

Imports System.Data.OleDb

Partial Module Operacion

#Region "****** Operaciones Matemáticas ******"

#Region "*** Interpreta Ecuación ***"

    ''' <summary>
    ''' Sets ResultadoFormulaCondicional to the truth of a formula such as "A&lt;=B". On any error
    ''' it shows a message, sets Cancelar and leaves the result as passed in, so callers need to
    ''' check Cancelar before trusting the result.
    ''' </summary>
    Public Sub SubCalculoEcuacionCondicional(ByRef ExpresionAccess As String, Optional ByRef ResultadoFormulaCondicional As Boolean = False)
        'Mue_ModuloLee: Ecuaciones

        Dim PosicionInicialVariable As Integer
        ' These hold the text on each side of the operator; the two Doubles below hold the values
        ' SubInterpreteEcuacion computes for them.
        Dim PrimeraMitadCondicional As String
        Dim SegundaMitadCondicional As String
        Dim PrimeraMitad As Double
        Dim SegundaMitad As Double
        ' True means the operator is two characters wide, which moves the start of the second half
        ' one character further right.
        Dim PrimeraMitadCondicionalPositivo As Boolean 'Cuando tiene el signo menor ó mayor en la primera mitad se pone en verdadero.
        ' This is the index of the previous character. At position 1 it points at the character
        ' itself, which never equals the neighbours excluded for the operator found there, so this
        ' look-behind cannot reject a valid operator.
        Dim AuxiliarCiclo As Integer

        PrimeraMitadCondicionalPositivo = False
        Ciclo = 1
        ' The value 1 means no operator has been found yet. The loop uses it to detect a second
        ' operator, and the code after the loop uses it to detect a missing one.
        PosicionInicialVariable = 1
        ExpresionAccessOriginal = ExpresionAccess
        Do While Ciclo <= Len(ExpresionAccess)

            If Ciclo = 1 Then
                AuxiliarCiclo = 1
            Else
                AuxiliarCiclo = Ciclo - 1
            End If

            ' Matches a lone <, > or = whose neighbours are not other operator characters, so the
            ' halves of a two-character operator are not counted again here. In "A<=B" the < fails
            ' because = follows it, and the = fails because < precedes it.
            If (Mid(ExpresionAccess, Ciclo, 1) = "<" And (Mid(ExpresionAccess, Ciclo + 1, 1) <> "=" And Mid(ExpresionAccess, Ciclo + 1, 1) <> ">") And Mid(ExpresionAccess, AuxiliarCiclo, 1) <> "=" And Mid(ExpresionAccess, AuxiliarCiclo, 1) <> ">") _
            Or (Mid(ExpresionAccess, Ciclo, 1) = ">" And (Mid(ExpresionAccess, Ciclo + 1, 1) <> "=" And Mid(ExpresionAccess, Ciclo + 1, 1) <> "<") And Mid(ExpresionAccess, AuxiliarCiclo, 1) <> "=" And Mid(ExpresionAccess, AuxiliarCiclo, 1) <> "<") _
            Or (Mid(ExpresionAccess, Ciclo, 1) = "=" And (Mid(ExpresionAccess, Ciclo + 1, 1) <> "<" And Mid(ExpresionAccess, Ciclo + 1, 1) <> ">") And Mid(ExpresionAccess, AuxiliarCiclo, 1) <> "<" And Mid(ExpresionAccess, AuxiliarCiclo, 1) <> ">") Then
                ' Only the first operator is accepted; any later one aborts the evaluation with
                ' Cancelar set.
                If PosicionInicialVariable = 1 Then
                    PosicionInicialVariable = Ciclo
                    PrimeraMitadCondicionalPositivo = False
                Else
                    ' The message quotes the input as received, and Exit Sub leaves the output
                    ' argument untouched.
                    MessageBox.Show("Hay un signo lógico mal posicionado en : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cancelar = True
                    Exit Sub
                End If
            End If

            ' Both orders of each two-character operator are accepted: <= and =< mean less or
            ' equal, >= and => mean greater or equal, and <> and >< mean not equal.
            If Mid(ExpresionAccess, Ciclo, 2) = "<=" Or Mid(ExpresionAccess, Ciclo, 2) = "=<" Or _
                Mid(ExpresionAccess, Ciclo, 2) = ">=" Or Mid(ExpresionAccess, Ciclo, 2) = "=>" Or _
                Mid(ExpresionAccess, Ciclo, 2) = "><" Or Mid(ExpresionAccess, Ciclo, 2) = "<>" Then
                If PosicionInicialVariable = 1 Then
                    PosicionInicialVariable = Ciclo
                    PrimeraMitadCondicionalPositivo = True
                Else
                    MessageBox.Show("Hay un signo lógico mal posicionado en : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cancelar = True
                    Exit Sub
                End If
            End If

            Ciclo = Ciclo + 1
        Loop

        If PosicionInicialVariable <> 1 Then
            ' The position is 1-based while Substring is 0-based. For "A<=B" the operator is at 2,
            ' so the first half is Substring(0, 1) = "A" and the second skips two characters,
            ' Substring(3, 1) = "B". For "A<B" the second half is Substring(2, 1) = "B".
            PrimeraMitadCondicional = ExpresionAccess.Substring(0, PosicionInicialVariable - 1)
            If PrimeraMitadCondicionalPositivo Then
                SegundaMitadCondicional = ExpresionAccess.Substring(PosicionInicialVariable + 1, Len(ExpresionAccess) - PosicionInicialVariable - 1)
            Else
                SegundaMitadCondicional = ExpresionAccess.Substring(PosicionInicialVariable, Len(ExpresionAccess) - PosicionInicialVariable)
            End If

            ' Each half is evaluated separately, so either side can be a full arithmetic
            ' expression for SubInterpreteEcuacion.
            SubInterpreteEcuacion(PrimeraMitadCondicional, PrimeraMitad)
            SubInterpreteEcuacion(SegundaMitadCondicional, SegundaMitad)

            ' The operator is read again from its saved position to choose the comparison. Both
            ' values are Double, so = and <> test exact equality.
            If PrimeraMitadCondicionalPositivo Then

                If Mid(ExpresionAccess, PosicionInicialVariable, 2) = "<=" Or Mid(ExpresionAccess, PosicionInicialVariable, 2) = "=<" Then
                    If PrimeraMitad <= SegundaMitad Then
                        ResultadoFormulaCondicional = True
                    Else
                        ResultadoFormulaCondicional = False
                    End If
                ElseIf Mid(ExpresionAccess, PosicionInicialVariable, 2) = ">=" Or Mid(ExpresionAccess, PosicionInicialVariable, 2) = "=>" Then
                    If PrimeraMitad >= SegundaMitad Then
                        ResultadoFormulaCondicional = True
                    Else
                        ResultadoFormulaCondicional = False
                    End If
                ElseIf Mid(ExpresionAccess, PosicionInicialVariable, 2) = "><" Or Mid(ExpresionAccess, PosicionInicialVariable, 2) = "<>" Then
                    If PrimeraMitad <> SegundaMitad Then
                        ResultadoFormulaCondicional = True
                    Else
                        ResultadoFormulaCondicional = False
                    End If
                End If
            Else
                If Mid(ExpresionAccess, PosicionInicialVariable, 1) = "<" Then
                    If PrimeraMitad < SegundaMitad Then
                        ResultadoFormulaCondicional = True
                    Else
                        ResultadoFormulaCondicional = False
                    End If
                ElseIf Mid(ExpresionAccess, PosicionInicialVariable, 1) = ">" Then
                    If PrimeraMitad > SegundaMitad Then
                        ResultadoFormulaCondicional = True
                    Else
                        ResultadoFormulaCondicional = False
                    End If
                ElseIf Mid(ExpresionAccess, PosicionInicialVariable, 1) = "=" Then
                    If PrimeraMitad = SegundaMitad Then
                        ResultadoFormulaCondicional = True
                    Else
                        ResultadoFormulaCondicional = False
                    End If
                End If
            End If
        Else
            ' Reached when the loop found no operator at all.
            MessageBox.Show("No se encuentra signo lógico en : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
            Exit Sub
        End If
    End Sub
#End Region

#Region "*** ValorNetoLetras ***"

    ''' <summary>
    ''' Fills NumeroEscrito with the Spanish words for the integer part of TotalNeto, treated as a
    ''' thousands group and a units group. When the value has a fractional part, cents are appended
    ''' as "con NN/100".
    ''' </summary>
    Public Sub ValorNetoLetras(ByRef TotalNeto As Single, ByRef NumeroEscrito As String)
        'Mue_AccesoADatos SubCalculoLiquidar Comando_X965
        Dim CantidadCentanas As Integer
        Dim MenorACienMil As Boolean
        Dim NumeroEntero As String = ""
        Dim Centenas As String
        Dim Decenas As String
        Dim Unidades As String

        Dim Diezeinte As Boolean

        NumeroEscrito = ""
        ' Str puts a leading space before a non-negative number, and Right(..., Len - 1) drops it,
        ' so this length is the digit count. For 4500, Str gives " 4500", then "4500", which is
        ' four digits.
        CantidadCentanas = Len(Microsoft.VisualBasic.Right((Microsoft.VisualBasic.Str(Fix(TotalNeto))), Len(Microsoft.VisualBasic.Str(Fix(TotalNeto))) - 1))
        MenorACienMil = False
        ' Values of up to three digits are left-padded to exactly three, so 7 becomes "007".
        ' Longer values are padded to six and the first three are kept as the thousands group:
        ' 4500 becomes "004500", then "004". With more than six digits the pad count is negative
        ' and the String constructor throws.
        If CantidadCentanas <= 3 Then
            NumeroEntero = New String("0"c, 3 - Len(Microsoft.VisualBasic.Right((Microsoft.VisualBasic.Str(Fix(TotalNeto))), Len(Microsoft.VisualBasic.Str(Fix(TotalNeto))) - 1))) + Microsoft.VisualBasic.Right((Microsoft.VisualBasic.Str(Fix(TotalNeto))), Len(Microsoft.VisualBasic.Str(Fix(TotalNeto))) - 1)
        ElseIf CantidadCentanas > 3 Then
            NumeroEntero = Left(New String("0"c, 6 - Len(Trim(Str(Fix(TotalNeto))))) & Trim(Str(Fix(TotalNeto))), 3)
            ' While True, a thousands group is pending: the units digit reads "un" and the loop
            ' makes a second pass.
            MenorACienMil = True
        End If

        ' Runs once for values below 1000 and twice otherwise, first for the thousands group and
        ' then for the units group.
        Do
            Centenas = NumeroEntero.Substring(0, 1)
            Select Case Centenas
                Case "1"
                    ' Exactly 100 reads "cien"; 101 to 199 read "ciento".
                    If Mid(NumeroEntero, 2, 1) = "0" And NumeroEntero.Substring(NumeroEntero.Length - 1) = "0" Then
                        NumeroEscrito = NumeroEscrito & "cien "
                    Else
                        NumeroEscrito = NumeroEscrito & "ciento "
                    End If
                Case "2"
                    NumeroEscrito = NumeroEscrito + "doscientos "
                Case "3"
                    NumeroEscrito = NumeroEscrito + "trescientos "
                Case "4"
                    NumeroEscrito = NumeroEscrito + "cuatrocientos "
                Case "5"
                    NumeroEscrito = NumeroEscrito + "quinientos "
                Case "6"
                    NumeroEscrito = NumeroEscrito + "seiscientos "
                Case "7"
                    NumeroEscrito = NumeroEscrito + "setecientos "
                Case "8"
                    NumeroEscrito = NumeroEscrito + "ochocientos "
                Case "9"
                    NumeroEscrito = NumeroEscrito + "novecientos "
            End Select

            Decenas = Mid(NumeroEntero, 2, 1)
            Select Case Decenas
                ' A tens digit of 1 gives one word for 10 to 19, and Diezeinte suppresses the "y"
                ' and the separate unit word that would follow.
                Case "1"
                    Unidades = NumeroEntero.Substring(NumeroEntero.Length - 1)
                    Select Case Unidades
                        Case "0"
                            NumeroEscrito = NumeroEscrito & "diez "
                        Case "1"
                            NumeroEscrito = NumeroEscrito & "once "
                        Case "2"
                            NumeroEscrito = NumeroEscrito & "doce "
                        Case "3"
                            NumeroEscrito = NumeroEscrito & "trece "
                        Case "4"
                            NumeroEscrito = NumeroEscrito & "catorce "
                        Case "5"
                            NumeroEscrito = NumeroEscrito & "quince "
                        Case "6"
                            NumeroEscrito = NumeroEscrito & "dieciséis "
                        Case "7"
                            NumeroEscrito = NumeroEscrito & "diecisiete "
                        Case "8"
                            NumeroEscrito = NumeroEscrito & "dieciocho "
                        Case "9"
                            NumeroEscrito = NumeroEscrito & "diecinueve "
                    End Select
                    Diezeinte = True
                Case "2"
                    NumeroEscrito = NumeroEscrito + "veinte "
                Case "3"
                    NumeroEscrito = NumeroEscrito + "treinta "
                Case "4"
                    NumeroEscrito = NumeroEscrito + "cuarenta "
                Case "5"
                    NumeroEscrito = NumeroEscrito + "cincuenta "
                Case "6"
                    NumeroEscrito = NumeroEscrito + "sesenta "
                Case "7"
                    NumeroEscrito = NumeroEscrito + "setenta "
                Case "8"
                    NumeroEscrito = NumeroEscrito + "ochenta "
                Case "9"
                    NumeroEscrito = NumeroEscrito + "noventa "
            End Select

            ' Tens and units are joined with "y" only when both are non-zero, so 21 reads "veinte
            ' y uno", 45 reads "cuarenta y cinco" and 40 has no "y".
            If NumeroEntero.Substring(NumeroEntero.Length - 1) <> "0" And Not NumeroEntero.Substring(1, 1) = "0" And Not Diezeinte Then
                NumeroEscrito = NumeroEscrito & "y "
            End If
            If Not Diezeinte Then
                Unidades = NumeroEntero.Substring(NumeroEntero.Length - 1)
                Select Case Unidades
                    Case "1"
                        ' Within the thousands group a 1 reads "un", so 21000 gives "veinte y un
                        ' mil".
                        If MenorACienMil = True Then
                            NumeroEscrito = NumeroEscrito & "un "
                        Else
                            NumeroEscrito = NumeroEscrito & "uno "
                        End If
                    Case "2"
                        NumeroEscrito = NumeroEscrito & "dos "
                    Case "3"
                        NumeroEscrito = NumeroEscrito & "tres "
                    Case "4"
                        NumeroEscrito = NumeroEscrito & "cuatro "
                    Case "5"
                        NumeroEscrito = NumeroEscrito & "cinco "
                    Case "6"
                        NumeroEscrito = NumeroEscrito & "seis "
                    Case "7"
                        NumeroEscrito = NumeroEscrito & "siete "
                    Case "8"
                        NumeroEscrito = NumeroEscrito & "ocho "
                    Case "9"
                        NumeroEscrito = NumeroEscrito & "nueve "
                End Select
            Else
                ' Cleared so the next group starts without the teen flag.
                Diezeinte = False
            End If

            ' After the thousands pass, the last three digits become the next group; Str's leading
            ' space falls outside them because the value has at least four digits. For 21001 the
            ' first group is "021", giving "veinte y un mil ", and the second is "001", giving
            ' "uno ".
            If MenorACienMil = True Then
                NumeroEntero = Microsoft.VisualBasic.Right((Microsoft.VisualBasic.Str(Fix(TotalNeto))), 3)
                NumeroEscrito = NumeroEscrito + "mil "
                MenorACienMil = False
            Else
                Exit Do
            End If
        Loop

        ' Str always uses a period as the decimal separator whatever the culture, so this detects
        ' a fractional part. Cents are the last two digits of the value times 100 rounded by CInt:
        ' 1234.5 gives 123450 and "con 50/100".
        If InStr(((Microsoft.VisualBasic.Str(TotalNeto))), ".") <> 0 Then
            NumeroEscrito = NumeroEscrito + "con " & Microsoft.VisualBasic.Right(((Microsoft.VisualBasic.Str(CInt(TotalNeto * 100)))), 2) & "/100"
        End If

    End Sub
#End Region

#Region "*** Fn Variable y Concepto ***"

    ''' <summary>
    ''' Returns the Resultado or Multiplicador stored in Parcial for an earlier concept of the same
    ''' employee and salary name. The concept is identified by a tagged reference such as "FFijo:"
    ''' followed by its name. Returns 0 when nothing matches.
    ''' </summary>
    Public Function FnVariableConcepto(ByRef NombreSueldo As String, ByRef ReemplazoVariableLocal As String, ByRef LegajoEmpleado As Integer, Optional ByRef NombreConcepto As String = "") As Single
        'Mue_Aguinaldo: GeneraPrevioSueldo
        Dim ControlResultado As Boolean
        Dim ControlMultiplicador As Boolean
        Dim FilaTTabla10 As DataRow
        Dim FilaTTabla11 As DataRow

        Try
            ' Single quotes in NombreSueldo are doubled so the value stays inside the SQL literal.
            ' The rows are then read from TTblSueldo10, ordered by Orden and then Concepto, so the
            ' scan follows calculation order.
            SubAbrirTblBDSueldo10("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(NombreSueldo, "'", "''") & "' AND Legajo = " & LegajoEmpleado & " ORDER BY Orden, Concepto")
            ControlResultado = False
            ControlMultiplicador = False
            With TTblSueldo10
                ' Ciclo is not local: after Exit For it still holds the index of the matching row,
                ' and the code after the loop relies on that.
                For Ciclo = 0 To .Rows.Count - 1
                    FilaTTabla10 = TTblSueldo10.Rows(Ciclo)
                    ' The scan stops on reaching the concept being calculated, so only concepts
                    ' that come before it in order can be referenced.
                    If FilaTTabla10.Item("Concepto").ToString = NombreConcepto Then
                        Exit For
                    End If
                    ' The row type chooses the prefix: FF uses "FFijo:", FH "FHorario:", FM
                    ' "FMHorario:", FA "FAdicional:", FD "FDeductivo:" and FI "FInvisible:". FH
                    ' and FM also accept their prefix followed by "Multi", which returns the row's
                    ' Multiplicador instead of its Resultado.
                    Select Case FilaTTabla10.Item("Tipo").ToString
                        Case "FF"
                            If "FFijo:" & FilaTTabla10.Item("Concepto").ToString = ReemplazoVariableLocal Then
                                ControlResultado = True
                                Exit For
                            End If
                        Case "FH"
                            If "FHorario:" & FilaTTabla10.Item("Concepto").ToString = ReemplazoVariableLocal Then
                                ControlResultado = True
                                Exit For
                            ElseIf "FHorario:Multi" & FilaTTabla10.Item("Concepto").ToString = ReemplazoVariableLocal Then
                                ControlMultiplicador = True
                                Exit For
                            End If
                        Case "FM"
                            If "FMHorario:" & FilaTTabla10.Item("Concepto").ToString = ReemplazoVariableLocal Then
                                ControlResultado = True
                                Exit For
                            ElseIf "FMHorario:Multi" & FilaTTabla10.Item("Concepto").ToString = ReemplazoVariableLocal Then
                                ControlMultiplicador = True
                                Exit For
                            End If
                        Case "FA"
                            If "FAdicional:" & FilaTTabla10.Item("Concepto").ToString = ReemplazoVariableLocal Then
                                ControlResultado = True
                                Exit For
                            End If
                        Case "FD"
                            If "FDeductivo:" & FilaTTabla10.Item("Concepto").ToString = ReemplazoVariableLocal Then
                                ControlResultado = True
                                Exit For
                            End If
                        Case "FI"
                            If "FInvisible:" & FilaTTabla10.Item("Concepto").ToString = ReemplazoVariableLocal Then
                                ControlResultado = True
                                Exit For
                            End If
                    End Select
                Next
                ' Each flag is set only just before Exit For, so Ciclo is a valid row index
                ' whenever either flag is True.
                If ControlResultado = True Then
                    FilaTTabla10 = TTblSueldo10.Rows(Ciclo)
                    FnVariableConcepto = CSng(FilaTTabla10.Item("Resultado").ToString)
                ElseIf ControlMultiplicador Then
                    FilaTTabla11 = TTblSueldo10.Rows(Ciclo)
                    FnVariableConcepto = CSng(FilaTTabla11.Item("Multiplicador").ToString)
                Else
                    FnVariableConcepto = 0
                End If
            End With
        Catch Consulta As Exception
            ' On any failure, including a non-numeric stored value, the error is shown and the
            ' function returns 0, the default for Single.
            MessageBox.Show(Consulta.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Function
#End Region

#Region "*** Fn Antigueadad ***"

    ''' <summary>
    ''' Returns whole years from the hire date to FechaPeriodo, which CDate parses under the current
    ''' culture. DateDiff by month counts calendar month boundaries and ignores the day, and CInt
    ''' rounds half to even, so 30 months (2.5) gives 2 and 42 months (3.5) gives 4.
    ''' </summary>
    Public Function FnAntiguedad(ByRef RegistrosEmpleadoIngreso As Date, ByRef FechaPeriodo As String) As Integer
        'Mue_SumasFijas
        FnAntiguedad = CInt(DateDiff(DateInterval.Month, RegistrosEmpleadoIngreso, CDate(FechaPeriodo)) / 12)
    End Function
#End Region

#Region "*** Fn Preaviso ***"

    ''' <summary>
    ''' Returns Base for up to five full years of seniority and twice Base above that. For example,
    ''' 71 months is 5.92 years, Int gives 5 and the result is Base; 72 months gives 6 and 2 × Base.
    ''' </summary>
    Public Function FnPreaviso(ByVal Base As Single, ByVal RegistrosEmpleadoIngreso As Date, ByVal FechaPeriodo As Date) As Single
        'Mue_SumasFijas
        Dim Antiguedad As Single

        Antiguedad = DateDiff(DateInterval.Month, RegistrosEmpleadoIngreso, FechaPeriodo) / 12
        If Int(Antiguedad) <= 5 Then
            FnPreaviso = Base
        Else
            FnPreaviso = Base * 2
        End If
    End Function
#End Region

#Region "*** Fn integración ***"

    ''' <summary>
    ''' Pays the days from FechaPago to the end of its month at Base / 30 per day. For 10 March that
    ''' is 31 − 10 = 21 days, or Base × 21 / 30; the last day of any month gives 0.
    ''' </summary>
    Public Function FnIntegracion(ByVal Base As Single, ByVal FechaPago As Date) As Single
        'Mue_SumasFijas
        Dim Cantidad As Single
        Dim FechaDesde As Date
        Dim FechaHasta As Date

        FechaDesde = FechaPago
        ' FechaHasta is the last day of FechaPago's month, and DaysInMonth accounts for February
        ' in leap years.
        FechaHasta = DateAdd(DateInterval.Day, CDbl(Date.DaysInMonth(FechaPago.Year, FechaPago.Month) - FechaPago.Day), FechaPago)
        Cantidad = DateDiff(DateInterval.Day, FechaDesde, FechaHasta)
        FnIntegracion = (Base * Int(Cantidad)) / 30
    End Function
#End Region

#Region "*** Fn Indemnización ***"

    ''' <summary>
    ''' Multiplies Base by the years of service, rounding up when the remainder is at least a
    ''' quarter year, then raises the result by Multiplicacion percent. For example, 27 months
    ''' (2.25) counts as 3 years and 26 months (2.17) as 2; a Multiplicacion of 50 scales the result
    ''' by 1.5.
    ''' </summary>
    Public Function FnIndemnizacion(ByVal Base As Single, ByVal Multiplicacion As Single, ByVal RegistrosEmpleadoIngreso As Date, ByVal FechaPeriodo As Date) As Single
        'Mue_SumasFijas: Mue_Liquidaciones
        Dim Antiguedad As Single

        Antiguedad = DateDiff(DateInterval.Month, RegistrosEmpleadoIngreso, FechaPeriodo) / 12
        '********************************************
        '* Modificación para cambiar días fraccionado
        '********************************************
        If Antiguedad - Int(Antiguedad) >= 0.25 Then
            Antiguedad = Int(Antiguedad) + 1
        Else
            Antiguedad = Int(Antiguedad)
        End If
        '********************************************
        '********************************************
        FnIndemnizacion = (Base * Antiguedad) * (1 + Multiplicacion / 100)
    End Function
#End Region

#Region "*** Fn Indemnización SAC ***"

    ''' <summary>
    ''' Prorates Base by FechaPago's day of the year over a 365-day year; 1 February is day 32,
    ''' giving Base × 32 / 365.
    ''' </summary>
    Public Function FnIndemnizacionSAC(ByVal Base As Single, ByVal FechaPago As Date) As Single
        'Mue_SumasFijas: Mue_Liquidaciones
        Dim Cantidad As Integer

        Cantidad = FechaPago.DayOfYear
        FnIndemnizacionSAC = (Base * Cantidad) / 365 ' Agregado en la versión 2010
    End Function
#End Region

#Region "*** Fn Proporcional SAC Indemnización ***"

    ''' <summary>
    ''' Spreads half of Base over the semester's days and multiplies by the days worked. Semestre 1
    ''' uses 182 days and any other value uses 184. For Base 1000, Semestre 2 and 92 days: 500 / 184
    ''' × 92 = 250.
    ''' </summary>
    Public Function FnProporcionalSACIn(ByVal Base As Single, ByVal DiasTrabajados As Integer, ByVal Semestre As Integer) As Single
        'Mue_ModuloLiquidar
        Dim DiasPorSemestre As Integer

        If Semestre = 1 Then
            DiasPorSemestre = 182
        Else
            DiasPorSemestre = 184
        End If
        FnProporcionalSACIn = ((Base / 2) / DiasPorSemestre) * DiasTrabajados
    End Function

#End Region

#Region "*** Fn Indemnización VAC ***"

    ''' <summary>
    ''' Prices the vacation days earned by FechaPago: the annual entitlement is prorated by day of
    ''' the year over 365 and multiplied by ValorDia.
    ''' </summary>
    Public Function FnIndemnizacionVAC(ByVal ValorDia As Single, ByVal RegistrosEmpleadoIngreso As Date, ByVal FechaPago As Date, ByVal Anio As String) As Single
        'Mue_SumasFijas
        Dim AntiguedadVAC As Single
        Dim FechaGenerica As Date
        Dim Cantidad As Integer
        Dim CantidadDias As Integer

        ' Seniority is measured to 31 December of Anio. The literal is in day/month/year order, so
        ' parsing depends on the current culture reading the day first.
        FechaGenerica = CDate("31/12/" & Anio)
        ' Years are rounded half to even by CInt before the tiers are applied: up to 5 gives 14
        ' days, up to 10 gives 21, up to 20 gives 28 and above that 35.
        AntiguedadVAC = CInt(DateDiff(DateInterval.Month, RegistrosEmpleadoIngreso, FechaGenerica) / 12)
        If AntiguedadVAC <= 5 Then
            CantidadDias = 14
        ElseIf AntiguedadVAC <= 10 Then
            CantidadDias = 21
        ElseIf AntiguedadVAC <= 20 Then
            CantidadDias = 28
        Else
            CantidadDias = 35
        End If
        Cantidad = FechaPago.DayOfYear
        ' For 8 years and payment on day 73: 73 × 21 / 365 = 4.2 days, times ValorDia. The /
        ' operator is floating division, so the fraction is kept.
        FnIndemnizacionVAC = CSng((Cantidad * CantidadDias) / 365 * ValorDia)
    End Function
#End Region

#Region "*** Fn VAC Ordinaria ***"

    ''' <summary>
    ''' Full annual vacation pay: ValorDia times the same seniority tier as FnIndemnizacionVAC,
    ''' measured to 31 December of Anio. For example, 12 years gives 28 × ValorDia.
    ''' </summary>
    Public Function FnVACOrdinaria(ByVal ValorDia As Single, ByVal RegistrosEmpleadoIngreso As Date, ByVal Anio As String) As Single
        'Mue_AccesoADatos: RelojTrabaja
        Dim FechaGenerica As Date
        Dim Antiguedad As Single
        Dim CantidadDias As Integer

        FechaGenerica = CDate("31/12/" & Anio)
        Antiguedad = CInt(DateDiff(DateInterval.Month, RegistrosEmpleadoIngreso, FechaGenerica) / 12)
        If Antiguedad <= 5 Then
            CantidadDias = 14
        ElseIf Antiguedad <= 10 Then
            CantidadDias = 21
        ElseIf Antiguedad <= 20 Then
            CantidadDias = 28
        Else
            CantidadDias = 35
        End If
        FnVACOrdinaria = ValorDia * CantidadDias
    End Function
#End Region

#Region "*** Fn VAC Proporcional ***"
    ''' <summary>
    ''' Pays one day's value for every 20 effective working days, keeping fractions; 100 days gives
    ''' 5 × ValorDia and 30 days gives 1.5 × ValorDia.
    ''' </summary>
    Public Function FnVACProporcional(ByVal ValorDia As Single, ByVal DiasTrabajoEfectivo As Single) As Single
        'Mue_AccesoADatos: RelojTrabaja
        FnVACProporcional = (ValorDia * DiasTrabajoEfectivo) / 20
    End Function
#End Region

#End Region

End Module
