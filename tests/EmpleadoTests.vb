''' <summary>
''' Empleados e hijos (Datos > Empleados / Hijos de empleado): cada trabajo por los manejadores de sus formularios, sobre
''' copias de las bases con los dos empleados modelo.
''' </summary>
Public Class EmpleadoTests
    ' Abre un formulario como lo hace su menú (Load y Activated), sin mensajes de error.
    Private Shared Sub Abrir(ByVal Forma As Form)
        ' Load runs before Activated, in that order; any message from either fails the test.
        Assert.Empty(Mensajes(Sub()
                                  Privado(Forma, Forma.GetType.Name & "_Load")
                                  Privado(Forma, Forma.GetType.Name & "_Activated")
                              End Sub))
    End Sub

    ' Los valores de esas columnas, como texto, en las filas de director.mdb que trae la consulta (SELECT *).
    Private Shared Function Valores(ByVal Consulta As String, ByVal ParamArray Columnas() As String) As String()
        Operacion.SubAbrirTblBD(Consulta)
        ' Select() skips deleted rows; values are taken row by row, so columns A, B over two rows
        ' give A1, B1, A2, B2, with null values as empty text.
        Return TTbl.Select().SelectMany(Function(Fila) Columnas.Select(Function(Columna) Fila(Columna).ToString)).ToArray
    End Function

    ' Vacía una tabla de director.mdb con el adaptador del programa.
    Private Shared Sub Vaciar(ByVal Tabla As String)
        Operacion.SubAbrirTblBD("SELECT * FROM " & Tabla)
        ' The loop runs over the array returned by Select(), not over Rows, so Delete can change
        ' the table while it iterates.
        For Each Fila As DataRow In TTbl.Select() : Fila.Delete() : Next
        ' The adapter sends the pending deletions to the database; without Update the rows stay
        ' only in TTbl.
        BDTbl.Update(TTbl)
    End Sub

    ' Corre una acción que abre la vista previa del documento y la cierra una vez impreso; devuelve las páginas.
    Private Shared Function VistaPrevia(ByVal Documento As Drawing.Printing.PrintDocument, ByVal Accion As Action) As Integer
        Dim Paginas, Vueltas As Integer, Listo As Boolean
        ' Counts every printed page; the count is the function's result.
        Dim Pagina As Drawing.Printing.PrintPageEventHandler = Sub(s, e) Paginas += 1
        Dim Fin As Drawing.Printing.PrintEventHandler = Sub(s, e) Listo = True
        Dim Reloj As New Timer With {.Interval = 100}
        AddHandler Reloj.Tick, Sub()
                                   Vueltas += 1
                                   ' Closes every open preview once printing has ended, or after
                                   ' 50 ticks, about five seconds, so a print that never ends
                                   ' cannot block the test.
                                   If Listo Or Vueltas > 50 Then Application.OpenForms.OfType(Of PrintPreviewDialog).ToList.ForEach(Sub(v) v.Close())
                               End Sub
        AddHandler Documento.PrintPage, Pagina
        AddHandler Documento.EndPrint, Fin
        Reloj.Start()
        Try
            Assert.Empty(Mensajes(Accion))
        Finally
            Reloj.Stop()
            ' Handlers are removed even on failure, so a later print of the same document is not
            ' counted here.
            RemoveHandler Documento.PrintPage, Pagina
            RemoveHandler Documento.EndPrint, Fin
        End Try
        Return Paginas
    End Function

    ' Selecciona en una lista las filas de ese texto (todas con Nothing), como un clic; la lista necesita su ventana.
    Private Shared Sub Elegir(ByVal Lista As ListView, ByVal Texto As String, Optional ByVal Columna As Integer = 0)
        ' Reading Handle creates the list's native control before items are selected.
        Dim Ventana As IntPtr = Lista.Handle
        For Each Item As ListViewItem In Lista.Items
            ' Nothing selects every item; otherwise only exact matches in the given subitem column
            ' are selected and all others are deselected.
            Item.Selected = Texto Is Nothing OrElse Item.SubItems(Columna).Text = Texto
        Next
    End Sub

    <Fact>
    Public Sub ConsultarEmpleadoMuestraSusCuatroOrejasYListaSusFamiliares()
        Bases.Nuevas()
        Using F As New CEmpleado
            Abrir(F)
            ' Index 0 is the first model employee; loading it must raise no message.
            Assert.Empty(Mensajes(Sub() F.CmbEmpleado.SelectedIndex = 0))
            Assert.Equal({"GÓMEZ", "D.N.I.", "20-12345678-6", "LÓPEZ María Inés"}, {F.TexApellido.Text, F.TexTipo.Text, F.TexCUIL.Text, F.TexNombreConyuge.Text})
            ' The first model employee has seven linked concepts.
            Assert.Equal(7, F.TblConceptoActual.Items.Count)
            Privado(F, "CEmpleado_Activated") ' vuelve de otra ventana
            ' Surname and concept count are unchanged after re-activation, so Activated did not
            ' reload or clear the employee.
            Assert.Equal({"GÓMEZ", "7"}, {F.TexApellido.Text, CStr(F.TblConceptoActual.Items.Count)})
            Elegir(F.TblHijos, "GÓMEZ Martín")
            ' Picking the child fills its document number and birth field.
            Assert.Equal({"45123456", "10/6/2004"}, {F.TexNumeroHijo.Text, F.TexNacimientoHijo.Text})

            F.ChcPrevisualizarF.Checked = True
            ' The family listing prints exactly one page.
            Assert.Equal(1, VistaPrevia(F.PrintDocumentoF, Sub() Privado(F, "BtnListadoF_Click")))
            ' The text prepared for printing includes the selected employee's child.
            Assert.Contains("GÓMEZ Martín", CStr(Privado(F, "InformacionImpresion")))
        End Using
    End Sub

    <Fact>
    Public Sub ConsultarEmpleadoOrdenadoPorConceptoCargaLasFilasDelOtroEmpleado()
        Bases.Nuevas()
        ' Opened through its menu item, so the form is shown and must be closed at the end.
        Dim F As CEmpleado = AbrirMenu(Of CEmpleado)(VentanaPrincipal().MainMenu.MenuItems(2).MenuItems(0).MenuItems(0))
        Try
            F.CmbEmpleado.SelectedIndex = 0 : F.OrejaEmpleado.SelectedIndex = 3
            ' Tab 3 shows the concept list; clicking column 1 sorts it by concept before the
            ' employee changes.
            Privado(F, "TblConceptoActual_ColumnClick", F, New ColumnClickEventArgs(1))
            Assert.Empty(Mensajes(Sub() F.CmbEmpleado.SelectedIndex = 1))
            ' The list must hold employee 2's rows; both sides are put in order by the order
            ' column (subitem 1 concept, subitem 4 value), so the list's own sort does not matter.
            Assert.Equal(Valores("SELECT * FROM SEmpleadosConceptos WHERE Legajo = 2 ORDER BY Orden", "Orden", "Concepto", "Valor"),
                         F.TblConceptoActual.Items.Cast(Of ListViewItem).OrderBy(Function(i) i.Text).SelectMany(Function(i) {i.Text, i.SubItems(1).Text, i.SubItems(4).Text}))
        Finally
            ' Closed in Finally because the form came from the menu rather than a Using block.
            F.Close()
        End Try
    End Sub

    <Fact>
    Public Sub NuevoEmpleadoEnDemoRehusaGuardarConSuMensaje()
        Bases.Nuevas()
        ' Demo state must make every save below refuse with its message.
        EstadoPrograma = "Demo"
        Using F As New NEmpleado
            Abrir(F)
            Assert.Equal({"D.N.I.", "L.E.", "L.C.", "C.I."}, {F.OpnEmpleado0.Text, F.OpnEmpleado1.Text, F.OpnEmpleado2.Text, F.OpnEmpleado3.Text})
            Dim Tecla As New KeyPressEventArgs("a"c)
            ' A letter in the legajo box raises one message and is swallowed by setting KeyChar to
            ' ChrW(0).
            Assert.Contains("numeros enteros", Assert.Single(Mensajes(Sub() Privado(F, "TexLegajo_KeyPress", F, Tecla))))
            Assert.Equal(ChrW(0), Tecla.KeyChar)
            F.TexApellido.Text = "PÉREZ" : F.TexNombre.Text = "Ana" : F.TexLegajo.Text = "3"
            Assert.Contains("estado Demo", Assert.Single(Mensajes(Sub() Privado(F, "BtnGuarDat_Click"))))
            ' No legajo 3 row was written.
            Assert.Empty(Valores("SELECT * FROM SEmpleados WHERE Legajo = 3", "Legajo"))
        End Using
    End Sub

    <Fact>
    Public Sub NuevoEmpleadoEnlazaHijoYConceptoAunConSusTablasVacias()
        Bases.Nuevas()
        ' Both tables are emptied so the saves below must work when the tables have no rows.
        Vaciar("SHijos")
        Vaciar("SEmpleadosConceptos")
        Using F As New NEmpleado
            Abrir(F)
            F.TexLegajo.Text = "1" : F.TexApellido.Text = "GÓMEZ" : F.TexNombre.Text = "Juan"
            F.TexNombreHijo.Text = "GÓMEZ Lucía" : F.OpnHijo2.Checked = True
            ' Legajo 1 exists with a longer first name, so saving a child under these details is
            ' refused as not matching.
            Assert.Contains("no son coincidentes", Assert.Single(Mensajes(Sub() Privado(F, "BtnGuarDatHijo_Click"))))
            F.TexNombre.Text = "Juan Carlos"
            Assert.Empty(Mensajes(Sub() Privado(F, "BtnGuarDatHijo_Click")))
            ' Option 2 is L.C. in the D.N.I., L.E., L.C., C.I. order checked in the demo test.
            Assert.Equal({"GÓMEZ Lucía", "L.C."}, Valores("SELECT * FROM SHijos", "ApellidoNombreHijo", "DocumentoHijo"))

            Elegir(F.TblConceptoDisponible, "Horas normales", 1)
            ' This concept is refused as not applicable to the employee.
            Assert.Contains("no corresponde", Assert.Single(Mensajes(Sub() Privado(F, "BtnGuarDatConcepto_Click"))))
            Elegir(F.TblConceptoDisponible, "Sueldo básico", 1)
            Assert.Empty(Mensajes(Sub() Privado(F, "BtnGuarDatConcepto_Click")))
            ' The linked concept is stored with the value 1500.
            Assert.Equal({"Sueldo básico", "1500"}, Valores("SELECT * FROM SEmpleadosConceptos", "Concepto", "Valor"))
        End Using
    End Sub

    <Fact>
    Public Sub ModificarEmpleadoRehusaEnDemoEnlazaDesenlazaYElimina()
        Bases.Nuevas()
        EstadoPrograma = "Demo"
        Using F As New MEmpleado
            Abrir(F)
            Assert.Empty(Mensajes(Sub() F.CmbEmpleado.SelectedIndex = 1))
            Assert.Equal("FERNÁNDEZ", F.TexApellido.Text)
            Assert.Contains("estado Demo", Assert.Single(Mensajes(Sub() Privado(F, "BtnGuarDat_Click"))))
            Elegir(F.TblConceptoDisponible, "Sueldo básico", 1)
            ' Even in demo state, linking a concept succeeds with one message.
            Assert.Contains("enlazó", Assert.Single(Mensajes(Sub() Privado(F, "BtnGuarDatConcepto_Click"))))
            Assert.Equal(8, F.TblConceptoActual.Items.Count)
            ' Deleting an employee who still has concepts asks for them to be unlinked first; that
            ' request is the last message.
            Assert.Contains("desenlazar", Mensajes(Sub() Privado(F, "BtnEliminar_Click"), DialogResult.Yes).Last())
            ' Nothing selects every linked concept, so one confirmed removal unlinks them all.
            Elegir(F.TblConceptoActual, Nothing)
            Assert.Single(Mensajes(Sub() Privado(F, "BtnEliminarConcepto_Click"), DialogResult.Yes))
            ' With no concepts left, one confirmed deletion removes the employee and its SICOSS
            ' field links.
            Assert.Single(Mensajes(Sub() Privado(F, "BtnEliminar_Click"), DialogResult.Yes))
            Assert.Empty(Valores("SELECT * FROM SEmpleados WHERE Legajo = 2", "Legajo"))
            Assert.Empty(Valores("SELECT * FROM SEmpleadosCampoSIJP WHERE Legajo = 2", "Legajo"))
        End Using
    End Sub

    <Fact>
    Public Sub ModificarEmpleadoEditaYEliminaUnHijoYEditaConceptoYCampoSicoss()
        Bases.Nuevas()
        Using F As New MEmpleado
            Abrir(F)
            Assert.Empty(Mensajes(Sub() F.CmbEmpleado.SelectedIndex = 0))
            Elegir(F.TblHijo, "GÓMEZ Martín")
            ' Option 1 is L.E.
            F.OpnHijo1.Checked = True
            F.TexNumeroHijo.Text = "45123457"
            ' An empty birth box is stored as an empty value, as the row below shows.
            F.TexNacimientoHijo.Text = ""
            ' The child edits are flagged unsaved before the save.
            Assert.True(CBool(Privado(F, "DatosNoGuardadosHijo")))
            Assert.Empty(Mensajes(Sub() Privado(F, "BtnGuarDatHijo_Click")))
            Assert.Equal({"L.E.", "45123457", ""}, Valores("SELECT * FROM SHijos", "DocumentoHijo", "NumeroHijo", "NacimientoHijo"))
            Assert.Single(Mensajes(Sub() Privado(F, "BtnElimnarHijo_Click"), DialogResult.Yes))
            ' The model data has a single child, so deleting it empties SHijos.
            Assert.Empty(Valores("SELECT * FROM SHijos", "Legajo"))

            Elegir(F.TblConceptoActual, "Presentismo", 1)
            F.TexOrdenConceptoActual.Text = "2"
            ' Changing only the order and saving must raise no message.
            Assert.Empty(Mensajes(Sub() Privado(F, "BtnGuarDatActual_Click")))
            Assert.Equal({"2"}, Valores("SELECT * FROM SEmpleadosConceptos WHERE Legajo = 1 AND Concepto = 'Presentismo'", "Orden"))

            ' The field list is matched on its first column, the field name.
            Elegir(F.TblCampo, "Cantidad de adherentes")
            F.TexValorNumerico.Text = "2"
            Assert.Empty(Mensajes(Sub() Privado(F, "BtnGuarDatCampo_Click")))
            Assert.Equal({"2"}, Valores("SELECT * FROM SEmpleadosCampoSIJP WHERE Legajo = 1 AND NombreCampo = 'Cantidad de adherentes'", "Valor"))
        End Using
    End Sub

    <Fact>
    Public Sub ModificarEmpleadoSinEliminarPreguntaPorLosCambiosAlCambiarDeEmpleado()
        Bases.Nuevas()
        Using F As New MEmpleado
            Abrir(F)
            Assert.Empty(Mensajes(Sub() F.CmbEmpleado.SelectedIndex = 0))
            F.TexApellido.Text = "GÓMEZ PAZ"
            Assert.Single(Mensajes(Sub() Privado(F, "BtnEliminar_Click"), DialogResult.No))
            ' Switching employee with an unsaved surname raises exactly one prompt, answered Yes.
            Dim Aviso As String = Assert.Single(Mensajes(Sub() F.CmbEmpleado.SelectedIndex = 1, DialogResult.Yes))
            Assert.StartsWith("Yes No", Aviso)
            Assert.Contains("¿Desea guardar", Aviso)
            ' After the prompt the combo stays on the first employee and the typed surname is
            ' kept.
            Assert.Equal({"0", "GÓMEZ PAZ"}, {CStr(F.CmbEmpleado.SelectedIndex), F.TexApellido.Text})
        End Using
    End Sub

    <Fact>
    Public Sub MaestroDeConceptosEditaMacroModificaDesenlazaYLista()
        Bases.Nuevas()
        Using F As New MAConcepto
            Abrir(F)
            ' The concept list starts with fourteen entries.
            Assert.Equal(14, F.TblConcepto.Items.Count)
            ' Column 3 holds the concept name.
            Elegir(F.TblConcepto, "Sueldo básico", 3)
            F.TexOrden.Text = "9"
            Assert.Empty(Mensajes(Sub() Privado(F, "BtnGuarDat_Click")))
            ' One employee has Sueldo básico, and that link now has order 9.
            Assert.Equal({"9"}, Valores("SELECT * FROM SEmpleadosConceptos WHERE Concepto = 'Sueldo básico'", "Orden"))

            Assert.Empty(Mensajes(Sub() F.CmbCambioConcepto.Text = "FDeductivo:Jubilación"))
            F.TexValorCambiar.Text = """TotalBruto""*0,12"
            ' The bulk change reports completion with a single message.
            Assert.Contains("completa", Assert.Single(Mensajes(Sub() Privado(F, "BtnMacroModificar_Click"))))
            ' Both employees' links receive the new expression.
            Assert.Equal({"""TotalBruto""*0,12", """TotalBruto""*0,12"}, Valores("SELECT * FROM SEmpleadosConceptos WHERE Concepto = 'Jubilación'", "Valor"))

            Elegir(F.TblConcepto, "Presentismo", 3)
            ' One confirmation unlinks the concept from every employee.
            Assert.Single(Mensajes(Sub() Privado(F, "BtnEliminar_Click"), DialogResult.Yes))
            Assert.Empty(Valores("SELECT * FROM SEmpleadosConceptos WHERE Concepto = 'Presentismo'", "Legajo"))

            ' The concept listing prints one page.
            Assert.Equal(1, VistaPrevia(F.PrintDocumento, Sub() Privado(F, "BtnListado_Click")))
            Assert.Contains("Concepto : Horas extras", CStr(Privado(F, "InformacionImpresion")))
        End Using
    End Sub

    <Fact>
    Public Sub ConsultarHijosMuestraLosDelEmpleado()
        Bases.Nuevas()
        Using F As New CHijos
            Abrir(F)
            Assert.Empty(Mensajes(Sub() F.CmbEmpleado.SelectedIndex = 0))
            Elegir(F.TblHijo, "GÓMEZ Martín")
            Assert.Equal({"D.N.I.", "45123456", "10/6/2004"}, {F.TexTipo.Text, F.TexNumeroHijo.Text, F.TexNacimientoHijo.Text})
        End Using
    End Sub

    <Fact>
    Public Sub NuevoHijoPideElNombreYGuardaAunSinHijosEnLaBase()
        Bases.Nuevas()
        Vaciar("SHijos")
        Using F As New NHijo
            Abrir(F)
            Assert.Equal({"D.N.I.", "L.E.", "L.C.", "C.I."}, {F.OpnHijo0.Text, F.OpnHijo1.Text, F.OpnHijo2.Text, F.OpnHijo3.Text})
            ' With no employee or name, saving is refused with the required-data message.
            Assert.Contains("Faltan datos requeridos.", Assert.Single(Mensajes(Sub() Privado(F, "BtnGuarDatHijo_Click"))))
            F.CmbEmpleado.SelectedIndex = 0
            F.TexNombreHijo.Text = "GÓMEZ Ana" : F.OpnHijo3.Checked = True : F.TexNumeroHijo.Text = "52000111"
            ' Al volver de otra ventana siguen el empleado elegido y el aviso de datos sin guardar.
            Privado(F, "NHijo_Activated")
            ' Closing after re-activation still warns about the unsaved child; the handler is
            ' invoked directly, so the form stays usable for the save below.
            Assert.Contains("no guardó", String.Concat(Mensajes(Sub() Privado(F, "NHijo_Closing", F, New ComponentModel.CancelEventArgs), DialogResult.Yes)))
            Assert.Empty(Mensajes(Sub() Privado(F, "BtnGuarDatHijo_Click")))
            ' Index 0 is legajo 1; option 3 stores C.I., and the birth value is empty because none
            ' was typed.
            Assert.Equal({"1", "GÓMEZ Ana", "C.I.", "52000111", ""}, Valores("SELECT * FROM SHijos", "Legajo", "ApellidoNombreHijo", "DocumentoHijo", "NumeroHijo", "NacimientoHijo"))
        End Using
    End Sub

    <Fact>
    Public Sub ModificarEliminarHijoActualizaYBorraElHijoElegido()
        Bases.Nuevas()
        Using F As New MHijo
            Abrir(F)
            Assert.Empty(Mensajes(Sub() F.CmbEmpleado.SelectedIndex = 0))
            Elegir(F.TblHijo, "GÓMEZ Martín")
            F.OpnHijo1.Checked = True : F.TexNumeroHijo.Text = "45123457"
            Assert.Empty(Mensajes(Sub() Privado(F, "BtnGuarDatHijo_Click")))
            ' Option 1 stores L.E. with the new number.
            Assert.Equal({"L.E.", "45123457"}, Valores("SELECT * FROM SHijos", "DocumentoHijo", "NumeroHijo"))
            Assert.Single(Mensajes(Sub() Privado(F, "BtnEliminar_Click"), DialogResult.Yes))
            ' Deleting the selected child leaves SHijos empty.
            Assert.Empty(Valores("SELECT * FROM SHijos", "Legajo"))
        End Using
    End Sub

    <Fact>
    Public Sub LasListasDeHijosMuestranUnoSinFechaYSeOrdenanPorColumna()
        Bases.Nuevas()
        Using N As New NHijo
            Abrir(N)
            N.CmbEmpleado.SelectedIndex = 0
            N.TexNombreHijo.Text = "GÓMEZ Ana"
            ' The new child has no birth value; the lists below must still show it.
            Assert.Empty(Mensajes(Sub() Privado(N, "BtnGuarDatHijo_Click")))
        End Using
        Using C As New CHijos, M As New MHijo, E As New MEmpleado, CE As New CEmpleado
            For Each Forma As Form In {C, M, E, CE}
                Abrir(Forma)
                ' CallByName reaches the CmbEmpleado of each form type through late binding.
                Assert.Empty(Mensajes(Sub() CallByName(Forma, "CmbEmpleado", CallType.Get).SelectedIndex = 0))
            Next
            For Each Lista As ListView In {C.TblHijo, M.TblHijo, E.TblHijo}
                ' The new child is the first item and its subitem 3 is empty.
                Assert.Equal({"GÓMEZ Ana", ""}, {Lista.Items(0).Text, Lista.Items(0).SubItems(3).Text})
            Next
            Elegir(E.TblHijo, "GÓMEZ Ana")
            ' Selecting the child fills the modify form's name box.
            Assert.Equal("GÓMEZ Ana", E.TexNombreHijo.Text)

            For Each Lista As ListView In {CE.TblHijos, E.TblHijo}
                Dim Forma As Form = Lista.FindForm, Ventana As IntPtr = Lista.Handle
                For Clic = 1 To 2
                    ' Two clicks on the first column reorder the list.
                    Privado(Forma, Lista.Name & "_ColumnClick", Forma, New ColumnClickEventArgs(0))
                Next
                ' After two clicks the other child comes before the new one, the reverse of the
                ' first listing.
                Assert.Equal({"GÓMEZ Martín", "GÓMEZ Ana"}, Lista.Items.Cast(Of ListViewItem).Select(Function(Item) Item.Text))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ElEditorDeFormulasCerradoDejaHabilitadaLaVentanaQueLoAbrio()
        Bases.Nuevas()
        Using Dueño As New Form, Editor As New EFormula
            Dueño.Show()
            Dim Reloj As New Timer With {.Interval = 100}
            AddHandler Reloj.Tick, Sub()
                                       ' The editor is cancelled as soon as it is visible.
                                       If Editor.Visible Then Reloj.Stop() : Privado(Editor, "BtnCancelar_Click")
                                   End Sub
            Reloj.Start()
            Assert.Empty(Mensajes(Sub() SubLlamarEFormula(New TextBox, Editor)))
            ' After the cancelled editor closes, the owner must be enabled again.
            Assert.True(Dueño.Enabled)
        End Using
    End Sub
End Class
