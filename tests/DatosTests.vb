Imports System.IO

''' <summary>
''' Categorías, centros de costos, conceptos, editor de fórmulas y campos SICOSS, como los abre el menú Datos.
''' </summary>
Public Class DatosTests
    ''' <summary>
    ''' Runs the query through the program's own opener, then joins each row of TTbl with "|" in the
    ''' query's column order; null columns become empty text, which is why expected rows contain
    ''' "||".
    ''' </summary>
    Private Shared Function Valores(ByVal Consulta As String) As String()
        ' Any message box raised while opening fails the test, so a bad query cannot pass silently
        ' on stale contents of TTbl.
        Assert.Empty(Mensajes(Sub() Operacion.SubAbrirTblBD(Consulta)))
        Return TTbl.Rows.Cast(Of DataRow).Select(Function(f) String.Join("|", f.ItemArray)).ToArray
    End Function

    <Fact>
    Public Sub CategoriaNuevaRenombradaConsultadaYBajaRechazadaSiSeUsa()
        ' Each test starts with Bases.Nuevas, so the row counts below are the model data plus what
        ' the test itself saves.
        Bases.Nuevas()
        Dim Nueva As New NCategoria
        ' A save with both boxes empty must be refused with the required-data message.
        Assert.Contains("Faltan datos requeridos.", String.Concat(Mensajes(Sub() Privado(Nueva, "BtnGuarDat_Click"))))
        Nueva.TexNombre.Text = "Vendedor" : Nueva.TexObservacion.Text = "Comisionistas"
        ' Messages from the accepted save are ignored; the combo contents at the next step show
        ' the row was written.
        Mensajes(Sub() Privado(Nueva, "BtnGuarDat_Click"))

        Dim Cambio As New MCategoria
        ' The form is never shown, so its Activated handler is invoked directly; that handler is
        ' what fills CmbCategoria.
        Privado(Cambio, "MCategoria_Activated")
        ' Two model categories plus the new one, in this order; SCategoria also holds a fourth row
        ' that the combo does not list (see the count of 4 at the end).
        Assert.Equal({"Administrativo", "Operario", "Vendedor"}, Cambio.CmbCategoria.Items.Cast(Of String))
        Cambio.CmbCategoria.SelectedItem = "Operario"
        ' Every box is answered Yes, so the refusal text shows the in-use check still blocks a
        ' confirmed deletion; Operario remains and is part of the final count.
        Assert.Contains("no debe ser utilizada por ningún concepto ni empleado", String.Concat(Mensajes(Sub() Privado(Cambio, "BtnEliminar_Click"), DialogResult.Yes)))
        Cambio.CmbCategoria.SelectedItem = "Vendedor"
        ' Only the name changes, so the observation saved by NCategoria must follow the renamed
        ' row into the consult form.
        Cambio.TexNombre.Text = "Vendedores"
        Mensajes(Sub() Privado(Cambio, "BtnGuarDat_Click"))

        Dim Consulta As New CCategoria
        Privado(Consulta, "CCategoria_Activated")
        Consulta.CmbCategoria.SelectedItem = "Vendedores"
        Assert.Equal("Comisionistas", Consulta.TexObservacion.Text)
        ' Four rows: Administrativo, Operario, Vendedores and the unlisted row.
        Assert.Equal(4, Valores("SELECT * FROM SCategoria").Length)
    End Sub

    <Fact>
    Public Sub CentroDeCostosNuevoModificadoConsultadoYEliminado()
        Bases.Nuevas()
        Dim Nuevo As New NCentroCosto
        Nuevo.TexNombre.Text = "Ventas" : Nuevo.TexCodigo.Text = "V1"
        Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))

        Dim Cambio As New MCentroCosto
        Privado(Cambio, "MCentroCosto_Activated")
        Cambio.CmbSeleccion.SelectedItem = "Ventas"
        Cambio.TexNombre.Text = "Ventas Norte" : Cambio.TexObservacion.Text = "Salón"
        Mensajes(Sub() Privado(Cambio, "BtnGuarDat_Click"))
        ' SELECT * returns company, code, name and observation; one row with code V1 proves the
        ' rename and the new observation were saved together to the same record.
        Assert.Equal({"EMPRESA MODELO S.A.|V1|Ventas Norte|Salón"}, Valores("SELECT * FROM SCentroCosto WHERE Codigo = 'V1'"))

        Dim Consulta As New CCentroCosto
        Privado(Consulta, "CCentroCosto_Activated")
        Consulta.CmbSeleccion.SelectedItem = "Ventas Norte"
        Assert.Equal("V1", Consulta.TexCodigo.Text)

        ' The modify form is reused after the consult form and re-selected, so its fields hold the
        ' renamed record before deletion.
        Cambio.CmbSeleccion.SelectedItem = "Ventas Norte"
        Mensajes(Sub() Privado(Cambio, "BtnEliminar_Click"), DialogResult.Yes)
        ' An empty result confirms the Yes answer really deleted the row.
        Assert.Empty(Valores("SELECT * FROM SCentroCosto WHERE Codigo = 'V1'"))
    End Sub

    <Fact>
    Public Sub CambiosSinGuardarSeGuardanEnElCentroYLaCategoriaEditadosAunqueSeElijaOtroYSeRespondaSi()
        Bases.Nuevas()
        For Each Centro In {"Compras", "Ventas"}
            Dim Nuevo As New NCentroCosto
            Nuevo.TexNombre.Text = Centro
            Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))
        Next
        Dim Centros As New MCentroCosto
        Privado(Centros, "MCentroCosto_Activated")
        Centros.CmbSeleccion.SelectedItem = "Compras"
        Centros.TexObservacion.Text = "Depósito"
        ' Changing the selection with an unsaved edit raises the save prompt; Yes must write the
        ' edit to Compras, the centre that was being edited.
        Mensajes(Sub() Centros.CmbSeleccion.SelectedItem = "Ventas", DialogResult.Yes)
        ' A second save with Ventas selected must not copy Depósito onto it; Ventas ends with an
        ' empty observation.
        Mensajes(Sub() Privado(Centros, "BtnGuarDat_Click"))
        ' The code column is empty because neither centre was given one; the default row is
        ' filtered out and ORDER BY fixes the order of the two rows.
        Assert.Equal({"EMPRESA MODELO S.A.||Compras|Depósito", "EMPRESA MODELO S.A.||Ventas|"}, Valores("SELECT * FROM SCentroCosto WHERE CentroCosto <> 'Sin Centro de costos' ORDER BY CentroCosto"))

        Dim Categorias As New MCategoria
        Privado(Categorias, "MCategoria_Activated")
        Categorias.CmbCategoria.SelectedItem = "Administrativo"
        ' A key press goes through the form's own handler before the text changes, the way typing
        ' does.
        Privado(Categorias, "TexObservacion_KeyPress", Categorias.TexObservacion, New KeyPressEventArgs("."c))
        Categorias.TexObservacion.Text = "Oficina"
        Mensajes(Sub() Categorias.CmbCategoria.SelectedItem = "Operario", DialogResult.Yes)
        Mensajes(Sub() Privado(Categorias, "BtnGuarDat_Click"))
        ' Operario keeps its model observation, so the save after the switch did not carry Oficina
        ' over to the newly selected category.
        Assert.Equal({"EMPRESA MODELO S.A.|Administrativo|Oficina", "EMPRESA MODELO S.A.|Operario|Personal jornalizado"}, Valores("SELECT * FROM SCategoria WHERE Categoria <> 'Sin Categoría' ORDER BY Categoria"))
        ' Un nombre escrito queda sin guardar aunque se vuelva de otra ventana, y al cerrar se pregunta por él.
        Privado(Categorias.TexNombre, "OnKeyPress", New KeyPressEventArgs("s"c))
        ' The name is set after a key press on the box itself, so the form treats it as an unsaved
        ' edit.
        Categorias.TexNombre.Text = "Administrativos"
        ' Re-activating, as when returning from another window, must not reload the stored name
        ' over the typed one.
        Privado(Categorias, "MCategoria_Activated")
        Assert.Equal("Administrativos", Categorias.TexNombre.Text)
        ' A user close with Cancel initially False must still warn about the unsaved name; the
        ' warning is answered Yes.
        Assert.Contains("no guardó", String.Concat(Mensajes(Sub() Privado(Categorias, "MCategoria_FormClosing", Categorias, New FormClosingEventArgs(CloseReason.UserClosing, False)), DialogResult.Yes)))
    End Sub

    <Fact>
    Public Sub ConceptoNuevoConservaLaCategoriaAlVolverALaVentanaYElAutomaticoSeEnlazaConOrdenMayorA32767()
        Bases.Nuevas()
        Dim Nuevo As New NConcepto
        ' Activated fills the category combo that the next lines select from.
        Privado(Nuevo, "NConcepto_Activated")
        Nuevo.OpnFHorario.Checked = True
        Nuevo.CmbCategoriaHorario.SelectedItem = "Operario"
        ' The second Activated must keep Operario selected; the saved row below shows Operario
        ' rather than a default.
        Privado(Nuevo, "NConcepto_Activated") ' vuelve de otra ventana
        Nuevo.TexNombreFormula.Text = "Extra" : Nuevo.TexOrden.Text = "12" : Nuevo.TexExpresionFormula.Text = "10"
        Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))
        ' Order 12, name, category, type code, expression, an empty column, both flags False and a
        ' trailing empty column, in the table's column order.
        Assert.Equal({"12|EMPRESA MODELO S.A.|Extra|Operario|FH|10||False|False|"}, Valores("SELECT * FROM SConceptos WHERE Concepto = 'Extra'"))

        ' With the general flag checked the concept is linked to every employee; order 40000 is
        ' above 32767, the largest 16-bit signed value, so the link must hold an order outside
        ' that range.
        Nuevo.OpnFFijo.Checked = True : Nuevo.ChcGeneralFormula.Checked = True
        Nuevo.TexNombreFormula.Text = "Premio" : Nuevo.TexOrden.Text = "40000" : Nuevo.TexExpresionFormula.Text = "100"
        Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))
        ' Two rows, one for each model employee, both stored with order 40000.
        Assert.Equal(2, Valores("SELECT * FROM SEmpleadosConceptos WHERE Concepto = 'Premio' AND Orden = 40000").Length)
    End Sub

    <Fact>
    Public Sub ConceptoNuevoSeVerificaYSeEnlazaATodosLosEmpleados()
        Bases.Nuevas()
        Dim Nuevo As New NConcepto
        Privado(Nuevo, "NConcepto_Activated")
        Nuevo.TexOrden.Text = "9"
        Nuevo.TexExpresionFormula.Text = "100"
        ' Order and expression alone are not enough; the name is required.
        Assert.Contains("Faltan datos requeridos.", String.Concat(Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))))
        Nuevo.TexNombreFormula.Text = "AJUSTE REDONDEO"
        ' This name is refused as reserved even though every other field is valid.
        Assert.Contains("no puede ser usado", String.Concat(Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))))
        Nuevo.TexNombreFormula.Text = "Premio"
        ' Doubled quotes in the VB literal produce a quoted concept reference; the doubled
        ' multiplication sign must be rejected as a misplaced operator.
        Nuevo.TexExpresionFormula.Text = """FFijo:Sueldo básico""**0,05"
        Assert.Contains("signo aritmético mal posicionado", String.Concat(Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))))
        ' None of the three refused saves left a row with order 9.
        Assert.Empty(Valores("SELECT * FROM SConceptos WHERE Orden = 9"))

        Nuevo.TexExpresionFormula.Text = """FFijo:Sueldo básico""*0,05"
        Nuevo.ChcGeneralFormula.Checked = True
        Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))
        ' No category was chosen, so the row gets Sin Categoría; the general flag is True and the
        ' expression is stored as typed, decimal comma included.
        Assert.Equal({"9|EMPRESA MODELO S.A.|Premio|Sin Categoría|FF|""FFijo:Sueldo básico""*0,05||True|False|"}, Valores("SELECT * FROM SConceptos WHERE Orden = 9"))
        ' Two links, one per model employee, created by the general flag.
        Assert.Equal(2, Valores("SELECT * FROM SEmpleadosConceptos WHERE Concepto = 'Premio'").Length)

        Dim Consulta As New CConcepto
        Privado(Consulta, "CConcepto_Activated")
        ' The consult combo lists each concept as type prefix, colon and name, the same form used
        ' inside formulas.
        Consulta.CmbConcepto.SelectedItem = "FFijo:Premio"
        Assert.True(Consulta.ChcGeneralFormula.Checked)
    End Sub

    <Fact>
    Public Sub ConceptoAutomaticoModificadoEnlazaAlEmpleadoQueNoLoTieneYNoSeEliminaSiSeUsa()
        Bases.Nuevas()
        ' Removes employee 2's Presentismo link directly through the program's adapter, so only
        ' employee 1 still has it.
        Operacion.SubAbrirTblBD("SELECT * FROM SEmpleadosConceptos WHERE Legajo = 2 AND Concepto = 'Presentismo'")
        TTbl.Rows(0).Delete()
        BDTbl.Update(TTbl)

        Dim Cambio As New MConcepto
        Privado(Cambio, "MConcepto_Activated")
        Cambio.CmbConcepto.SelectedItem = "FFijo:Presentismo"
        ' Saving the concept unchanged must relink the employee who lacks it; both message texts
        ' are collected together.
        Dim Textos As List(Of String) = Mensajes(Sub() Privado(Cambio, "BtnGuarDat_Click"))
        ' Legajo 1 already had the link, so the report names that employee as not linked while the
        ' save still succeeds.
        Assert.Contains("no pudo ser enlazado en los siguientes empleados :   1  GÓMEZ Juan Carlos", String.Concat(Textos))
        Assert.Contains("Las modificaciones de los datos se guardaron en las BDs.", String.Concat(Textos))
        ' Two rows: employee 1's original link plus employee 2's restored one.
        Assert.Equal(2, Valores("SELECT * FROM SEmpleadosConceptos WHERE Concepto = 'Presentismo'").Length)

        ' With both employees using the concept, the confirmed deletion is refused.
        Assert.Contains("no debe ser usado por ningún Empleado", String.Concat(Mensajes(Sub() Privado(Cambio, "BtnEliminar_Click"), DialogResult.Yes)))
    End Sub

    <Fact>
    Public Sub EditorDeFormulasRechazaLaErroneaYDevuelveLaValidaALaCaja()
        Bases.Nuevas()
        Dim Duena As New Form, Caja As New TextBox, Editor As New EFormula, Textos As New List(Of String)
        Duena.Show()
        ' SubLlamarEFormula blocks while the editor is open, so the editor is driven from timer
        ' ticks that run inside its modal loop.
        Dim Reloj As New Timer With {.Interval = 100}
        AddHandler Reloj.Tick, Sub()
                                   ' Ticks before the editor appears do nothing; the timer stops
                                   ' on the first tick that finds it visible.
                                   If Not Editor.Visible Then Return
                                   Reloj.Stop()
                                   ' An unclosed parenthesis must be rejected, leaving the editor
                                   ' open for the second attempt.
                                   Editor.TexExpresionFormula.Text = "(10"
                                   Textos.AddRange(Mensajes(Sub() Privado(Editor, "BtnAceptar_Click")))
                                   Editor.TexExpresionFormula.Text = """FFijo:Sueldo básico""*0,03"
                                   ' The valid formula is accepted, which closes the editor and
                                   ' returns control to SubLlamarEFormula with the text in Caja.
                                   Privado(Editor, "BtnAceptar_Click")
                               End Sub
        Reloj.Start()
        Operacion.SubLlamarEFormula(Caja, Editor)
        Assert.Contains("paréntesis de apertura de mas", String.Concat(Textos))
        Assert.Equal("""FFijo:Sueldo básico""*0,03", Caja.Text)
        ' Al cerrarse el editor, las ventanas que bloqueó vuelven a estar habilitadas.
        Assert.True(Duena.CanFocus)
        Duena.Close()
        CancelarOperacion = False ' la rechazada lo deja para la ventana que llamó al editor
    End Sub

    <Fact>
    Public Sub CampoSicossNuevoSeEnlazaATodosLosEmpleados()
        Bases.Nuevas()
        Dim Nuevo As New NCampoSIJP
        Nuevo.TexNombre.Text = "Aporte adicional OS"
        Nuevo.OpnNumerico.Checked = True
        Nuevo.TexValorNumerico.Text = "20"
        Mensajes(Sub() Privado(Nuevo, "BtnGuarDat_Click"))
        ' The new field is stored with the numeric option and the value 20, with the two trailing
        ' columns empty.
        Assert.Equal({"EMPRESA MODELO S.A.|V|Aporte adicional OS|N|20||"}, Valores("SELECT * FROM SCampoSIJP WHERE NombreCampo = 'Aporte adicional OS'"))
        ' One link for each of the two model employees, ordered by legajo.
        Assert.Equal({"1|Aporte adicional OS", "2|Aporte adicional OS"}, Valores("SELECT Legajo, NombreCampo FROM SEmpleadosCampoSIJP WHERE NombreCampo = 'Aporte adicional OS' ORDER BY Legajo"))
    End Sub

    <Fact>
    Public Sub MaestroDeCamposSicossCambiaElValorDeUnEmpleadoRenombraYElimina()
        Bases.Nuevas()
        Dim Maestro As New MACampoSIJP
        Mensajes(Sub() Maestro.Show()) ' la lista de empleados se elige con la ventana a la vista
        Privado(Maestro, "MACampoSIJP_Activated")
        Maestro.CmbCampo.SelectedItem = "Cantidad de adherentes"
        ' Items(1) is the second employee in the list, so only legajo 2 should receive the new
        ' value.
        Maestro.TblCampo.Items(1).Selected = True
        Maestro.TexValorNumerico.Text = "2"
        Maestro.TexNombreCampo.Text = "Adherentes"
        Mensajes(Sub() Privado(Maestro, "BtnModificar_Click"))
        ' Both links take the new name, but only legajo 2 gets 2; legajo 1 keeps 0.
        Assert.Equal({"1|Adherentes|0", "2|Adherentes|2"}, Valores("SELECT Legajo, NombreCampo, Valor FROM SEmpleadosCampoSIJP WHERE NombreCampo = 'Adherentes' ORDER BY Legajo"))

        Maestro.CmbCampo.SelectedItem = "Adherentes"
        ' Deleting the renamed field, answered Yes, removes its links from every employee.
        Mensajes(Sub() Privado(Maestro, "BtnEliminar_Click"), DialogResult.Yes)
        Assert.Empty(Valores("SELECT * FROM SEmpleadosCampoSIJP WHERE NombreCampo = 'Adherentes'"))
        ' After the deletion the combo is left with a single field.
        Assert.Equal({"Remuneración total"}, Maestro.CmbCampo.Items.Cast(Of String))
        Maestro.Hide()
    End Sub

    <Fact>
    Public Sub EstructuraSicossTrasladaElValorYVerificaLargosYContinuidadAlSalir()
        ' Al salir, la ventana rehabilita su ítem del menú principal: éste debe estar cargado.
        Dim ArchivoRuta As String = Path.Combine(Application.StartupPath, "Ruta.txt")
        ' Bases.Nuevas returns a string that the main form reads from Ruta.txt at startup; the
        ' file exists only while the form is shown and Finally deletes it even if Show fails.
        File.WriteAllText(ArchivoRuta, Bases.Nuevas())
        Try
            Mensajes(Sub() GalveTor.My.MyProject.Forms.LanbeRen.Show())
        Finally
            File.Delete(ArchivoRuta)
        End Try
        GalveTor.My.MyProject.Forms.LanbeRen.Hide()
        ' A second Bases.Nuevas gives the structure tests fresh databases after the main form's
        ' start.
        Bases.Nuevas()
        Dim Estructura As New EDatosSIJP
        Mensajes(Sub() Estructura.Show())
        Privado(Estructura, "EDatosSIJP_Activated")
        ' Selects one row by field name (subitem 2), sets start, length and value, and saves with
        ' Yes to any prompt; clearing the selection first keeps only one row selected.
        Dim Cambiar = Sub(Campo As String, Inicio As String, Largo As String, Valor As String)
                          Estructura.TblDato.SelectedItems.Clear()
                          Estructura.TblDato.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(2).Text = Campo).Selected = True
                          Estructura.TexInicio.Text = Inicio : Estructura.TexLargo.Text = Largo : Estructura.TexValorNumerico.Text = Valor
                          Mensajes(Sub() Privado(Estructura, "BtnModificar_Click"), DialogResult.Yes)
                      End Sub
        ' Runs the closing handler with fresh arguments and returns the messages only when it
        ' cancelled the close, so an empty result means exit was allowed.
        Dim Salir = Function() As String
                        Dim Cierre As New FormClosingEventArgs(CloseReason.UserClosing, False)
                        Dim Textos As String = String.Concat(Mensajes(Sub() Privado(Estructura, "EDatosSIJP_FormClosing", Estructura, Cierre), DialogResult.Yes))
                        Return If(Cierre.Cancel, Textos, "")
                    End Function

        ' The value is copied to every employee's link for that field, as the two rows below show.
        Cambiar("Remuneración total", "65", "12", """TotalBruto[MM/EE/EEEE]""*0,5")
        Assert.Equal({"1|""TotalBruto[MM/EE/EEEE]""*0,5|Remuneración total", "2|""TotalBruto[MM/EE/EEEE]""*0,5|Remuneración total"}, Valores("SELECT Legajo, Valor, NombreCampo FROM SEmpleadosCampoSIJP WHERE NombreCampo = 'Remuneración total'"))
        ' With only the value changed, the structure passes the exit checks.
        Assert.Equal("", Salir())
        Cambiar("Cónyuge", "42", "2", "")
        ' A length of 2 is refused for this field, which must have length 1.
        Assert.Contains("CONYUGE el largo es necesario que sea 1 en vez de 2", Salir())
        Cambiar("Cónyuge", "42", "1", "")
        Cambiar("CUIL", "1", "10", "")
        ' A length of 10 is refused for this field, which must have length 11.
        Assert.Contains("CUIL el largo es necesario que sea 11 en vez de 10", Salir())
        Cambiar("CUIL", "1", "11", "")
        ' Start 64 with length 2 makes the exit check name these two fields together.
        Cambiar("Cantidad de adherentes", "64", "2", "0")
        Assert.Contains("CÓDIGO DE OBRA SOCIAL y CANTIDAD DE ADHERENTES", Salir())
        Estructura.Hide()
    End Sub

    <Fact>
    Public Sub EstructuraSicossGuardaUnCampoFijoYAlSalirRehabilitaSuItemYSuBoton()
        ' The third item under entry 9 of the third main-menu entry; it and the button must both
        ' be enabled again once the form closes.
        Dim Item As MenuItem = Sueldos8.Principal().MainMenu.MenuItems(2).MenuItems(9).MenuItems(3)
        Mensajes(Sub() Pulsar(frmMaestro.BtnEstructuraSIJP))
        ' The button opens the form itself, so the test takes the last EDatosSIJP among the open
        ' forms.
        Dim Estructura As EDatosSIJP = Application.OpenForms.OfType(Of EDatosSIJP)().Last()
        ' Una fórmula hecha en el editor queda sin guardar aunque se vuelva de otra ventana.
        Estructura.TblDato.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(2).Text = "Remuneración total").Selected = True
        ' The editor is read from the form's private field, so the timer drives the same instance
        ' that BtnFormula_Click shows.
        Dim Editor As EFormula = Privado(Estructura, "frmEformula"), Reloj As New Timer With {.Interval = 100}
        AddHandler Reloj.Tick, Sub()
                                   If Not Editor.Visible Then Return
                                   Reloj.Stop()
                                   Editor.TexExpresionFormula.Text = """TotalBruto""*2"
                                   Privado(Editor, "BtnAceptar_Click")
                               End Sub
        Reloj.Start()
        ' Blocks while the editor is open; the timer accepts the new formula, which lands in
        ' TexValorNumerico.
        Privado(Estructura, "BtnFormula_Click")
        Privado(Estructura, "EDatosSIJP_Activated")
        Assert.Equal("""TotalBruto""*2", Estructura.TexValorNumerico.Text)
        Dim Cuil = Function() Estructura.TblDato.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(2).Text = "CUIL")
        Cuil().Selected = True
        ' A key press through the form's handler before the text change marks the length as
        ' edited.
        Privado(Estructura, "TexLargo_KeyPress", Estructura.TexLargo, New KeyPressEventArgs("0"c))
        Estructura.TexLargo.Text = "10"
        Privado(Estructura, "EDatosSIJP_Activated") ' vuelve de otra ventana con el cambio sin guardar
        Mensajes(Sub() Privado(Estructura, "BtnModificar_Click"))
        ' Subitem 4 is the length column; the saved 10 shows in the list even though it will fail
        ' the exit check.
        Assert.Equal("10", Cuil().SubItems(4).Text)
        ' Closing with length 10 gives the CUIL message; the Yes answer leaves the form open.
        Assert.Contains("CUIL el largo es necesario que sea 11 en vez de 10", String.Concat(Mensajes(Sub() Estructura.Close(), DialogResult.Yes)))
        Privado(Estructura, "TexLargo_KeyPress", Estructura.TexLargo, New KeyPressEventArgs("1"c))
        ' With the prompt answered No the form closes, which must re-enable both the menu item and
        ' the button.
        Mensajes(Sub() Estructura.Close(), DialogResult.No)
        Assert.True(Item.Enabled And frmMaestro.BtnEstructuraSIJP.Enabled)
    End Sub

    <Fact>
    Public Sub ListadosTrasLaVistaPreviaVuelvenAlControladorDeImpresionEstandarYAlBloqueo()
        ' Mono deja el controlador de la vista previa en el documento: luego Print() no llegaría a la impresora.
        ' Cada página detiene el bloqueo automático mientras se imprime; después debe seguir corriendo.
        Dim P As LanbeRen = Principal()
        ' The third main-menu entry, whose submenus open each listing form.
        Dim Datos As Menu.MenuItemCollection = P.MainMenu.MenuItems(2).MenuItems
        ' A ten-minute interval keeps the timer from firing during the test while still letting
        ' Enabled show whether a page stopped it for good.
        P.TmrBloqueo.Interval = 600000
        P.TmrBloqueo.Start()
        Try
            ' Each case pairs a menu item with the suffixes of its preview checkbox and listing
            ' button; the first form under entry 0 has three listings, P, E and F.
            For Each Caso In {(Datos(2).MenuItems(0), {""}), (Datos(4).MenuItems(0), {""}), (Datos(5).MenuItems(0), {""}), (Datos(0).MenuItems(0), {"P", "E", "F"}),
                              (Datos(0).MenuItems(4), {""}), (Datos(9).MenuItems(1), {""}), (Datos(9).MenuItems(3), {""})}
                Dim Forma As Form = AbrirMenu(Of Form)(Caso.Item1)
                For Each Sufijo As String In Caso.Item2
                    CType(Forma.Controls.Find("ChcPrevisualizar" & Sufijo, True)(0), CheckBox).Checked = True
                    Dialogos8(Sub() Pulsar(Forma.Controls.Find("BtnListado" & Sufijo, True)(0)))
                    ' The P listing uses the document field without a suffix, while E and F use
                    ' their suffix.
                    Assert.IsType(Of Drawing.Printing.StandardPrintController)(Privado(Forma, "_PrintDocumento" & If(Sufijo = "P", "", Sufijo)).PrintController)
                    Assert.True(P.TmrBloqueo.Enabled, Forma.Name & Sufijo)
                Next
                Dialogos8(Sub() Forma.Close())
            Next
        Finally
            ' Stopped in Finally so a failed case does not leave the timer running for later
            ' tests.
            P.TmrBloqueo.Stop()
        End Try
    End Sub
End Class
