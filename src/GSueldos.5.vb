Partial Friend Class GSueldos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ByRef lets the caller see the commas turned into points.
    ''' </summary>
    Private Sub SubCalculoFormula(ByRef Formula As String)
        'Toma los parametros para la interpretación de las formulas.
        'Formula: Contiene la formula a interpretar.
        Try
            Dim Formula_cond As String
            Dim Aux As Integer

            'Reemplazo las comas por puntos en la formula.
            Dim cant As Short = InStr(1, Formula, ",")
            Do While cant <> 0
                Formula = Strings.Left(Formula, cant - 1) & "." & Strings.Right(Formula, Len(Formula) - cant)
                cant = InStr(1, Formula, ",")
            Loop

            Cancelar = False

            'Verifica si la formula contiene una operacion condicional.
            If InStr(Formula, "#SI[") Then
                'Optiene la equacion a interpretar.
                Formula_cond = Mid(Formula, 5, InStr(Formula, ";") - 5)
                InterpretacionFormulaCondicional(Formula_cond)

                If Cancelar Then
                    Cancelar = False
                Else
                    If ResultadoFormulaCondicional Then
                        ' The true branch starts after "#SI[", the condition and its ";". For
                        ' "#SI[a<b;1;2]" the condition length is 3, so it starts at 9 and ends
                        ' before the next ";" outside brackets.
                        Aux = Len(Formula_cond) + 6
                        Formula_cond = Mid(Formula, Aux, BuscarSeparador(Formula, Aux) - Aux)
                    Else
                        Aux = InStr(Formula, ";")
                        ' The false branch runs from after the second ";" to one character before
                        ' the end, which drops the closing "]". For "#SI[a<b;1;2]" this gives "2".
                        Formula_cond = Mid(Formula, BuscarSeparador(Formula, Aux + 1) + 1, Len(Formula) - BuscarSeparador(Formula, Aux + 1) - 1)
                    End If

                    If InStr(Formula_cond, "#SI[") Then
                        ' A chosen branch may hold its own conditional, so it is handled
                        ' recursively.
                        SubCalculoFormula(Formula_cond)
                    Else
                        InterpretacionFormula(Formula_cond)
                    End If
                End If
            Else
                InterpretacionFormula(Formula)
            End If
        Catch excep As Exception
            MessageBox.Show("No es válida la sintaxis de la ecuación : " & Formula & vbCrLf & vbCrLf & excep.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
        End Try
    End Sub

    Private Sub InterpretacionFormula(ByVal Formula As String)
        'Verificacion de sintaxis.
        If InStr(Formula, "<") <> 0 Or InStr(Formula, ">") <> 0 Or InStr(Formula, "=") <> 0 Then
            'Si existe uno se devuelve muestra el error y se cancela la variable.
            MsgBox("La ecuación tiene un ""operador lógico"" no válido : " & Formula, MsgBoxStyle.Critical)
            Cancelar = True
            Exit Sub
        End If

        'Reemplazo de las variables por su valor.
        SubReemplazoVariableFuncion(Formula)
        If Cancelar Then Exit Sub

        'Interpretacion del equacion.
        SubInterpreteEcuacion(Formula, ResultadoFormula)
    End Sub
End Class
