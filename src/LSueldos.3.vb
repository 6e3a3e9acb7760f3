' Builds a fixed-width payroll report by appending text to the shared InformacionImpresion string,
' one row of TTblSueldo at a time at index Ciclo. Header routines compare a ByRef group key,
' either the payroll name or the cost center, with the current row. When the key changes they
' write a heading and store the new key. SubImpresionConcepto writes the concept line and, for FM
' and FH rows, adds the multiplier to each ByRef running sum it receives. Footer routines look
' ahead to row Ciclo + 1 and, when the employee, payroll or cost center is about to change, print
' the matching total and reset its sums, so for each row they must run after the concept has been
' added. OpnSueldo chooses between two layouts, and ChcTotal and ChcDescripcion add detail blocks
' read through SubAbrirTblBDSueldo3 into TTblSueldo3.
Partial Friend Class LSueldos
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' All figures end on fixed columns. Orden is right-aligned in 30 characters, and 3 spaces, the
    ''' two-letter type and 3 more spaces reach column 38. Padding of 45, or 33 plus 12, then puts
    ''' the result at column 83 and the multiplier at column 71, matching the total lines below.
    ''' Rows of any other type write nothing. When SumaCentroMultiplicador is omitted, Visual Basic
    ''' passes a temporary for the optional ByRef argument, so that addition is discarded.
    ''' </summary>
    Private Sub SubImpresionConcepto(ByRef SumaEmpleadoMultiplicador As Single, ByRef SumaSueldoMultiplicador As Single, ByRef SumaTotalMultiplicador As Single, Optional ByRef SumaCentroMultiplicador As Single = 0)
        Dim RowSueldo As DataRow = TTblSueldo.Rows(Ciclo)
        Select Case RowSueldo("Tipo").ToString
            Case "FA"
                ' For Orden "12", concept "Basico" and a result formatted as "1,234.50", the line
                ' gets Space(28) before the order and Space(45 - 6 - 8) = Space(31) before the
                ' amount. Space raises an ArgumentException if the concept and amount together
                ' exceed 45 characters.
                InformacionImpresion &= Space(30 - Len(RowSueldo("Orden").ToString)) & RowSueldo("Orden").ToString & Space(3) & RowSueldo("Tipo").ToString & Space(3) & RowSueldo("Concepto").ToString & _
                Space(45 - Len(RowSueldo("Concepto").ToString) - Len(FormatNumber(RowSueldo("Resultado").ToString, 2))) & FormatNumber(RowSueldo("Resultado").ToString, 2) & vbCrLf & vbTab

            Case "FF"
                InformacionImpresion &= Space(30 - Len(RowSueldo("Orden").ToString)) & RowSueldo("Orden").ToString & Space(3) & RowSueldo("Tipo").ToString & Space(3) & RowSueldo("Concepto").ToString & _
                Space(45 - Len(RowSueldo("Concepto").ToString) - Len(FormatNumber(RowSueldo("Resultado").ToString, 2))) & FormatNumber(RowSueldo("Resultado").ToString, 2) & vbCrLf & vbTab

            Case "FM", "FH"
                ' CSng converts the cell's text, so an empty or non-numeric Multiplicador raises
                ' an exception here, before the line is written, and nothing in this method
                ' catches it.
                SumaEmpleadoMultiplicador += CSng(RowSueldo("Multiplicador").ToString)
                SumaCentroMultiplicador += CSng(RowSueldo("Multiplicador").ToString)
                SumaSueldoMultiplicador += CSng(RowSueldo("Multiplicador").ToString)
                SumaTotalMultiplicador += CSng(RowSueldo("Multiplicador").ToString)
                ' The multiplier is right-aligned within 33 characters after the concept and the
                ' result within the next 12, so both end on the same columns as the footer totals.
                InformacionImpresion &= Space(30 - Len(RowSueldo("Orden").ToString)) & RowSueldo("Orden").ToString & Space(3) & RowSueldo("Tipo").ToString & Space(3) & RowSueldo("Concepto").ToString & _
                Space(33 - Len(RowSueldo("Concepto").ToString) - Len(FormatNumber(RowSueldo("Multiplicador").ToString, 2))) & FormatNumber(RowSueldo("Multiplicador").ToString, 2) & _
                Space(12 - Len(FormatNumber(RowSueldo("Resultado").ToString, 2))) & FormatNumber(RowSueldo("Resultado").ToString, 2) & vbCrLf & vbTab

            Case "FD"
                InformacionImpresion &= Space(30 - Len(RowSueldo("Orden").ToString)) & RowSueldo("Orden").ToString & Space(3) & RowSueldo("Tipo").ToString & Space(3) & RowSueldo("Concepto").ToString & _
                Space(45 - Len(RowSueldo("Concepto").ToString) - Len(FormatNumber(RowSueldo("Resultado").ToString, 2))) & FormatNumber(RowSueldo("Resultado").ToString, 2) & vbCrLf & vbTab
        End Select
    End Sub

    Private Sub SubUltimaLineaEmpleado(ByRef SumaEmpleadoMultiplicador As Single, ByRef SumaEmpleadoResultado As Single, ByVal SueldoActual As String, ByVal EmpleadoActual As String, ByRef SumaSueldoMultiplicador As Single, ByRef SumaSueldoResultado As Single)
        Try
            ' Looks ahead one row. On the last row Rows(Ciclo + 1) throws, the empty Catch
            ' swallows it, and this method writes no employee total.
            Dim RowSueldo As DataRow = TTblSueldo.Rows(Ciclo + 1)
            If OpnSueldo.Checked = True Then
                ' The key is rebuilt as legajo, three spaces and surname, so EmpleadoActual must
                ' be built the same way or every row looks like a change of employee.
                If EmpleadoActual <> RowSueldo("Legajo").ToString & Space(3) & RowSueldo("Apellido").ToString Then
                    InformacionImpresion &= "    _____________________________________________________________________________________________" & vbCrLf & vbTab
                    ' The two labels take 33 characters besides the names, and 38 minus the name
                    ' and multiplier lengths makes the multiplier end on column 71, with the
                    ' result 12 columns further on.
                    InformacionImpresion &= "  Total del Empleado " & EmpleadoActual & " del sueldo " & SueldoActual & Space(38 - Len(SueldoActual) - Len(EmpleadoActual) - Len(FormatNumber(SumaEmpleadoMultiplicador, 2))) & _
                                           FormatNumber(SumaEmpleadoMultiplicador, 2) & Space(12 - Len(FormatNumber(SumaEmpleadoResultado))) & FormatNumber(SumaEmpleadoResultado, 2) & vbCrLf & vbTab
                    If ChcTotal.Checked = True Then
                        ' InStr gives the 1-based start of the three spaces and Left keeps that
                        ' many characters, so "125   Perez" yields "125 ", the legajo with one
                        ' trailing space, for the query.
                        SubAbrirTblBDSueldo3("SELECT * FROM Resultado WHERE Legajo = " & Strings.Left(EmpleadoActual, InStr(EmpleadoActual, Space(3))))
                        ' Only the legajo's row of this payroll is read; without one the block is
                        ' skipped.
                        For Each RowResultado As DataRow In TTblSueldo3.Select("NombreSueldo = '" & Replace(SueldoActual, "'", "''") & "'")
                            InformacionImpresion &= "           ____________________________________________________________________________" & vbCrLf & vbTab
                            InformacionImpresion &= "  Total Bruto : " & FormatNumber(RowResultado("Bruto").ToString, 2) & "        Total Adicional : " & _
                            FormatNumber(RowResultado("Adicional").ToString, 2) & "         Total Deducción : " & FormatNumber(RowResultado("Deduccion").ToString, 2) & vbCrLf & vbTab
                            InformacionImpresion &= "                 Total Neto : " & FormatNumber(RowResultado("Neto").ToString, 2) & "         Total Invisible : " & FormatNumber(RowResultado("Invisible").ToString, 2) & vbCrLf & vbTab

                            InformacionImpresion &= "    _____________________________________________________________________________________________" & vbCrLf & vbTab
                        Next
                    End If
                    ' The sums are ByRef, so clearing them here starts the caller's next employee
                    ' at zero.
                    SumaEmpleadoMultiplicador = 0
                    SumaEmpleadoResultado = 0
                End If
            Else
                If EmpleadoActual <> RowSueldo("Legajo").ToString & Space(3) & RowSueldo("Apellido").ToString Then
                    ' In this layout, a change of employee under the same payroll name also prints
                    ' and clears the payroll running sums, before the employee total.
                    If SueldoActual = RowSueldo("NombreSueldo").ToString Then

                        InformacionImpresion &= vbCrLf & vbTab
                        ' The 23-character label plus 48 makes the multiplier end on column 71,
                        ' like every other total line.
                        InformacionImpresion &= "  Total General sueldo " & SueldoActual & Space(48 - Len(SueldoActual) - Len(FormatNumber(SumaSueldoMultiplicador))) & _
                        FormatNumber(SumaSueldoMultiplicador, 2) & Space(12 - Len(FormatNumber(SumaSueldoResultado))) & FormatNumber(SumaSueldoResultado, 2) & vbCrLf & vbTab
                        SumaSueldoMultiplicador = 0
                        SumaSueldoResultado = 0
                    End If
                    InformacionImpresion &= "_________________________________________________________________________________________________" & vbCrLf & vbTab
                    ' The 19-character label plus 52 keeps the employee total on the same columns
                    ' as the payroll and cost center totals.
                    InformacionImpresion &= "Total del Empleado " & EmpleadoActual & Space(52 - Len(EmpleadoActual) - Len(FormatNumber(SumaEmpleadoMultiplicador, 2))) & FormatNumber(SumaEmpleadoMultiplicador, 2) & _
                    Space(12 - Len(FormatNumber(SumaEmpleadoResultado, 2))) & FormatNumber(SumaEmpleadoResultado, 2) & vbCrLf & vbTab
                    If ChcTotal.Checked = True Then
                        SubAbrirTblBDSueldo3("SELECT * FROM Resultado WHERE Legajo = " & Strings.Left(EmpleadoActual, InStr(EmpleadoActual, Space(3))))
                        ' Single quotes in the payroll name are doubled so the DataTable.Select
                        ' filter literal stays closed.
                        For Each RowResultado As DataRow In TTblSueldo3.Select("NombreSueldo = '" & Replace(SueldoActual, "'", "''") & "'")
                            InformacionImpresion &= "           ____________________________________________________________________________" & vbCrLf & vbTab
                            InformacionImpresion &= "Total Bruto : " & FormatNumber(RowResultado("Bruto").ToString, 2) & "        Total Adicional : " & _
                                            FormatNumber(RowResultado("Adicional").ToString, 2) & "         Total Deducción : " & FormatNumber(RowResultado("Deduccion").ToString, 2) & vbCrLf & vbTab
                            InformacionImpresion &= "               Total Neto : " & FormatNumber(RowResultado("Neto").ToString, 2) & "         Total Invisible : " & FormatNumber(RowResultado("Invisible").ToString, 2) & vbCrLf & vbTab
                            InformacionImpresion &= "_________________________________________________________________________________________________" & vbCrLf & vbTab
                        Next
                    End If
                    SumaEmpleadoMultiplicador = 0
                    SumaEmpleadoResultado = 0
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub SubUltimaLineaSueldo(ByRef SumaSueldoMultiplicador As Single, ByRef SumaSueldoResultado As Single, ByVal SueldoActual As String)
        Try
            ' Same look-ahead as the employee footer: on the last row the index fails, the
            ' exception is swallowed and no payroll total is printed here.
            Dim RowSueldo As DataRow = TTblSueldo.Rows(Ciclo + 1)
            If OpnSueldo.Checked = True Then
                ' The payroll total is printed only when the next row has a different
                ' NombreSueldo; while the names match, the sums keep growing.
                If SueldoActual <> RowSueldo("NombreSueldo").ToString Then

                    InformacionImpresion &= vbCrLf & vbTab
                    ' The 21-character label plus 50 ends the multiplier on column 71, just as the
                    ' other layout's 23-character label plus 48 does.
                    InformacionImpresion &= "Total General sueldo " & SueldoActual & Space(50 - Len(SueldoActual) - Len(FormatNumber(SumaSueldoMultiplicador, 2))) & _
                                    FormatNumber(SumaSueldoMultiplicador, 2) & Space(12 - Len(FormatNumber(SumaSueldoResultado, 2))) & FormatNumber(SumaSueldoResultado, 2) & vbCrLf & vbTab
                    SumaSueldoMultiplicador = 0
                    SumaSueldoResultado = 0
                End If

            Else
                If SueldoActual <> RowSueldo("NombreSueldo").ToString Then

                    InformacionImpresion &= vbCrLf & vbTab
                    InformacionImpresion &= "  Total General sueldo " & SueldoActual & Space(48 - Len(SueldoActual) - Len(FormatNumber(SumaSueldoMultiplicador))) & _
                   FormatNumber(SumaSueldoMultiplicador, 2) & Space(12 - Len(FormatNumber(SumaSueldoResultado))) & FormatNumber(SumaSueldoResultado, 2) & vbCrLf & vbTab
                    SumaSueldoMultiplicador = 0
                    SumaSueldoResultado = 0
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub SubUltimaLineaCentro(ByRef SumaCentroMultiplicador As Single, ByRef SumaCentroResultado As Single, ByVal CentroActual As String)
        Try
            Dim RowSueldo As DataRow = TTblSueldo.Rows(Ciclo + 1)

            ' Cost centers are compared by their CentroCosto text alone. The 30-character label
            ' plus 41 again ends the multiplier on column 71.
            If CentroActual <> RowSueldo("CentroCosto").ToString Then
                InformacionImpresion &= vbCrLf & vbTab
                InformacionImpresion &= "Total General Centro de costo " & CentroActual & Space(41 - Len(CentroActual) - Len(FormatNumber(SumaCentroMultiplicador, 2))) & _
                    FormatNumber(SumaCentroMultiplicador, 2) & Space(12 - Len(FormatNumber(SumaCentroResultado, 2))) & FormatNumber(SumaCentroResultado, 2) & vbCrLf & vbTab
                SumaCentroMultiplicador = 0
                SumaCentroResultado = 0
            End If
        Catch
        End Try
    End Sub

    Private Sub SubEncabezadoSueldo(ByRef SueldoActual As String)

        ' There is no Try here, so row Ciclo must exist when the heading is checked.
        Dim RowSueldo As DataRow = TTblSueldo.Rows(Ciclo)

        If OpnSueldo.Checked = True Then
            ' A heading is written only when the row's payroll name differs from SueldoActual.
            ' SueldoActual is then updated, so later rows of that payroll skip the heading.
            If SueldoActual <> RowSueldo("NombreSueldo").ToString Then
                InformacionImpresion &= vbCrLf & vbTab
                InformacionImpresion &= "_________________________________________________________________________________________________" & vbCrLf & vbTab
                InformacionImpresion &= "Liquidación de sueldo : " & RowSueldo("NombreSueldo").ToString & vbCrLf & vbTab
                If ChcDescripcion.Checked = True Then
                    SubAbrirTblBDSueldo3("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(RowSueldo("NombreSueldo").ToString, "'", "''") & "'")
                    ' Rows(0) is read with no check, so with ChcDescripcion checked a Descripcion
                    ' row must exist for each payroll printed. Otherwise the exception leaves this
                    ' method.
                    Dim RowDescripcion As DataRow = TTblSueldo3.Rows(0)

                    InformacionImpresion &= "           ____________________________________________________________________________" & vbCrLf & vbTab
                    InformacionImpresion &= "Fecha de pago : " & RowDescripcion("FechaDerecha").ToString & "      Fecha período : " & RowDescripcion("FechaPeriodoDerecho").ToString & Space(4) & vbCrLf & vbTab
                    InformacionImpresion &= RowDescripcion("DocEmpleador2").ToString & RowDescripcion("Inscripcion").ToString & Space(4) & RowDescripcion("DocEmpleador3").ToString & RowDescripcion("Caja").ToString & vbCrLf & vbTab
                    InformacionImpresion &= "Domicilio : " & RowDescripcion("Domicilio").ToString & vbCrLf & vbTab
                    InformacionImpresion &= "Empleador : " & RowDescripcion("Empleador").ToString & Space(6) & RowDescripcion("DocEmpleador1").ToString & RowDescripcion("CUIT").ToString & vbCrLf & vbTab
                    InformacionImpresion &= "Lugar de pago : " & RowDescripcion("LugarPago").ToString & vbCrLf & vbTab
                    InformacionImpresion &= "Descripción : " & RowDescripcion("Descripcion").ToString & vbCrLf & vbTab
                    InformacionImpresion &= "_________________________________________________________________________________________________" & vbCrLf & vbTab
                Else
                    InformacionImpresion &= vbCrLf & vbTab
                End If
                SueldoActual = RowSueldo("NombreSueldo").ToString
            End If
        Else
            ' The other layout indents the rule and title and never prints the description block.
            If SueldoActual <> RowSueldo("NombreSueldo").ToString Then
                InformacionImpresion &= vbCrLf & vbTab
                InformacionImpresion &= "    _____________________________________________________________________________________________" & vbCrLf & vbTab
                InformacionImpresion &= "  Liquidación de sueldo : " & RowSueldo("NombreSueldo").ToString & vbCrLf & vbTab
                InformacionImpresion &= vbCrLf & vbTab
                SueldoActual = RowSueldo("NombreSueldo").ToString
            End If
        End If
    End Sub

    Private Sub SubEncabezadoCentro(ByRef CentroActual As String)
        Dim RowSueldo As DataRow = TTblSueldo.Rows(Ciclo)

        ' Same pattern as the payroll heading: written once per change of CentroCosto, with
        ' CentroActual updated ByRef for the rows that follow.
        If CentroActual <> RowSueldo("CentroCosto").ToString Then
            InformacionImpresion &= vbCrLf & vbTab
            InformacionImpresion &= "_______________________________________________________________________________________________________________" & vbCrLf & vbTab
            InformacionImpresion &= "Centro de costos : " & RowSueldo("CentroCosto").ToString & vbCrLf & vbTab
            InformacionImpresion &= vbCrLf & vbTab
            CentroActual = RowSueldo("CentroCosto").ToString
        End If
    End Sub

End Class
