' Filters keystrokes for numeric and upper-case text boxes, and checks user-written formulas
' before they are evaluated. The key filters receive the pressed character ByRef and zero it to
' reject it. They read the shared flags CambiarPunto and Mayuscula, and some of them send a
' replacement key through SendKeys. Formula checking starts in SubComputoFormula, which resets the
' shared Cancelar flag, turns commas into periods and hands the text either to
' SubRecursivoCondicional or to SubEvaluacionFormula. SubEvaluacionFormula runs
' SubVerificarVariableFuncion, which validates each quoted name or # function and replaces it with
' the literal "32". Only a formula that leaves Cancelar False reaches SubInterpreteEcuacion.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Module Operacion


    ''' <summary>
    ''' CodigoTecla is ByRef, so a caller that passes e.KeyChar gets ChrW(0) copied back when the
    ''' key is rejected or when SubCambioPuntoPorComa swallows a period.
    ''' </summary>
    Public Sub SubCondicionNumeroConDecimal(ByRef ControlTex As System.Windows.Forms.TextBox, ByRef CodigoTecla As Char)

        If ControlTex.ReadOnly = False Then
            ' Keys are filtered only while the text holds no separator: neither comma nor period,
            ' or, with CambiarPunto set, no comma. Once a separator is present only digits,
            ' enter, retroceso and esc reach the box. The selected text, which the key replaces,
            ' does not count.
            Dim TextoQueQueda As String = ControlTex.Text.Remove(ControlTex.SelectionStart, ControlTex.SelectionLength)
            ' Example: with text "3,5" and ",5" selected, the remaining text is "3", so a new
            ' comma is accepted even though the box still shows one.
            If 0 = VB.Strings.InStr(TextoQueQueda, ",") And ((0 = VB.Strings.InStr(TextoQueQueda, ".") And CambiarPunto = False) Or (0 = VB.Strings.InStr(TextoQueQueda, ",") And CambiarPunto = True)) Then
                Select Case AscW(CodigoTecla)
                    ' A period accepted here may still be replaced by a comma in
                    ' SubCambioPuntoPorComa when CambiarPunto is set.
                    Case 44, 46, 48 To 57, 13, 8, 27
                        'coma, punto, numeric, enter, retroceso, esc
                        SubCambioPuntoPorComa(CodigoTecla)
                    Case Else
                        VB.Interaction.MsgBox("Recuerde que los caracteres permitidos son ""números reales"".", MsgBoxStyle.Critical)
                        ' The rejection reaches the caller through the zeroed ByRef character; the
                        ' message box is shown first.
                        CodigoTecla = ChrW(0)
                End Select
            Else
                Select Case AscW(CodigoTecla)
                    ' A second comma or period is refused in this branch because a separator
                    ' already remains in the text.
                    Case 48 To 57, 13, 8, 27
                        'numeric, enter, retroceso, esc
                    Case Else
                        VB.Interaction.MsgBox("Recuerde que los caracteres permitidos son ""números reales"".", MsgBoxStyle.Critical)
                        CodigoTecla = ChrW(0)
                End Select
            End If
        Else
            ' In a read-only box the key is left unchanged and the user is only told to use the
            ' equation editor.
            System.Windows.Forms.MessageBox.Show("Para modificar el valor, presione el botón correspondiente para editar la ecuación.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End If

    End Sub

    Public Sub SubCondicionVentanaEcuacion()
        ' Shows the same notice as the read-only branch of the decimal filter, with no key to
        ' filter.
        System.Windows.Forms.MessageBox.Show("Para modificar el valor, presione el botón correspondiente para editar la ecuación.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
    End Sub

    Public Sub SubCondicionNumeroEntero(ByRef ControlTex As System.Windows.Forms.TextBox, ByRef CodigoTecla As Char)

        ' Only digits, enter, backspace (retroceso) and esc pass, so no separator or sign can be
        ' typed.
        Select Case AscW(CodigoTecla)
            Case 48 To 57, 13, 8, 27
            Case Else
                System.Windows.Forms.MessageBox.Show("Recuerde que los caracteres permitidos son los ""numeros enteros"".", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Stop)
                CodigoTecla = ChrW(0)
        End Select

    End Sub

    ''' <summary>
    ''' KeyPressEventArgs is a reference type, so setting Handled here changes the caller's event
    ''' even though Letra is passed ByVal.
    ''' </summary>
    Public Sub SubMayuscula(ByVal Letra As System.Windows.Forms.KeyPressEventArgs)

        If Mayuscula = True Then
            ' Only ASCII a to z are converted; letters such as ñ or accented vowels pass through
            ' unchanged.
            If Letra.KeyChar >= "a"c And Letra.KeyChar <= "z"c Then
                Letra.Handled = True
                ' The original key is suppressed and the upper-case letter is sent as a new
                ' keystroke; on its second pass that letter is outside a to z, so it is not sent
                ' again.
                System.Windows.Forms.SendKeys.Send(StrConv(Letra.KeyChar.ToString, VbStrConv.Uppercase))
            End If
        End If

    End Sub

    Private Sub SubCambioPuntoPorComa(ByRef CodigoTecla As Char)
        ' The period is cancelled and a comma is typed instead; that comma comes back through the
        ' decimal filter as a new key while the box still has no separator, so it is accepted.
        If CambiarPunto = True And CodigoTecla = "." Then
            CodigoTecla = ChrW(0)
            System.Windows.Forms.SendKeys.Send(",")
        End If
    End Sub

    ''' <summary>
    ''' FormulaValor is ByVal here but ByRef into the verifier, so the substitutions change only
    ''' this local copy, which then goes to the interpreter; the caller's text is not altered.
    ''' </summary>
    Private Sub SubEvaluacionFormula(ByRef ControlListaConcepto As System.Windows.Forms.ListBox, ByVal FormulaValor As String)

        ' InStr returns 0 when the character is absent and Nothing compares as 0, so any <, > or =
        ' rejects the formula before any name is checked.
        If VB.Strings.InStr(FormulaValor, "<") <> Nothing Or VB.Strings.InStr(FormulaValor, ">") <> Nothing Or VB.Strings.InStr(FormulaValor, "=") <> Nothing Then
            System.Windows.Forms.MessageBox.Show("La ecuación tiene un ""operador lógico"" no válido.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Cancelar = True
        Else
            Call SubVerificarVariableFuncion(ControlListaConcepto, FormulaValor)
            ' When Cancelar is set, the verifier has usually already shown a specific message;
            ' this adds a general syntax message.
            If Cancelar = False Then
                Dim ValorIndeterminado As Double = 0
                ' By now every name has been replaced, so for example 2.5*"Sueldo" arrives here as
                ' 2.5*32.
                SubInterpreteEcuacion(FormulaValor, ValorIndeterminado)
            Else
                System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & FormulaValor, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Each loop pass takes one token, the leftmost # function if any, otherwise the leftmost
    ''' quoted name, checks its form and splices "32" in its place in FormulaValor. The loop ends
    ''' when no quote or # remains. Any failure shows a message, sets Cancelar and exits, leaving
    ''' FormulaValor partly substituted.
    ''' </summary>
    Private Sub SubVerificarVariableFuncion(ByRef ControlListaConcepto As System.Windows.Forms.ListBox, ByRef FormulaValor As String)
        Try
            Dim Inicio As Integer
            Dim Variable As String
            Dim Codigo As Boolean
            Dim Concepto As String
            Dim Fin As Integer
            Dim Control As Short
            Dim Contador As Short = 0

            ' A # anywhere in the text is handled before any quote, even a quote that comes
            ' earlier.
            Do While VB.Strings.InStr(FormulaValor, """") <> Nothing Or VB.Strings.InStr(FormulaValor, "#") <> Nothing
                If VB.Strings.InStr(FormulaValor, "#") <> Nothing Then
                    Inicio = VB.Strings.InStr(FormulaValor, "#")
                    ' The # token runs from the # through the first ]"] inclusive, so its length
                    ' is InStr(]"]) - Inicio + 3. If ]"] is missing, the length is negative, Mid
                    ' throws, and the Catch below reports the error.
                    Variable = VB.Strings.Mid(FormulaValor, Inicio, VB.Strings.InStr(FormulaValor, "]""]") - Inicio + 3)
                Else

                    Inicio = VB.Strings.InStr(FormulaValor, """")
                    ' Fin is the position of the closing quote that must follow the opening one.
                    If VB.Strings.InStr(Inicio + 1, FormulaValor, """") <> Nothing Then
                        Fin = VB.Strings.InStr(Inicio + 1, FormulaValor, """")

                    Else
                        System.Windows.Forms.MessageBox.Show("No se encuentra alguna de las comillas necesarias en la ecuación " & FormulaValor, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    ' A quoted name that is not at the start of the formula must follow (, +, -, *
                    ' or /, so 2"Sueldo" is refused while 2*"Sueldo" passes.
                    If Inicio <> 1 Then
                        If VB.Strings.Mid(FormulaValor, Inicio - 1, 1) <> "(" AndAlso _
                            VB.Strings.Mid(FormulaValor, Inicio - 1, 1) <> "+" AndAlso _
                            VB.Strings.Mid(FormulaValor, Inicio - 1, 1) <> "-" AndAlso _
                            VB.Strings.Mid(FormulaValor, Inicio - 1, 1) <> "*" AndAlso _
                            VB.Strings.Mid(FormulaValor, Inicio - 1, 1) <> "/" Then

                            System.Windows.Forms.MessageBox.Show("En la ecuación " & FormulaValor & " falta un signo aritmético.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                            Cancelar = True
                            Exit Sub
                        End If
                    End If
                    ' Right(FormulaValor, Fin) has length Fin because Fin lies within the string,
                    ' so this takes the Fin - Inicio - 1 characters between the quotes. Example:
                    ' in 2.5*"Sueldo", Inicio is 5 and Fin is 12, giving Mid(..., 6, 6) = Sueldo.
                    Variable = VB.Strings.Mid(FormulaValor, Inicio + 1, VB.Strings.Len(VB.Strings.Right(FormulaValor, Fin)) - Inicio - 1)
                End If
                ' The branches form an ordered chain of prefix tests; a token that matches none of
                ' them falls through to the concept list lookup at the end.
                If VB.Strings.Left(Variable, 7) = "#MAYOR[" Or VB.Strings.Left(Variable, 7) = "#MENOR[" Then
                    ' The text from position 9, one character after the 7-character prefix, must
                    ' begin with one of the five total names followed by [.
                    If (VB.Strings.Mid(Variable, 9, 11) <> "TotalBruto[") And VB.Strings.Mid(Variable, 9, 15) <> "TotalAdicional[" And VB.Strings.Mid(Variable, 9, 15) <> "TotalDeduccion[" And VB.Strings.Mid(Variable, 9, 15) <> "TotalInvisible[" And VB.Strings.Mid(Variable, 9, 10) <> "TotalNeto[" Then
                        System.Windows.Forms.MessageBox.Show("La variable de una de las funciones #MAYOR o #MENOR no es reconocible.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If

                    ' The token must end in ]"] and, counting back from its length, hold / at -7,
                    ' -10, -18 and -21 and : at -13; any other layout is refused.
                    If VB.Strings.Right(Variable, 3) <> "]""]" Or VB.Strings.Mid(Variable, VB.Strings.Len(Variable) - 7, 1) <> "/" Or VB.Strings.Mid(Variable, VB.Strings.Len(Variable) - 10, 1) <> "/" Or VB.Strings.Mid(Variable, VB.Strings.Len(Variable) - 13, 1) <> ":" Or VB.Strings.Mid(Variable, VB.Strings.Len(Variable) - 18, 1) <> "/" Or VB.Strings.Mid(Variable, VB.Strings.Len(Variable) - 21, 1) <> "/" Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    ' Len - InStr(]"]) - 2 characters are kept, which is everything after the
                    ' first ]"], so the three terminator characters are dropped along with the
                    ' token.
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - VB.Strings.InStr(FormulaValor, "]""]") - 2)
                ElseIf VB.Strings.Left(Variable, 8) = "Preaviso" Then
                    ' Preaviso needs [ right after the name and a final ]; Integracion below
                    ' follows the same rule.
                    If VB.Strings.Left(Variable, 9) <> "Preaviso[" Or VB.Strings.Right(Variable, 1) <> "]" Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    ' The span from the opening quote through Fin becomes "32" and the text after
                    ' Fin is kept, so 2.5*"Sueldo" becomes 2.5*32.
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                ElseIf VB.Strings.Left(Variable, 11) = "Integracion" Then
                    If VB.Strings.Left(Variable, 12) <> "Integracion[" Or VB.Strings.Right(Variable, 1) <> "]" Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                ElseIf VB.Strings.Left(Variable, 14) = "Indemnizacion[" Then
                    ' The 14-character prefix includes the bracket, so IndemnizacionSAC and
                    ' IndemnizacionVAC tokens skip this branch and reach their own. This form also
                    ' needs a ; somewhere in the token.
                    If VB.Strings.InStr(Variable, ";") = Nothing Or VB.Strings.Right(Variable, 1) <> "]" Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                ElseIf VB.Strings.Left(Variable, 16) = "IndemnizacionSAC" Then
                    ' Unlike the VAC form below, IndemnizacionSAC needs only the bracket and the
                    ' final ], with no ;.
                    If VB.Strings.Left(Variable, 17) <> "IndemnizacionSAC[" Or VB.Strings.Right(Variable, 1) <> "]" Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                ElseIf VB.Strings.Left(Variable, 16) = "IndemnizacionVAC" Then
                    If VB.Strings.Left(Variable, 17) <> "IndemnizacionVAC[" Or VB.Strings.Right(Variable, 1) <> "]" Or VB.Strings.InStr(Variable, ";") = Nothing Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                ElseIf VB.Strings.Left(Variable, 16) = "ProporcionalSAC[" Then
                    ' The 16-character prefix ends in [, so ProporcionalSACIn tokens pass over
                    ' this branch to their own check.
                    If VB.Strings.Right(Variable, 1) = "]" Then
                        Codigo = False
                        ' Takes the text between the prefix and the final ]; for
                        ' ProporcionalSAC[Sueldo] (23 characters) that is Mid from 17 for 6
                        ' characters, giving Sueldo, which must then match an item of the concept
                        ' list.
                        Concepto = VB.Strings.Mid(Variable, 17, Variable.Length - 17)

                        For Control = 0 To ControlListaConcepto.Items.Count - 1
                            ' With Option Strict Off, the list item is compared with the string
                            ' directly; the first match ends the search.
                            If ControlListaConcepto.Items(Control) = Concepto Then
                                Codigo = True
                                Exit For
                            End If
                        Next
                        If Codigo = False Then
                            System.Windows.Forms.MessageBox.Show("Una de las variables, números, o caracteres ingresados no es válido.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                            Cancelar = True
                            Exit Sub
                        End If
                        FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                    Else
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                ElseIf VB.Strings.Left(Variable, 17) = "ProporcionalSACIn" Then
                    ' This form, VACOrdinaria and VACProporcional all require the bracket after
                    ' the name, a final ] and a ; somewhere in the token.
                    If VB.Strings.Left(Variable, 18) <> "ProporcionalSACIn[" Or VB.Strings.Right(Variable, 1) <> "]" Or VB.Strings.InStr(Variable, ";") = Nothing Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                ElseIf VB.Strings.Left(Variable, 12) = "VACOrdinaria" Then
                    If VB.Strings.Left(Variable, 13) <> "VACOrdinaria[" Or VB.Strings.Right(Variable, 1) <> "]" Or VB.Strings.InStr(Variable, ";") = Nothing Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                ElseIf VB.Strings.Left(Variable, 15) = "VACProporcional" Then
                    If VB.Strings.Left(Variable, 16) <> "VACProporcional[" Or VB.Strings.Right(Variable, 1) <> "]" Or VB.Strings.InStr(Variable, ";") = Nothing Then
                        System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & Variable, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                ElseIf (VB.Strings.Left(Variable, 11) = "FechaActual" And (VB.Strings.Len(Variable) = 11 Or VB.Strings.Len(Variable) = 23)) Or (VB.Strings.Left(Variable, 10) = "TotalBruto" And (VB.Strings.Len(Variable) = 10 Or VB.Strings.Len(Variable) = 22)) Or _
                    (VB.Strings.Left(Variable, 14) = "TotalAdicional" And (VB.Strings.Len(Variable) = 14 Or VB.Strings.Len(Variable) = 26)) Or _
                    (VB.Strings.Left(Variable, 10) = "Antigüedad" And (VB.Strings.Len(Variable) = 10 Or VB.Strings.Len(Variable) = 22)) Or _
                    (VB.Strings.Left(Variable, 14) = "TotalDeduccion" And (VB.Strings.Len(Variable) = 14 Or VB.Strings.Len(Variable) = 26)) Or _
                    (VB.Strings.Left(Variable, 14) = "TotalInvisible" And (VB.Strings.Len(Variable) = 14 Or VB.Strings.Len(Variable) = 26)) Or _
                    (VB.Strings.Left(Variable, 9) = "TotalNeto" And (VB.Strings.Len(Variable) = 9 Or VB.Strings.Len(Variable) = 21)) Then
                    ' The condition above admits each built-in name either bare or followed by
                    ' exactly 12 more characters, such as FechaActual at length 11 or 23; other
                    ' lengths fall to the concept list lookup. A bracketed index must end in ] and
                    ' have / at length -5 and -8.
                    If VB.Strings.InStr(Variable, "[") <> Nothing Then
                        If Not (VB.Strings.Right(Variable, 1) = "]" And VB.Strings.Mid(Variable, VB.Strings.Len(Variable) - 5, 1) = "/" And VB.Strings.Mid(Variable, VB.Strings.Len(Variable) - 8, 1) = "/") Then
                            System.Windows.Forms.MessageBox.Show("Uno de los índices de variables ingresados no es válido.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                            Cancelar = True
                            Exit Sub
                        End If
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                Else
                    ' Any other quoted text must equal an item of the concept list exactly, so
                    ' unknown names and quoted numbers are refused.
                    Codigo = False
                    For Control = 0 To ControlListaConcepto.Items.Count - 1
                        If ControlListaConcepto.Items(Control) = Variable Then
                            Codigo = True
                            Exit For
                        End If
                    Next
                    If Codigo = False Then
                        System.Windows.Forms.MessageBox.Show("Una de las variables, números, o caracteres ingresados no es válido.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                    FormulaValor = VB.Strings.Left(FormulaValor, Inicio - 1) & "32" & VB.Strings.Right(FormulaValor, VB.Strings.Len(FormulaValor) - Fin)
                End If
                Contador = Contador + 1
                ' Caps the loop at 500 passes, so a formula whose tokens keep reappearing stops
                ' here with Cancelar set instead of looping forever.
                If Contador >= 500 Then
                    System.Windows.Forms.MessageBox.Show("La sintaxis de la ecuación no puede interpretarse.  Error : La estructura Do:Loop es indefinida.", "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
                    Cancelar = True
                    Exit Do
                End If
            Loop
        Catch ex As Exception
            ' Runtime errors from the string functions, such as a negative Mid length, end up here
            ' as a syntax message that includes the exception text.
            System.Windows.Forms.MessageBox.Show("No es válida la sintaxis de la ecuación : " & FormulaValor & vbCrLf & vbCrLf & ex.Message, "TelteRix LanbeRen 2010", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Cancelar = True
        End Try
    End Sub

    ''' <summary>
    ''' Cancelar is reset at entry, so after the call it reflects only this formula.
    ''' </summary>
    Public Sub SubComputoFormula(ByRef Formula As String, ByRef ListaConcepto As System.Windows.Forms.ListBox)

        Cancelar = False
        Dim cadena2 As String = Formula, cadena3 As String = Formula
        ' Commas are replaced by periods one at a time, including commas inside quoted names, so
        ' 2,5*"Sueldo" becomes 2.5*"Sueldo". Formula itself is not changed, and with no comma
        ' cadena3 keeps the formula as given.
        Dim encontro As Short = VB.Strings.InStr(1, cadena2, ",")
        Do While encontro <> 0
            cadena3 = VB.Strings.Left(cadena2, encontro - 1) & "." & VB.Strings.Right(cadena2, VB.Strings.Len(cadena2) - encontro)
            cadena2 = cadena3
            encontro = VB.Strings.InStr(1, cadena2, ",")
        Loop

        ' A formula that contains #SI[ goes to SubRecursivoCondicional instead of the direct
        ' check.
        If VB.Strings.InStr(cadena3, "#SI[") <> Nothing Then
            Call SubRecursivoCondicional(cadena3, ListaConcepto)
        Else
            Call SubEvaluacionFormula(ListaConcepto, cadena3)
        End If

    End Sub

End Module
