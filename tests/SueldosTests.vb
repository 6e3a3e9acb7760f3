Imports System.IO
Imports System.Reflection
Imports System.Drawing.Printing

''' <summary>
''' Ayudas de las pruebas de los trabajos de sueldos (issue 8).
''' </summary>
Module Sueldos8
    ' La ventana principal en estado Demo sobre bases nuevas; la primera vez lee Ruta de Ruta.txt.
    Function Principal() As LanbeRen
        Dim Carpeta As String = Bases.Nuevas()
        Dim Ventana As LanbeRen = GalveTor.My.MyProject.Forms.LanbeRen
        If Not Ventana.IsHandleCreated Then File.WriteAllText(Path.Combine(Application.StartupPath, "Ruta.txt"), Carpeta)
        Try
            Mensajes(Sub() Ventana.Show())
        Finally
            File.Delete(Path.Combine(Application.StartupPath, "Ruta.txt"))
        End Try
        Return Ventana
    End Function

    ' Un miembro privado de un formulario: un campo, o un manejador llamado como lo llama su evento.
    Function Privado(ByVal Objeto As Object, ByVal Nombre As String) As Object
        Dim Miembro As MemberInfo = Objeto.GetType.GetMember(Nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance)(0)
        If TypeOf Miembro Is FieldInfo Then Return CType(Miembro, FieldInfo).GetValue(Objeto)
        Return CType(Miembro, MethodInfo).Invoke(Objeto, {Nothing, EventArgs.Empty})
    End Function

    ' Corre una acción contestando sus diálogos: los mensajes con Respuesta, la clave de acceso con
    ' 1234, las vistas previas cerradas. Devuelve los textos de los mensajes.
    Function Dialogos8(ByVal Accion As Action, Optional ByVal Respuesta As DialogResult = DialogResult.OK) As List(Of String)
        Dim Reloj As New Timer With {.Interval = 50}, Vueltas As Integer
        AddHandler Reloj.Tick, Sub()
                                   Vueltas += 1
                                   For Each Ventana As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If TypeOf Ventana Is PrintPreviewDialog AndAlso Vueltas Mod 20 = 0 Then Ventana.Close()
                                       If TypeOf Ventana Is IClave AndAlso Ventana.Visible AndAlso CType(Ventana, IClave).TexClave.Text = "" Then
                                           CType(Ventana, IClave).TexClave.Text = "1234"
                                           CType(Ventana, IClave).BtnAceptar.PerformClick()
                                       End If
                                   Next
                               End Sub
        Reloj.Start()
        Try
            Return Mensajes(Accion, Respuesta)
        Finally
            Reloj.Stop()
        End Try
    End Function

    ' Las páginas que da un documento por su propio manejador PrintPage.
    Function Paginas(ByVal Documento As PrintDocument) As Integer
        Dim Control As New PreviewPrintController
        Documento.PrintController = Control
        Documento.Print()
        Return Control.GetPreviewPageInfo.Length
    End Function

    ' Abre un formulario desde su menú Administración.
    Sub Menu(ByVal Ventana As LanbeRen, ByVal Indice As Integer)
        Dim Item As MenuItem = Ventana.MainMenu.MenuItems(1).MenuItems(Indice)
        GetType(LanbeRen).GetMethod("MenuItemAdministracionClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Ventana, {Item, EventArgs.Empty})
    End Sub

    ' Cantidad de filas de una tabla de sueldos.mdb por liquidación.
    Function Filas(ByVal Tabla As String, ByVal Sueldo As String) As Integer
        Operacion.SubAbrirTblBDSueldo9("SELECT * FROM " & Tabla & " WHERE NombreSueldo = '" & Sueldo & "'")
        Return TTblSueldo9.Rows.Count
    End Function
End Module

Public Class SueldosTests
    <Fact>
    Public Sub ListadoDeTotalesAExcelYCierreRehabilitaElMenu()
        Dim Ventana As LanbeRen = Principal()
        Dialogos8(Sub() Menu(Ventana, 2))
        Dim Listado As LSueldos = Ventana.MdiChildren.OfType(Of LSueldos).Single
        Listado.ListaSueldo.SetSelected(0, True)
        Listado.OpnTotal.Checked = True
        Assert.Empty(Dialogos8(Sub() Listado.BtnExportarExcel.PerformClick()))
        Dim Hoja As String = File.ReadAllText(Path.Combine(Ruta, "Excel.csv"))
        Assert.Contains("1.449,50", Hoja)
        Assert.Contains("1.177,77", Hoja)
        Listado.Close()
        Assert.True(Ventana.MainMenu.MenuItems(1).MenuItems(2).Enabled)
    End Sub
End Class
