' Copies one payroll run's data into per-run tables tagged with the run name typed in TexNombre,
' then finishes each employee's payslip. That run name is the key for every row written here and
' for every row SubDeshacer deletes. Each TTblSueldoN table is bound to whichever SQL query last
' loaded it through the matching Operacion.SubAbrirTblBDSueldoN call, and SubDeshacer and
' CalculoDemo bind them differently, so the right query must be loaded before any method here
' writes. SubFinCalculoEmpleado works from the form's running totals and list cursor, and
' SubConceptoFAdicionalRedondeo adds to them. SubDeshacer and SubInicioControl return the form to
' its starting state, and CalculoDemo fills a run by copying a fixed reference run.
Partial Friend Class GSueldos
    Inherits System.Windows.Forms.Form
#Region "Variable - Formulario"
#End Region
#Region "Controles - Formulario"
#End Region
#Region "Procedimiento General - Formulario"
    ''' <summary>
    ''' Ends the data-entry stage: shows the caller's text as the start of an information message,
    ''' then locks every value-entry control so only the calculate button stays usable.
    ''' </summary>
    Private Sub SubNoTieneFH(ByRef CmtMensaje As String)
        MessageBox.Show(CmtMensaje + ", puede proceder a realizar la revisión y ""Valorizar datos""." + vbCrLf + vbCrLf + "Nota : Recuerde desactivar la función ""Histórico"", si es necesario.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The employee, concept and value boxes are emptied before they are disabled, so no partly
        ' typed entry is left behind for the calculation.
        Me.TexEmpleadoValor.Text = ""
        Me.TexConcepto.Text = ""
        Me.TexValor.Text = ""
        Me.TexValorMulti.Text = ""
        Me.EqtEmpleadoValor.Enabled = False
        Me.TexEmpleadoValor.Enabled = False
        Me.EqtConcepto.Enabled = False
        Me.TexConcepto.Enabled = False
        Me.TexValor.Enabled = False
        Me.EqtValor.Enabled = False
        Me.TexValorMulti.Enabled = False
        Me.EqtValorMulti.Enabled = False
        ' Focus moves to the calculate button because every other entry control has just been
        ' disabled.
        Me.BtnCalculo.Enabled = True
        Me.BtnCalculo.Focus()
        ' Marks data entry as finished for the rest of the form's logic.
        Me.IngresoRealizado = True
    End Sub
    ''' <summary>
    ''' Snapshots one employee, chosen by row index in Variable.TTbl2, into the run tables under the
    ''' current run name: the employee's master data, their children and their SIJP field values.
    ''' </summary>
    Private Sub SubDatoEmpleado(ByVal ListaEmpleadoIndice As Integer)
        Dim NFTblSueldo, NFTblSueldo6, NFTblSueldo5, NFTblSueldo4, NFTblSueldo2 As DataRow
        ' The index must be within TTbl2.Rows, or the indexer throws, and this method has no
        ' handler of its own.
        Dim ITbl2 As DataRow = Variable.TTbl2.Rows(ListaEmpleadoIndice)
        NFTblSueldo2 = Variable.TTblSueldo5.NewRow
        NFTblSueldo2.Item("NombreSueldo") = Me.TexNombre.Text
        NFTblSueldo2.Item("Legajo") = ITbl2.Item("Legajo").ToString
        NFTblSueldo2.Item("Nombre") = ITbl2.Item("Apellido").ToString + " " & ITbl2.Item("Nombre").ToString
        ' CDate throws if Ingreso is empty or cannot be parsed as a date, so every employee needs
        ' an entry date.
        NFTblSueldo2.Item("IngresoDerecho") = CDate(ITbl2.Item("Ingreso").ToString)
        ' Egreso is only set when the source has one, so an active employee's row leaves that
        ' column unassigned.
        If ITbl2.Item("Egreso").ToString <> "" Then NFTblSueldo2.Item("Egreso") = CDate(ITbl2.Item("Egreso").ToString)
        NFTblSueldo2.Item("Sector") = ITbl2.Item("Sector").ToString
        NFTblSueldo2.Item("Categoria") = ITbl2.Item("Categoria").ToString
        ' DBNull.ToString gives an empty string, so a null source value is stored as "" rather
        ' than as a null.
        NFTblSueldo2.Item("RemuneracionAsignada") = "" + ITbl2.Item("RemuneracionAsignada").ToString
        NFTblSueldo2.Item("Cargo") = ITbl2.Item("Cargo").ToString
        NFTblSueldo2.Item("EstadoCivil") = ITbl2.Item("EestadoCivil").ToString
        NFTblSueldo2.Item("CUIL") = ITbl2.Item("CUIL").ToString
        NFTblSueldo2.Item("CentroCosto") = ITbl2.Item("CentroCosto").ToString
        NFTblSueldo2.Item("SituacionSIJP") = "" + ITbl2.Item("SituacionSIJP").ToString
        NFTblSueldo2.Item("CondicionSIJP") = "" + ITbl2.Item("CondicionSIJP").ToString
        NFTblSueldo2.Item("ActividadSIJP") = "" + ITbl2.Item("ActividadSIJP").ToString
        NFTblSueldo2.Item("ZonaSIJP") = "" + ITbl2.Item("ZonaSIJP").ToString
        NFTblSueldo2.Item("ContratacionSIJP") = "" + ITbl2.Item("ContratacionSIJP").ToString
        NFTblSueldo2.Item("OSocialSIJP") = "" + ITbl2.Item("OSocialSIJP").ToString
        ' Each row is sent to the database with Update and then marked unchanged with
        ' AcceptChanges, so a later failure cannot undo rows already written.
        Variable.TTblSueldo5.Rows.Add(NFTblSueldo2)
        Variable.BDTblSueldo5.Update(Variable.TTblSueldo5)
        Variable.TTblSueldo5.AcceptChanges()
        'Datos parientes
        Operacion.SubAbrirTblBD6("SELECT * FROM SHijos WHERE Legajo = " + ITbl2.Item("Legajo").ToString)
        ' Variable.Ciclo is a shared loop counter, so the second loop below reuses it and nothing
        ' called inside may change it.
        For Variable.Ciclo = 0 To Variable.TTbl6.Rows.Count - 1
            NFTblSueldo4 = Variable.TTbl6.Rows(Variable.Ciclo)
            NFTblSueldo = Variable.TTblSueldo4.NewRow
            NFTblSueldo.Item("NombreSueldo") = Me.TexNombre.Text
            NFTblSueldo.Item("Legajo") = NFTblSueldo4.Item("Legajo").ToString
            NFTblSueldo.Item("ApellidoNombreHijo") = NFTblSueldo4.Item("ApellidoNombreHijo").ToString
            NFTblSueldo.Item("DocumentoHijo") = NFTblSueldo4.Item("DocumentoHijo").ToString
            NFTblSueldo.Item("NumeroHijo") = NFTblSueldo4.Item("NumeroHijo").ToString
            NFTblSueldo.Item("NacimientoHijo") = NFTblSueldo4.Item("NacimientoHijo").ToString
            Variable.TTblSueldo4.Rows.Add(NFTblSueldo)
            Variable.BDTblSueldo4.Update(Variable.TTblSueldo4)
            Variable.TTblSueldo4.AcceptChanges()
        Next Variable.Ciclo
        ' The WHERE clause filters on the joined employee table, so only fields whose
        ' SCampoSIJP.Inicio is not zero and that have a value stored for this Legajo are copied.
        Operacion.SubAbrirTblBD6("SELECT SEmpleadosCampoSIJP.Legajo, SEmpleadosCampoSIJP.NombreCampo, SEmpleadosCampoSIJP.Valor FROM SCampoSIJP LEFT JOIN SEmpleadosCampoSIJP ON SCampoSIJP.NombreCampo = SEmpleadosCampoSIJP.NombreCampo WHERE SCampoSIJP.Inicio <> 0 AND SEmpleadosCampoSIJP.Legajo = " + ITbl2.Item("Legajo").ToString)
        For Variable.Ciclo = 0 To Variable.TTbl6.Rows.Count - 1
            NFTblSueldo6 = Variable.TTbl6.Rows(Variable.Ciclo)
            NFTblSueldo5 = Variable.TTblSueldo8.NewRow
            NFTblSueldo5.Item("NombreSueldo") = Me.TexNombre.Text
            NFTblSueldo5.Item("Legajo") = ITbl2.Item("Legajo").ToString
            NFTblSueldo5.Item("NombreCampo") = NFTblSueldo6.Item("NombreCampo").ToString
            NFTblSueldo5.Item("Valor") = NFTblSueldo6.Item("Valor").ToString
            Variable.TTblSueldo8.Rows.Add(NFTblSueldo5)
            Variable.BDTblSueldo8.Update(Variable.TTblSueldo8)
            Variable.TTblSueldo8.AcceptChanges()
        Next Variable.Ciclo
    End Sub
    ''' <summary>
    ''' Closes one employee's payslip: it finds the employee's line in TblConcepto, works out the
    ''' net from the form's running totals, optionally rounds it with an adjustment concept, and
    ''' saves a summary row in TTblSueldo7.
    ''' </summary>
    Private Sub SubFinCalculoEmpleado(ByVal ListaEmpleadoIndice As Integer)
        Dim ITbl2 As DataRow = Variable.TTbl2.Rows(ListaEmpleadoIndice)
        Dim ValorNeto As Single
        Dim ValorNeto2, Redondeo As Single
        Dim Decimales As Double
        Try
            ' FilaTblConcepto is never reset here, so the search only moves forward from the
            ' previous employee and employees must be finished in list order; the text matched is
            ' a leading space plus Legajo, Apellido and Nombre separated by spaces, and if no item
            ' matches, indexing past the end throws and the Catch reports it.
            Do While TblConcepto.Items(FilaTblConcepto).SubItems(0).Text <> " " + ITbl2.Item("Legajo").ToString + " " + ITbl2.Item("Apellido").ToString + " " + ITbl2.Item("Nombre").ToString
                FilaTblConcepto = FilaTblConcepto + 1
            Loop
            ' Multiplying by 100, converting with CInt and dividing by 100 keeps two decimals,
            ' e.g. 1000.00 + 50.005 - 120.00 = 930.005 becomes 93000.5, which CInt rounds half to
            ' even to 93000, so the net is 930.00; totals above about 21.47 million overflow CInt
            ' and throw.
            ValorNeto = (CInt(((TotalBruto + TotalAdicional - TotalDeduccion) * 100)) / 100)
            ' With net rounding on, every call adds one "Ajuste redondeo" row, even when the
            ' adjustment is zero, so Adicional in the summary already includes it.
            If ConRedondeoNeto = True Then
                If ValorNeto <> CInt(ValorNeto) Then
                    ValorNeto2 = ValorNeto
                    ' Decimales is the fractional part minus one half, so its sign selects the
                    ' case: above zero rounds up to the next whole unit, zero keeps the value,
                    ' below zero moves to the half unit.
                    Decimales = ValorNeto - Int(ValorNeto) - 0.5
                    If Decimales > 0 Then
                        ' Example: a net of 930.70 gives Decimales 0.20, so the net becomes 931
                        ' and the adjustment passed on is about 0.30, which is rounded to cents
                        ' when stored.
                        ValorNeto = Int(ValorNeto) + 1
                        Redondeo = ValorNeto - ValorNeto2
                        SubConceptoFAdicionalRedondeo((Redondeo), ITbl2)
                    ElseIf Decimales = 0 Then
                        ' A fraction of exactly one half is already a valid rounded net, so a zero
                        ' adjustment row is written.
                        SubConceptoFAdicionalRedondeo((0), ITbl2)
                    ElseIf Decimales < 0 Then
                        ' Example: a net of 930.20 gives Decimales -0.30, so the net becomes 930.5
                        ' and the adjustment is about 0.30.
                        ValorNeto = Int(ValorNeto) + 0.5
                        Redondeo = ValorNeto - ValorNeto2
                        SubConceptoFAdicionalRedondeo((Redondeo), ITbl2)
                    End If

                Else
                    ' A whole-number net needs no change but still gets a zero adjustment row.
                    SubConceptoFAdicionalRedondeo((0), ITbl2)
                End If
            End If
            ' NumeroEscrito is passed here together with the final net, and it is the value stored
            ' in Letra below.
            Operacion.ValorNetoLetras(ValorNeto, NumeroEscrito)
            Dim NFTblSueldo9 As DataRow = Variable.TTblSueldo7.NewRow
            NFTblSueldo9.Item("NombreSueldo") = Me.TexNombre.Text
            NFTblSueldo9.Item("Legajo") = ITbl2.Item("Legajo").ToString
            NFTblSueldo9.Item("Apellido") = ITbl2.Item("Apellido").ToString
            NFTblSueldo9.Item("Nombre") = ITbl2.Item("Nombre").ToString
            ' Each total is rounded to cents the same way as the net, so Bruto plus Adicional
            ' minus Deduccion matches Neto once the adjustment has been added to TotalAdicional.
            NFTblSueldo9.Item("Bruto") = (CInt((TotalBruto) * 100) / 100)
            NFTblSueldo9.Item("Adicional") = (CInt((TotalAdicional) * 100) / 100)
            NFTblSueldo9.Item("Deduccion") = (CInt((TotalDeduccion) * 100) / 100)
            NFTblSueldo9.Item("Invisible") = (CInt((TotalInvisible) * 100) / 100)
            NFTblSueldo9.Item("Neto") = ValorNeto
            NFTblSueldo9.Item("Letra") = NumeroEscrito
            ' The fourth column of the employee's list line holds "Sí" when history is turned on;
            ' any other text stores False.
            If Me.TblConcepto.Items(FilaTblConcepto).SubItems(3).Text = "Sí" Then
                NFTblSueldo9.Item("Historico") = True
            Else
                NFTblSueldo9.Item("Historico") = False
            End If
            Variable.TTblSueldo7.Rows.Add(NFTblSueldo9)
            Variable.BDTblSueldo7.Update(Variable.TTblSueldo7)
            Variable.TTblSueldo7.AcceptChanges()
        Catch ex As Exception
            ' Any failure, including a missing list line or a failed database write, is only shown
            ' to the user, and the summary row is not written.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    ''' <summary>
    ''' Writes the net-rounding adjustment as an additional concept of type FA for the employee in
    ''' FTbl2, and adds the same cent-rounded amount to TotalAdicional so the summary totals stay
    ''' consistent with the rounded net.
    ''' </summary>
    Private Sub SubConceptoFAdicionalRedondeo(ByVal Valor As Single, ByVal FTbl2 As DataRow)
        Dim NFTblSueldo6 As DataRow
        Try
            NFTblSueldo6 = Variable.TTblSueldo6.NewRow
            NFTblSueldo6.Item("NombreSueldo") = Me.TexNombre.Text
            NFTblSueldo6.Item("Legajo") = FTbl2.Item("Legajo").ToString
            NFTblSueldo6.Item("Apellido") = FTbl2.Item("Apellido").ToString
            NFTblSueldo6.Item("Nombre") = FTbl2.Item("Nombre").ToString
            ' A fixed Orden of 1000 is given to every adjustment row, whatever the order numbers
            ' of the other concepts.
            NFTblSueldo6.Item("Orden") = 1000
            NFTblSueldo6.Item("Concepto") = "Ajuste redondeo"
            NFTblSueldo6.Item("Tipo") = "FA"
            NFTblSueldo6.Item("Resultado") = (CInt((Valor) * 100) / 100)
            ' The whole adjustment is stored as Resultado, Exento and FormulaValor alike.
            NFTblSueldo6.Item("Exento") = (CInt((Valor) * 100) / 100)
            NFTblSueldo6.Item("FormulaValor") = (CInt((Valor) * 100) / 100)
            ' TotalAdicional is increased before the database write, so if Update fails the total
            ' already includes an adjustment that was not saved.
            TotalAdicional = TotalAdicional + (CInt((Valor) * 100) / 100)
            Variable.TTblSueldo6.Rows.Add(NFTblSueldo6)
            Variable.BDTblSueldo6.Update(Variable.TTblSueldo6)
            Variable.TTblSueldo6.AcceptChanges()
        Catch ex As Exception
            MessageBox.Show("Ocurrio un error con el redondeo del ""Total Neto"" del recibo de sueldo con número de legajo " + FTbl2.Item("Legajo").ToString + ". Verifique los datos." + vbCrLf + vbCrLf + "Error : " + ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Undoes a run: loads every row carrying the current run name from each of the eight run
    ''' tables, deletes them, and resets the form to its initial state.
    ''' </summary>
    Private Sub SubDeshacer()
        Dim NombreSueldoSql As String
        Try
            ' Doubling single quotes keeps the name inside the SQL string literal, e.g. a run
            ' named Mes 'A' becomes 'Mes ''A''' in the query.
            NombreSueldoSql = Replace(Me.TexNombre.Text, "'", "''")
            ' This method binds TTblSueldo to Resultado, TTblSueldo4 to Hijos, TTblSueldo5 to
            ' Descripcion, TTblSueldo6 to Valores and so on; these bindings last until the next
            ' SubAbrirTblBDSueldoN call with another query.
            Operacion.SubAbrirTblBDSueldo("SELECT * FROM Resultado WHERE NombreSueldo = '" + NombreSueldoSql + "'")
            Operacion.SubAbrirTblBDSueldo2("SELECT * FROM Empleado WHERE NombreSueldo = '" + NombreSueldoSql + "'")
            Operacion.SubAbrirTblBDSueldo3("SELECT * FROM Parcial WHERE NombreSueldo = '" + NombreSueldoSql + "'")
            Operacion.SubAbrirTblBDSueldo4("SELECT * FROM Hijos WHERE NombreSueldo = '" + NombreSueldoSql + "'")
            Operacion.SubAbrirTblBDSueldo5("SELECT * FROM Descripcion WHERE NombreSueldo = '" + NombreSueldoSql + "'")
            Operacion.SubAbrirTblBDSueldo6("SELECT * FROM Valores WHERE NombreSueldo = '" + NombreSueldoSql + "'")
            Operacion.SubAbrirTblBDSueldo7("SELECT * FROM CampoSIJP WHERE NombreSueldo = '" + NombreSueldoSql + "'")
            Operacion.SubAbrirTblBDSueldo8("SELECT * FROM EmpleadoCampo WHERE NombreSueldo = '" + NombreSueldoSql + "'")
            ' Each table's loaded rows are passed with its own adapter so the deletes reach the
            ' table that was just queried.
            Operacion.SubEliminarSueldo(Variable.TTblSueldo3, Variable.BDTblSueldo3)
            Operacion.SubEliminarSueldo(Variable.TTblSueldo, Variable.BDTblSueldo)
            Operacion.SubEliminarSueldo(Variable.TTblSueldo4, Variable.BDTblSueldo4)
            Operacion.SubEliminarSueldo(Variable.TTblSueldo8, Variable.BDTblSueldo8)
            Operacion.SubEliminarSueldo(Variable.TTblSueldo2, Variable.BDTblSueldo2)
            Operacion.SubEliminarSueldo(Variable.TTblSueldo6, Variable.BDTblSueldo6)
            Operacion.SubEliminarSueldo(Variable.TTblSueldo7, Variable.BDTblSueldo7)
            Operacion.SubEliminarSueldo(Variable.TTblSueldo5, Variable.BDTblSueldo5)
            ' The data button goes back to its first caption, so its next press starts a new entry
            ' of values.
            Me.BtnDatos.Text = "&Valores de sueldo"
            SubInicioControl()
            ' OperacionCancelar records that the run was undone, and BloqueoTbl is released only
            ' after all deletes succeed; on an exception both stay as they were.
            OperacionCancelar = True
            Variable.BloqueoTbl = False
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Puts the form in its starting state: clears the text boxes and the concept list, disables
    ''' value entry and the cancel and calculate buttons, and enables the run header fields and
    ''' selection options.
    ''' </summary>
    Private Sub SubInicioControl()
        SubLimpiarTex()
        Me.TblConcepto.Items.Clear()
        Me.EqtIngresado.Enabled = False
        Me.EqtEmpleadoValor.Enabled = False
        Me.TexEmpleadoValor.Enabled = False
        Me.EqtConcepto.Enabled = False
        Me.TexConcepto.Enabled = False
        Me.TexValor.Enabled = False
        Me.EqtValor.Enabled = False
        Me.TexValorMulti.Enabled = False
        Me.EqtValorMulti.Enabled = False
        Me.BtnCancelar.Enabled = False
        Me.BtnCalculo.Enabled = False
        Me.TexFecha.Enabled = True
        Me.CmbFechaPeriodo.Enabled = True
        Me.EqtFecha.Enabled = True
        Me.EqtFechaPeriodo.Enabled = True
        Me.EqtFormatoFecha.Enabled = True
        Me.EqtNombre.Enabled = True
        Me.TexNombre.Enabled = True
        Me.EqtObservacion.Enabled = True
        Me.TexObservacion.Enabled = True
        Me.OpnTodosConcepto.Enabled = True
        Me.OpnNoAlternativo.Enabled = True
        Me.OpnTodosEmpleado.Enabled = True
        ' All employees is selected as the default option each time the form is reset.
        Me.OpnTodosEmpleado.Checked = True
        Me.OpnSeleccion.Enabled = True
        Me.BtnDatos.Enabled = True
        ' The concept list stays disabled until a new run is started.
        Me.TblConcepto.Enabled = False
    End Sub
    ''' <summary>
    ''' Fills the current run by copying a fixed reference run, employee by employee, into the run
    ''' tables under the name in TexNombre, while a progress window shows which employee is being
    ''' copied.
    ''' </summary>
    Private Sub CalculoDemo()
        Dim FilaValor, FilaDato As Integer
        Dim Fuelle As Short
        Dim FEstado As Estado = Nothing
        Try
            Dim NFTblSueldo, NFTblSueldo6, NFTblSueldo9, NFTblSueldo8, NFTblSueldo7, NFTblSueldo5, NFTblSueldo4 As DataRow
            ' The first seven tables are loaded without a filter, so they hold every run's rows,
            ' and new rows are added to them; the bindings here differ from SubDeshacer's, for
            ' example TTblSueldo is Valores here and Resultado there.
            Operacion.SubAbrirTblBDSueldo("SELECT * FROM Valores")
            Operacion.SubAbrirTblBDSueldo2("SELECT * FROM Empleado")
            Operacion.SubAbrirTblBDSueldo3("SELECT * FROM Parcial")
            Operacion.SubAbrirTblBDSueldo4("SELECT * FROM Resultado")
            Operacion.SubAbrirTblBDSueldo5("SELECT * FROM Hijos")
            Operacion.SubAbrirTblBDSueldo6("SELECT * FROM EmpleadoCampo")
            Operacion.SubAbrirTblBDSueldo7("SELECT * FROM CampoSIJP")
            ' TTblSueldo8 and TTblSueldo9 hold only the reference run's employees and SIJP fields,
            ' and these drive the two loops below.
            Operacion.SubAbrirTblBDSueldo8("SELECT * FROM Empleado WHERE NombreSueldo = '1º ENERO 2006'")
            Operacion.SubAbrirTblBDSueldo9("SELECT * FROM CampoSIJP WHERE NombreSueldo = '1º ENERO 2006'")
            ' The progress window has its cancel button hidden, so the copy cannot be stopped once
            ' started; DoEvents lets it paint before the long work begins.
            FEstado = New Estado
            FEstado.BtnCancelar.Visible = False
            FEstado.Show()
            Application.DoEvents()
            FEstado.EqtEstado.Text = "Valorizando.."
            ' The form is disabled during the copy and re-enabled in both the success path and the
            ' Catch.
            Me.Enabled = False
            ' Copies each SIJP field definition of the reference run into CampoSIJP under the
            ' current run name, one saved row at a time.
            For Variable.Ciclo = 0 To Variable.TTblSueldo9.Rows.Count - 1
                NFTblSueldo7 = Variable.TTblSueldo9.Rows(Variable.Ciclo)
                NFTblSueldo6 = Variable.TTblSueldo7.NewRow
                NFTblSueldo9 = Variable.TTblSueldo7.Rows(0)
                NFTblSueldo6.Item("NombreSueldo") = Me.TexNombre.Text
                NFTblSueldo6.Item("NombreCampo") = NFTblSueldo7.Item("NombreCampo").ToString
                NFTblSueldo6.Item("Tipo") = NFTblSueldo7.Item("Tipo").ToString
                NFTblSueldo6.Item("Expresion") = NFTblSueldo7.Item("Expresion").ToString
                NFTblSueldo6.Item("Inicio") = NFTblSueldo7.Item("Inicio").ToString
                NFTblSueldo6.Item("Largo") = NFTblSueldo7.Item("Largo").ToString
                Variable.TTblSueldo7.Rows.Add(NFTblSueldo6)
                Variable.BDTblSueldo7.Update(Variable.TTblSueldo7)
                Variable.TTblSueldo7.AcceptChanges()
            Next Variable.Ciclo
            ' For each reference employee, that employee's reference rows in Valores, Parcial,
            ' Hijos, Resultado and EmpleadoCampo are loaded into the TTblDemo tables and copied
            ' under the current run name.
            For Variable.Ciclo = 0 To Variable.TTblSueldo8.Rows.Count - 1
                NFTblSueldo5 = Variable.TTblSueldo8.Rows(Variable.Ciclo)
                Operacion.SubAbrirTblBDDemo("SELECT * FROM Valores WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " + NFTblSueldo5.Item("Legajo").ToString)
                Operacion.SubAbrirTblBDDemo2("SELECT * FROM Parcial WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " + NFTblSueldo5.Item("Legajo").ToString)
                Operacion.SubAbrirTblBDDemo3("SELECT * FROM Hijos WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " + NFTblSueldo5.Item("Legajo").ToString)
                Operacion.SubAbrirTblBDDemo4("SELECT * FROM Resultado WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " + NFTblSueldo5.Item("Legajo").ToString)
                Operacion.SubAbrirTblBDDemo5("SELECT * FROM EmpleadoCampo WHERE NombreSueldo = '1º ENERO 2006' AND Legajo = " + NFTblSueldo5.Item("Legajo").ToString)
                FEstado.EqtNombre.Text = NFTblSueldo5.Item("Legajo").ToString + Space(2) + NFTblSueldo5.Item("Nombre").ToString
                ' Concept values are copied as text, so the target columns must accept the string
                ' forms of the source values.
                For FilaValor = 0 To Variable.TTblDemo.Rows.Count - 1     'Valores
                    NFTblSueldo4 = Variable.TTblDemo.Rows(FilaValor)
                    NFTblSueldo = Variable.TTblSueldo.NewRow
                    NFTblSueldo.Item("NombreSueldo") = Me.TexNombre.Text
                    NFTblSueldo.Item("Legajo") = NFTblSueldo4.Item("Legajo").ToString
                    NFTblSueldo.Item("Apellido") = NFTblSueldo4.Item("Apellido").ToString
                    NFTblSueldo.Item("Nombre") = NFTblSueldo4.Item("Nombre").ToString
                    NFTblSueldo.Item("Concepto") = NFTblSueldo4.Item("Concepto").ToString
                    NFTblSueldo.Item("Categoria") = NFTblSueldo4.Item("Categoria").ToString
                    NFTblSueldo.Item("Tipo") = NFTblSueldo4.Item("Tipo").ToString
                    NFTblSueldo.Item("Valor") = NFTblSueldo4.Item("Valor").ToString
                    NFTblSueldo.Item("Multiplicador") = NFTblSueldo4.Item("Multiplicador").ToString
                    Variable.TTblSueldo.Rows.Add(NFTblSueldo)
                    Variable.BDTblSueldo.Update(Variable.TTblSueldo)
                    Variable.TTblSueldo.AcceptChanges()
                Next FilaValor
                NFTblSueldo8 = Variable.TTblSueldo2.NewRow
                NFTblSueldo8.Item("NombreSueldo") = Me.TexNombre.Text
                NFTblSueldo8.Item("Legajo") = NFTblSueldo5.Item("Legajo").ToString
                NFTblSueldo8.Item("Nombre") = NFTblSueldo5.Item("Nombre").ToString
                ' As in SubDatoEmpleado, Egreso is only set when the source has one, and CDate
                ' below throws if IngresoDerecho is empty.
                If NFTblSueldo5.Item("Egreso").ToString <> "" Then NFTblSueldo8.Item("Egreso") = NFTblSueldo5.Item("Egreso").ToString
                NFTblSueldo8.Item("IngresoDerecho") = CDate(NFTblSueldo5.Item("IngresoDerecho").ToString)
                NFTblSueldo8.Item("Sector") = NFTblSueldo5.Item("Sector").ToString
                NFTblSueldo8.Item("Categoria") = NFTblSueldo5.Item("Categoria").ToString
                NFTblSueldo8.Item("RemuneracionAsignada") = "" + NFTblSueldo5.Item("RemuneracionAsignada").ToString
                NFTblSueldo8.Item("Cargo") = NFTblSueldo5.Item("Cargo").ToString
                NFTblSueldo8.Item("EstadoCivil") = NFTblSueldo5.Item("EstadoCivil").ToString
                NFTblSueldo8.Item("CUIL") = NFTblSueldo5.Item("CUIL").ToString
                NFTblSueldo8.Item("CentroCosto") = NFTblSueldo5.Item("CentroCosto").ToString
                NFTblSueldo8.Item("SituacionSIJP") = "" + NFTblSueldo5.Item("SituacionSIJP").ToString
                NFTblSueldo8.Item("CondicionSIJP") = "" + NFTblSueldo5.Item("CondicionSIJP").ToString
                NFTblSueldo8.Item("ActividadSIJP") = "" + NFTblSueldo5.Item("ActividadSIJP").ToString
                NFTblSueldo8.Item("ZonaSIJP") = "" + NFTblSueldo5.Item("ZonaSIJP").ToString
                NFTblSueldo8.Item("ContratacionSIJP") = "" + NFTblSueldo5.Item("ContratacionSIJP").ToString
                NFTblSueldo8.Item("OSocialSIJP") = "" + NFTblSueldo5.Item("OSocialSIJP").ToString
                Variable.TTblSueldo2.Rows.Add(NFTblSueldo8)
                Variable.BDTblSueldo2.Update(Variable.TTblSueldo2)
                Variable.TTblSueldo2.AcceptChanges()
                ' Optional Parcial columns are only copied when non-empty; these rows are
                ' collected and then sent with one Update after the loop, unlike the other tables,
                ' which are saved row by row.
                For FilaDato = 0 To Variable.TTblDemo2.Rows.Count - 1     'Parciales
                    NFTblSueldo7 = Variable.TTblDemo2.Rows(FilaDato)
                    NFTblSueldo6 = Variable.TTblSueldo3.NewRow
                    NFTblSueldo6.Item("NombreSueldo") = Me.TexNombre.Text
                    NFTblSueldo6.Item("Legajo") = NFTblSueldo7.Item("Legajo").ToString
                    NFTblSueldo6.Item("Apellido") = NFTblSueldo7.Item("Apellido").ToString
                    NFTblSueldo6.Item("Nombre") = NFTblSueldo7.Item("Nombre").ToString
                    NFTblSueldo6.Item("Orden") = NFTblSueldo7.Item("Orden").ToString
                    NFTblSueldo6.Item("Concepto") = NFTblSueldo7.Item("Concepto").ToString
                    NFTblSueldo6.Item("Tipo") = NFTblSueldo7.Item("Tipo").ToString
                    If NFTblSueldo7.Item("Multiplicador").ToString <> "" Then NFTblSueldo6.Item("Multiplicador") = NFTblSueldo7.Item("Multiplicador").ToString
                    NFTblSueldo6.Item("Resultado") = NFTblSueldo7.Item("Resultado").ToString
                    If NFTblSueldo7.Item("Retencion").ToString <> "" Then NFTblSueldo6.Item("Retencion") = NFTblSueldo7.Item("Retencion").ToString
                    If NFTblSueldo7.Item("Exento").ToString <> "" Then NFTblSueldo6.Item("Exento") = NFTblSueldo7.Item("Exento").ToString
                    If NFTblSueldo7.Item("Descuento").ToString <> "" Then NFTblSueldo6.Item("Descuento") = NFTblSueldo7.Item("Descuento").ToString
                    If NFTblSueldo7.Item("FormulaMulti").ToString <> "" Then NFTblSueldo6.Item("FormulaMulti") = NFTblSueldo7.Item("FormulaMulti").ToString
                    NFTblSueldo6.Item("FormulaValor") = NFTblSueldo7.Item("FormulaValor").ToString
                    Variable.TTblSueldo3.Rows.Add(NFTblSueldo6)
                Next FilaDato
                Variable.BDTblSueldo3.Update(Variable.TTblSueldo3)
                Variable.TTblSueldo3.AcceptChanges()
                For FilaDato = 0 To Variable.TTblDemo3.Rows.Count - 1
                    NFTblSueldo6 = Variable.TTblDemo3.Rows(FilaDato)
                    NFTblSueldo8 = Variable.TTblSueldo5.NewRow
                    NFTblSueldo8.Item("NombreSueldo") = Me.TexNombre.Text
                    NFTblSueldo8.Item("Legajo") = NFTblSueldo6.Item("Legajo").ToString
                    NFTblSueldo8.Item("ApellidoNombreHijo") = NFTblSueldo6.Item("ApellidoNombreHijo").ToString
                    NFTblSueldo8.Item("DocumentoHijo") = NFTblSueldo6.Item("DocumentoHijo").ToString
                    NFTblSueldo8.Item("NumeroHijo") = NFTblSueldo6.Item("NumeroHijo").ToString
                    NFTblSueldo8.Item("NacimientoHijo") = NFTblSueldo6.Item("NacimientoHijo").ToString
                    Variable.TTblSueldo5.Rows.Add(NFTblSueldo8)
                    Variable.BDTblSueldo5.Update(Variable.TTblSueldo5)
                    Variable.TTblSueldo5.AcceptChanges()
                Next FilaDato
                For FilaDato = 0 To Variable.TTblDemo5.Rows.Count - 1
                    NFTblSueldo5 = Variable.TTblDemo5.Rows(FilaDato)
                    NFTblSueldo = Variable.TTblSueldo6.NewRow
                    NFTblSueldo.Item("NombreSueldo") = Me.TexNombre.Text
                    NFTblSueldo.Item("Legajo") = NFTblSueldo5.Item("Legajo").ToString
                    NFTblSueldo.Item("NombreCampo") = NFTblSueldo5.Item("NombreCampo").ToString
                    NFTblSueldo.Item("Valor") = NFTblSueldo5.Item("Valor").ToString
                    Variable.TTblSueldo6.Rows.Add(NFTblSueldo)
                    Variable.BDTblSueldo6.Update(Variable.TTblSueldo6)
                    Variable.TTblSueldo6.AcceptChanges()
                Next FilaDato
                ' Only the first Resultado row of the reference employee is copied, so a reference
                ' employee with no Resultado row makes Rows(0) throw and the whole copy stops in
                ' the Catch.
                NFTblSueldo4 = Variable.TTblSueldo4.NewRow
                NFTblSueldo7 = Variable.TTblDemo4.Rows(0)
                NFTblSueldo4.Item("NombreSueldo") = Me.TexNombre.Text
                NFTblSueldo4.Item("Legajo") = NFTblSueldo7.Item("Legajo").ToString
                NFTblSueldo4.Item("Apellido") = NFTblSueldo7.Item("Apellido").ToString
                NFTblSueldo4.Item("Nombre") = NFTblSueldo7.Item("Nombre").ToString
                NFTblSueldo4.Item("Bruto") = NFTblSueldo7.Item("Bruto").ToString
                NFTblSueldo4.Item("Adicional") = NFTblSueldo7.Item("Adicional").ToString
                NFTblSueldo4.Item("Deduccion") = NFTblSueldo7.Item("Deduccion").ToString
                NFTblSueldo4.Item("Invisible") = NFTblSueldo7.Item("Invisible").ToString
                NFTblSueldo4.Item("Neto") = NFTblSueldo7.Item("Neto").ToString
                NFTblSueldo4.Item("Letra") = NFTblSueldo7.Item("Letra").ToString
                NFTblSueldo4.Item("Historico") = NFTblSueldo7.Item("Historico").ToString
                Variable.TTblSueldo4.Rows.Add(NFTblSueldo4)
                Variable.BDTblSueldo4.Update(Variable.TTblSueldo4)
                Variable.TTblSueldo4.AcceptChanges()
                For Fuelle = 1 To 8000
                Next Fuelle
            Next Variable.Ciclo
            ' After a full copy, calculating is turned off and the data button is relabelled so
            ' its next use starts a new payroll.
            FEstado.Close()
            Me.Enabled = True
            Me.BtnCalculo.Enabled = False
            Me.BtnDatos.Enabled = True
            Me.BtnDatos.Text = "&Nuevo Sueldos"
            Me.EqtCorreccion.Visible = False
            Me.TexValorMulti.Enabled = False
            Me.EqtValorMulti.Enabled = False
            ' CalculoRealizado and the released BloqueoTbl are set only when every employee was
            ' copied.
            Me.CalculoRealizado = True
            Variable.BloqueoTbl = False
            MessageBox.Show("Finalizó la valorización de datos de la liquidación de sueldos, puede proceder a la consulta e impresión de recibos de sueldos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' On failure, rows already saved for earlier employees stay in the database under the
            ' current run name, and BloqueoTbl is left as it was; SubDeshacer removes those rows
            ' by the same name.
            If FEstado IsNot Nothing Then FEstado.Close()
            Me.Enabled = True
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region
End Class
