Imports System.IO
Imports System.Drawing.Printing

''' <summary>
''' Ayudas de las pruebas de los trabajos de sueldos: la ventana principal, los diálogos y las páginas.
''' </summary>
Module Sueldos8
    ' La ventana principal en estado Demo sobre bases nuevas.
    Function Principal() As LanbeRen
        ' Fresh databases are made first, but VentanaPrincipal only shows the window when it is
        ' hidden, so a window left open by an earlier test is reused as it is.
        Bases.Nuevas()
        Return VentanaPrincipal()
    End Function

    ' Corre una acción contestando sus diálogos: los mensajes con Respuesta, la clave de acceso con
    ' 2222, el diálogo de guardar con Archivo; las vistas previas se cierran tras pintarse.
    Function Dialogos8(ByVal Accion As Action, Optional ByVal Respuesta As DialogResult = DialogResult.OK, Optional ByVal Archivo As String = "") As List(Of String)
        ' The timer polls the open forms every 50 ms while Accion runs inside Mensajes; Vueltas
        ' counts ticks so a preview is closed only on ticks 10, 20, 30 and so on, once per 500 ms
        ' of polling.
        Dim Reloj As New Timer With {.Interval = 50}, Vueltas As Integer
        AddHandler Reloj.Tick, Sub()
                                   Vueltas += 1
                                   ' ToList copies the forms first because closing a preview
                                   ' changes Application.OpenForms while the loop is still
                                   ' running.
                                   For Each Ventana As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If TypeOf Ventana Is PrintPreviewDialog AndAlso Vueltas Mod 10 = 0 Then Ventana.Close()
                                       ' The empty-text check types the key only once per dialog,
                                       ' so a later tick that still finds the dialog visible does
                                       ' not click Aceptar a second time.
                                       If TypeOf Ventana Is IClave AndAlso Ventana.Visible AndAlso CType(Ventana, IClave).TexClave.Text = "" Then
                                           CType(Ventana, IClave).TexClave.Text = "2222"
                                           CType(Ventana, IClave).BtnAceptar.PerformClick()
                                       End If
                                       ' The save dialog's window is matched by its type name.
                                       ' FileName is set before DialogResult because setting
                                       ' DialogResult on the modal form ends it, and then FileName
                                       ' holds Archivo, which is empty when no file is given.
                                       If Ventana.GetType.Name = "DialogForm" Then
                                           frmISueldos.SaveFileDialogo.FileName = Archivo
                                           Ventana.DialogResult = DialogResult.OK
                                       End If
                                   Next
                               End Sub
        Reloj.Start()
        Try
            ' Respuesta is passed to Mensajes for the message boxes, and the timer is stopped in
            ' Finally even when Accion throws, so it cannot answer dialogs in a later test.
            Return Mensajes(Accion, Respuesta)
        Finally
            Reloj.Stop()
        End Try
    End Function

    ' Las páginas que da un documento por su propio manejador PrintPage.
    Function Paginas(ByVal Documento As PrintDocument) As Integer
        ' Counting renders every page through Imagenes, so the document's whole PrintPage run
        ' takes place once per call.
        Return Imagenes(Documento).Count
    End Function

    ' Las páginas de un documento como imágenes PNG: todas, o sólo la página Numero, como un rango de impresión.
    Function Imagenes(ByVal Documento As PrintDocument, Optional ByVal Numero As Integer = 0) As List(Of Byte())
        ' PreviewPrintController draws the pages in memory instead of sending them to a printer;
        ' the standard controller is set again afterwards for the form's own printing.
        Dim Control As New PreviewPrintController
        Documento.PrintController = Control
        ' Numero 0, the default, keeps all pages, while Numero 2, for example, sets FromPage and
        ' ToPage to 2. PrintDocument does not skip pages itself, so a single image depends on the
        ' document's PrintPage handler following this range.
        If Numero > 0 Then
            Documento.PrinterSettings.PrintRange = PrintRange.SomePages
            Documento.PrinterSettings.FromPage = Numero : Documento.PrinterSettings.ToPage = Numero
        End If
        Documento.Print()
        ' The range goes back to AllPages, so the next call without Numero renders every page
        ' again.
        Documento.PrinterSettings.PrintRange = PrintRange.AllPages
        Documento.PrintController = New StandardPrintController
        ' Each page image is saved as PNG bytes, so the recibo tests can compare a page printed
        ' alone with the same page from a full run, byte for byte.
        Return Control.GetPreviewPageInfo.Select(Function(Pagina)
                                                      Using Imagen As New Drawing.Bitmap(Pagina.Image), Flujo As New MemoryStream
                                                          Imagen.Save(Flujo, Drawing.Imaging.ImageFormat.Png)
                                                          Return Flujo.ToArray
                                                      End Using
                                                  End Function).ToList
    End Function

    ' Elige un ítem del menú Administración como lo hace un clic.
    Sub Menu(ByVal Ventana As LanbeRen, ByVal Indice As Integer)
        ' Index 1 is the "&Administración" menu. Privado calls the private handler with the item
        ' as sender and EventArgs.Empty, as a click would.
        Dim Item As MenuItem = Ventana.MainMenu.MenuItems(1).MenuItems(Indice)
        Privado(Ventana, "MenuItemAdministracionClick", Item, EventArgs.Empty)
    End Sub

    ' Una liquidación nueva por Generación de sueldos: en Demo copia la liquidación modelo.
    Function Generar(ByVal Ventana As LanbeRen, ByVal Nombre As String) As GSueldos
        ' Index 0 of Administración opens Generación de sueldos. Only visible GSueldos children
        ' are taken, because a window closed earlier can stay among MdiChildren hidden, as the
        ' first test checks after Close.
        Dialogos8(Sub() Menu(Ventana, 0))
        Dim Generacion As GSueldos = Ventana.MdiChildren.OfType(Of GSueldos).Last(Function(f) f.Visible)
        Generacion.TexFecha.Text = "28/02/2025"
        Generacion.TexNombre.Text = Nombre
        Generacion.CmbFechaPeriodo.Text = "01/02/2025"
        ' BtnDatos is answered Yes. Then the multiplier 160 is confirmed by calling the private
        ' KeyPress handler with Enter, ChrW(13), before Calculo runs.
        Dialogos8(Sub() Generacion.BtnDatos.PerformClick(), DialogResult.Yes)
        Generacion.TexValorMulti.Text = "160"
        Dialogos8(Sub() Privado(Generacion, "TexValorMulti_KeyPress", Generacion.TexValorMulti, New KeyPressEventArgs(ChrW(13))))
        Dialogos8(Sub() Generacion.BtnCalculo.PerformClick())
        Return Generacion
    End Function

    ' Abre Consulta/Impresión de sueldos por su menú con la liquidación dada.
    Function Consulta(ByVal Ventana As LanbeRen, ByVal Nombre As String) As ISueldos
        ' The global is set before the menu opens the form, and the form read back is the default
        ' instance frmISueldos. An empty name opens it without a liquidación.
        GlbLiquidacionAbrir = Nombre
        Dialogos8(Sub() Menu(Ventana, 1))
        Return frmISueldos
    End Function

    ' Cantidad de filas de una tabla de sueldos.mdb de una liquidación.
    Function Filas(ByVal Tabla As String, ByVal Sueldo As String, Optional ByVal Condicion As String = "") As DataRowCollection
        ' Condicion is appended as it is, so callers pass it starting with " AND ". The rows
        ' returned are those of the shared TTblSueldo9, which callers edit and then save with
        ' BDTblSueldo9.Update(TTblSueldo9).
        Operacion.SubAbrirTblBDSueldo9("SELECT * FROM " & Tabla & " WHERE NombreSueldo = '" & Sueldo & "'" & Condicion)
        Return TTblSueldo9.Rows
    End Function
End Module

Public Class SueldosTests
    ''' <summary>
    ''' The model liquidación of the fresh demo databases, which Generar copies and most tests read.
    ''' </summary>
    Private Const Modelo As String = "1º ENERO 2006"

    <Fact>
    Public Sub GeneracionEnDemoCopiaElModeloYCerrarConUnaTareaLaBorra()
        Dim Ventana As LanbeRen = Principal()
        Dim Generacion As GSueldos = Generar(Ventana, "FEBRERO 2025")
        ' For each table, the new liquidación must have as many rows as the model it was copied
        ' from.
        For Each Tabla In {"Descripcion", "Empleado", "CampoSIJP", "EmpleadoCampo", "Hijos", "Parcial", "Resultado", "Valores"}
            Assert.Equal(Filas(Tabla, Modelo).Count, Filas(Tabla, "FEBRERO 2025").Count)
        Next
        ' Legajo 1's net of 1449.5 is the amount written in words in the recibos test and in the
        ' ImporteEnLetras cases.
        Assert.Equal(1449.5, CDbl(Filas("Resultado", "FEBRERO 2025", " AND Legajo = 1")(0)("Neto")))
        Assert.Equal("Sin Centro de costos", Filas("Empleado", "FEBRERO 2025", " AND Legajo = 1")(0)("CentroCosto").ToString)

        ' Sus controles: faltan datos, o una ventana de datos está abierta.
        Dialogos8(Sub() Generacion.BtnDatos.PerformClick())
        ' After the first BtnDatos, changing only the name makes the next BtnDatos report missing
        ' data.
        Generacion.TexNombre.Text = "MARZO 2025"
        Assert.Contains("Faltan datos requeridos.", String.Join("|", Dialogos8(Sub() Generacion.BtnDatos.PerformClick())))
        Generacion.TexFecha.Text = "31/03/2025"
        ' Item 7 of the Datos menu is disabled to make BtnDatos refuse to start, and it is enabled
        ' again right after so later steps see it enabled.
        Ventana.MainMenu.MenuItems(2).MenuItems(7).Enabled = False
        Assert.Contains("no es posible iniciar", String.Join("|", Dialogos8(Sub() Generacion.BtnDatos.PerformClick())))
        Ventana.MainMenu.MenuItems(2).MenuItems(7).Enabled = True

        ' Una tarea iniciada y cerrada con Sí se borra, y el menú vuelve a abrir la ventana.
        Dialogos8(Sub() Generacion.BtnDatos.PerformClick(), DialogResult.Yes)
        ' Starting the task with Yes writes one Descripcion row for MARZO 2025, and closing the
        ' window with Yes deletes it again.
        Assert.Equal(1, Filas("Descripcion", "MARZO 2025").Count)
        Dialogos8(Sub() Generacion.Close(), DialogResult.Yes)
        Assert.Equal(0, Filas("Descripcion", "MARZO 2025").Count)
        Assert.True(Ventana.MainMenu.MenuItems(1).MenuItems(0).Enabled)
        Assert.False(Generacion.Visible)
    End Sub

    <Fact>
    Public Sub ConsultaMuestraLiquidacionEmpleadoYTotalesYAlCerrarseLimpia()
        Dim Ventana As LanbeRen = Principal()
        Dim Sueldos As ISueldos = Consulta(Ventana, Modelo)
        ' Each item is the legajo, two spaces, the surname, three spaces and the first name.
        Assert.Equal({"1  GÓMEZ   Juan Carlos", "2  FERNÁNDEZ   Laura"}, Sueldos.ListaEmpleado.Items.Cast(Of String))
        ' The totals agree with each other: 3.069,00 bruto plus 80,00 adicional minus 521,73
        ' deducción gives the 2.627,27 neto, while the 644,49 invisible amount is not subtracted.
        Assert.Equal({"3.069,00", "80,00", "521,73", "644,49", "2.627,27"}, {Sueldos.TexLiqBruto.Text, Sueldos.TexLiqAdicional.Text, Sueldos.TexLiqDeduccion.Text, Sueldos.TexLiqInvisible.Text, Sueldos.TexLiqNeto.Text})
        Sueldos.ListaEmpleado.SelectedIndex = 1
        Assert.Equal(7, Sueldos.TblConcepto.Items.Count)
        ' For legajo 2, 1.419,00 minus 241,23 gives 1.177,77, with no adicional. The model's other
        ' net, 1.449,50, plus this one makes the 2.627,27 total above.
        Assert.Equal({"1.419,00", "241,23", "1.177,77"}, {Sueldos.TexBruto.Text, Sueldos.TexDeduccion.Text, Sueldos.TexNeto.Text})
        Assert.Contains("no es posible eliminar", String.Join("|", Dialogos8(Sub() Privado(Sueldos, "BtnEliminar_Click"))))

        ' Closing the form enables its Administración item again. Reopening it with an empty name
        ' shows no employees, no totals and a disabled BtnRecibos.
        Sueldos.Close()
        Assert.True(Ventana.MainMenu.MenuItems(1).MenuItems(1).Enabled)
        Sueldos = Consulta(Ventana, "")
        Assert.True(Sueldos.Visible)
        Assert.Empty(Sueldos.ListaEmpleado.Items)
        Assert.Equal("", Sueldos.TexLiqNeto.Text)
        Assert.False(Sueldos.BtnRecibos.Enabled)
        Sueldos.Close()
    End Sub

    <Fact>
    Public Sub RecibosDelModeloDosPorHoja()
        Dim Ventana As LanbeRen = Principal()
        ' GÓMEZ con un concepto menos que FERNÁNDEZ: la segunda copia de cada hoja va más arriba.
        Filas("Parcial", Modelo, " AND Legajo = 1 AND Concepto = 'Presentismo'")(0).Delete()
        ' The deletion reaches the database only through this Update of the shared table that
        ' Filas filled.
        BDTblSueldo9.Update(TTblSueldo9)
        Dim Sueldos As ISueldos = Consulta(Ventana, Modelo)
        Sueldos.ChcPrevisualizar.Checked = True
        Sueldos.Chc2Recibos.Checked = True
        ' Privado reads InformacionImpresion as a field value, because that member is a FieldInfo,
        ' and the text holds one RECIBO DE HABERES per copy.
        Assert.Contains("recibos de la liquidación Demo", String.Join("|", Dialogos8(Sub() Sueldos.BtnRecibos.PerformClick())))
        Dim Texto As String = Privado(Sueldos, "InformacionImpresion")
        ' Two employees with two copies each give four receipts; with two per sheet, Paginas
        ' counts two pages.
        Assert.Equal(4, Text.RegularExpressions.Regex.Matches(Texto, "RECIBO DE HABERES").Count)
        Assert.Contains("Son pesos :  un mil cuatrocientos cuarenta y nueve con 50/100", Texto)
        Assert.Equal(2, Paginas(Sueldos.PrintDocumento2R))
        ' Una página impresa sola es la misma que en la impresión completa: una hoja por recibo, y
        ' luego una copia por página.
        Assert.Equal(Imagenes(Sueldos.PrintDocumento2R)(1), Assert.Single(Imagenes(Sueldos.PrintDocumento2R, 2)))
        ' With one receipt per sheet, the four receipts make four pages, and pages 2 and 3 printed
        ' alone must equal the same pages from the full run.
        Sueldos.Chc2Recibos.Checked = False
        Dialogos8(Sub() Sueldos.BtnRecibos.PerformClick())
        Dim Todas As List(Of Byte()) = Imagenes(Sueldos.PrintDocumento2R)
        Assert.Equal(4, Todas.Count)
        Assert.Equal(Todas(1), Assert.Single(Imagenes(Sueldos.PrintDocumento2R, 2)))
        Assert.Equal(Todas(2), Assert.Single(Imagenes(Sueldos.PrintDocumento2R, 3)))
        ' Con más de 7 conceptos, dos por hoja da una página por copia.
        For Each Fila As DataRow In Filas("Parcial", Modelo, " AND Concepto = 'Obra social'").Cast(Of DataRow).ToList
            ' Three copies of each Obra social row are added, so legajo 2 goes from the 7 concepts
            ' counted earlier to 10, above the limit that gives two receipts per sheet.
            For Extra As Integer = 1 To 3
                ' Rows.Add returns the new row, and its Concepto is renamed at once so the copies
                ' do not repeat Obra social.
                TTblSueldo9.Rows.Add(Fila.ItemArray)("Concepto") = "Extra " & Extra
            Next
        Next
        BDTblSueldo9.Update(TTblSueldo9)
        Sueldos.Chc2Recibos.Checked = True
        Dialogos8(Sub() Sueldos.BtnRecibos.PerformClick())
        Todas = Imagenes(Sueldos.PrintDocumento2R)
        Assert.Equal(4, Todas.Count)
        Assert.Equal(Todas(2), Assert.Single(Imagenes(Sueldos.PrintDocumento2R, 3)))
        Sueldos.Close()
    End Sub

    <Fact>
    Public Sub EliminarAdicionarYModificarUnConceptoRecalculan()
        Dim Ventana As LanbeRen = Principal()
        Generar(Ventana, "FEBRERO 2025").Close()
        ' Un legajo de tres cifras: "100  FERNÁNDEZ   Laura".
        For Each Tabla In {"Empleado", "Valores"}
            ' Legajo 2 becomes 100 in Empleado, Valores and SEmpleados, so both databases keep the
            ' same number for the employee.
            For Each Fila As DataRow In Filas(Tabla, "FEBRERO 2025", " AND Legajo = 2") : Fila("Legajo") = 100 : Next
            BDTblSueldo9.Update(TTblSueldo9)
        Next
        SubAbrirTblBD("SELECT * FROM SEmpleados WHERE Legajo = 2")
        TTbl.Rows(0)("Legajo") = 100
        BDTbl.Update(TTbl)
        Dim Sueldos As ISueldos = Consulta(Ventana, "FEBRERO 2025")
        Sueldos.ListaEmpleado.SelectedIndex = 1
        ' Deleting the first concept of legajo 100 with Yes empties Valores for the whole
        ' liquidación and leaves a bruto of 99.
        Sueldos.TblConcepto.Items(0).Selected = True
        Dialogos8(Sub() Sueldos.BtnEliminarConcepto.PerformClick(), DialogResult.Yes)
        Assert.Empty(Filas("Valores", "FEBRERO 2025"))
        ' Adding Horas normales at 160 brings the bruto back to 1419, so 160 hours are worth 1320,
        ' or 8.25 each.
        Assert.Equal(99.0, CDbl(Filas("Resultado", "FEBRERO 2025", " AND Legajo = 100")(0)("Bruto")))

        Dim Adicion As New IAConcepto
        Dialogos8(Sub() Adicion.Show())
        Adicion.TblConceptoDisponible.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "Horas normales").Selected = True
        Adicion.TexMulti.Text = "160"
        Dialogos8(Sub() Privado(Adicion, "BtnAceptar_Click"))
        Dim Valor As DataRow = Filas("Valores", "FEBRERO 2025")(0)
        ' Adding the concept takes the employee's legajo, names and category into the new Valores
        ' row.
        Assert.Equal({"100", "FERNÁNDEZ", "Laura", "Horas normales", "Operario", "160"}, {Valor("Legajo").ToString, Valor("Apellido").ToString, Valor("Nombre").ToString, Valor("Concepto").ToString, Valor("Categoria").ToString, Valor("Multiplicador").ToString})
        Assert.Equal({"FERNÁNDEZ", "Laura"}, {Filas("Parcial", "FEBRERO 2025", " AND Concepto = 'Horas normales'")(0)("Apellido").ToString, TTblSueldo9.Rows(0)("Nombre").ToString})
        Assert.Equal(1419.0, CDbl(Filas("Resultado", "FEBRERO 2025", " AND Legajo = 100")(0)("Bruto")))

        Sueldos.TblConcepto.Items(0).Selected = True
        Dim Modificacion As New IMFConcepto
        Dialogos8(Sub() Modificacion.Show())
        Modificacion.TexMulti.Text = "170"
        Dialogos8(Sub() Privado(Modificacion, "BtnAceptar_Click"))
        Dim Resultado As DataRow = Filas("Resultado", "FEBRERO 2025", " AND Legajo = 100")(0)
        ' With 170 hours the bruto is 99 + 170 × 8.25 = 1501.5.
        Assert.Equal({1501.5F, 1246.26F}, {CSng(Resultado("Bruto")), CSng(Resultado("Neto"))})
        Assert.Equal("un mil doscientos cuarenta y seis con 26/100", Resultado("Letra"))

        ' Con ajuste de redondeo, un neto sin centavos queda como está.
        Dim Ajuste As DataRow = Filas("Parcial", "FEBRERO 2025", " AND Concepto = 'Horas normales'")(0)
        ' A copy of the Horas normales row becomes an Ajuste redondeo concept of type FA, with
        ' Orden 1000, value formula "0" and no multiplier formula.
        Ajuste = TTblSueldo9.Rows.Add(Ajuste.ItemArray)
        Ajuste("Concepto") = "Ajuste redondeo" : Ajuste("Tipo") = "FA" : Ajuste("Orden") = 1000 : Ajuste("FormulaValor") = "0" : Ajuste("FormulaMulti") = DBNull.Value
        BDTblSueldo9.Update(TTblSueldo9)
        Sueldos.TblConcepto.Items(0).Selected = True
        Modificacion = New IMFConcepto
        Dialogos8(Sub() Modificacion.Show())
        Modificacion.TexMulti.Text = "388"
        Dialogos8(Sub() Privado(Modificacion, "BtnAceptar_Click"))
        Resultado = Filas("Resultado", "FEBRERO 2025", " AND Legajo = 100")(0)
        ' With 388 hours the bruto is 99 + 388 × 8.25 = 3300. The neto of 2739 has no cents, so
        ' the rounding concept's result stays 0.
        Assert.Equal({3300.0F, 2739.0F}, {CSng(Resultado("Bruto")), CSng(Resultado("Neto"))})
        Assert.Equal(0.0, CDbl(Filas("Parcial", "FEBRERO 2025", " AND Concepto = 'Ajuste redondeo'")(0)("Resultado")))
        Sueldos.Close()
    End Sub

    <Fact>
    Public Sub HijosDeUnaLiquidacionAltaModificacionYBaja()
        Principal()
        GlbListaSueldo = Modelo
        ' GlbListaSueldo picks the liquidación that the children forms work on. Choosing index 1
        ' on a legajo without children shows the message, and the new child is then saved by
        ' calling frmNHijoS's private handler directly.
        Dialogos8(Sub() frmMHijoS.Show())
        Assert.Contains("No tiene datos de hijos", String.Join("|", Dialogos8(Sub() frmMHijoS.CmbEmpleado.SelectedIndex = 1)))
        frmNHijoS.TexNombreHijo.Text = "FERNÁNDEZ Sofía"
        frmNHijoS.TexNumeroHijo.Text = "50111222"
        frmNHijoS.TexNacimientoHijo.Text = "01/02/2015"
        Dialogos8(Sub() Privado(frmNHijoS, "BtnGuarDatHijo_Click"))
        Assert.Equal("50111222", Filas("Hijos", Modelo, " AND Legajo = 2")(0)("NumeroHijo"))

        ' The first row is selected before saving, so the change and the deletion both act on the
        ' same child.
        frmMHijoS.TblHijo.Items(0).Selected = True
        frmMHijoS.TexNumeroHijo.Text = "50111223"
        Dialogos8(Sub() frmMHijoS.BtnGuarDatHijo.PerformClick())
        Assert.Equal("50111223", Filas("Hijos", Modelo, " AND Legajo = 2")(0)("NumeroHijo"))
        Dialogos8(Sub() frmMHijoS.BtnEliminar.PerformClick(), DialogResult.Yes)
        Assert.Empty(Filas("Hijos", Modelo, " AND Legajo = 2"))
        frmMHijoS.Hide()
    End Sub

    <Fact>
    Public Sub LibroYHojasDeEncabezadoNumeradas()
        Principal()
        ' With no liquidación chosen, BtnLibro refuses before anything is printed.
        GlbListaSueldo = ""
        Dim Libro As New ILibro
        Libro.Show()
        Assert.Contains("Antes debe seleccionar una Liquidación de Sueldos.", String.Join("|", Dialogos8(Sub() Libro.BtnLibro.PerformClick())))
        GlbListaSueldo = Modelo
        Libro.ChcPrevisualizarLibro.Checked = True
        ' Numbering starts at sheet 7, and after the preview the counter is back at 7 so printing
        ' from the preview numbers from sheet 7 again.
        Libro.ChcEncabezado.Checked = True : Libro.ChcNumeracion.Checked = True : Libro.TexNumeracion.Text = "7"
        Dialogos8(Sub() Libro.BtnLibro.PerformClick())
        ' Tras la vista previa, imprimir desde ella numera de nuevo desde la hoja 7.
        Assert.Equal(7, Privado(Libro, "NumeroHojaLibro"))
        Dim Texto As String = Privado(Libro, "InformacionImpresion")
        Assert.Contains("GÓMEZ Martín", Texto)
        Assert.Contains("1.177,77", Texto)
        Assert.Equal(1, Paginas(Libro.PrintDocumento))
        ' The counter is still 7 after another full print run through Paginas.
        Assert.Equal(7, Privado(Libro, "NumeroHojaLibro"))

        Libro.ChcPrevisualizarEncabezado.Checked = True
        ' Asking for 3 heading sheets gives three pages.
        Libro.TexHoja.Text = "3"
        Dialogos8(Sub() Libro.BtnEncabezado.PerformClick())
        Assert.Equal(3, Paginas(Libro.PrintDocumentoEncabezado))
        Libro.Close()
    End Sub

    <Fact>
    Public Sub ExportacionSicossDeAnchoFijo()
        Dim Sueldos As ISueldos = Consulta(Principal(), Modelo)
        ' The save dialog is answered with this path through Dialogos8's Archivo argument.
        Dim Archivo As String = Path.Combine(Ruta, "sicoss.txt")
        Dialogos8(Sub() Sueldos.BtnExportacionSIJP.PerformClick(), , Archivo)
        ' Each fixed-width line starts with the 11-digit CUIL and ends with the gross amount; 1650
        ' + 1419 is the model's 3.069,00 bruto.
        Assert.Equal({"20123456786GÓMEZ Juan Carlos             T 1010104900008126205 0        1650",
                      "27234567891FERNÁNDEZ Laura               F 0010104900008126205 0        1419"}, File.ReadAllLines(Archivo))
        Sueldos.Close()
    End Sub

    <Fact>
    Public Sub SicossRechazaCuilOConyugeDeOtroLargoYCamposNoContiguos()
        Dim Sueldos As ISueldos = Consulta(Principal(), Modelo)
        ' Each case gives a field, the CampoSIJP column to change, the bad value and the expected
        ' message.
        For Each Caso In {({"CUIL", "Largo", "10"}, "el largo se necesita que sea 11 en vez de 10"),
                          ({"Cónyuge", "Largo", "2"}, "el largo se necesita que sea 1 en vez de 2"),
                          ({"Apellido y Nombre", "Inicio", "13"}, "Entre los campos CUIL y APELLIDO Y NOMBRE")}
            Dim Campo As DataRow = Filas("CampoSIJP", Modelo, " AND NombreCampo = '" & Caso.Item1(0) & "'")(0)
            Dim Antes As Object = Campo(Caso.Item1(1))
            Campo(Caso.Item1(1)) = Caso.Item1(2)
            BDTblSueldo9.Update(TTblSueldo9)
            Assert.Contains(Caso.Item2, String.Join("|", Dialogos8(Sub() Sueldos.BtnExportacionSIJP.PerformClick())))
            ' The old value is saved again after each case, so the next case checks only its own
            ' change.
            Campo(Caso.Item1(1)) = Antes
            BDTblSueldo9.Update(TTblSueldo9)
        Next
        Sueldos.Close()
    End Sub

    <Fact>
    Public Sub ListadosVistaPreviaYExportacionAExcel()
        Dim Ventana As LanbeRen = Principal()
        ' Index 2 opens the listados window, which reports a missing liquidación first and then a
        ' missing concept.
        Dialogos8(Sub() Menu(Ventana, 2))
        Dim Listado As LSueldos = Ventana.MdiChildren.OfType(Of LSueldos).Last(Function(f) f.Visible)
        Assert.Contains("Seleccione, al menos, una Liquidación de sueldos.", String.Join("|", Dialogos8(Sub() Privado(Listado, "BtnImprimirLista_Click"))))
        Listado.ListaSueldo.SetSelected(0, True)
        Assert.Contains("Seleccione, al menos, un Concepto.", String.Join("|", Dialogos8(Sub() Listado.BtnExportarExcel.PerformClick())))
        Listado.OpnTbl.Checked = True
        Listado.OpnNoseleccionConcepto.Checked = True
        Listado.ListaConcepto.Items.AddRange({"a", "b", "c"})
        ' With the three added items, the list goes past the limit the message names.
        Assert.Contains("la cantidad máxima de conceptos es 6", String.Join("|", Dialogos8(Sub() Listado.BtnImprimirLista.PerformClick())))

        Listado.OpnTotal.Checked = True
        Listado.ChcPrevisualizar.Checked = True
        Dialogos8(Sub() Listado.BtnImprimirLista.PerformClick())
        ' The general total 3.069,00 is the model's bruto.
        Assert.Contains("Totales generales :              3.069,00", Privado(Listado, "InformacionImpresion"))
        ' After the preview, the document is left with the standard controller for real printing.
        Assert.IsType(Of StandardPrintController)(Listado.PrintDocumento.PrintController)
        Assert.Equal(1, Paginas(Listado.PrintDocumento))
        Dialogos8(Sub() Listado.BtnExportarExcel.PerformClick())
        ' The export writes Excel.csv in Ruta with quoted fields separated by semicolons; legajo
        ' 2's row repeats the 1.419,00, 241,23 and 1.177,77 shown in Consulta.
        Assert.Contains("""2"";""FERNÁNDEZ"";""1.419,00"";""0,00"";""241,23"";""1.177,77""", File.ReadAllText(Path.Combine(Ruta, "Excel.csv")))

        Listado.Close()
        Assert.True(Ventana.MainMenu.MenuItems(1).MenuItems(2).Enabled)
    End Sub

    ' Con dos liquidaciones, los totales del empleado son los de la liquidación listada, en la vista
    ' previa y en Excel, no los de la primera fila de Resultado del legajo.
    <Fact>
    Public Sub ListadoConLosTotalesDeLaLiquidacionListada()
        Dim Ventana As LanbeRen = Principal()
        Generar(Ventana, "FEBRERO 2025").Close()
        ' Setting each net to 1000 plus the legajo gives 1001 and 1002, values the model never
        ' has, so the output shows which liquidación the totals came from.
        For Each Fila As DataRow In Filas("Resultado", "FEBRERO 2025")
            Fila("Neto") = 1000 + CInt(Fila("Legajo"))
        Next
        BDTblSueldo9.Update(TTblSueldo9)
        Dialogos8(Sub() Menu(Ventana, 2))
        Dim Listado As LSueldos = Ventana.MdiChildren.OfType(Of LSueldos).Last(Function(f) f.Visible)
        ' The liquidación is chosen by name, because its index depends on the order of the list.
        Listado.ListaSueldo.SetSelected(Listado.ListaSueldo.Items.IndexOf("FEBRERO 2025"), True)
        Listado.OpnSueldo.Checked = True
        Listado.ChcTotal.Checked = True
        Listado.OpnNoseleccionConcepto.Checked = True
        Listado.ChcPrevisualizar.Checked = True
        Dialogos8(Sub() Listado.BtnImprimirLista.PerformClick())
        Dim Texto As String = Privado(Listado, "InformacionImpresion")
        Assert.Contains("Total Neto : 1.001,00", Texto)
        Assert.Contains("Total Neto : 1002", Texto)
        Dialogos8(Sub() Listado.BtnExportarExcel.PerformClick())
        Dim Hoja As String = File.ReadAllText(Path.Combine(Ruta, "Excel.csv"))
        Assert.Contains("""Total Neto :"";""1001""", Hoja)
        Assert.Contains("""Total Neto :"";""1002""", Hoja)
        Listado.Close()
    End Sub

    ' El listado y la exportación detienen el bloqueo mientras trabajan y después lo reanudan.
    <Fact>
    Public Sub ListadoYExportacionReanudanElBloqueo()
        Dim Ventana As LanbeRen = Principal()
        Dialogos8(Sub() Menu(Ventana, 2))
        Dim Listado As LSueldos = Ventana.MdiChildren.OfType(Of LSueldos).Last(Function(f) f.Visible)
        Listado.ListaSueldo.SetSelected(0, True)
        Listado.OpnTotal.Checked = True
        Listado.ChcPrevisualizar.Checked = True
        ' A ten-minute interval keeps the lock timer from firing during the test, and Finally
        ' stops it whatever the outcome.
        Ventana.TmrBloqueo.Interval = 600000
        Try
            Ventana.TmrBloqueo.Start()
            Dialogos8(Sub() Listado.BtnImprimirLista.PerformClick())
            Assert.True(Ventana.TmrBloqueo.Enabled)
            Dialogos8(Sub() Listado.BtnExportarExcel.PerformClick())
            Assert.True(Ventana.TmrBloqueo.Enabled)
        Finally
            Ventana.TmrBloqueo.Stop()
        End Try
        Listado.Close()
    End Sub

    <Fact>
    Public Sub CertificadoEnDosCopiasYDobleClicAbreLaLiquidacion()
        Dim Ventana As LanbeRen = Principal()
        ' Index 3 opens the certificate window, which reports missing data until an employee and a
        ' liquidación are chosen.
        Dialogos8(Sub() Menu(Ventana, 3))
        Dim Certificado As ECertificado = Ventana.MdiChildren.OfType(Of ECertificado).Last(Function(f) f.Visible)
        Assert.Contains("Faltan datos requeridos.", String.Join("|", Dialogos8(Sub() Certificado.BtnListado.PerformClick())))
        Certificado.ListaEmpleado.SelectedIndex = 0
        Certificado.ListaSueldo.SelectedIndex = 0
        Certificado.ChcPrevisualizar.Checked = True
        Dialogos8(Sub() Certificado.BtnListado.PerformClick())
        ' The 1449,5 monthly pay is the model net checked for legajo 1 in the first test.
        Assert.Contains("remuneración de $ 1449,5 mensual", Privado(Certificado, "InformacionImpresion"))
        ' The certificate comes in two copies, one per page.
        Assert.Equal(2, Paginas(Certificado.PrintDocumento))

        ' The double-click handler opens frmISueldos on the chosen liquidación, whose total net is
        ' the model's 2.627,27.
        Dialogos8(Sub() Privado(Certificado, "ListaSueldo_DoubleClick"))
        Assert.True(frmISueldos.Visible)
        Assert.Equal("2.627,27", frmISueldos.TexLiqNeto.Text)
        frmISueldos.Close()
        Certificado.Close()
        Assert.True(Ventana.MainMenu.MenuItems(1).MenuItems(3).Enabled)
    End Sub

    <Fact>
    Public Sub ImporteEnLetras()
        ' Cents are written as two digits over 100, so 115.05 gives 05/100. Whole amounts end with
        ' a space and no cents part, and 0.5 gives only the cents part.
        For Each Caso In {(1449.5F, "un mil cuatrocientos cuarenta y nueve con 50/100"), (1177.77F, "un mil ciento setenta y siete con 77/100"),
                          (21000, "veinte y un mil "), (100, "cien "), (115.05F, "ciento quince con 05/100"), (0.5F, "con 50/100")}
            Dim Letras As String = ""
            ' The words come back through the ByRef Letras, which starts empty for each case.
            Operacion.ValorNetoLetras(Caso.Item1, Letras)
            Assert.Equal(Caso.Item2, Letras)
        Next
    End Sub
End Class
