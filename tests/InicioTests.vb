Imports System.IO

Public Class InicioTests
    <Fact>
    Public Sub VentanaPrincipalAbreEnDemoConSusMenus()
        ' The path file is written before Show so the main window starts on the databases
        ' Bases.Nuevas returns, and the Finally deletes it so later tests start without it.
        Dim ArchivoRuta As String = Path.Combine(Application.StartupPath, "Ruta.txt")
        File.WriteAllText(ArchivoRuta, Bases.Nuevas())
        Try
            Dim Principal As LanbeRen = GalveTor.My.MyProject.Forms.LanbeRen
            Assert.Empty(Mensajes(Sub() Principal.Show()))
            Assert.Equal("LanbeRen 2010 - Sueldos y jornales  -  Empresa : EMPRESA MODELO S.A.  -  Estado actual del software : ""estado Demo""", Principal.Text)
            Assert.Equal({"&Programa", "&Administración", "&Datos", "&Ventana"}, Principal.MainMenu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text))
            ' Index 2 is the "&Datos" menu asserted above, which must hold fourteen items.
            Assert.Equal(14, Principal.MainMenu.MenuItems(2).MenuItems.Count)
            Principal.Hide()
        Finally
            File.Delete(ArchivoRuta)
        End Try
    End Sub
End Class
