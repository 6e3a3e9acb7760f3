Imports System.IO

Public Class AdministracionTests
    <Fact>
    Public Sub DocumentacionGuardaLosOchoNombres()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Dim D As Documento = AbrirMenu(Of Documento)(P.MainMenu.MenuItems(2).MenuItems(7))
        ' The third document name starts as "L.C."; only the third and eighth are changed before
        ' saving.
        Assert.Equal("L.C.", D.TexDocumento3.Text)
        D.TexDocumento3.Text = "LC" : D.TexDocumento8.Text = "Caja"
        Assert.Empty(Mensajes(Sub() Pulsar(D.BtnGuarDat)))
        D.Close()
        ' Closing the form must enable its menu item again.
        Assert.True(P.MainMenu.MenuItems(2).MenuItems(7).Enabled)
        SubAbrirTblBD("SELECT * FROM Documentacion")
        ' All eight names come back in their order, with "LC" in third place and "Caja" in eighth.
        Assert.Equal({"D.N.I.", "L.E.", "LC", "C.I.", "CUIL", "C.U.I.T.", "Ingresos Brutos", "Caja"}, TTbl.Rows.Cast(Of DataRow).Select(Function(f) f("NombreDocumento").ToString))
    End Sub

    <Fact>
    Public Sub ConfiguracionGeneralEscribeCadaColumnaYSuGlobal()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Dim C As Configuracion = AbrirMenu(Of Configuracion)(P.MainMenu.MenuItems(0).MenuItems(1))
        Try
            For Each Casilla As CheckBox In {C.ChcIngresarSueldo, C.ChcRedondeo, C.ChcMaestro, C.ChcDatosMayuscula, C.ChcBorrarDatoRegistro, C.ChcCambiarPunto, C.ChcSoftware, C.ChcVersion, C.ChcBloqueo}
                Pulsar(Casilla)
            Next
            SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
            Dim Fila As DataRow = TConfiguracion.Rows(0)
            ' After each box is clicked once, the eight columns are read back in this order and
            ' must hold these values.
            Assert.Equal({False, True, False, True, False, False, True, True}, {"BorrarDatosIngresadosGSueldo", "RedondeoTotalNeto", "MaestroVentana", "MayusculaApellido", "BorrarDatosIngresados", "CambiarPunto", "ActualizacionSoftware", "ActualizacionVersion"}.Select(Function(n) CBool(Fila(n))))
            ' The save must also leave the program's globals matching the clicked boxes.
            Assert.Equal({True, False, False, True, True}, {Mayuscula, BorrarDatoNuevoRegistro, CambiarPunto, ActualizacionSoftwareSi, ActualizacionVersionSi})
            Assert.Equal(1, CInt(Fila("Bloqueo")))
            Assert.True(P.TmrBloqueo.Enabled)
            ' Bloqueo 1 gives 1 × 60000 = 60000 milliseconds.
            Assert.Equal(60000, P.TmrBloqueo.Interval)
            Pulsar(C.ChcBloqueo)
            SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
            Assert.Equal(0, CInt(TConfiguracion.Rows(0)("Bloqueo")))
            Assert.False(P.TmrBloqueo.Enabled)
        Finally
            P.TmrBloqueo.Stop()
            C.Close()
            ' The tests run one at a time and share these globals, so they are put back to the
            ' values the later tests expect.
            Mayuscula = False : BorrarDatoNuevoRegistro = True : CambiarPunto = True
        End Try
    End Sub

    <Fact>
    Public Sub CambiarContrasenaPideLaAnteriorYLaConfirmacion()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Dim K As Clave = AbrirMenu(Of Clave)(P.MainMenu.MenuItems(2).MenuItems(11))
        K.TexClaveAnterior.Text = "1111" : K.TexClaveActual.Text = "5678" : K.TexConfirmar.Text = "5678"
        ' The old key "1111" is wrong, so the change is refused.
        Assert.Contains("antigua no es correcta", String.Join("|", Mensajes(Sub() Pulsar(K.BtnAceptar))))
        K.TexClaveAnterior.Text = "2222" : K.TexConfirmar.Text = "5679"
        ' With the right old key "2222", the confirmation 5679 must still match the new key 5678.
        Assert.Contains("no tienen coincidencia", String.Join("|", Mensajes(Sub() Pulsar(K.BtnAceptar))))
        K.TexConfirmar.Text = "5678"
        ' With every field right, no message is shown and the form closes itself.
        Assert.Empty(Mensajes(Sub() Pulsar(K.BtnAceptar)))
        Assert.True(K.IsDisposed)
        Assert.True(P.MainMenu.MenuItems(2).MenuItems(11).Enabled)
        SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
        ' The new key 5678 is expected to be stored as 5678² - 257 = 32239427.
        Assert.Equal(5678 ^ 2 - 257, CDbl(TConfiguracion.Rows(0)("Clave")))
    End Sub

    ' frmIClave es una sola instancia: una clave correcta no deja pasar después una errónea ni Cancelar.
    <Fact>
    Public Sub ClaveDeAccesoSoloConLaClaveCorrecta()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Assert.Empty(ConClave("2222", Sub() frmIClave.ShowDialog()))
        Assert.True(ClaveAcceso)
        Assert.Contains("no es correcta", String.Join("|", ConClave("1234", Sub() frmIClave.ShowDialog())))
        Assert.False(ClaveAcceso)
        ConClave("2222", Sub() frmIClave.ShowDialog())
        ConClave(Nothing, Sub() frmIClave.ShowDialog())
        Assert.False(ClaveAcceso)
        ' A wrong key must not leave the main window disabled.
        Assert.True(P.Enabled)
    End Sub

    ' Los minutos elegidos con las flechas se guardan y dan el intervalo; abrir el formulario deja el valor guardado.
    <Fact>
    Public Sub BloqueoGuardaLosMinutosElegidos()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
        ' Bloqueo is saved as 2 before the form opens, so opening shows the box checked without
        ' starting the timer.
        TConfiguracion.Rows(0)("Bloqueo") = 2
        BDConfiguracion.Update(TConfiguracion)
        Dim C As Configuracion = AbrirMenu(Of Configuracion)(P.MainMenu.MenuItems(0).MenuItems(1))
        Try
            Assert.True(C.ChcBloqueo.Checked)
            Assert.False(P.TmrBloqueo.Enabled)
            ' One step up takes 2 to 3, which is saved and gives 3 × 60000 = 180000.
            C.NUDBloqueo.UpButton()
            SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
            Assert.Equal(3, CInt(TConfiguracion.Rows(0)("Bloqueo")))
            Assert.Equal(180000, P.TmrBloqueo.Interval)
        Finally
            P.TmrBloqueo.Stop()
            C.Close()
        End Try
    End Sub

    ' Con el servidor de actualizaciones caído, la consulta de la Ayuda avisa y el programa sigue.
    <Fact>
    Public Sub AyudaSinServidorAvisaDelError()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Dim C As Configuracion = AbrirMenu(Of Configuracion)(P.MainMenu.MenuItems(0).MenuItems(1))
        ' DefaultWebProxy is process-wide, so it is restored in Finally even if the assert fails.
        Dim Proxy As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
        Try
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:9")
            Assert.Single(Mensajes(Sub() Pulsar(C.BtnAyuda)))
        Finally
            Net.WebRequest.DefaultWebProxy = Proxy
            C.Close()
        End Try
    End Sub

    <Fact>
    Public Sub BloqueoPideLaClaveConSalir()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Try
            ' The timer's TmrBloqueo_Tick handler is run with the key "2222"; afterwards the key
            ' prompt must carry "&Salir" and the timer must keep running.
            ConClave("2222", Sub() Privado(P, "TmrBloqueo_Tick", P.TmrBloqueo, EventArgs.Empty))
            Assert.Equal("&Salir", BotonClave)
            Assert.True(ClaveAcceso)
            Assert.True(P.TmrBloqueo.Enabled)
        Finally
            ' The timer is stopped whatever the asserts do, so it does not keep firing after the
            ' test.
            P.TmrBloqueo.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub CompactarGuardaLaCopiaYCambiaLaContrasena()
        Dim Carpeta As String = Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Dim C As CompactarBD = AbrirMenu(Of CompactarBD)(P.MainMenu.MenuItems(2).MenuItems(12))
        Privado(C, "OnActivated", EventArgs.Empty)
        ' A second activation must not add the company again: the list still holds exactly one
        ' entry.
        Privado(C, "OnActivated", EventArgs.Empty)
        Assert.Equal({"EMPRESA MODELO S.A."}, C.ListaEmpresa.Items.Cast(Of String))
        C.ListaEmpresa.SetSelected(0, True)
        Assert.Contains("sueldos.mdb", String.Join("|", Mensajes(Sub() Pulsar(C.BtnCompactar))))
        ' After compacting, the four bases without a trailing "c" must exist and the two "c" files
        ' must be gone.
        Assert.Equal({"director.mdb", "director2.mdb", "sueldos.mdb", "sueldos2.mdb"}, {"director.mdb", "director2.mdb", "directorc.mdb", "sueldos.mdb", "sueldos2.mdb", "sueldosc.mdb"}.Where(Function(f) File.Exists(Path.Combine(Carpeta, f))))

        C.ChcContrasen.Checked = True : C.OpnBDGeneral.Checked = True
        C.TexContrasenaActual.Text = "0" : C.TexContrasenaNueva.Text = "4534" : C.TexContrasenaNueva2.Text = "4534"
        ' The password change on the general base reports on director.mdb.
        Assert.Contains("director.mdb", String.Join("|", Mensajes(Sub() Pulsar(C.BtnCompactar))))
        SubAbrirEmpresasGral("SELECT * FROM Empresas")
        SubAbrirTblBDValores("SELECT * FROM Valores")
        ' After the change to 4534, the Empresas row and the Valores row must hold the same stored
        ' value, "59442".
        Assert.Equal({"59442", "59442"}, {CStr(TEmpresas.Rows(0)("Valores")), CStr(TTValores.Rows(0)("Valores"))})
        C.Close()
        Assert.True(P.MainMenu.MenuItems(2).MenuItems(12).Enabled)
    End Sub

    ' Una empresa que no se puede abrir se salta con su mensaje: no se compactan en su lugar las bases de la anterior.
    <Fact>
    Public Sub CompactarTodasSaltaLaEmpresaQueNoSePuedeAbrir()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        ' Los marcadores que guarda Crear en una empresa nueva.
        SubAbrirEmpresasGral("SELECT * FROM Empresas")
        TEmpresas.Rows.Add("NUEVA S.R.L.", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "1", "<valores>", "<valores-empleado>")
        BDEmpresas.Update(TEmpresas)
        Dim C As CompactarBD = AbrirMenu(Of CompactarBD)(P.MainMenu.MenuItems(2).MenuItems(12))
        C.ChcEmpresa.Checked = True
        Dim Textos As List(Of String) = Mensajes(Sub() Pulsar(C.BtnCompactar))
        C.Close()
        ' One message per company: the first is for the compacted bases of the model company.
        Assert.Equal(2, Textos.Count)
        Assert.Contains("sueldos.mdb de la empresa EMPRESA MODELO S.A.", Textos(0))
    End Sub

    <Fact>
    Public Sub TransferirCopiaLosDatosConElEmpleadorDestino()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Dim Titulo As String = P.Text
        Try
            Dim E As Empresa = CrearEmpresa(P, "DESTINO S.A.")
            ' The new company's form is closed, answering No to its question.
            Mensajes(Sub() E.Close(), DialogResult.No)
            Dim T As TDEmpresa = AbrirMenu(Of TDEmpresa)(P.MainMenu.MenuItems(0).MenuItems(4))
            Assert.False(P.MainMenu.MenuItems(0).MenuItems(4).Enabled)
            ' While the transfer form is open, its own menu item stays disabled and the next one
            ' is enabled.
            Assert.True(P.MainMenu.MenuItems(0).MenuItems(5).Enabled)
            Privado(T, "OnActivated", EventArgs.Empty)
            T.CmbEmpleadorOrigen.Text = "EMPRESA MODELO S.A." : T.CmbEmpleadorDestino.Text = "DESTINO S.A."
            For i As Integer = 0 To T.ListaTbl.Items.Count - 1
                T.ListaTbl.SetSelected(i, True)
            Next
            Dim Textos As List(Of String) = Mensajes(Sub() Pulsar(T.BtnTransferir))
            ' Transferring every table from the model company gives a single success message.
            Assert.Single(Textos)
            Assert.Contains("con éxito", Textos(0))
            ' Una tabla que no se abre termina la transferencia con su error, sin copiar filas de otra.
            Dim Carpeta As String = Path.Combine(Ruta, "1")
            ' Moving Ruta\1 aside makes the origin's tables unopenable; DESTINO S.A.'s data is
            ' read from there at 529. The folder is moved back at 524, before any assert can
            ' throw.
            Directory.Move(Carpeta, Carpeta & ".bak")
            T.CmbEmpleadorOrigen.Text = "DESTINO S.A." : T.CmbEmpleadorDestino.Text = "EMPRESA MODELO S.A."
            For i As Integer = 0 To T.ListaTbl.Items.Count - 1
                ' Only "Categorías" is selected for the failing transfer.
                T.ListaTbl.SetSelected(i, T.ListaTbl.Items(i).ToString = "Categorías")
            Next
            Textos = Mensajes(Sub() Pulsar(T.BtnTransferir))
            Directory.Move(Carpeta & ".bak", Carpeta)
            Assert.Contains("director.mdb", Assert.Single(Textos))
            T.Close()
            Assert.True(P.MainMenu.MenuItems(0).MenuItems(4).Enabled)

            Directorio = "\1\"
            For Each Tabla As String In {"SCampoSIJP WHERE Tipo = 'V'", "SCategoria", "SConceptos", "SEmpleados"}
                SubAbrirTblBD("SELECT * FROM " & Tabla)
                Assert.All(TTbl.Rows.Cast(Of DataRow), Sub(f) Assert.Equal("DESTINO S.A.", f("Empleador")))
                ' Every copied row carries the destination employer: 3 categories, 9 concepts, and
                ' 2 rows in each of the other tables.
                Assert.Equal(If(Tabla = "SCategoria", 3, If(Tabla = "SConceptos", 9, 2)), TTbl.Rows.Count)
            Next
            ' TTbl still holds SEmpleados, the last table of the loop: none of the copied
            ' employees has an Egreso.
            Assert.All(TTbl.Rows.Cast(Of DataRow), Sub(f) Assert.True(IsDBNull(f("Egreso"))))
        Finally
            ' The main window's title read at 501 is put back.
            P.Text = Titulo
        End Try
    End Sub

    <Fact>
    Public Sub ActivacionGuardaLaClaveYSigueEnDemo()
        Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        ' El número de instalación que el inicio del programa guarda en una base nueva.
        SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
        TConfiguracion.Rows(0)("DocEmpleado") = 1234 ^ 2 + 315
        BDConfiguracion.Update(TConfiguracion)
        Dim N As NEstado = AbrirMenu(Of NEstado)(P.MainMenu.MenuItems(2).MenuItems(13))
        Privado(N, "OnActivated", EventArgs.Empty)
        Assert.Empty(Mensajes(Sub() N.CmbEmpleador.Text = "EMPRESA MODELO S.A."))
        Assert.Contains("1234", N.TexCodigo.Text)
        N.TexVersion.Text = "12345"
        ' The save is answered Yes and must report that the data were saved.
        Assert.Contains("se guardaron", String.Join("|", Mensajes(Sub() Pulsar(N.BtnGuarDat), DialogResult.Yes)))
        SubAbrirEmpresasGral("SELECT * FROM Empresas")
        ' Version 12345 is expected to be stored as 12345 + 1436258 = 1448603, while the program
        ' stays in Demo.
        Assert.Equal(12345 + 1436258, CDbl(TEmpresas.Rows(0)("DocEmpleador")))
        Assert.Equal("Demo", EstadoPrograma)
        Assert.EndsWith("""estado Demo""", P.Text)
        N.Close()
        Assert.True(P.MainMenu.MenuItems(2).MenuItems(13).Enabled)
    End Sub

    <Fact>
    Public Sub AcercaDeMuestraEstadoYContacto()
        Bases.Nuevas()
        VentanaPrincipal()
        Dim V As New GalveTor.Version
        ' version_Load is run without showing the form, and it fills the labels checked below.
        Privado(V, "version_Load", V, EventArgs.Empty)
        Assert.Equal("Estado actual del software LanbeRen 2010 : ""Demo""", V.EqtEstado.Text)
        Assert.Equal({"info@empresa.example", "http://www.empresa.example"}, {V.VnlEmailTelteRix.Text, V.VnlURL.Text})
        V.Dispose()
    End Sub

    ' Los índices de las restricciones son los de Empresa (Datos/6) y Compactar BDs (Datos/12).
    <Fact>
    Public Sub RestriccionesSegunLasVentanasAbiertas()
        Bases.Nuevas()
        With VentanaPrincipal().MainMenu.MenuItems(2)
            Assert.StartsWith("E&mpresa", .MenuItems(6).Text)
            Assert.StartsWith("Compactar &BDs", .MenuItems(12).Text)
            ' With both menu items enabled and BloqueoTbl off, none of the three checks restricts
            ' and no message appears.
            Assert.Empty(Mensajes(Sub() Assert.False(FnRestriccionVentana("X") Or FnRestriccionVentanaCompactar("X") Or FnRestriccionVentanaGSueldos("X"))))
            .MenuItems(6).Enabled = False : .MenuItems(12).Enabled = False : BloqueoTbl = True
            Try
                Dim Textos As List(Of String) = Mensajes(Sub() Assert.True(FnRestriccionVentana("X") And FnRestriccionVentanaCompactar("X") And FnRestriccionVentanaGSueldos("X")))
                ' Each check that restricts shows its own message, in the order the checks run.
                Assert.Equal(3, Textos.Count)
                Assert.Contains("""Empresa""", Textos(0))
                Assert.Contains("""Compactar BDs""", Textos(1))
                Assert.Contains("liquidación de sueldos", Textos(2))
                ' Con sólo "Empresa" abierta, el botón del Maestro tampoco pide la clave de Consulta/Impresión.
                .MenuItems(12).Enabled = True : BloqueoTbl = False : BotonClave = ""
                Assert.Contains("""Empresa""", String.Join("|", ConClave(Nothing, Sub() Pulsar(frmMaestro.BtnISueldo))))
                Assert.Equal("", BotonClave)
            Finally
                ' The menu items and BloqueoTbl are restored even if an assert fails, so later
                ' tests start unrestricted.
                .MenuItems(6).Enabled = True : .MenuItems(12).Enabled = True : BloqueoTbl = False
            End Try
        End With
    End Sub
End Class
