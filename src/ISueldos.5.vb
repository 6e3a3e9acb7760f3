' Expands a concept's formula text in place by repeatedly replacing the leftmost token with its
' computed number until no double quote or # remains, leaving plain arithmetic for a later
' evaluator. Tokens are either #MAYOR[ / #MENOR[ calls or quoted names, and the quoted names
' select a helper function, a stored total or another concept's value. Employee identity comes
' from the first row of TTblSueldo8 when CalculoCampo is True, and otherwise it is parsed out of
' ListaEmpleado.Text. Dates come from TTblSueldo7, TexFechaPeriodo and TexFecha. Syntax errors, a
' runaway loop or any exception show a message and set the form-wide Cancelar flag, which callers
' must test before trusting Formula.
Imports System.Data.OleDb
Imports System.Math
Partial Friend Class ISueldos
    Inherits System.Windows.Forms.Form
    ' Sustitúye las variables y funciones generales en la función de un concepto
    Private Sub SubReemplazoVariableFuncion(ByRef Formula As String, ByRef NombreConcepto As String)
        ' dias receives the fractional-year value built for FechaActual.
        Dim dias As Double
        Dim NombreConcep As String
        Dim campo As Integer
        Dim fin As Integer
        ' FechaIni holds the ProporcionalSAC result, not a date, and being Single it keeps fewer
        ' digits than the Double the helper returns.
        Dim FechaIni As Single
        Dim FechaIngreso As Date
        Dim Formula1 As String
        Dim I As Integer
        I = 0
        Try
            ' Both rows are read before any token is examined, so an empty TTblSueldo8 or
            ' TTblSueldo7 throws here even for a formula that needs neither row. The Catch turns
            ' that into a message and sets Cancelar.
            Dim TrabajoNovedad As DataRow = TTblSueldo8.Rows(0)
            Dim TrabajoSueldo As DataRow = TTblSueldo7.Rows(0)
            ' Each pass rewrites exactly one token, and the loop only ends through Exit Do once no
            ' quote or # is left, or through an error exit.
            Do
                ' A # anywhere in the formula takes priority over quotes, so a #MAYOR[ or #MENOR[
                ' token is expanded before any quoted name, even one that appears earlier.
                If (InStr(Formula, Chr(34)) <> 0) Or (InStr(Formula, "#") <> 0) Then
                    If InStr(Formula, "#") <> 0 Then
                        campo = InStr(Formula, "#")
                        ' The token runs from the # through the three-character terminator ]"],
                        ' and the +3 keeps all three characters. For example, with # at 5 and the
                        ' terminator starting at 20, the length is 18 and the token ends at 22.
                        ' fin is not set on this path, so these tokens rebuild their tail from the
                        ' terminator instead.
                        Formula1 = Mid(Formula, campo, InStr(Formula, "]" & Chr(34) & "]") - campo + 3)
                    Else
                        campo = InStr(Formula, Chr(34))  ' Ajusta Campo al comienzo del nombre del Concepto
                        ' InStr returns 0 when there is no match, which converts to False, so any
                        ' nonzero position counts as found.
                        If InStr(campo + 1, Formula, Chr(34)) Then
                            fin = InStr(campo + 1, Formula, Chr(34))  ' Ajusta Fin al final del nombre del Concepto
                        Else
                            ' The employee shown is rebuilt from ListaEmpleado.Text: the text up
                            ' to the first two-space run, then the trimmed text up to the first
                            ' three-space run, all uppercased.
                            MsgBox("No se encuentra alguna de las comillas necesarias en la ecuación " & Formula & " del empleado " & UCase(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))) & " " & Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2))))) & ".", MsgBoxStyle.Critical)
                            Cancelar = True
                            Exit Sub
                        End If
                        ' A quoted name must either open the formula or follow directly after (,
                        ' +, -, * or /. Text such as 2 "X", with a space or a digit before the
                        ' quote, is rejected.
                        If campo <> 1 Then
                            If Mid(Formula, campo - 1, 1) <> "(" And Mid(Formula, campo - 1, 1) <> "+" And Mid(Formula, campo - 1, 1) <> "-" And Mid(Formula, campo - 1, 1) <> "*" And Mid(Formula, campo - 1, 1) <> "/" Then
                                MsgBox("En la ecuación " & Formula & " del empleado " & UCase(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))) & " " & Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2))))) & " falta un signo aritmético.", MsgBoxStyle.Critical)
                                Cancelar = True
                                Exit Sub
                            End If
                        End If
                        ' Len(Right(Formula, fin)) is just fin, because fin never exceeds the
                        ' formula length, so the length is fin - campo - 1, the text strictly
                        ' between the quotes. For 2*"Basico", campo is 3 and fin is 10, which
                        ' gives a length of 6 and the name Basico.
                        Formula1 = Mid(Formula, campo + 1, Len(Strings.Right(Formula, fin)) - campo - 1)
                    End If
                    ' Each prefix test checks Length first so that Substring never throws on a
                    ' short name.
                    If Formula1.Length >= 7 AndAlso Formula1.Substring(0, 7) = "#MAYOR[" Then
                        ' CalculoCampo selects where legajo, apellido and nombre come from: the
                        ' TrabajoNovedad row, or the text of the selected list item.
                        If CalculoCampo Then
                            ' Mid from 8 passes everything after "#MAYOR[", trailing ]"] included.
                            ' The tail keeps what follows the terminator, because subtracting its
                            ' position plus 2 skips its three characters. Str writes a period as
                            ' decimal separator and leaves a leading space for non-negative
                            ' values, and Trim removes that space.
                            Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnMayorMenor(Mid(Formula1, 8, Len(Formula1) - 1), True, TrabajoNovedad("Legajo").ToString, TrabajoNovedad("Apellido").ToString, TrabajoNovedad("Nombre").ToString, ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]" & Chr(34) & "]") - 2)
                        Else
                            ' List mode splits ListaEmpleado.Text into three fields: up to the
                            ' first two-space run (the first space included), the trimmed text
                            ' between that and the first three-space run, and the trimmed text
                            ' after the three-space run.
                            Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnMayorMenor(Mid(Formula1, 8, Len(Formula1) - 1), True, Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))), Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2)))), Trim(Strings.Right(ListaEmpleado.Text, Len(ListaEmpleado.Text) - InStr(ListaEmpleado.Text, Space(3)))), ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]" & Chr(34) & "]") - 2)
                        End If
                    ElseIf Formula1.Length >= 7 AndAlso Formula1.Substring(0, 7) = "#MENOR[" Then
                        If CalculoCampo Then
                            ' This is the same call as #MAYOR[ except that False is passed in
                            ' place of True.
                            Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnMayorMenor(Mid(Formula1, 8, Len(Formula1) - 1), False, TrabajoNovedad("Legajo").ToString, TrabajoNovedad("Apellido").ToString, TrabajoNovedad("Nombre").ToString, ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]" & Chr(34) & "]") - 2)
                        Else
                            Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnMayorMenor(Mid(Formula1, 8, Len(Formula1) - 1), False, Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))), Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2)))), Trim(Strings.Right(ListaEmpleado.Text, Len(ListaEmpleado.Text) - InStr(ListaEmpleado.Text, Space(3)))), ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]" & Chr(34) & "]") - 2)
                        End If
                    ElseIf Formula1.Length >= 9 AndAlso Formula1.Substring(0, 9) = "Preaviso[" Then
                        ' The entry date always comes from the IngresoDerecho column of
                        ' TTblSueldo7, whatever CalculoCampo is. CDate parses the column text, so
                        ' a blank or unparseable value throws into the Catch.
                        FechaIngreso = CDate(TrabajoSueldo("IngresoDerecho").ToString)
                        ' Mid(10, Len - 10) drops the nine-character prefix and the closing
                        ' bracket, so "Preaviso[3]" passes "3". The tail starts after the first ]
                        ' in the whole formula and skips one more character, the closing quote.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnPreaviso(Mid(Formula1, 10, Len(Formula1) - 10), FechaIngreso, CDate(TexFechaPeriodo.Text)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)
                        ' The helper's outcome is checked through the shared Cancelar flag right
                        ' after the call, so a cancellation stops further substitution.
                        If Cancelar = True Then
                            Exit Sub
                        End If
                    ElseIf Formula1.Length >= 12 AndAlso Formula1.Substring(0, 12) = "Integracion[" Then
                        ' Integracion takes a single numeric argument, read with Val, and uses
                        ' TexFecha rather than the period date.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnIntegracion(Val(Mid(Formula1, 13, Len(Formula1) - 13)), CDate(TexFecha.Text)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)
                        If Cancelar = True Then
                            Exit Sub
                        End If
                    ElseIf Formula1.Length >= 14 AndAlso Formula1.Substring(0, 14) = "Indemnizacion[" Then
                        FechaIngreso = CDate(TrabajoSueldo("IngresoDerecho").ToString)
                        ' The two arguments are separated by ";". For "Indemnizacion[100;2]"
                        ' (length 20, ";" at 18), the first is Mid(15, 3) = 100 and the second is
                        ' Mid(19, 1) = 2. Without a ";", the first length becomes negative, Mid
                        ' throws, and the Catch cancels.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnIndemnizacion(Val(Mid(Formula1, 15, InStr(Formula1, ";") - 15)), Val(Mid(Formula1, InStr(Formula1, ";") + 1, Len(Formula1) - InStr(Formula1, ";") - 1)), FechaIngreso, CDate(TexFechaPeriodo.Text)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)
                        If Cancelar = True Then
                            Exit Sub
                        End If
                    ElseIf Formula1.Length >= 17 AndAlso Formula1.Substring(0, 17) = "IndemnizacionSAC[" Then
                        ' An IndemnizacionSAC token does not match the shorter Indemnizacion[ test
                        ' above, because its fourteenth character is S rather than [.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnIndemnizacionSAC(Val(Mid(Formula1, 18, Len(Formula1) - 18)), CDate(TexFecha.Text)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)
                        If Cancelar = True Then
                            Exit Sub
                        End If
                    ElseIf Formula1.Length >= 17 AndAlso Formula1.Substring(0, 17) = "IndemnizacionVAC[" Then
                        FechaIngreso = CDate(TrabajoSueldo("IngresoDerecho").ToString)
                        ' As with Indemnizacion, the first argument is converted with Val, but the
                        ' text after the ";" is passed on as a string.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnIndemnizacionVAC(Val(Mid(Formula1, 18, InStr(Formula1, ";") - 18)), FechaIngreso, CDate(TexFecha.Text), Mid(Formula1, InStr(Formula1, ";") + 1, Len(Formula1) - InStr(Formula1, ";") - 1)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)
                        If Cancelar = True Then
                            Exit Sub
                        End If
                    ElseIf Formula1.Length >= 16 AndAlso Formula1.Substring(0, 16) = "ProporcionalSAC[" Then
                        ' NombreConcep is the text inside the brackets, and that concept's value
                        ' is divided by 12.
                        NombreConcep = Mid(Formula1, 17, Formula1.Length - 17)
                        If CalculoCampo Then
                            FechaIni = FnVariableConcepto(ListaSueldo.Text, NombreConcep, TrabajoNovedad("Legajo").ToString, "") / 12
                        Else
                            ' In list mode the legajo here is cut at the first single space, not
                            ' at the two-space run used elsewhere, and "" is passed instead of
                            ' NombreConcepto.
                            FechaIni = FnVariableConcepto(ListaSueldo.Text, NombreConcep, Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, " ")), "") / 12
                        End If
                        ' The tail is cut at fin, which drops the closing quote of the token.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FechaIni)) & Strings.Right(Formula, Len(Formula) - fin)
                    ElseIf Formula1.Length >= 18 AndAlso Formula1.Substring(0, 18) = "ProporcionalSACIn[" Then
                        ' The last ";" is searched for from Len - 3, so it must sit among the
                        ' final four characters, and the third argument is the single character
                        ' after it. For "ProporcionalSACIn[6;12;A]" the arguments are 6, 12 and
                        ' "A". Val stops at the first ";", so the oversized first length is
                        ' harmless.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnProporcionalSACIn(Val(Mid(Formula1, 19, InStr(Formula1, ";"))), Val(Mid(Formula1, InStr(Formula1, ";") + 1, InStr(Len(Formula1) - 3, Formula1, ";") - InStr(Formula1, ";") - 1)), Mid(Formula1, InStr(Len(Formula1) - 3, Formula1, ";") + 1, 1)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)
                        If Cancelar = True Then
                            Exit Sub
                        End If
                    ElseIf Formula1.Length >= 13 AndAlso Formula1.Substring(0, 13) = "VACOrdinaria[" Then
                        FechaIngreso = CDate(TrabajoSueldo("IngresoDerecho").ToString)
                        ' The first argument is numeric, and the text after the ";" is passed
                        ' unchanged together with the entry date.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnVACOrdinaria(Val(Mid(Formula1, 14, InStr(Formula1, ";") - 14)), FechaIngreso, Mid(Formula1, InStr(Formula1, ";") + 1, Len(Formula1) - InStr(Formula1, ";") - 1)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)
                        If Cancelar = True Then
                            Exit Sub
                        End If
                    ElseIf Formula1.Length >= 16 AndAlso Formula1.Substring(0, 16) = "VACProporcional[" Then
                        ' VACProporcional passes two numeric arguments and no dates.
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnVACProporcional(Val(Mid(Formula1, 17, InStr(Formula1, ";") - 17)), Val(Mid(Formula1, InStr(Formula1, ";") + 1, Len(Formula1) - InStr(Formula1, ";") - 1))))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)
                        If Cancelar = True Then
                            Exit Sub
                        End If
                    ElseIf Formula1.Length >= 10 AndAlso Formula1.Substring(0, 10) = "Antigüedad" Then
                        ' Only the prefix is compared, so any name that begins with Antigüedad
                        ' matches. Both modes compute seniority from IngresoDerecho up to
                        ' TexFechaPeriodo.
                        If CalculoCampo Then
                            Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnAntiguedad(CDate(TrabajoSueldo("IngresoDerecho").ToString), TexFechaPeriodo.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                        Else
                            FechaIngreso = CDate(TrabajoSueldo("IngresoDerecho").ToString)
                            Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnAntiguedad(FechaIngreso, TexFechaPeriodo.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                        End If
                    ElseIf Formula1.Length >= 10 AndAlso Formula1.Substring(0, 10) = "TotalBruto" Then
                        If CalculoCampo Then
                            ' A name longer than ten characters carries a bracketed index. Mid(12,
                            ' 10) takes the ten characters after "TotalBruto[" and hands them to
                            ' FnCorchetesFecha together with the column name "Bruto".
                            If Len(Formula1) > 10 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 12, 10), "Bruto", TrabajoNovedad("Legajo").ToString, TrabajoNovedad("Apellido").ToString, TrabajoNovedad("Nombre").ToString, ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                ' Without an index in row mode, the stored Bruto text is passed
                                ' through FnFormulaNumeroComaPorPunto rather than through Str.
                                Formula = Strings.Left(Formula, campo - 1) & FnFormulaNumeroComaPorPunto(Trim(TrabajoNovedad("Bruto").ToString)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        Else
                            If Len(Formula1) > 10 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 12, 10), "Bruto", Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))), Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2)))), Trim(Strings.Right(ListaEmpleado.Text, Len(ListaEmpleado.Text) - InStr(ListaEmpleado.Text, Space(3)))), ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                ' Without an index in list mode, the running TotalBruto value of
                                ' the form is used.
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(TotalBruto)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        End If
                    ElseIf Formula1.Length >= 14 AndAlso Formula1.Substring(0, 14) = "TotalAdicional" Then
                        ' TotalAdicional follows the TotalBruto pattern, but with a 14-character
                        ' name, so the index starts at position 16.
                        If CalculoCampo Then
                            If Len(Formula1) > 14 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 16, 10), "Adicional", TrabajoNovedad("Legajo").ToString, TrabajoNovedad("Apellido").ToString, TrabajoNovedad("Nombre").ToString, ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                Formula = Strings.Left(Formula, campo - 1) & FnFormulaNumeroComaPorPunto(Trim(TrabajoNovedad("Adicional").ToString)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        Else
                            If Len(Formula1) > 14 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 16, 10), "Adicional", Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))), Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2)))), Trim(Strings.Right(ListaEmpleado.Text, Len(ListaEmpleado.Text) - InStr(ListaEmpleado.Text, Space(3)))), ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(TotalAdicional)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        End If
                    ElseIf Formula1.Length >= 14 AndAlso Formula1.Substring(0, 14) = "TotalDeduccion" Then
                        ' TotalDeduccion uses the same layout, with its index at 16, and reads the
                        ' Deduccion column.
                        If CalculoCampo Then
                            If Len(Formula1) > 14 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 16, 10), "Deduccion", TrabajoNovedad("Legajo").ToString, TrabajoNovedad("Apellido").ToString, TrabajoNovedad("Nombre").ToString, ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                Formula = Strings.Left(Formula, campo - 1) & FnFormulaNumeroComaPorPunto(Trim(TrabajoNovedad("Deduccion").ToString)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        Else
                            If Len(Formula1) > 14 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 16, 10), "Deduccion", Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))), Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2)))), Trim(Strings.Right(ListaEmpleado.Text, Len(ListaEmpleado.Text) - InStr(ListaEmpleado.Text, Space(3)))), ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(TotalDeduccion)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        End If
                    ElseIf Formula1.Length >= 14 AndAlso Formula1.Substring(0, 14) = "TotalInvisible" Then
                        ' TotalInvisible uses the same layout, with its index at 16, and reads the
                        ' Invisible column.
                        If CalculoCampo Then
                            If Len(Formula1) > 14 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 16, 10), "Invisible", TrabajoNovedad("Legajo").ToString, TrabajoNovedad("Apellido").ToString, TrabajoNovedad("Nombre").ToString, ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                Formula = Strings.Left(Formula, campo - 1) & FnFormulaNumeroComaPorPunto(Trim(TrabajoNovedad("Invisible").ToString)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        Else
                            If Len(Formula1) > 14 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 16, 10), "Invisible", Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))), Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2)))), Trim(Strings.Right(ListaEmpleado.Text, Len(ListaEmpleado.Text) - InStr(ListaEmpleado.Text, Space(3)))), ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(TotalInvisible)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        End If
                    ElseIf Formula1.Length >= 9 AndAlso Formula1.Substring(0, 9) = "TotalNeto" Then
                        ' TotalNeto has nine characters, so the index starts at position 11.
                        If CalculoCampo Then
                            If Len(Formula1) > 9 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 11, 10), "Neto", TrabajoNovedad("Legajo").ToString, TrabajoNovedad("Apellido").ToString, TrabajoNovedad("Nombre").ToString, ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                Formula = Strings.Left(Formula, campo - 1) & FnFormulaNumeroComaPorPunto(Trim(TrabajoNovedad("Neto").ToString)) & Strings.Right(Formula, Len(Formula) - fin)
                            End If
                        Else
                            If Len(Formula1) > 9 Then
                                Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnCorchetesFecha(Mid(Formula1, 11, 10), "Neto", Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))), Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2)))), Trim(Strings.Right(ListaEmpleado.Text, Len(ListaEmpleado.Text) - InStr(ListaEmpleado.Text, Space(3)))), ListaSueldo.Text, TexFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - fin)
                                If Cancelar = True Then
                                    Exit Sub
                                End If
                            Else
                                ' In list mode there is no running net total to fall back on, so a
                                ' TotalNeto without an index cancels the calculation.
                                MsgBox("La variable """ & "TotalNeto" & """ de la ecuación " & Formula1 & " del empleado " & UCase(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))) & " " & Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2)))) & " " & Trim(Strings.Right(ListaEmpleado.Text, Len(ListaEmpleado.Text) - InStr(ListaEmpleado.Text, Space(3))))) & " no tiene índices fecha.", MsgBoxStyle.Critical)
                                Cancelar = True
                                Exit Sub
                            End If
                        End If
                    ElseIf Formula1.Length >= 11 AndAlso Formula1.Substring(0, 11) = "FechaActual" Then
                        ' TexFecha is read as day in the first two characters, month at position 4
                        ' and year in the last four. The value is the year plus (month - 1)/12
                        ' plus day/365.25. Month 7 adds 6*4/48 = 0.5, and day 15 adds 60/1461 ≈
                        ' 0.041.
                        dias = CDbl(Val(Strings.Right(TexFecha.Text, 4)) + (CDbl(Val(Mid(TexFecha.Text, 4, 2))) - 1) * 4 / 48 + (Val(Strings.Left(TexFecha.Text, 2))) * 4 / 1461)
                        Formula = Strings.Left(Formula, campo - 1) & Trim(Str(dias)) & Strings.Right(Formula, Len(Formula) - fin)
                    Else
                        ' Any other quoted name is treated as another concept and resolved through
                        ' FnVariableConcepto for this salary list. Row mode passes "" as the last
                        ' argument, while list mode passes NombreConcepto.
                        If CalculoCampo Then
                            Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnVariableConcepto(ListaSueldo.Text, Formula1, TrabajoNovedad("Legajo").ToString, ""))) & Strings.Right(Formula, Len(Formula) - fin)
                        Else
                            Formula = Strings.Left(Formula, campo - 1) & Trim(Str(FnVariableConcepto(ListaSueldo.Text, Formula1, Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, " ")), NombreConcepto))) & Strings.Right(Formula, Len(Formula) - fin)
                        End If
                    End If
                Else
                    Exit Do
                End If
                ' The 500-pass cap stops a token that never shrinks the formula from looping
                ' forever.
                I = I + 1
                If I >= 500 Then
                    MessageBox.Show("La sintaxis de la ecuación no puede interpretarse." & "  Error : La estructura Do:Loop es indefinida.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                    Cancelar = True
                    Exit Sub
                End If
            Loop
        Catch ex As Exception
            ' Because Formula is ByRef, it keeps whatever replacements were made before the
            ' exception, and only Cancelar tells the caller that the text is unusable.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Cancelar = True
        End Try
    End Sub


End Class
