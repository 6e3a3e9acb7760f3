' Works with formula strings and the employee concept tables. Conditional formulas of the form
' #SI[condition;true;false] are split and each part is checked. Arithmetic expressions are
' evaluated by rewriting the string until only a number is left. Table rows are added or deleted
' through OleDb adapters. SubInterpreteEcuacion finds the innermost bracket pair, has
' SubCalculoSigno reduce it one operator class at a time, removes the brackets and rescans, then
' reduces the whole string the same way. Errors are reported with message boxes and through the
' shared Cancelar flag, which callers test after each step; ExpresionAccessOriginal, set by
' SubInterpreteEcuacion before it calls SubCalculoSigno, is the text quoted in SubCalculoSigno's
' messages.
Partial Module Operacion

    ''' <summary>
    ''' Expects Formula to start with the four characters #SI[ and end with ], so the condition
    ''' begins at position 5 and runs to the first ";". The true and false parts are both passed on
    ''' whatever the condition gives, so every branch is checked rather than one chosen. Example
    ''' "#SI[a&gt;1;2;3]": the condition is "a&gt;1", Hasta = 3 + 6 = 9, the separator is found at
    ''' 10, the true part is "2" and the false part is "3".
    ''' </summary>
    Private Sub SubRecursivoCondicional(ByRef Formula As String, ByRef ListaConcepto As ListBox)
        Try
            Dim Hasta As Short
            Dim FormulaParcial As String
            FormulaParcial = Mid(Formula, 5, InStr(Formula, ";") - 5)

            Call SubEvaluacionFormulaCondicional(ListaConcepto, FormulaParcial)
            ' The condition occupies positions 5 to 4 + its length and its ";" sits at 5 + length,
            ' so Hasta is the first position after that ";".
            Hasta = FormulaParcial.Length + 6
            ' The true part ends at the next ";" outside brackets, so it may hold a conditional.
            FormulaParcial = Mid(Formula, Hasta, BuscarSeparador(Formula, Hasta) - Hasta) 'Si es la parte verdadera de la condicional

            ' A part containing #SI[ anywhere is handed back to this routine as a whole
            ' conditional; otherwise it is checked as a plain formula.
            If InStr(FormulaParcial, "#SI[") <> 0 Then
                Call SubRecursivoCondicional(FormulaParcial, ListaConcepto)
            Else
                Call SubEvaluacionFormula(ListaConcepto, FormulaParcial)
            End If

            ' Starts just after the separator and takes one character less than the rest of the
            ' string, which leaves out the closing ] of this conditional; in the example it starts
            ' at 9 + 1 + 1 = 11 with length 12 - 9 - 1 - 1 = 1.
            FormulaParcial = Mid(Formula, Hasta + Len(FormulaParcial) + 1, Len(Formula) - Hasta - Len(FormulaParcial) - 1) 'Si es la parte falsa de la condicional

            If InStr(FormulaParcial, "#SI[") <> 0 Then
                Call SubRecursivoCondicional(FormulaParcial, ListaConcepto)
            Else
                Call SubEvaluacionFormula(ListaConcepto, FormulaParcial)
            End If
        Catch ex As Exception
            ' Any exception lands here, including the one Mid raises when BuscarSeparador returns
            ' 0 and the computed length turns negative; Cancelar then stops the caller.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
        End Try
    End Sub

    Function BuscarSeparador(ByVal Formula As String, ByVal Inicio As Integer) As Integer
        'Devuelve la posicion del ";" del mismo nivel, saltando los condicionales anidados.
        Dim Nivel As Integer = 0
        ' Positions are 1-based as for Mid, and the depth starts at zero at Inicio, so Inicio must
        ' lie outside any bracket of the part searched. Example: in "#SI[x>1;#SI[y>2;1;2];3]" from
        ' 9, the ";" at 16 and 18 are at depth 1 and skipped, and 21 is returned.
        For i As Integer = Inicio To Len(Formula)
            Select Case Mid(Formula, i, 1)
                Case "["
                    Nivel += 1
                Case "]"
                    Nivel -= 1
                Case ";"
                    If Nivel = 0 Then Return i
            End Select
        Next
        Return 0
    End Function

    Private Sub SubEvaluacionFormulaCondicional(ByRef ListaConcepto As ListBox, ByVal FormulaValor As String)
        ' A condition needs at least one of <, > or =; an empty one fails this test too.
        ' SubCalculoEcuacionCondicional runs only if SubVerificarVariableFuncion left Cancelar
        ' False; otherwise the syntax message is shown and Cancelar stays set.
        If InStr(FormulaValor, "<") <> 0 Or InStr(FormulaValor, ">") <> 0 Or InStr(FormulaValor, "=") <> 0 Then
            Call SubVerificarVariableFuncion(ListaConcepto, FormulaValor)

            If Not Cancelar Then
                Call SubCalculoEcuacionCondicional(FormulaValor, False)
            Else
                MessageBox.Show("No es válida la sintaxis de la ecuación : " & FormulaValor, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Else
            MessageBox.Show("No tiene ""operadores lógicos"" la expresión condicional, o es nula. Expresión : " & vbNewLine & FormulaValor, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
        End If
    End Sub

    ''' <summary>
    ''' Marks every row as Deleted and sends the deletions to the database through the adapter. On
    ''' an error only a message is shown; Cancelar is not changed.
    ''' </summary>
    Public Sub SubEliminarSueldo(ByRef TTblEliminar As DataTable, ByRef BDTblEliminar As OleDb.OleDbDataAdapter)
        Dim TFilVaciar As DataRow
        Try

            For Ciclo = 0 To TTblEliminar.Rows.Count - 1
                ' Rows loaded from the database stay in Rows after Delete, only marked Deleted, so
                ' the index walk reaches each of them.
                TFilVaciar = TTblEliminar.Rows(Ciclo)
                TFilVaciar.Delete()
            Next

            ' Update issues the deletes; AcceptChanges then drops the deleted rows from the
            ' in-memory table.
            BDTblEliminar.Update(TTblEliminar)
            TTblEliminar.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Links one concept to every employee: for each row of TTbl4 a row is added to TTbl5 with the
    ''' employer from the first row of TTbl6, category Sin Categoría and the given order, type,
    ''' value and flag. The three SubAbrirTblBD calls come first because the loop reads the tables
    ''' they open. Cancelar is cleared at the start because the loop tests it after each DoEvents,
    ''' which lets window events run while the loop is busy.
    ''' </summary>
    Public Sub SubConceptoAutomatico(ByRef Tipo As String, ByRef NombreConcepto As String, ByRef Valor As String, ByRef AdicionalAlternativo As Boolean, ByRef Orden As Integer)
        Dim Estado As New Estado, EmpleadoSinConcepto As String
        Dim TFil5Nuevo As DataRow, TFil4 As DataRow, TFil6 As DataRow

        Try
            EmpleadoSinConcepto = ""
            Cancelar = False
            Call SubAbrirTblBD4("SELECT * FROM SEmpleados")
            Call SubAbrirTblBD5("SELECT * FROM SEmpleadosConceptos")
            Call SubAbrirTblBD6("SELECT * FROM Empresa")
            Estado.Show()
            Application.DoEvents()
            Estado.EqtEstado.Text = "Adjudicando conceptos.."
            ' An empty Empresa table makes Rows(0) throw, which the outer Catch reports before any
            ' row is added.
            TFil6 = TTbl6.Rows(0)

            For Ciclo = 0 To TTbl4.Rows.Count - 1
                TFil4 = TTbl4.Rows(CInt(Ciclo)) ' Lo busco en la tabla de empleados
                Estado.EqtNombre.Text = TFil4("Legajo").ToString & Space(2) & TFil4("Apellido").ToString & " " & TFil4("Nombre").ToString
                TFil5Nuevo = TTbl5.NewRow ' Lo inserta.
                TFil5Nuevo("Empleador") = TFil6("Empleador").ToString
                TFil5Nuevo("Legajo") = TFil4("Legajo").ToString
                TFil5Nuevo("Orden") = Orden
                TFil5Nuevo("Concepto") = NombreConcepto
                TFil5Nuevo("Categoria") = "Sin Categoría"
                TFil5Nuevo("Tipo") = Tipo
                TFil5Nuevo("Valor") = Valor
                TFil5Nuevo("Alternativo") = AdicionalAlternativo
                TTbl5.Rows.Add(TFil5Nuevo)

                ' Saving after each row means a cancellation keeps the rows already written for
                ' earlier employees. An employee who already has the concept is named in the message below.
                Try
                    BDTbl5.Update(TTbl5)
                    TTbl5.AcceptChanges()
                Catch
                    ' RejectChanges removes the row just added, since it was never accepted, so
                    ' TTbl5 holds only saved rows before the next employee.
                    TTbl5.RejectChanges()
                    ' Each name is added with a leading " - "; two failures give " - A - B", and
                    ' Substring(3) below turns that into "A - B".
                    EmpleadoSinConcepto = EmpleadoSinConcepto & " - " & Estado.EqtNombre.Text
                End Try
                Application.DoEvents()
                ' Cancelling closes the window and leaves before the summary message, so failures
                ' found so far are not listed.
                If Cancelar Then
                    Estado.Close()
                    Exit Sub
                End If

            Next
            Estado.Close()

            If EmpleadoSinConcepto <> "" Then
                ' Style 16 shows the critical icon.
                MsgBox("El concepto no pudo ser enlazado en los siguientes empleados :   " & EmpleadoSinConcepto.Substring(3), 16)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Estado.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the form modally after clearing Cancelar; the text box receives GlbEcuacionModificada
    ''' only if the form leaves Cancelar False, so the form reports a cancel through Cancelar and
    ''' its result through GlbEcuacionModificada.
    ''' </summary>
    Public Sub SubLlamarEFormula(ByRef ControlTex As TextBox, ByVal frmVentana As System.Windows.Forms.Form)
        Cancelar = False
        frmVentana.ShowDialog()
        If Not Cancelar Then ControlTex.Text = GlbEcuacionModificada
    End Sub

    ''' <summary>
    ''' Evaluates an expression of numbers, the four operators and round brackets by rewriting
    ''' ExpresionAccess in place, so the caller's string ends as the text of the result and
    ''' ResultadoFormula gets its Val. Worked example "2*(3+4)": the pair at 3 and 7 is reduced to
    ''' "2*(7)", the brackets are removed to give "2*7", and the whole-string pass gives "14". On
    ''' any error it shows a message, sets Cancelar and returns with the string partly reduced.
    ''' </summary>
    Public Sub SubInterpreteEcuacion(ByRef ExpresionAccess As String, Optional ByRef ResultadoFormula As Double = 0)
        Dim Apertura As Integer, Cierre As Integer, ResultadoParcial As Single
        Dim SignoActual As String
        SignoActual = ""
        Ciclo = 1
        ExpresionAccessOriginal = ExpresionAccess

        If InStr(ExpresionAccess, " ") <> 0 Then
            MessageBox.Show("Existen espacios en blanco en la ecuación : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
            Exit Sub
        End If

        If InStr(ExpresionAccess, "[") <> 0 Or InStr(ExpresionAccess, "]") <> 0 Then
            MessageBox.Show("Todos los separadores deben ser paréntesis en la ecuación : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
            Exit Sub
        End If

        ExpresionAccessOriginal = ExpresionAccess
        Ciclo = 1 'Inicio la cuenta en "1" porque verifico si existe un signo, en "1-1" el signo menos no es generador de error porque no afecta a otro valor

        While Ciclo <= Len(ExpresionAccess)

            ' Each "(" overwrites Apertura, so at the first ")" Apertura holds the nearest "(" to
            ' its left and the pair encloses no other bracket.
            If Mid(ExpresionAccess, Ciclo, 1) = "(" Then
                Apertura = Ciclo
            End If

            If Mid(ExpresionAccess, Ciclo, 1) = ")" Then
                Cierre = Ciclo
                If Apertura = 0 Then
                    MessageBox.Show("Hay un paréntesis de cierre de mas, o falta uno inicial en : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Cancelar = True
                    Exit Sub
                End If

                For OrdenSigno = 1 To 4 'Ej: "9-(2)-5+c". Para ejecutar en orden, primero se ejecuta cualquier división, luego las multiplicaciones, etc.
                    Select Case OrdenSigno
                        Case 1
                            SignoActual = "/"
                        Case 2
                            SignoActual = "*"
                        Case 3
                            SignoActual = "-"
                        Case 4
                            SignoActual = "+"
                    End Select

                    ' Cierre is passed by reference and comes back moved by the change in length,
                    ' so it still points at the ")" once the contents shrink, e.g. from 7 to 5 for
                    ' "2*(3+4)".
                    Call SubCalculoSigno(ExpresionAccess, SignoActual, Apertura, Cierre, ResultadoParcial)

                    If Cancelar Then
                        ' Each place in SubCalculoSigno that sets Cancelar shows its own message
                        ' first; this one adds the expression as reduced so far.
                        MessageBox.Show("No es válida la sintaxis de la ecuación : " & ExpresionAccess, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                Next

                If Apertura <> 1 Then
                    ' A digit, "," or "." (ASCII 48 to 57, 44, 46) right before "(" or right after
                    ' ")" means two values meet with no operator, as in "2(3)" or "(3)4".
                    If (Asc(Mid(ExpresionAccess, Apertura - 1, 1)) >= 48 And Asc(Mid(ExpresionAccess, Apertura - 1, 1)) <= 57) Or (Asc(Mid(ExpresionAccess, Apertura - 1, 1)) = 44) Or (Asc(Mid(ExpresionAccess, Apertura - 1, 1)) = 46) Then
                        MessageBox.Show("Falta un signo aritmético en : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                End If

                If Cierre < Len(ExpresionAccess) Then
                    If (Asc(Mid(ExpresionAccess, Cierre + 1, 1)) >= 48 And Asc(Mid(ExpresionAccess, Cierre + 1, 1)) <= 57) Or (Asc(Mid(ExpresionAccess, Cierre + 1, 1)) = 44) Or (Asc(Mid(ExpresionAccess, Cierre + 1, 1)) = 46) Then
                        MessageBox.Show("Falta un signo aritmético en : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Cancelar = True
                        Exit Sub
                    End If
                End If

                ' Substring is 0-based, so index Apertura - 1 is the "(". Removing it shifts
                ' everything after it left by one, hence Cierre - 1 below before the ")" is
                ' removed.
                If Apertura = 1 Then
                    ExpresionAccess = ExpresionAccess.Substring(1, Len(ExpresionAccess) - 1)
                Else
                    ExpresionAccess = ExpresionAccess.Substring(0, Apertura - 1) & ExpresionAccess.Substring(Apertura, Len(ExpresionAccess) - Apertura)
                End If

                Cierre = Cierre - 1

                If Cierre = Len(ExpresionAccess) Then
                    ExpresionAccess = ExpresionAccess.Substring(0, Cierre - 1)
                Else
                    ExpresionAccess = ExpresionAccess.Substring(0, Cierre - 1) & ExpresionAccess.Substring(Cierre, Len(ExpresionAccess) - Cierre)
                End If

                If Apertura <> 1 Then
                    ' Unwrapping a negative result right after a minus leaves "--", which becomes
                    ' "+": "5-(-3)" gives "5--3" and then "5+3", and at the start "-(-3)" gives
                    ' "--3" and then "3".
                    If Mid(ExpresionAccess, Apertura, 1) = "-" And Mid(ExpresionAccess, Apertura - 1, 1) = "-" Then
                        If Apertura = 2 Then
                            ExpresionAccess = ExpresionAccess.Substring(2, Len(ExpresionAccess) - 2)
                        Else
                            ExpresionAccess = ExpresionAccess.Substring(0, Apertura - 2) & "+" & ExpresionAccess.Substring(Apertura, Len(ExpresionAccess) - Apertura)
                        End If
                    End If
                End If

                ' With Ciclo at 0 the increment below restarts the scan at 1 on the shortened
                ' string.
                Ciclo = 0
                Apertura = 0
            End If

            Ciclo = Ciclo + 1
        End While

        ' Apertura is non-zero here only when the last full scan met a "(" with no ")" after it.
        If Apertura <> 0 Then
            MessageBox.Show("Hay un paréntesis de apertura de mas, o falta uno final en : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
            Exit Sub
        End If

        'Ahora ejecuta las operaciones nuevamente pero en todo el contexto
        For OrdenSigno = 1 To 4 'Ej: "9-(2)-5+c". Para ejecutar en orden, primero se ejecuta cualquier división, luego las multiplicaciones, etc.
            Select Case OrdenSigno
                Case 1
                    SignoActual = "/"
                Case 2
                    SignoActual = "*"
                Case 3
                    SignoActual = "-"
                Case 4
                    SignoActual = "+"
            End Select

            ' The string now has no brackets and is reduced as one range from 1 to its length.
            Call SubCalculoSigno(ExpresionAccess, SignoActual, 1, Len(ExpresionAccess), ResultadoParcial)

            If Cancelar Then
                MessageBox.Show("No es válida la sintaxis de la ecuación : " & ExpresionAccess, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
        Next

        ' Str writes "." as the decimal separator, which is also what Val reads.
        ResultadoFormula = Val(ExpresionAccess)
    End Sub

    ''' <summary>
    ''' Applies every occurrence of one operator between Apertura and Cierre, leftmost first. It
    ''' finds the operator, reads the numbers to its right and left, puts the result in their place,
    ''' moves Cierre by the change in length and rescans from Apertura. The loop ends when a scan
    ''' reaches Cierre without a match, or on an error, which sets Cancelar.
    ''' </summary>
    Private Sub SubCalculoSigno(ByRef ExpresionAccess As String, ByRef Signo As String, ByRef Apertura As Integer, ByRef Cierre As Integer, ByRef ResultadoParcial As Single)
        Dim Condicional As Integer
        Dim FlgSaldra As Boolean, CierreExpresion As Int32

        Condicional = Apertura
        While Condicional <= Cierre 'Ej: "9-(2)-5+c", busca la primer coincidencia.

            If Condicional = 1 Then
                CierreExpresion = Condicional
            Else
                CierreExpresion = Condicional - 1
            End If

            ' The empty Then skips a sign minus: one at Apertura, or one whose left neighbour is
            ' "(", "/", "*", "-" or "+", such as the "-" in "2*-3". CierreExpresion is that left
            ' neighbour, held at 1 at the string start.
            If Mid(ExpresionAccess, Condicional, 1) = "-" And
            (Condicional = Apertura Or (Mid(ExpresionAccess, CierreExpresion, 1) = "(" Or
            Mid(ExpresionAccess, CierreExpresion, 1) = "/" Or Mid(ExpresionAccess, CierreExpresion, 1) = "*" Or
            Mid(ExpresionAccess, CierreExpresion, 1) = "-" Or Mid(ExpresionAccess, CierreExpresion, 1) = "+") And
            CierreExpresion <> Condicional) Then

            Else
                If Mid(ExpresionAccess, Condicional, 1) = Signo Then 'Si coincide con el signo pedido

                    ' "/", "*" and "+" may not stand at position 1 or at Cierre. A "-" at position
                    ' 1 is always a sign by the test above, and one at Cierre fails after the loop
                    ' below because no right operand is read.
                    If Signo <> "-" Then ' Si el signo NO es menos "-", sino al ser lo primero una expresión, tomo al signo como negativo-
                        If Condicional = 1 Or Condicional = Cierre Then
                            MessageBox.Show("Hay un signo aritmético mal posicionado : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Cancelar = True
                            Exit While
                        End If
                    End If

                    ' No "/", "*" or "+" may touch the operator on either side; a "-" right after
                    ' it is read as the sign of the right number.
                    If Mid(ExpresionAccess, Condicional + 1, 1) = "/" Or Mid(ExpresionAccess, Condicional + 1, 1) = "*" Or Mid(ExpresionAccess, Condicional + 1, 1) = "+" _
                        Or Mid(ExpresionAccess, Condicional - 1, 1) = "/" Or Mid(ExpresionAccess, Condicional - 1, 1) = "*" Or Mid(ExpresionAccess, Condicional - 1, 1) = "+" Then
                        MessageBox.Show("Hay un signo aritmético mal posicionado : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Cancelar = True
                        Exit While
                    End If

                    ' The right operand is made of digits, "," and ".", plus a "-" directly after
                    ' an operator; the first other character, or Cierre, ends it.
                    For I = Condicional + 1 To Cierre
                        Dim Hasta As Integer
                        Hasta = I - 1

                        If Not ((Asc(Mid(ExpresionAccess, I, 1)) >= 48 And Asc(Mid(ExpresionAccess, I, 1)) <= 57) Or (Asc(Mid(ExpresionAccess, I, 1)) = 44) Or (Asc(Mid(ExpresionAccess, I, 1)) = 46)) And
                        Not ((Mid(ExpresionAccess, I, 1) = "-" And (Mid(ExpresionAccess, Hasta, 1) = "/" Or Mid(ExpresionAccess, Hasta, 1) = "*" Or Mid(ExpresionAccess, Hasta, 1) = "-" Or Mid(ExpresionAccess, Hasta, 1) = "+") And I <> Hasta)) Or I = Cierre Then

                            Dim ResultadoExponente As Single, ResultadoBase As Single
                            ' The length includes the stopping character; Val stops at the first
                            ' character that is not part of a number, so Val("4)") gives 4.
                            ResultadoBase = Val(Mid(ExpresionAccess, Condicional + 1, I - Condicional))

                            ' Scans left for the start of the left operand; a "-" belongs to it
                            ' only when it follows "(" or stands at position 1.
                            For I2 = Condicional - 1 To Apertura Step -1

                                If I2 = 1 Then
                                    CierreExpresion = I2
                                Else
                                    CierreExpresion = I2 - 1
                                End If

                                If Not ((Asc(Mid(ExpresionAccess, I2, 1)) >= 48 And Asc(Mid(ExpresionAccess, I2, 1)) <= 57) Or (Asc(Mid(ExpresionAccess, I2, 1)) = 44) Or (Asc(Mid(ExpresionAccess, I2, 1)) = 46)) And
                                    Not ((Mid(ExpresionAccess, I2, 1) = "-" And (Mid(ExpresionAccess, CierreExpresion, 1) = "(" And I2 <> CierreExpresion Or I2 = 1))) Or I2 = Apertura Then

                                    ' If the scan stopped at Apertura on a character of the
                                    ' number, the number starts at I2, otherwise just after it.
                                    If ((Asc(Mid(ExpresionAccess, I2, 1)) >= 48 And Asc(Mid(ExpresionAccess, I2, 1)) <= 57) Or (Asc(Mid(ExpresionAccess, I2, 1)) = 44) Or (Asc(Mid(ExpresionAccess, I2, 1)) = 46) Or
                                    (Mid(ExpresionAccess, I2, 1) = "-" And (Mid(ExpresionAccess, CierreExpresion, 1) = "(" And I2 <> CierreExpresion Or I2 = 1))) And I2 = Apertura Then
                                        ResultadoExponente = Val(Mid(ExpresionAccess, I2, Condicional - I2))
                                    Else
                                        ResultadoExponente = Val(Mid(ExpresionAccess, I2 + 1, Condicional - I2))
                                    End If

                                    Select Case Signo
                                        Case "/"
                                            ' Int rounds down, so results are cut to six decimals
                                            ' toward minus infinity: 1/3 gives 0.333333 and -1/3
                                            ' gives -0.333334.
                                            ResultadoParcial = Int(ResultadoExponente / ResultadoBase * 1000000) / 1000000

                                        Case "*"
                                            ResultadoParcial = Int(ResultadoExponente * ResultadoBase * 1000000) / 1000000

                                        Case "-"
                                            ResultadoParcial = Int((ResultadoExponente - ResultadoBase) * 1000000) / 1000000

                                        Case "+"
                                            ResultadoParcial = Int((ResultadoExponente + ResultadoBase) * 1000000) / 1000000
                                    End Select

                                    Dim LargoExpresion As Int32

                                    LargoExpresion = Len(ExpresionAccess)

                                    ' The branches depend on whether the operation reaches the
                                    ' range end and the range start. Inside brackets those ends
                                    ' are ")" and "(", which are not numeric, so only the last
                                    ' branch applies there; the others serve the whole-string
                                    ' pass. Substring(0, I2) keeps the character before the left
                                    ' operand and Substring(I - 1) keeps the one after the right
                                    ' operand.
                                    If I = Cierre And (Asc(Mid(ExpresionAccess, I, 1)) >= 48 And Asc(Mid(ExpresionAccess, I, 1)) <= 57 Or Asc(Mid(ExpresionAccess, I, 1)) = 44 Or Asc(Mid(ExpresionAccess, I, 1)) = 46) And (I2 = Apertura And (Asc(Mid(ExpresionAccess, I2, 1)) >= 48 And Asc(Mid(ExpresionAccess, I2, 1)) <= 57 Or Asc(Mid(ExpresionAccess, I2, 1)) = 44 Or Asc(Mid(ExpresionAccess, I2, 1)) = 46 Or Mid(ExpresionAccess, I2, 1) = "-" And (Mid(ExpresionAccess, CierreExpresion, 1) = "(" And I2 <> CierreExpresion Or I2 = 1))) Then
                                        ExpresionAccess = Trim(Str(ResultadoParcial))
                                    ElseIf I = Cierre And (Asc(Mid(ExpresionAccess, I, 1)) >= 48 And Asc(Mid(ExpresionAccess, I, 1)) <= 57 Or Asc(Mid(ExpresionAccess, I, 1)) = 44 Or Asc(Mid(ExpresionAccess, I, 1)) = 46) Then
                                        ExpresionAccess = ExpresionAccess.Substring(0, I2) & Trim(Str(ResultadoParcial))
                                    ElseIf I2 = Apertura And (Asc(Mid(ExpresionAccess, I2, 1)) >= 48 And Asc(Mid(ExpresionAccess, I2, 1)) <= 57 Or Asc(Mid(ExpresionAccess, I2, 1)) = 44 Or Asc(Mid(ExpresionAccess, I2, 1)) = 46 Or Mid(ExpresionAccess, I2, 1) = "-" And (Mid(ExpresionAccess, CierreExpresion, 1) = "(" And I2 <> CierreExpresion Or I2 = 1)) Then
                                        ExpresionAccess = Trim(Str(ResultadoParcial)) & ExpresionAccess.Substring(I - 1, LargoExpresion - I + 1)
                                    Else
                                        ExpresionAccess = ExpresionAccess.Substring(0, I2) & Trim(Str(ResultadoParcial)) & ExpresionAccess.Substring(I - 1, LargoExpresion - I + 1)
                                    End If

                                    ' Keeps Cierre on the same closing character: "2*(3+4)"
                                    ' becoming "2*(7)" moves it from 7 to 7 - 7 + 5 = 5.
                                    Cierre = Cierre - LargoExpresion + Len(ExpresionAccess)

                                    FlgSaldra = True

                                    Exit For 'Salir del "For" para volver a buscar la 1er coincidencia del signo
                                End If

                            Next I2

                            If FlgSaldra Then
                                Exit For
                            Else
                                MessageBox.Show("No es válida la sintaxis de la ecuación : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                                Cancelar = True
                                Exit Sub
                            End If

                        End If
                    Next I

                    ' Reached when no right operand was read, as for the trailing "-" in "5-".
                    If Not FlgSaldra Then
                        MessageBox.Show("No es válida la sintaxis de la ecuación : " & ExpresionAccessOriginal, "Error en ecuación", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Cancelar = True
                        Exit While
                    End If
                End If
            End If

            If FlgSaldra Then
                FlgSaldra = False
                ' Together with the increment below this restarts the scan at Apertura, so the
                ' next occurrence handled is again the leftmost.
                Condicional = Apertura - 1
            Else
                If Condicional >= Cierre Then Exit While
            End If

            Condicional = Condicional + 1
        End While
    End Sub

End Module
