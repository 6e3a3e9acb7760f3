' Builds a payroll report row by row in the TblExportacion ListView and copies it into a new Excel
' workbook. The unshown report loop walks TTblSueldo using the shared index Ciclo. The cost-center
' header routine tests the current row, while the closing routines look ahead at row Ciclo + 1 to
' see whether an employee, payroll or cost center ends there. When one ends, they write total rows
' from running sums that the caller passes ByRef, then zero those sums. FnExportarExcel then
' pushes every ListView cell into Excel, and the option handlers keep the filter controls
' consistent and refresh the concept choices.
Partial Friend Class LSueldos
  Inherits System.Windows.Forms.Form

#Region "Rutinas para Exportar a MICROSOFT EXCEL"

  ''' <summary>
  ''' Closes an employee's block when the next row of TTblSueldo belongs to another employee. It
  ''' writes a "Total del Empleado" row, then a row with the employee sums in the fourth and fifth
  ''' cells, and zeroes those sums. With ChcTotal checked it also adds the gross, additional,
  ''' deduction, net and invisible totals read from the Resultado table. Employees are compared by
  ''' the key Legajo, three spaces, Apellido, so EmpleadoActual must be built the same way.
  ''' </summary>
  Private Sub SubUltimaLineaEmpleadoExcel(ByRef SumaEmpleadoMultiplicador As Single, ByRef SumaEmpleadoResultado As Single, _
                                          ByVal SueldoActual As String, ByVal EmpleadoActual As String, _
                                          ByRef SumaSueldoMultiplicador As Single, ByRef SumaSueldoResultado As Single)

    ' The empty Catch swallows every error. When Ciclo is the last row, Rows(Ciclo + 1) throws and
    ' no totals are written; when no Resultado row matches the payroll, the net rows are dropped
    ' the same way.
    Try
      Dim BuscarRegistroSueldo As DataRow
      Dim BuscarRegistroNeto As DataRow
      Dim IndexItem As Integer
      ' TblAuxiliar is only another reference to TblExportacion, so rows added through it land in
      ' the exported ListView, and setting it to Nothing at the end does not touch the control.
      Dim TblAuxiliar As ListView = TblExportacion

      ' Lookahead: the row after the current one decides whether the current employee's block ends
      ' here.
      BuscarRegistroSueldo = TTblSueldo.Rows(Ciclo + 1)

      If OpnSueldo.Checked = True Then
        If EmpleadoActual <> BuscarRegistroSueldo("Legajo").ToString & _
                            Microsoft.VisualBasic.Space(3) & _
                            BuscarRegistroSueldo("Apellido").ToString = True Then

          Call SubImpresionLineaExcel(TblExportacion)

          ' Before Add, Count - 1 is the last index, so the new item lands at IndexItem + 1; with
          ' 10 items IndexItem is 9 and the new row is Items(10). The second argument of Add is
          ' the image index, not a position.
          IndexItem = TblAuxiliar.Items.Count - 1
          TblAuxiliar.Items.Add("Total del Empleado", IndexItem)
          ' Every report row gets the item text plus seven subitems, eight cells in all.
          ' FnExportarExcel reads SubItems by column number, so a row shorter than the column
          ' count would make the export throw.
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(EmpleadoActual)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("del sueldo")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(SueldoActual)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")

          IndexItem = TblAuxiliar.Items.Count - 1
          TblAuxiliar.Items.Add("", IndexItem)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          ' FormatNumber with 2 gives two decimals in the current culture's format, so 1234.5
          ' becomes 1,234.50 under a comma-grouping locale.
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber((SumaEmpleadoMultiplicador), 2))
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber((SumaEmpleadoResultado), 2))
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")

          ' Zeroed through ByRef so the caller's accumulators restart for the next employee; the
          ' payroll sums keep running.
          SumaEmpleadoMultiplicador = 0
          SumaEmpleadoResultado = 0

          If ChcTotal.Checked = True Then
            ' The legajo is the text up to the first run of three spaces: for "125   Perez", InStr
            ' gives 4, Left keeps "125 " and Val yields 125, so it enters the SQL as a number. The
            ' following filter on TTblSueldo3 doubles single quotes so an apostrophe in the
            ' payroll name stays inside the string literal.
            Call SubAbrirTblBDSueldo3("SELECT * FROM Resultado WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(EmpleadoActual, InStr(EmpleadoActual, Space(3)))))
            ' The legajo's row of this payroll gives the net totals.
            BuscarRegistroNeto = TTblSueldo3.Select("NombreSueldo = '" & Replace(SueldoActual, "'", "''") & "'")(0)

            ' Net-totals block: a separator line, two rows of label and value pairs, then another
            ' separator.
            Call SubImpresionLineaExcel(TblExportacion)

            IndexItem = TblAuxiliar.Items.Count - 1
            TblAuxiliar.Items.Add("Total Bruto :", IndexItem)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Bruto").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("Total Adicional :")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Adicional").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("Total Deducción :")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Deduccion").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")

            IndexItem = TblAuxiliar.Items.Count - 1
            TblAuxiliar.Items.Add("Total Neto :", IndexItem)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Neto").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("Total Invisible :")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Invisible").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")

            Call SubImpresionLineaExcel(TblExportacion)
          End If

        End If

      Else
        ' Same employee-change test; in this mode the payroll total may have to be written first.
        If EmpleadoActual <> BuscarRegistroSueldo("Legajo").ToString & _
                            Microsoft.VisualBasic.Space(3) & _
                            BuscarRegistroSueldo("Apellido").ToString = True Then

          ' When the next row starts a new employee but keeps the same payroll name, the payroll's
          ' general total is written before the employee total and the payroll sums are zeroed.
          If SueldoActual = BuscarRegistroSueldo("NombreSueldo").ToString = True Then
            Call SubImpresionEspacioExcel(TblExportacion)

            IndexItem = TblAuxiliar.Items.Count - 1
            TblAuxiliar.Items.Add("Total General sueldo", IndexItem)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(SueldoActual)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber(SumaSueldoMultiplicador, 2))
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber(SumaSueldoResultado, 2))
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            SumaSueldoMultiplicador = 0
            SumaSueldoResultado = 0
          End If

          Call SubImpresionLineaExcel(TblExportacion)

          IndexItem = TblAuxiliar.Items.Count - 1
          TblAuxiliar.Items.Add("Total del Empleado", IndexItem)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(EmpleadoActual)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("del sueldo")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(SueldoActual)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")

          IndexItem = TblAuxiliar.Items.Count - 1
          TblAuxiliar.Items.Add("", IndexItem)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber((SumaEmpleadoMultiplicador), 2))
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber((SumaEmpleadoResultado), 2))
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")

          SumaEmpleadoMultiplicador = 0
          SumaEmpleadoResultado = 0

          If ChcTotal.Checked = True Then
            ' Same legajo extraction and Resultado lookup as in the OpnSueldo branch.
            Call SubAbrirTblBDSueldo3("SELECT * FROM Resultado WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(EmpleadoActual, InStr(EmpleadoActual, Space(3)))))
            BuscarRegistroNeto = TTblSueldo3.Select("NombreSueldo = '" & Replace(SueldoActual, "'", "''") & "'")(0)

            Call SubImpresionLineaExcel(TblExportacion)

            IndexItem = TblAuxiliar.Items.Count - 1
            TblAuxiliar.Items.Add("Total Bruto :", IndexItem)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Bruto").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("Total Adicional :")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Adicional").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("Total Deducción :")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Deduccion").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")

            IndexItem = TblAuxiliar.Items.Count - 1
            TblAuxiliar.Items.Add("Total Neto :", IndexItem)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Neto").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("Total Invisible :")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroNeto("Invisible").ToString.Trim)
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
            TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")

            Call SubImpresionLineaExcel(TblExportacion)
          End If

        End If

      End If

      TblAuxiliar = Nothing

    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Closes a payroll block when row Ciclo + 1 has a different NombreSueldo. It writes a "Total
  ''' General sueldo" row with the payroll sums and zeroes them through ByRef. Both option branches
  ''' write the same row, and a missing next row makes the empty Catch skip it.
  ''' </summary>
  Private Sub SubUltimaLineaSueldoExcel(ByRef SumaSueldoMultiplicador As Single, ByRef SumaSueldoResultado As Single, _
                                        ByVal SueldoActual As String)
    Try
      Dim BuscarRegistroSueldo As DataRow
      Dim IndexItem As Integer
      Dim TblAuxiliar As ListView = TblExportacion

      BuscarRegistroSueldo = TTblSueldo.Rows(Ciclo + 1)

      If OpnSueldo.Checked = True Then
        If SueldoActual <> BuscarRegistroSueldo("NombreSueldo").ToString = True Then

          Call SubImpresionEspacioExcel(TblExportacion)

          IndexItem = TblAuxiliar.Items.Count - 1
          TblAuxiliar.Items.Add("Total General sueldo", IndexItem)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(SueldoActual)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber(SumaSueldoMultiplicador, 2))
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber(SumaSueldoResultado, 2))
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          SumaSueldoMultiplicador = 0
          SumaSueldoResultado = 0
        End If

      Else
        If SueldoActual <> BuscarRegistroSueldo("NombreSueldo").ToString = True Then
          Call SubImpresionEspacioExcel(TblExportacion)

          IndexItem = TblAuxiliar.Items.Count - 1
          TblAuxiliar.Items.Add("Total General sueldo", IndexItem)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(SueldoActual)
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber(SumaSueldoMultiplicador, 2))
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber(SumaSueldoResultado, 2))
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
          SumaSueldoMultiplicador = 0
          SumaSueldoResultado = 0
        End If

      End If
      TblAuxiliar = Nothing

    Catch ex As Exception

    End Try

  End Sub

  ''' <summary>
  ''' Opens a cost-center block: unlike the closing routines it reads the current row Ciclo. When
  ''' that row's CentroCosto differs from CentroActual, it writes a spaced, ruled header. It has no
  ''' Try, so an out-of-range Ciclo reaches the caller.
  ''' </summary>
  Private Sub SubEncabezadoCentroExcel(ByRef CentroActual As String)
    Dim BuscarRegistroSueldo As DataRow
    Dim IndexItem As Integer

    BuscarRegistroSueldo = TTblSueldo.Rows(Ciclo)
    If CentroActual <> BuscarRegistroSueldo("CentroCosto").ToString = True Then
      Dim TblAuxiliar As ListView = TblExportacion

      Call SubImpresionEspacioExcel(TblExportacion)
      Call SubImpresionLineaExcel(TblExportacion)

      IndexItem = TblAuxiliar.Items.Count - 1
      TblAuxiliar.Items.Add("Centro de costos :", IndexItem)
      TblAuxiliar.Items(IndexItem + 1).SubItems.Add(BuscarRegistroSueldo("CentroCosto").ToString.Trim)
      TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
      TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
      TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
      TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
      TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
      TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
      Call SubImpresionEspacioExcel(TblExportacion)
      ' Storing the new center back through ByRef is what stops the header from repeating on the
      ' next row of the same center.
      CentroActual = BuscarRegistroSueldo("CentroCosto").ToString
      TblAuxiliar = Nothing
    End If
  End Sub

  ''' <summary>
  ''' Pairs with SubEncabezadoCentroExcel: that routine tests the current row and this one the next,
  ''' so together they bracket each run of rows with the same CentroCosto. The center sums are
  ''' written and then zeroed for the next center.
  ''' </summary>
  Private Sub SubUltimaLineaCentroExcel(ByRef SumaCentroMultiplicador As Single, ByRef SumaCentroResultado As Single, _
                                          ByVal CentroActual As String)
    Try
      Dim BuscarRegistroSueldo As DataRow
      Dim IndexItem As Integer

      BuscarRegistroSueldo = TTblSueldo.Rows(Ciclo + 1)

      If CentroActual <> BuscarRegistroSueldo("CentroCosto").ToString = True Then
        Dim TblAuxiliar As ListView = TblExportacion

        Call SubImpresionEspacioExcel(TblExportacion)

        IndexItem = TblAuxiliar.Items.Count - 1
        TblAuxiliar.Items.Add("Total General Centro de costo", IndexItem)
        TblAuxiliar.Items(IndexItem + 1).SubItems.Add(CentroActual)
        TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
        TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber(SumaCentroMultiplicador, 2))
        TblAuxiliar.Items(IndexItem + 1).SubItems.Add(FormatNumber(SumaCentroResultado, 2))
        TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
        TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
        TblAuxiliar.Items(IndexItem + 1).SubItems.Add("")
        SumaCentroMultiplicador = 0
        SumaCentroResultado = 0
        TblAuxiliar = Nothing
      End If
    Catch ex As Exception

    End Try
  End Sub

  ''' <summary>
  ''' Copies TblExportacion into sheet SheetIndex (Excel's 1-based sheet index) of a new workbook
  ''' through late-bound COM, cell by cell, and leaves Excel open for the user. It returns True on
  ''' success. On any error it shows the message, quits Excel and returns False.
  ''' </summary>
  Public Function FnExportarExcel(ByVal ListView As ListView, ByVal Progressbar As ProgressBar, ByVal SheetIndex As Integer) As Boolean
    Dim ObjetoApp As Object
    Dim ObjetoWorkbook As Object
    Dim Fila As Integer
    Dim Columna As Integer

    Try
      ' CreateObject starts an Excel instance through COM, so Excel must be installed; typing the
      ' references as Object makes every following member call late-bound.
      ObjetoApp = CreateObject("Excel.Application")
      ObjetoWorkbook = ObjetoApp.Workbooks.Add
      With ObjetoWorkbook

        If Progressbar IsNot Nothing Then
          ' One progress step per ListView row, so Maximum equals the row count.
          Progressbar.Maximum = TblExportacion.Items.Count
          If Progressbar.Visible = False Then Progressbar.Visible = True
        End If

        With .Sheets(SheetIndex)

          ' Excel cells are 1-based while ListView items and subitems are 0-based. Cells(1, 1)
          ' gets Items(0).SubItems(0), which is the item's own text, and Cells(1, 2) gets its
          ' first added subitem.
          For Fila = 1 To TblExportacion.Items.Count
            For Columna = 1 To TblExportacion.Columns.Count
              .Cells(Fila, Columna) = TblExportacion.Items(Fila - 1).SubItems(Columna - 1).Text
            Next Columna

            If Progressbar IsNot Nothing Then
              Progressbar.Value = Progressbar.Value + 1
            End If
          Next Fila
        End With
      End With

      ' Excel is shown rather than saved or closed, so releasing the references leaves the
      ' workbook open for the user.
      ObjetoApp.Visible = True
      ObjetoWorkbook = Nothing
      ObjetoApp = Nothing
      Return True
    Catch ex As Exception
      MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
      If ObjetoApp IsNot Nothing Then
        Try
          ' DisplayAlerts False lets Quit close the unsaved workbook without a save prompt. The
          ' inner Catch ignores a failure of this cleanup, so the first error message is the only
          ' one shown.
          ObjetoApp.DisplayAlerts = False
          ObjetoApp.Quit()
        Catch
        End Try
      End If
      ObjetoWorkbook = Nothing
      ObjetoApp = Nothing
      If Progressbar IsNot Nothing Then Progressbar.Value = 0
      Return False
    End Try
  End Function

#End Region

  ''' <summary>
  ''' In cost-center mode the description and employee-data options are turned off and unchecked.
  ''' The concept list stays enabled only while ChcTotal is unchecked. Nothing is restored here when
  ''' OpnCentro becomes unchecked.
  ''' </summary>
  Private Sub OpnCentro_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnCentro.CheckedChanged
    If OpnCentro.Checked = True Then
      ChcDescripcion.Enabled = False
      ChcDescripcion.Checked = False
      ChcDatoEmpleado.Enabled = False
      ChcDatoEmpleado.Checked = False
      ChcTotal.Enabled = True

      ListaConcepto.Enabled = Not ChcTotal.Checked
      OpnNoseleccionConcepto.Enabled = True
      OpnSeleccionConcepto.Enabled = True
      OpnRetencion.Enabled = True
      OpnExenta.Enabled = True
      OpnDeduccion.Enabled = True
      OpnInvisible.Enabled = True
    End If
  End Sub

  ''' <summary>
  ''' Keeps ListaConcepto's enabled state tied to ChcTotal, but only in cost-center mode, matching
  ''' the rule set when OpnCentro is checked.
  ''' </summary>
  Private Sub ChcTotal_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChcTotal.CheckedChanged
    If OpnCentro.Checked = True Then
      ListaConcepto.Enabled = Not ChcTotal.Checked
    End If
  End Sub

  ''' <summary>
  ''' Each concept-type option reruns the payroll-list selection handler with ListaSueldo as sender,
  ''' so changing the type refreshes the lists as if the payroll had been selected again.
  ''' </summary>
  Private Sub OpnRetencion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnRetencion.CheckedChanged
    Call ListaSueldo_SelectedIndexChanged(ListaSueldo, New EventArgs)
  End Sub

  Private Sub OpnExenta_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnExenta.CheckedChanged
    Call ListaSueldo_SelectedIndexChanged(ListaSueldo, New EventArgs)
  End Sub

  Private Sub OpnDeduccion_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnDeduccion.CheckedChanged
    Call ListaSueldo_SelectedIndexChanged(ListaSueldo, New EventArgs)
  End Sub

  Private Sub OpnInvisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnInvisible.CheckedChanged
    Call ListaSueldo_SelectedIndexChanged(ListaSueldo, New EventArgs)
  End Sub

  ''' <summary>
  ''' Runs on both show and hide, clearing the employee, concept and export lists so a reopened form
  ''' starts empty.
  ''' </summary>
  Private Sub LSueldos_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
    ListaEmpleado.Items.Clear()
    ListaConcepto.Items.Clear()
    TblExportacion.Items.Clear()
  End Sub

End Class
