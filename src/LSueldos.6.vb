' Filters, validates and lays out salary report data for this form. Two condition builders turn
' the selections in ListaSueldo, ListaEmpleado and, in one branch, ListaConcepto into OR groups in
' parentheses joined by And. FnVerificacionDatoCorrecto shows an error for each selection the
' chosen output cannot take. The export routines fill TblExportacion from Variable.TTblSueldo at
' the shared index Variable.Ciclo, which the caller advances. The two heading routines write only
' when the liquidación or employee differs from the value passed in, and SubImpresionConceptoExcel
' adds one concept row and updates the multiplier sums.
Partial Friend Class LSueldos
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces Condicion with filter text. When OpnCentro and ChcTotal are both checked it filters
    ''' "Resultado." columns by liquidación and employee. Otherwise it filters "Parcial." columns
    ''' and also by concept. Example: liquidaciones A and B with employee "125   Perez" give
    ''' (Resultado.NombreSueldo = 'A' Or Resultado.NombreSueldo = 'B') And (Resultado.Legajo =125 ).
    ''' </summary>
    Private Sub SubCondicionSueldoEmpleadoCentro(ByRef Condicion As String)

        ' Each flag stays True until its group gets its first term. That first term opens without
        ' "Or"; for employees and concepts it opens with " And (" instead.
        Dim VarOpn As Boolean = True
        Dim VarOpn2 As Boolean = True
        Dim VarOpn3 As Boolean = True

        Dim VarCiclo As Integer

        ' The liquidación group is always opened here and closed below, so an empty selection
        ' leaves "()". FnVerificacionDatoCorrecto rejects a selection with no liquidación.
        Condicion = "("

        If OpnCentro.Checked And ChcTotal.Checked Then

            For VarCiclo = 0 To ListaSueldo.Items.Count - 1
                If ListaSueldo.GetSelected(VarCiclo) Then
                    If VarOpn Then
                        VarOpn = False
                        ' Single quotes inside the name are doubled so the value stays inside its
                        ' SQL string literal.
                        Condicion = Condicion & "Resultado.NombreSueldo = '" & Replace(ListaSueldo.Items(VarCiclo).ToString(), "'", "''") & "'"
                    Else
                        Condicion = Condicion & " Or Resultado.NombreSueldo = '" & Replace(ListaSueldo.Items(VarCiclo).ToString, "'", "''") & "'"
                    End If
                End If
            Next

            Condicion = Condicion & ")"

            ' Employee items start with the legajo followed by a three-space run. InStr gives the
            ' 1-based start of that run, so Left keeps the number plus one space, appended
            ' unquoted. An item without the run gives InStr 0, and nothing follows the equals
            ' sign.
            For VarCiclo = 0 To ListaEmpleado.Items.Count - 1
                If ListaEmpleado.GetSelected(VarCiclo) Then
                    If VarOpn2 Then
                        VarOpn2 = False
                        Condicion = Condicion & " And (Resultado.Legajo =" & Microsoft.VisualBasic.Strings.Left(ListaEmpleado.Items(VarCiclo).ToString, InStr(ListaEmpleado.Items(VarCiclo).ToString, Space(3)))
                    Else
                        Condicion = Condicion & " Or Resultado.Legajo =" & Microsoft.VisualBasic.Strings.Left(ListaEmpleado.Items(VarCiclo).ToString, InStr(ListaEmpleado.Items(VarCiclo).ToString, Space(3)))
                    End If
                End If
            Next

            ' The employee group closes only if a term opened it, so selecting no employee adds no
            ' employee filter.
            If Not VarOpn2 Then
                Condicion = Condicion & ")"
            End If

        Else

            ' Every other combination, including OpnTotal, filters the Parcial columns and also
            ' gets the concept group below.
            For VarCiclo = 0 To ListaSueldo.Items.Count - 1
                If ListaSueldo.GetSelected(VarCiclo) Then
                    If VarOpn Then
                        VarOpn = False
                        Condicion = Condicion & "Parcial.NombreSueldo = '" & Replace(ListaSueldo.Items(VarCiclo).ToString(), "'", "''") & "'"
                    Else
                        Condicion = Condicion & " Or Parcial.NombreSueldo = '" & Replace(ListaSueldo.Items(VarCiclo).ToString, "'", "''") & "'"
                    End If
                End If
            Next

            Condicion = Condicion & ")"

            For VarCiclo = 0 To ListaEmpleado.Items.Count - 1
                If ListaEmpleado.GetSelected(VarCiclo) Then
                    If VarOpn2 Then
                        VarOpn2 = False
                        ' Substring(0, n) with the 1-based InStr result takes the same text as
                        ' Left in the other branch: "125   Perez" yields "125 ".
                        Condicion = Condicion & " And (Parcial.Legajo = " & ListaEmpleado.Items(VarCiclo).ToString().Substring(0, InStr(ListaEmpleado.Items(VarCiclo).ToString, Space(3)))
                    Else
                        Condicion = Condicion & " Or Parcial.Legajo = " & ListaEmpleado.Items(VarCiclo).ToString().Substring(0, InStr(ListaEmpleado.Items(VarCiclo).ToString, Space(3)))
                    End If
                End If
            Next

            If Not VarOpn2 Then
                Condicion = Condicion & ")"
            End If

            ' The Resultado branch has no concept group. In the same way, the validation skips its
            ' concept check when OpnCentro and ChcTotal are both set.
            For VarCiclo = 0 To ListaConcepto.Items.Count - 1
                ' An item is included when its selected state matches OpnSeleccionConcepto.
                ' Checked uses the selected concepts; unchecked uses every concept left
                ' unselected. Example: 10 concepts with 3 selected and the option unchecked add 7
                ' terms.
                If (ListaConcepto.GetSelected(VarCiclo) And OpnSeleccionConcepto.Checked) Or (Not ListaConcepto.GetSelected(VarCiclo) And Not OpnSeleccionConcepto.Checked) Then
                    If VarOpn3 Then
                        VarOpn3 = False
                        Condicion = Condicion & " And (Parcial.Concepto = '" & Replace(ListaConcepto.Items(VarCiclo).ToString, "'", "''") & "'"
                    Else
                        Condicion = Condicion & " Or Parcial.Concepto = '" & Replace(ListaConcepto.Items(VarCiclo).ToString, "'", "''") & "'"
                    End If
                End If
            Next

            ' As with employees, the concept group closes only if some concept opened it;
            ' otherwise no concept filter is added.
            If Not VarOpn3 Then
                Condicion = Condicion & ")"
            End If

        End If

    End Sub

    ''' <summary>
    ''' Starts as True and becomes False on any failed check. If no liquidación is selected, nothing
    ''' else is checked. Past that point every applicable check runs, so one call can show several
    ''' error messages.
    ''' </summary>
    Private Function FnVerificacionDatoCorrecto() As Boolean
        Dim VarCantidad As Long = 0
        Dim VarBoolean1 As Boolean = False
        Dim VarBoolean3 As Boolean
        Dim VarCiclo As Integer


        FnVerificacionDatoCorrecto = True
        VarBoolean3 = False

        ' Only the presence of a selected liquidación matters here, so the loop stops at the first
        ' one.
        For VarCiclo = 0 To ListaSueldo.Items.Count - 1
            If ListaSueldo.GetSelected(VarCiclo) = True Then
                VarBoolean3 = True
                Exit For
            End If
        Next

        If VarBoolean3 = False Then
            MsgBox("Seleccione, al menos, una Liquidación de sueldos.", MsgBoxStyle.Critical)
            FnVerificacionDatoCorrecto = False
        Else
            ' Concept checks are skipped for OpnTotal, and for OpnCentro combined with ChcTotal.
            If Not (OpnTotal.Checked Or (OpnCentro.Checked And ChcTotal.Checked)) Then

                For VarCiclo = 0 To ListaConcepto.Items.Count - 1
                    ' Same inclusion rule as the concept group in
                    ' SubCondicionSueldoEmpleadoCentro, so VarCantidad counts the concepts that
                    ' filter would list.
                    If (ListaConcepto.GetSelected(VarCiclo) And OpnSeleccionConcepto.Checked) Or (Not ListaConcepto.GetSelected(VarCiclo) And Not OpnSeleccionConcepto.Checked) Then
                        VarBoolean1 = True
                        VarCantidad = VarCantidad + 1
                    End If
                Next
                If VarBoolean1 = False Then
                    Call MessageBox.Show("Seleccione, al menos, un Concepto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    FnVerificacionDatoCorrecto = False
                End If

                'Método de verificacion de la salida "Tabla"
                If OpnTbl.Checked Then
                    'Cantidad máxima de "conceptos" seleccionados
                    If VarCantidad > 6 Then
                        ' The limit counts included concepts, not selected ones. With
                        ' OpnSeleccionConcepto unchecked, leaving 7 of 10 concepts unselected
                        ' exceeds it.
                        Call MessageBox.Show("En el listado ""Tabla"", la cantidad máxima de conceptos es 6.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        FnVerificacionDatoCorrecto = False
                    End If
                    'Liquidación de sueldos seleccionados
                    VarBoolean1 = False
                    ' VarCantidad is reset and reused to count selected liquidaciones. At least
                    ' one is already known to be selected, so the check below fails only for two
                    ' or more.
                    VarCantidad = 0
                    For VarCiclo = 0 To ListaSueldo.Items.Count - 1
                        If ListaSueldo.GetSelected(VarCiclo) = True Then
                            VarBoolean1 = True
                            VarCantidad = VarCantidad + 1
                        End If
                    Next
                    If VarCantidad <> 1 Then
                        Call MessageBox.Show("En el listado ""Tabla"", sólo se puede seleccionar una liquidación de sueldos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        FnVerificacionDatoCorrecto = False
                    End If
                End If

            End If
        End If

    End Function

    ''' <summary>
    ''' Builds the filter used with the Tabla output. It has the same liquidación and optional
    ''' employee groups as SubCondicionSueldoEmpleadoCentro, but unprefixed column names and no
    ''' concept group.
    ''' </summary>
    Private Sub SubCondicionTbl(ByRef Condicion As String)
        Dim vOpn1 As Boolean = True
        Dim vOpn2 As Boolean = True
        Dim vciclo As Integer

        Condicion = ""
        Condicion = "("

        For vciclo = 0 To ListaSueldo.Items.Count - 1
            If ListaSueldo.GetSelected(vciclo) Then
                If vOpn1 Then
                    vOpn1 = False
                    Condicion = Condicion & "NombreSueldo = '" & Replace(ListaSueldo.Items(vciclo).ToString(), "'", "''") & "'"
                Else
                    Condicion = Condicion & " Or NombreSueldo = '" & Replace(ListaSueldo.Items(vciclo).ToString, "'", "''") & "'"
                End If
            End If
        Next

        Condicion = Condicion & ")"

        For vciclo = 0 To ListaEmpleado.Items.Count - 1
            If ListaEmpleado.GetSelected(vciclo) Then
                If vOpn2 Then
                    vOpn2 = False
                    ' Same legajo extraction as in the Parcial branch: the text up to and
                    ' including the first space of the three-space run.
                    Condicion = Condicion & " And (Legajo =" & ListaEmpleado.Items(vciclo).ToString().Substring(0, InStr(ListaEmpleado.Items(vciclo).ToString, Space(3)))
                Else
                    Condicion = Condicion & " Or Legajo =" & ListaEmpleado.Items(vciclo).ToString.Substring(0, InStr(ListaEmpleado.Items(vciclo).ToString, Space(3)))
                End If
            End If
        Next
        If Not vOpn2 Then
            Condicion = Condicion & ")"
        End If


    End Sub

    ''' <summary>
    ''' Appends a separator row: "---" in the first cell and seven empty subitems. Every row written
    ''' to TblExportacion in these routines has the same eight cells, so columns line up in the
    ''' export.
    ''' </summary>
    Private Sub SubImpresionLineaExcel(ByVal Tbl As System.Windows.Forms.ListView)
        Dim VarIndice As Integer

        With Tbl
            ' The integer given to Items.Add is the ListView image index, not a position. The row
            ' is appended at the end, which is VarIndice + 1, so that index reaches the new row.
            ' On an empty list VarIndice is -1 and the row lands at 0.
            VarIndice = .Items.Count - 1
            .Items.Add("---", VarIndice)
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
        End With

    End Sub

    ''' <summary>
    ''' Appends an empty eight-cell row used as vertical spacing between blocks.
    ''' </summary>
    Private Sub SubImpresionEspacioExcel(ByVal Tbl As System.Windows.Forms.ListView)
        Dim VarIndice As Integer

        With Tbl
            VarIndice = .Items.Count - 1
            .Items.Add("", VarIndice)
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
            .Items(VarIndice + 1).SubItems.Add("")
        End With
    End Sub

    ''' <summary>
    ''' Writes the employee heading when the current row's key differs from EmpleadoActual, then
    ''' stores that key through ByRef. As a result the heading appears once per run of rows for the
    ''' same employee. The key is legajo, three spaces and apellido, the format the legajo lookup
    ''' below cuts apart. SueldoActual is only read.
    ''' </summary>
    Private Sub SubEncabezadoEmpleadoExcel(ByRef EmpleadoActual As String, ByVal SueldoActual As String)
        Dim VarRow1 As DataRow
        Dim VarRow2 As DataRow
        Dim VarIndice As Integer

        ' Variable.Ciclo is the index of the row being exported. Every export routine here reads
        ' that same row of Variable.TTblSueldo.
        VarRow1 = Variable.TTblSueldo.Rows(Variable.Ciclo)

        ' With OpnSueldo the heading is a separator, the employee line, column captions and a
        ' blank row. The other mode can add employee details and a repeated liquidación banner.
        If OpnSueldo.Checked Then
            If EmpleadoActual <> VarRow1("Legajo").ToString & Space(3) & VarRow1("Apellido").ToString Then

                EmpleadoActual = VarRow1("Legajo").ToString & Space(3) & VarRow1("Apellido").ToString

                Call SubImpresionLineaExcel(TblExportacion)

                With TblExportacion
                    VarIndice = .Items.Count - 1
                    .Items.Add("Empleado", VarIndice)
                    .Items(VarIndice + 1).SubItems.Add(EmpleadoActual)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")

                    VarIndice = .Items.Count - 1
                    ' Captions match the cells SubImpresionConceptoExcel fills: Orden, Tipo,
                    ' Concepto, Multiplicador, Resultado.
                    .Items.Add("Orden", VarIndice)
                    .Items(VarIndice + 1).SubItems.Add("Tipo")
                    .Items(VarIndice + 1).SubItems.Add("Concepto")
                    .Items(VarIndice + 1).SubItems.Add("Multiplicador")
                    .Items(VarIndice + 1).SubItems.Add("Resultado")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                End With

                Call SubImpresionEspacioExcel(TblExportacion)


            End If
        Else
            If EmpleadoActual <> VarRow1("Legajo").ToString & Space(3) & VarRow1("Apellido").ToString Then
                EmpleadoActual = VarRow1("Legajo").ToString & Space(3) & VarRow1("Apellido").ToString

                Call SubImpresionLineaExcel(TblExportacion)

                With TblExportacion
                    VarIndice = .Items.Count - 1
                    .Items.Add("Empleado", VarIndice)
                    .Items(VarIndice + 1).SubItems.Add(EmpleadoActual.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")

                    VarIndice = .Items.Count - 1
                    .Items.Add("Orden", VarIndice)
                    .Items(VarIndice + 1).SubItems.Add("Tipo")
                    .Items(VarIndice + 1).SubItems.Add("Concepto")
                    .Items(VarIndice + 1).SubItems.Add("Multiplicador")
                    .Items(VarIndice + 1).SubItems.Add("Resultado")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                End With

                If ChcDatoEmpleado.Checked Then

                    ' The legajo is cut from EmpleadoActual up to the first space: "125   Perez"
                    ' gives "125 ". Rows(0) is read right after the query, so a matching Empleado
                    ' record must exist.
                    Call Operacion.SubAbrirTblBDSueldo3("SELECT * FROM Empleado WHERE Legajo = " & Microsoft.VisualBasic.Strings.Left(EmpleadoActual, InStr(EmpleadoActual, Space(3))))
                    VarRow2 = Variable.TTblSueldo3.Rows(0)

                    Call SubImpresionLineaExcel(TblExportacion)

                    With TblExportacion
                        VarIndice = .Items.Count - 1
                        .Items.Add("Ingreso :", VarIndice)
                        ' CDate converts the stored text to a date before short-date formatting. A
                        ' value that is not a date raises an error here.
                        .Items(VarIndice + 1).SubItems.Add(FormatDateTime(CDate(VarRow2("IngresoDerecho").ToString), DateFormat.ShortDate))
                        .Items(VarIndice + 1).SubItems.Add("Sector :")
                        .Items(VarIndice + 1).SubItems.Add(VarRow2("Sector").ToString.Trim)
                        .Items(VarIndice + 1).SubItems.Add("CUIL :")
                        .Items(VarIndice + 1).SubItems.Add(VarRow2("CUIL").ToString.Trim)
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")

                        VarIndice = .Items.Count - 1
                        .Items.Add("Categoría :", VarIndice)
                        .Items(VarIndice + 1).SubItems.Add(VarRow2("Categoria").ToString.Trim)
                        .Items(VarIndice + 1).SubItems.Add("Cargo :")
                        .Items(VarIndice + 1).SubItems.Add(VarRow2("Cargo").ToString.Trim)
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")

                    End With

                    Call SubImpresionLineaExcel(TblExportacion)

                Else

                    ' Without employee details, a blank row separates the captions from the
                    ' concept rows.
                    Call SubImpresionEspacioExcel(TblExportacion)

                End If

                ' SubEncabezadoSueldoExcel writes its banner only when the liquidación changes. So
                ' when a new employee starts under the current SueldoActual, the banner is
                ' repeated here below the employee heading.
                If SueldoActual = VarRow1("NombreSueldo").ToString Then
                    Call SubImpresionEspacioExcel(TblExportacion)

                    Call SubImpresionLineaExcel(TblExportacion)

                    With TblExportacion
                        VarIndice = .Items.Count - 1
                        .Items.Add("Liquidación de sueldo :", VarIndice)
                        .Items(VarIndice + 1).SubItems.Add(VarRow1("NombreSueldo").ToString.Trim)
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")
                        .Items(VarIndice + 1).SubItems.Add("")
                    End With

                    Call SubImpresionLineaExcel(TblExportacion)

                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Writes the liquidación heading when the current row's NombreSueldo differs from
    ''' SueldoActual, then stores the name through ByRef. Each run of rows with the same liquidación
    ''' therefore gets one heading. The comparison uses the untrimmed name, while the displayed
    ''' value is trimmed.
    ''' </summary>
    Private Sub SubEncabezadoSueldoExcel(ByRef SueldoActual As String)
        Dim VarRow1 As DataRow
        Dim VarRow2 As DataRow
        Dim VarIndice As Integer

        VarRow1 = Variable.TTblSueldo.Rows(Variable.Ciclo)

        ' With OpnSueldo the heading can include the Descripcion record. In the other mode it is
        ' only the banner followed by a blank row.
        If OpnSueldo.Checked Then
            If SueldoActual <> VarRow1("NombreSueldo").ToString Then

                Call SubImpresionEspacioExcel(TblExportacion)

                Call SubImpresionLineaExcel(TblExportacion)

                With TblExportacion
                    VarIndice = .Items.Count - 1
                    .Items.Add("Liquidación de sueldo :", VarIndice)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("NombreSueldo").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")

                    If ChcDescripcion.Checked Then
                        ' Quotes in the name are doubled for the SQL literal. Rows(0) of
                        ' Variable.TTblSueldo3 is read right after the query, so a matching
                        ' Descripcion record must exist.
                        Call Operacion.SubAbrirTblBDSueldo3("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(VarRow1("NombreSueldo").ToString, "'", "''") & "'")
                        VarRow2 = Variable.TTblSueldo3.Rows(0)

                        Call SubImpresionLineaExcel(TblExportacion)

                        With TblExportacion
                            VarIndice = .Items.Count - 1
                            .Items.Add("Fecha de pago :", VarIndice)
                            ' Both dates go through CDate, so each stored value must parse as a
                            ' date or this line raises an error.
                            .Items(VarIndice + 1).SubItems.Add(FormatDateTime(CDate(VarRow2("FechaDerecha").ToString), DateFormat.ShortDate))
                            .Items(VarIndice + 1).SubItems.Add("Fecha período :")
                            .Items(VarIndice + 1).SubItems.Add(FormatDateTime(CDate(VarRow2("FechaPeriodoDerecho").ToString), DateFormat.ShortDate))
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")

                            VarIndice = .Items.Count - 1
                            ' Unlike the other rows, the first cell comes from the record's
                            ' DocEmpleador2 field instead of a fixed caption.
                            .Items.Add(VarRow2("DocEmpleador2").ToString, VarIndice)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("Inscripcion").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("DocEmpleador3").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("Caja").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")

                            VarIndice = .Items.Count - 1
                            .Items.Add("Domicilio :", VarIndice)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("Domicilio").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")

                            VarIndice = .Items.Count - 1
                            .Items.Add("Empleador :", VarIndice)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("Empleador").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("DocEmpleador1").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("CUIT").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")

                            VarIndice = .Items.Count - 1
                            .Items.Add("Lugar de pago :", VarIndice)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("LugarPago").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")

                            VarIndice = .Items.Count - 1
                            .Items.Add("Descripción :", VarIndice)
                            .Items(VarIndice + 1).SubItems.Add(VarRow2("Descripcion").ToString.Trim)
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")
                            .Items(VarIndice + 1).SubItems.Add("")

                        End With

                        Call SubImpresionLineaExcel(TblExportacion)

                    Else

                        Call SubImpresionEspacioExcel(TblExportacion)

                    End If

                    ' SueldoActual is updated only after the heading is written, so following rows
                    ' with the same name skip it.
                    SueldoActual = VarRow1("NombreSueldo").ToString

                End With
            End If
        Else

            If SueldoActual <> VarRow1("NombreSueldo").ToString Then

                Call SubImpresionEspacioExcel(TblExportacion)

                Call SubImpresionLineaExcel(TblExportacion)

                With TblExportacion
                    VarIndice = .Items.Count - 1
                    .Items.Add("Liquidación de sueldo :", VarIndice)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("NombreSueldo").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")

                    Call SubImpresionEspacioExcel(TblExportacion)

                    SueldoActual = VarRow1("NombreSueldo").ToString
                End With
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes one concept row for the current Variable.TTblSueldo row, chosen by its Tipo. FA, FF
    ''' and FD rows show Orden, Tipo, Concepto and Resultado, with an empty Multiplicador cell. FM
    ''' and FH rows also show the multiplier and add it to the sums. Any other Tipo writes nothing
    ''' and changes no sum. When SumaCentroMultiplicador is omitted, it starts at 0 and its total is
    ''' not returned.
    ''' </summary>
    Private Sub SubImpresionConceptoExcel(ByRef SumaEmpleadoMultiplicador As Single, ByRef SumaSueldoMultiplicador As Single, ByRef SumaTotalMultiplicador As Single, Optional ByRef SumaCentroMultiplicador As Single = 0)
        Dim VarRow1 As DataRow
        Dim VarIndice As Integer

        VarRow1 = Variable.TTblSueldo.Rows(Variable.Ciclo)

        With TblExportacion
            Select Case VarRow1("Tipo").ToString

                Case "FA"
                    VarIndice = .Items.Count - 1
                    .Items.Add(VarRow1("Orden").ToString.Trim, VarIndice)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Tipo").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Concepto").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Resultado").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")

                Case "FF"

                    VarIndice = .Items.Count - 1
                    .Items.Add(VarRow1("Orden").ToString.Trim, VarIndice)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Tipo").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Concepto").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Resultado").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")

                Case "FM", "FH"
                    ' All four ByRef sums grow by the same parsed amount. Example: two FH rows
                    ' with multipliers 8 and 4.5 add 12.5 to each. CSng parses the text with the
                    ' current culture and raises an error on non-numeric text.
                    SumaEmpleadoMultiplicador = SumaEmpleadoMultiplicador + CSng(VarRow1("Multiplicador").ToString)
                    SumaCentroMultiplicador = SumaCentroMultiplicador + CSng(VarRow1("Multiplicador").ToString)
                    SumaSueldoMultiplicador = SumaSueldoMultiplicador + CSng(VarRow1("Multiplicador").ToString)
                    SumaTotalMultiplicador = SumaTotalMultiplicador + CSng(VarRow1("Multiplicador").ToString)

                    VarIndice = .Items.Count - 1
                    .Items.Add(VarRow1("Orden").ToString.Trim, VarIndice)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Tipo").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Concepto").ToString)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Multiplicador").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Resultado").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")

                Case "FD"

                    VarIndice = .Items.Count - 1
                    .Items.Add(VarRow1("Orden").ToString.Trim, VarIndice)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Tipo").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Concepto").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add(VarRow1("Resultado").ToString.Trim)
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")
                    .Items(VarIndice + 1).SubItems.Add("")

            End Select
        End With

    End Sub


End Class
