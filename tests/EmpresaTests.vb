Imports System.IO
Imports System.Reflection

''' <summary>
''' La ventana principal cargada como al iniciar, y los pasos que un usuario da en ella: abrir un
''' formulario desde su menú, hacer clic en un control, responder al diálogo de clave de acceso.
''' </summary>
Module Ventanas
    Public BotonClave As String

    Function VentanaPrincipal() As LanbeRen
        Dim P As LanbeRen = GalveTor.My.MyProject.Forms.LanbeRen
        If Not P.Visible Then
            Dim ArchivoRuta As String = Path.Combine(Application.StartupPath, "Ruta.txt")
            File.WriteAllText(ArchivoRuta, Ruta)
            Try
                Mensajes(Sub() P.Show())
            Finally
                File.Delete(ArchivoRuta)
            End Try
        End If
        Return P
    End Function

    Function AbrirMenu(Of T As Form)(ByVal Menu As MenuItem) As T
        Mensajes(Sub() Menu.PerformClick())
        Return VentanaPrincipal().MdiChildren.OfType(Of T)().Last()
    End Function

    Sub Pulsar(ByVal Control As Control)
        Privado(Control, "OnClick", EventArgs.Empty)
    End Sub

    ' Un campo privado, o un método privado llamado con sus argumentos (sin ellos, como su evento: el objeto y EventArgs.Empty).
    Function Privado(ByVal Objeto As Object, ByVal Nombre As String, ParamArray Argumentos() As Object) As Object
        Dim Miembro As MemberInfo = Objeto.GetType.GetMember(Nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)(0)
        If TypeOf Miembro Is FieldInfo Then Return CType(Miembro, FieldInfo).GetValue(Objeto)
        Return CType(Miembro, MethodInfo).Invoke(Objeto, If(Argumentos.Length = 0, {Objeto, EventArgs.Empty}, Argumentos))
    End Function

    ' Corre la acción; al abrirse el diálogo de clave escribe la clave y acepta (Nothing: cancela).
    ' Al final el diálogo y sus mensajes quedan sin dueño: Mono no puede quitárselo al finalizarlos.
    Function ConClave(ByVal Clave As String, ByVal Accion As Action) As List(Of String)
        Dim Reloj As New Timer With {.Interval = 50}, V As IClave = Nothing
        AddHandler Reloj.Tick, Sub()
                                   V = Application.OpenForms.OfType(Of IClave).FirstOrDefault(Function(f) f.Visible)
                                   If V Is Nothing Then Exit Sub
                                   Reloj.Stop()
                                   BotonClave = V.BtnCancelar.Text
                                   If Clave Is Nothing Then Pulsar(V.BtnCancelar) Else V.TexClave.Text = Clave : Pulsar(V.BtnAceptar)
                               End Sub
        Reloj.Start()
        Try
            Return Mensajes(Accion)
        Finally
            Reloj.Stop()
            If V IsNot Nothing Then
                For Each Mensaje As Form In V.OwnedForms
                    Mensaje.Owner = Nothing
                Next
                V.Owner = Nothing
            End If
        End Try
    End Function

    Function CrearEmpresa(ByVal Principal As LanbeRen, ByVal Nombre As String) As Empresa
        Dim E As Empresa = AbrirMenu(Of Empresa)(Principal.MainMenu.MenuItems(2).MenuItems(6))
        E.TexEmpleador.Text = Nombre : E.TexDireccion.Text = "Calle 1" : E.TexCUIT.Text = "20-12345678-6" : E.TexFechaDeposito.Text = "15/03/2024"
        Dim Textos As List(Of String) = Mensajes(Sub() Pulsar(E.BtnCrear))
        Assert.Contains("se guardaron en las BDs", Textos(0))
        ' Crear guarda los marcadores "<valores>" del código: pasar a la empresa nueva falla en CInt.
        Assert.Contains("""<valores>""", Textos(1))
        Return E
    End Function
End Module

