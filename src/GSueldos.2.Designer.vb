Partial Class GSueldos
    Inherits System.Windows.Forms.Form

    Private Sub SubReemplazoVariableFuncion(ByRef Formula As String)

        Dim i As Double
        Dim TipoConcepto As String
        Dim Fecha1 As Date
        Dim Legajo As Integer
        Dim Valor1 As Single
        Dim Caracteres As String
        Dim Desde As Integer
        Dim Hasta As Integer
        Dim Cantidad As Integer
        Dim ListaEmpleadoIndice As DataRow
        Dim Fecha As Date

        Try

            Cantidad = 0

            ListaEmpleadoIndice = TTbl2.Rows(ListaEmpleadoIndiceGeneral)

            Do While InStr(Formula, Chr(34)) <> 0 Or InStr(Formula, "#") <> 0

                If InStr(Formula, "#") <> 0 Then
                    Desde = InStr(Formula, "#")
                    Caracteres = Mid(Formula, Desde, InStr(Formula, "]" & Chr(34) & "]") - Desde + 3)
                Else
                    Desde = InStr(Formula, Chr(34))

                    If InStr(Desde + 1, Formula, Chr(34)) <> 0 Then
                        Hasta = InStr(Desde + 1, Formula, Chr(34))
                    Else
                        MsgBox("No se encuentra alguna de las comillas necesarias en la ecuación " & Formula & " del empleado " & UCase(ListaEmpleadoIndice("Legajo").ToString & " " & ListaEmpleadoIndice("Apellido").ToString) & ".", MsgBoxStyle.Critical)
                        Cancelar = True
                        Exit Sub
                    End If

                    If Desde <> 1 Then

                        If Mid(Formula, Desde - 1, 1) <> "(" And Mid(Formula, Desde - 1, 1) <> "+" And Mid(Formula, Desde - 1, 1) <> "-" And Mid(Formula, Desde - 1, 1) <> "*" And Mid(Formula, Desde - 1, 1) <> "/" Then
                            MsgBox("En la ecuación " & Formula & " del empleado " & UCase(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(2))) + " " + Trim(Strings.Right(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3))), Len(Strings.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, Space(3)))) - InStr(ListaEmpleado.Text, Space(2))))) & " falta un signo aritmético.", MsgBoxStyle.Critical)
                            Cancelar = True
                            Exit Sub
                        End If

                    End If

                    Caracteres = Mid(Formula, Desde + 1, Len(Strings.Right(Formula, Hasta)) - Desde - 1)
                End If

                If Caracteres.Length >= 7 AndAlso Caracteres.Substring(0, 7) = "#MAYOR[" Then

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnMayorMenor(Mid(Caracteres, 8, Len(Caracteres) - 1), True, CInt(ListaEmpleadoIndice("Legajo").ToString), ListaEmpleadoIndice("Apellido").ToString, ListaEmpleadoIndice("Nombre").ToString, TexNombre.Text, CmbFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]" & Chr(34) & "]") - 2)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 7 AndAlso Caracteres.Substring(0, 7) = "#MENOR[" Then

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnMayorMenor(Mid(Caracteres, 8, Len(Caracteres) - 1), False, CInt(ListaEmpleadoIndice("Legajo").ToString), ListaEmpleadoIndice("Apellido").ToString, ListaEmpleadoIndice("Nombre").ToString, TexNombre.Text, CmbFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]" & Chr(34) & "]") - 2)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 9 AndAlso Caracteres.Substring(0, 9) = "Preaviso[" Then

                    Fecha1 = CDate(ListaEmpleadoIndice("Ingreso").ToString)

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnPreaviso(Val(Mid(Caracteres, 10, Len(Caracteres) - 10)), Fecha1, CDate(CmbFechaPeriodo.Text)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 12 AndAlso Caracteres.Substring(0, 12) = "Integracion[" Then

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnIntegracion(Val(Mid(Caracteres, 13, Len(Caracteres) - 13)), CDate(TexFecha.Text)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 14 AndAlso Caracteres.Substring(0, 14) = "Indemnizacion[" Then

                    Fecha1 = CDate(ListaEmpleadoIndice("Ingreso").ToString)

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnIndemnizacion(Val(Mid(Caracteres, 15, InStr(Caracteres, ";") - 15)), Val(Mid(Caracteres, InStr(Caracteres, ";") + 1, Len(Caracteres) - InStr(Caracteres, ";") - 1)), Fecha1, CDate(CmbFechaPeriodo.Text)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 17 AndAlso Caracteres.Substring(0, 17) = "IndemnizacionSAC[" Then

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnIndemnizacionSAC(Val(Mid(Caracteres, 18, Len(Caracteres) - 18)), CDate(TexFecha.Text)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 17 AndAlso Caracteres.Substring(0, 17) = "IndemnizacionVAC[" Then

                    Fecha1 = CDate(ListaEmpleadoIndice("Ingreso").ToString)

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnIndemnizacionVAC(Val(Mid(Caracteres, 18, InStr(Caracteres, ";") - 18)), Fecha1, CDate(TexFecha.Text), Mid(Caracteres, InStr(Caracteres, ";") + 1, Len(Caracteres) - InStr(Caracteres, ";") - 1)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 16 AndAlso Caracteres.Substring(0, 16) = "ProporcionalSAC[" Then

                    Legajo = CInt(ListaEmpleadoIndice("Legajo").ToString)
                    TipoConcepto = Mid(Caracteres, 17, Caracteres.Length - 17)

                    Valor1 = FnVariableConcepto(TexNombre.Text, TipoConcepto, Legajo, "")

                    Valor1 = Valor1 / 12

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(Valor1)) + Strings.Right(Formula, Len(Formula) - Hasta)

                ElseIf Caracteres.Length >= 18 AndAlso Caracteres.Substring(0, 18) = "ProporcionalSACIn[" Then

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnProporcionalSACIn(Val(Mid(Caracteres, 19, InStr(Caracteres, ";"))), Val(Mid(Caracteres, InStr(Caracteres, ";") + 1, InStr(Len(Caracteres) - 3, Caracteres, ";") - InStr(Caracteres, ";") - 1)), (Mid(Caracteres, InStr(Len(Caracteres) - 3, Caracteres, ";") + 1, 1))))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 13 AndAlso Caracteres.Substring(0, 13) = "VACOrdinaria[" Then

                    Fecha1 = CDate(ListaEmpleadoIndice("Ingreso").ToString)

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnVACOrdinaria(Val(Mid(Caracteres, 14, InStr(Caracteres, ";") - 14)), Fecha1, Mid(Caracteres, InStr(Caracteres, ";") + 1, Len(Caracteres) - InStr(Caracteres, ";") - 1)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 16 AndAlso Caracteres.Substring(0, 16) = "VACProporcional[" Then

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnVACProporcional(Val(Mid(Caracteres, 17, InStr(Caracteres, ";") - 17)), Mid(Caracteres, InStr(Caracteres, ";") + 1, Len(Caracteres) - InStr(Caracteres, ";") - 1)))) & Strings.Right(Formula, Len(Formula) - InStr(Formula, "]") - 1)

                    If Cancelar = True Then Exit Sub

                ElseIf Caracteres.Length >= 10 AndAlso Caracteres.Substring(0, 10) = "Antigüedad" Then

                    Fecha = CDate(ListaEmpleadoIndice("Ingreso").ToString)

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnAntiguedad(Fecha, CmbFechaPeriodo.Text))) & Strings.Right(Formula, Len(Formula) - Hasta)

                ElseIf Caracteres.Length >= 10 AndAlso Caracteres.Substring(0, 10) = "TotalBruto" Then

                    If Len(Caracteres) > 10 Then

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnCorchetesFecha(Mid(Caracteres, 12, 10), "Bruto", CInt(ListaEmpleadoIndice("Legajo").ToString), ListaEmpleadoIndice("Apellido").ToString, ListaEmpleadoIndice("Nombre").ToString, TexNombre.Text, CmbFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - Hasta)

                        If Cancelar = True Then Exit Sub

                    Else

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(TotalBruto)) & Strings.Right(Formula, Len(Formula) - Hasta)

                    End If

                ElseIf Caracteres.Length >= 14 AndAlso Caracteres.Substring(0, 14) = "TotalAdicional" Then

                    If Caracteres.Length > 14 Then

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnCorchetesFecha(Mid(Caracteres, 16, 10), "Adicional", CInt(ListaEmpleadoIndice("Legajo").ToString), ListaEmpleadoIndice("Apellido").ToString, ListaEmpleadoIndice("Nombre").ToString, TexNombre.Text, CmbFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - Hasta)

                        If Cancelar = True Then Exit Sub

                    Else

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(TotalAdicional)) & Strings.Right(Formula, Len(Formula) - Hasta)

                    End If

                ElseIf Caracteres.Length >= 14 AndAlso Caracteres.Substring(0, 14) = "TotalDeduccion" Then

                    If Len(Caracteres) > 14 Then

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnCorchetesFecha(Mid(Caracteres, 16, 10), "Deduccion", CInt(ListaEmpleadoIndice("Legajo").ToString), ListaEmpleadoIndice("Apellido").ToString, ListaEmpleadoIndice("Nombre").ToString, TexNombre.Text, CmbFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - Hasta)

                        If Cancelar = True Then Exit Sub

                    Else

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(TotalDeduccion)) & Strings.Right(Formula, Len(Formula) - Hasta)

                    End If

                ElseIf Caracteres.Length >= 14 AndAlso Caracteres.Substring(0, 14) = "TotalInvisible" Then

                    If Len(Caracteres) > 14 Then

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnCorchetesFecha(Mid(Caracteres, 16, 10), "Invisible", CInt(ListaEmpleadoIndice("Legajo").ToString), ListaEmpleadoIndice("Apellido").ToString, ListaEmpleadoIndice("Nombre").ToString, TexNombre.Text, CmbFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - Hasta)

                        If Cancelar = True Then Exit Sub

                    Else

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(TotalInvisible)) & Strings.Right(Formula, Len(Formula) - Hasta)

                    End If

                ElseIf Caracteres.Length >= 9 AndAlso Caracteres.Substring(0, 9) = "TotalNeto" Then

                    If Caracteres.Length > 9 Then

                        Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnCorchetesFecha(Mid(Caracteres, 11, 10), "Neto", CInt(ListaEmpleadoIndice("Legajo").ToString), ListaEmpleadoIndice("Apellido").ToString, ListaEmpleadoIndice("Nombre").ToString, TexNombre.Text, CmbFechaPeriodo.Text, TexFecha.Text))) & Strings.Right(Formula, Len(Formula) - Hasta)

                        If Cancelar = True Then Exit Sub

                    Else

                        MsgBox("La variable " & Chr(34) & "TotalNeto" & Chr(34) & " de la ecuación " & Caracteres & " del empleado " & UCase(ListaEmpleadoIndice("Legajo").ToString & Space(2) & ListaEmpleadoIndice("Apellido").ToString & " " & ListaEmpleadoIndice("Nombre").ToString) & " no tiene índices fecha.", MsgBoxStyle.Critical)
                        Cancelar = True
                        Exit Sub

                    End If

                ElseIf Caracteres.Length >= 11 AndAlso Caracteres.Substring(0, 11) = "FechaActual" Then

                    i = Val(Strings.Right(TexFecha.Text, 4)) + (Val(Mid(TexFecha.Text, 4, 2)) - 1) * 4 / 48 + Val(Strings.Left(TexFecha.Text, 2)) * 4 / 1461

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(i)) & Strings.Right(Formula, Len(Formula) - Hasta)

                Else

                    Legajo = CInt(ListaEmpleadoIndice("Legajo").ToString)

                    Formula = Strings.Left(Formula, Desde - 1) & Trim(Str(FnVariableConcepto(TexNombre.Text, Caracteres, Legajo, ""))) + Strings.Right(Formula, Len(Formula) - Hasta)

                End If

                Cantidad += 1

                If Cantidad >= 500 Then
                    MessageBox.Show("La sintaxis de la ecuación no puede interpretarse.  Error : La estructura Do:Loop es indefinida.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cancelar = True
                    Exit Do
                End If

            Loop

        Catch ex As Exception
            MessageBox.Show("No es válida la sintaxis de la ecuación : " & Formula & vbCrLf & vbCrLf & ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
        End Try

    End Sub

End Class