Public Class EmpresaTests
    <Fact>
    Public Sub CrearCambiarGuardarYEliminarEmpresa()
        Dim Carpeta As String = Bases.Nuevas()
        Dim P As LanbeRen = VentanaPrincipal()
        Dim Titulo As String = P.Text
        Try
            Dim E As Empresa = CrearEmpresa(P, "NUEVA S.R.L.")
            Assert.False(P.MainMenu.MenuItems(2).MenuItems(6).Enabled)
            SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
            Assert.Equal(1, TConfiguracion.Rows(0)("DirectorioContador"))
            SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Directorio = '1'")
            Assert.Equal({"NUEVA S.R.L.", "<valores>", "<valores-empleado>"}, {CStr(TEmpresas.Rows(0)("Empleador")), CStr(TEmpresas.Rows(0)("Valores")), CStr(TEmpresas.Rows(0)("ValoresEmpleado"))})
            Directorio = "\1\"
            SubAbrirTblBD("SELECT * FROM Empresa")
            SubAbrirTblBDSueldo("SELECT * FROM Descripcion")
            Assert.Equal({"NUEVA S.R.L.", "NUEVA S.R.L."}, {CStr(TTbl.Rows(0)("Empleador")), CStr(TTblSueldo.Rows(0)("Empleador"))})
            Assert.Equal(#3/15/2024#, TTbl.Rows(0)("FechaDeposito"))

            ' Elegir la empresa raíz cambia el directorio y el título; Guardar y Guardar depósito escriben sus filas.
            Assert.Empty(Mensajes(Sub() E.CmbEmpleador.Text = "EMPRESA MODELO S.A."))
            Assert.Equal("\", Directorio)
            Assert.Contains("Empresa : EMPRESA MODELO S.A.", P.Text)
            E.TexDireccion.Text = "Florida 1"
            Mensajes(Sub() Pulsar(E.BtnGuarDat))
            E.TexBancoDeposito.Text = "Banco Y" : E.TexFechaDeposito.Text = "20/02/2006"
            Mensajes(Sub() Pulsar(E.BtnDeposito))
            SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Directorio = '0'")
            SubAbrirTblBD("SELECT * FROM Empresa")
            For Each Fila As DataRow In {TEmpresas.Rows(0), TTbl.Rows(0)}
                Assert.Equal({"Florida 1", "Banco Y"}, {CStr(Fila("Domicilio")), CStr(Fila("BancoDeposito"))})
                Assert.Equal(#2/20/2006#, Fila("FechaDeposito"))
            Next

            ' Con un número en Valores (lo que daría el código oculto) la empresa nueva se abre y se elimina:
            ' archivos, carpeta y fila, aunque nunca se haya compactado.
            SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Directorio = '1'")
            TEmpresas.Rows(0)("Valores") = "50374" : TEmpresas.Rows(0)("ValoresEmpleado") = "50374"
            BDEmpresas.Update(TEmpresas)
            Assert.Empty(Mensajes(Sub() E.CmbEmpleador.Text = "NUEVA S.R.L."))
            ' Con un cambio sin guardar, No descarta el cambio y carga la empresa elegida.
            E.TexCaja.Text = "otra"
            Assert.Contains("no guardó", String.Join("|", Mensajes(Sub() E.CmbEmpleador.Text = "EMPRESA MODELO S.A.", DialogResult.No)))
            Assert.Equal({"EMPRESA MODELO S.A.", "Florida 1"}, {E.TexEmpleador.Text, E.TexDireccion.Text})
            Assert.Empty(Mensajes(Sub() E.CmbEmpleador.Text = "NUEVA S.R.L."))
            Assert.Contains("eliminados", String.Join("|", Mensajes(Sub() Pulsar(E.BtnEliminar), DialogResult.Yes)))
            Assert.False(Directory.Exists(Path.Combine(Carpeta, "1")))
            SubAbrirEmpresasGral("SELECT * FROM Empresas")
            Assert.Equal(1, TEmpresas.Rows.Count)
            Assert.Contains("Raiz", String.Join("|", Mensajes(Sub() Pulsar(E.BtnEliminar), DialogResult.Yes)))

            ' Cerrar sin guardar un cambio vuelve a habilitar el menú Empresa.
            E.TexCaja.Text = "otra"
            Mensajes(Sub() E.Close(), DialogResult.No)
            Assert.True(E.IsDisposed)
            Assert.True(P.MainMenu.MenuItems(2).MenuItems(6).Enabled)
        Finally
            P.Text = Titulo
        End Try
    End Sub

    ' Un alta que falla quita sólo lo que agregó: con una fecha errónea, con la carpeta ya hecha o con un nombre ya guardado.
    <Fact>
    Public Sub AltaFallidaDejaLasEmpresasComoEstaban()
        Dim Carpeta As String = Bases.Nuevas()
        Dim E As Empresa = AbrirMenu(Of Empresa)(VentanaPrincipal().MainMenu.MenuItems(2).MenuItems(6))
        E.TexEmpleador.Text = "OESTE SA" : E.TexFechaDeposito.Text = "31/02/2006"
        Assert.Contains("31/02/2006", String.Join("|", Mensajes(Sub() Pulsar(E.BtnCrear))))
        E.TexFechaDeposito.Text = "" : Directory.CreateDirectory(Path.Combine(Carpeta, "1"))
        Mensajes(Sub() Pulsar(E.BtnCrear))
        E.TexEmpleador.Text = "EMPRESA MODELO S.A."
        Mensajes(Sub() Pulsar(E.BtnCrear))
        SubAbrirEmpresasGral("SELECT * FROM Empresas")
        Assert.Equal({"EMPRESA MODELO S.A."}, TEmpresas.Rows.Cast(Of DataRow).Select(Function(Fila) CStr(Fila("Empleador"))))
        Assert.Equal({"EMPRESA MODELO S.A."}, E.CmbEmpleador.Items.Cast(Of String))
        Mensajes(Sub() E.Close(), DialogResult.No)
    End Sub
End Class
