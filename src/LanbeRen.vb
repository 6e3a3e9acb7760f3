Imports System.Data.OleDb
Imports System.Math
Imports System.Windows.Forms
Imports System.IO

''' <summary>
''' Main MDI window of the payroll program. It builds the whole menu bar at run time and opens each
''' child form inside itself. At load it reads the data path, passwords and settings from the
''' databases into shared variables. Disabling a menu item is how it marks a child form as open, and
''' several handlers read that Enabled state to refuse windows that must not be open together.
''' </summary>
Friend Class LanbeRen
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()
    End Sub

#Region "Programa"
    ''' <summary>
    ''' Handles the first top-level menu by item position. MenuItem.Index counts the "-" separator
    ''' as well, so index 2 is the separator and the cases jump from 1 to 3. Inserting or moving an
    ''' item in the load code shifts every case below it.
    ''' </summary>
    Private Sub MenuItemProgramaClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 0
                ' The shared master-forms instance is reused instead of being created. Its menu
                ' item is disabled so the form cannot be opened a second time from here.
                MainMenu.MenuItems(0).MenuItems(0).Enabled = False
                frmMaestro.MdiParent = Me
                frmMaestro.Show()
            Case 1
                Dim dim0 As String = "Configuración general"
                ' A True result from the restriction check blocks the window. The caption string
                ' is passed so the check can name the window it refuses.
                If Not FnRestriccionVentanaGSueldos(dim0) Then
                    MainMenu.MenuItems(0).MenuItems(1).Enabled = False
                    Dim frmC As New Configuracion
                    frmC.MdiParent = Me
                    frmC.Visible = True
                End If
            ' Opens the address with the system's default handler for web links.
            Case 3 : Process.Start("http://www.telterix.example/")
            Case 4
                Dim dim0 As String = "Transferir datos entre empresas"
                If Not FnRestriccionVentanaGSueldos(dim0) Then
                    MainMenu.MenuItems(0).MenuItems(4).Enabled = False
                    Dim frmTD As New TDEmpresa
                    frmTD.MdiParent = Me
                    frmTD.Visible = True
                End If
            Case 5
                Dim frmVersion As New Version : frmVersion.ShowDialog()
            ' End stops the whole process at once, without running the closing code of any open
            ' child form.
            Case 6 : End
        End Select
    End Sub
#End Region
#Region "Administración"
    ''' <summary>
    ''' Each entry runs its restriction checks in sequence, and the first one that returns True
    ''' stops the chain before any form is created or any menu item is disabled.
    ''' </summary>
    Private Sub MenuItemAdministracionClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 0
                Dim dim0 As String = "Generación de sueldos"
                If Not FnRestriccionVentana(dim0) Then
                    Dim dim2 As String = "Generación de sueldos"
                    If Not FnRestriccionVentanaCompactar(dim2) Then
                        ' Item 12 of the third menu is the database compaction entry. While it is
                        ' disabled that window is open, so payroll generation is refused and the
                        ' two never work on the databases at the same time.
                        If MainMenu.MenuItems(2).MenuItems(12).Enabled = False Then
                            MsgBox("Si el formulario ""Compactar BDs"", no es posible ingresar al formulario ""Generación de sueldos"".", MsgBoxStyle.Critical)
                        Else
                            ' The Empresa, compaction and activation entries read this disabled
                            ' state to know that payroll generation is open.
                            MainMenu.MenuItems(1).MenuItems(0).Enabled = False
                            Dim frmGSueldos As New GSueldos
                            frmGSueldos.MdiParent = Me
                            frmGSueldos.Visible = True
                        End If
                    End If
                End If
            Case 1
                Dim dim1 As String = "Consulta/Impresión de sueldos"
                If Not FnRestriccionVentana(dim1) Then
                    Dim dim2 As String = "Consulta/Impresión de sueldos"
                    If Not FnRestriccionVentanaCompactar(dim2) Then
                        Dim dim3 As String = "Consulta/Impresión de sueldos"
                        If Not FnRestriccionVentanaGSueldos(dim3) Then
                            ' The password dialog is modal, so ClaveAcceso is read only after it
                            ' closes. Only a True value lets the window open; otherwise nothing
                            ' changes.
                            frmIClave.ShowDialog()
                            If ClaveAcceso = True Then
                                MainMenu.MenuItems(1).MenuItems(1).Enabled = False
                                ' The same window can also be started from a button on the master
                                ' form, so that button is disabled together with the menu item.
                                frmMaestro.BtnISueldo.Enabled = False
                                ' frmISueldos is a shared instance, so reopening shows the same
                                ' object rather than a new one.
                                frmISueldos.MdiParent = Me
                                frmISueldos.Visible = True
                            End If
                        End If
                    End If
                End If
            Case 2
                Dim dim12 As String = "Listados de sueldos"
                If Not FnRestriccionVentanaGSueldos(dim12) Then
                    frmIClave.ShowDialog()
                    If ClaveAcceso = True Then
                        MainMenu.MenuItems(1).MenuItems(2).Enabled = False
                        Dim frmLSueldos As New LSueldos
                        frmLSueldos.MdiParent = Me
                        frmLSueldos.Visible = True
                    End If
                End If
            Case 3
                Dim dim12 As String = "Emitir Certificado de trabajo"
                If Not FnRestriccionVentanaGSueldos(dim12) Then
                    frmIClave.ShowDialog()
                    If ClaveAcceso = True Then
                        ' Here the form is created before its menu item is disabled; the end state
                        ' matches the other entries.
                        Dim frmCTrabajo As New ECertificado
                        MainMenu.MenuItems(1).MenuItems(3).Enabled = False
                        frmCTrabajo.MdiParent = Me
                        frmCTrabajo.Visible = True
                    End If
                End If
        End Select
    End Sub
#End Region
#Region "Datos"
    ''' <summary>
    ''' Handles the Data menu. Positions 0-2, 4, 5 and 9 carry submenus with their own handlers, and
    ''' 3, 8 and 10 are separators, which leaves 6, 7, 11, 12 and 13 as the entries handled here.
    ''' </summary>
    Private Sub MenuItemDatosClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 6
                ' Company data cannot be opened while payroll generation (item 0) or payroll query
                ' (item 1) of the second menu is open. A disabled item there means that window is
                ' open.
                If MainMenu.MenuItems(1).MenuItems(0).Enabled = False Or MainMenu.MenuItems(1).MenuItems(1).Enabled = False Then
                    MsgBox("Si el formulario ""Generación de sueldos"" y/o ""Consulta/Impresión de sueldos"" está abierta, no es posible ingresar a ""Empresa"".", MsgBoxStyle.Critical)
                Else
                    MainMenu.MenuItems(2).MenuItems(6).Enabled = False
                    Dim frmEmpresa As New Empresa
                    frmEmpresa.MdiParent = Me
                    frmEmpresa.Visible = True
                End If
            Case 7
                Dim dim9 As String = "Documentación"
                If Not FnRestriccionVentanaGSueldos(dim9) Then
                    MainMenu.MenuItems(2).MenuItems(7).Enabled = False
                    Dim frmDocumentos As New Documento
                    frmDocumentos.MdiParent = Me
                    frmDocumentos.Visible = True
                End If
            Case 11
                Dim dim1 As String = "Cambiar clave"
                If Not FnRestriccionVentanaGSueldos(dim1) Then
                    MainMenu.MenuItems(2).MenuItems(11).Enabled = False
                    Dim frmClave As New Clave
                    frmClave.MdiParent = Me
                    frmClave.Visible = True
                End If
            Case 12
                ' Compaction is blocked under the same condition as Empresa. While compaction is
                ' open, payroll generation refuses to start in turn, so each excludes the other.
                If MainMenu.MenuItems(1).MenuItems(0).Enabled = False Or MainMenu.MenuItems(1).MenuItems(1).Enabled = False Then
                    MsgBox("Si el formulario ""Generación de sueldos"" y/o ""Consulta/Impresión de sueldos"" está abierta, no es posible ingresar a ""Compactar BDs"".", MsgBoxStyle.Critical)
                Else
                    MainMenu.MenuItems(2).MenuItems(12).Enabled = False
                    Dim frmCompactarBD As New CompactarBD
                    frmCompactarBD.MdiParent = Me
                    frmCompactarBD.Visible = True
                End If
            Case 13
                ' Activation is blocked only by payroll generation, not by the payroll query
                ' window.
                If MainMenu.MenuItems(1).MenuItems(0).Enabled = False Then
                    MsgBox("Si el formulario ""Generación de sueldos"" está abierta, no es posible entrar a ""Activación software LanbeRen 2010"".", MsgBoxStyle.Critical)
                Else
                    MainMenu.MenuItems(2).MenuItems(13).Enabled = False
                    Dim frmNEstado As New NEstado
                    frmNEstado.MdiParent = Me
                    frmNEstado.Visible = True
                End If
        End Select
    End Sub
#End Region

    ''' <summary>
    ''' Handles the Window menu: tile, cascade, help, calculator and arrange icons. Separators sit
    ''' at 2 and 4. Item 7 needs no case because it is the MDI window list that Windows Forms fills
    ''' itself. Failures such as a missing help file are caught and shown.
    ''' </summary>
    Private Sub MenuItemVentanaClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Select Case CType(sender, MenuItem).Index
                Case 0 : LayoutMdi(MdiLayout.TileHorizontal)
                Case 1 : LayoutMdi(MdiLayout.Cascade)
                ' The help file is expected next to the executable and is opened through a file
                ' URL built from the startup path.
                Case 3 : Help.ShowHelp(Me, "file://" & Application.StartupPath & "\" & "Ayuda.chm")
                ' Window style 1 shows the calculator normally and gives it focus.
                Case 5 : Shell("calc.exe", 1)
                Case 6 : LayoutMdi(MdiLayout.ArrangeIcons)
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the employee submenu. Index 3 is a separator, so the concepts master is case 4. The
    ''' disabled item is three levels deep: Data menu, its Empleados entry, then the clicked item.
    ''' </summary>
    Private Sub MenuItemEmpleadosClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 0
                Dim dim5 As String = "Consultar empleado"
                If Not FnRestriccionVentanaGSueldos(dim5) Then
                    MainMenu.MenuItems(2).MenuItems(0).MenuItems(0).Enabled = False
                    Dim frmCEmpleado As New CEmpleado
                    frmCEmpleado.MdiParent = Me
                    frmCEmpleado.Visible = True
                End If
            Case 1
                Dim dim5 As String = "Nuevo empleado"
                If Not FnRestriccionVentanaGSueldos(dim5) Then
                    MainMenu.MenuItems(2).MenuItems(0).MenuItems(1).Enabled = False
                    Dim frmNEmpleado As New NEmpleado
                    frmNEmpleado.MdiParent = Me
                    frmNEmpleado.Visible = True
                End If
            Case 2
                Dim dim5 As String = "Modificar/Eliminar empleado"
                If Not FnRestriccionVentanaGSueldos(dim5) Then
                    MainMenu.MenuItems(2).MenuItems(0).MenuItems(2).Enabled = False
                    Dim frmMEmpleado As New MEmpleado
                    frmMEmpleado.MdiParent = Me
                    frmMEmpleado.Visible = True
                End If
            Case 4
                Dim dim7 As String = "Maestro de conceptos de empleados"
                If Not FnRestriccionVentanaGSueldos(dim7) Then
                    MainMenu.MenuItems(2).MenuItems(0).MenuItems(4).Enabled = False
                    Dim frmMAConcepto As New MAConcepto
                    frmMAConcepto.MdiParent = Me
                    frmMAConcepto.Visible = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Handles the submenu under the Data menu's second entry, with the same pattern: restriction
    ''' check, disable the item, then show a new form as an MDI child.
    ''' </summary>
    Private Sub MenuItemHijosClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 0
                Dim dim5 As String = "Consultar hijo"
                If Not FnRestriccionVentanaGSueldos(dim5) Then
                    MainMenu.MenuItems(2).MenuItems(1).MenuItems(0).Enabled = False
                    Dim frmCHijo As New CHijos
                    frmCHijo.MdiParent = Me
                    frmCHijo.Visible = True
                End If
            Case 1
                Dim dim5 As String = "Nuevo hijo"
                If Not FnRestriccionVentanaGSueldos(dim5) Then
                    MainMenu.MenuItems(2).MenuItems(1).MenuItems(1).Enabled = False
                    Dim frmNHijo As New NHijo
                    frmNHijo.MdiParent = Me
                    frmNHijo.Visible = True
                End If
            Case 2
                Dim dim5 As String = "Modificar/Eliminar hijo"
                If Not FnRestriccionVentanaGSueldos(dim5) Then
                    MainMenu.MenuItems(2).MenuItems(1).MenuItems(2).Enabled = False
                    Dim frmMHijo As New MHijo
                    frmMHijo.MdiParent = Me
                    frmMHijo.Visible = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Handles the cost-centre submenu under Data position 2.
    ''' </summary>
    Private Sub MenuItemCentroCostoClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 0
                Dim dim6 As String = "Consultar Centro de costos"
                If Not FnRestriccionVentanaGSueldos(dim6) Then
                    MainMenu.MenuItems(2).MenuItems(2).MenuItems(0).Enabled = False
                    Dim frmCCentroCosto As New CCentroCosto
                    frmCCentroCosto.MdiParent = Me
                    ' With MdiParent already set, Show has the same effect as setting Visible.
                    frmCCentroCosto.Show()
                End If
            Case 1
                Dim dim6 As String = "Nuevo Centro de costos"
                If Not FnRestriccionVentanaGSueldos(dim6) Then
                    MainMenu.MenuItems(2).MenuItems(2).MenuItems(1).Enabled = False
                    ' Unlike its siblings, this entry reuses a shared form instance instead of
                    ' New, so the same object comes back each time it is opened.
                    frmNCentroCosto.MdiParent = Me
                    frmNCentroCosto.Visible = True
                End If
            Case 2
                Dim dim6 As String = "Modificar/Eliminar Centro de costos"
                If Not FnRestriccionVentanaGSueldos(dim6) Then
                    MainMenu.MenuItems(2).MenuItems(2).MenuItems(2).Enabled = False
                    Dim frmMCentroCosto As New MCentroCosto
                    frmMCentroCosto.MdiParent = Me
                    frmMCentroCosto.Visible = True
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Handles the concepts submenu under Data position 5. Here the form is shown before its menu
    ''' item is disabled, the reverse of most handlers, with the same end state.
    ''' </summary>
    Private Sub MenuItemConceptosClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 0
                Dim dim8 As String = "Consultar concepto"
                If Not FnRestriccionVentanaGSueldos(dim8) Then
                    Dim frmConsultarC As New CConcepto
                    frmConsultarC.MdiParent = Me
                    frmConsultarC.Visible = True
                    MainMenu.MenuItems(2).MenuItems(5).MenuItems(0).Enabled = False
                End If
            Case 1
                Dim dim8 As String = "Nuevo concepto"
                If Not FnRestriccionVentanaGSueldos(dim8) Then
                    Dim frmNConcepto As New NConcepto
                    frmNConcepto.MdiParent = Me
                    frmNConcepto.Visible = True
                    MainMenu.MenuItems(2).MenuItems(5).MenuItems(1).Enabled = False
                End If
            Case 2
                Dim dim8 As String = "Modificar/eliminar concepto"
                If Not FnRestriccionVentanaGSueldos(dim8) Then
                    Dim frmMConcepto As New MConcepto
                    frmMConcepto.MdiParent = Me
                    frmMConcepto.Show()
                    MainMenu.MenuItems(2).MenuItems(5).MenuItems(2).Enabled = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Handles the SICOSS export submenu under Data position 9. Index 2 is a separator, so the
    ''' data-structure window is case 3.
    ''' </summary>
    Private Sub MenuItemSIJPClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 0
                Dim dim9 As String = "Nuevo campo SICOSS"
                If Not FnRestriccionVentanaGSueldos(dim9) Then
                    Dim frmNCSIJP As New NCampoSIJP
                    frmNCSIJP.MdiParent = Me
                    frmNCSIJP.Visible = True
                    MainMenu.MenuItems(2).MenuItems(9).MenuItems(0).Enabled = False
                End If
            Case 1
                Dim dim9 As String = "Maestro de campos SICOSS"
                If Not FnRestriccionVentanaGSueldos(dim9) Then
                    Dim frmMACSIJP As New MACampoSIJP
                    frmMACSIJP.MdiParent = Me
                    frmMACSIJP.Show()
                    MainMenu.MenuItems(2).MenuItems(9).MenuItems(1).Enabled = False
                End If
            Case 3
                Dim dim9 As String = "Estructura de datos de archivos SICOSS"
                If Not FnRestriccionVentanaGSueldos(dim9) Then
                    Dim frmEDSIJP As New EDatosSIJP
                    frmEDSIJP.MdiParent = Me
                    frmEDSIJP.Visible = True
                    MainMenu.MenuItems(2).MenuItems(9).MenuItems(3).Enabled = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Handles the category submenu under Data position 4.
    ''' </summary>
    Private Sub MenuItemCategoriaClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Select Case CType(sender, MenuItem).Index
            Case 0
                Dim dim4 As String = "Consultar categoría"
                If Not FnRestriccionVentanaGSueldos(dim4) Then
                    Dim frmCCategoria As New CCategoria
                    frmCCategoria.MdiParent = Me
                    frmCCategoria.Visible = True
                    MainMenu.MenuItems(2).MenuItems(4).MenuItems(0).Enabled = False
                End If
            Case 1
                Dim dim4 As String = "Nueva categoría"
                If Not FnRestriccionVentanaGSueldos(dim4) Then
                    ' Reuses the shared new-category form rather than creating one, as the
                    ' cost-centre entry does.
                    frmNCategoria.MdiParent = Me
                    frmNCategoria.Visible = True
                    MainMenu.MenuItems(2).MenuItems(4).MenuItems(1).Enabled = False
                End If
            Case 2
                Dim dim4 As String = "Modificar/Eliminar categoría"
                If Not FnRestriccionVentanaGSueldos(dim4) Then
                    Dim frmMCategoria As New MCategoria
                    frmMCategoria.MdiParent = Me
                    frmMCategoria.Visible = True
                    MainMenu.MenuItems(2).MenuItems(4).MenuItems(2).Enabled = False
                End If
        End Select
    End Sub

    Private Sub LanbeRen_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Rnd returns a value from 0 up to but not including 1, so the backup reminder appears
            ' on roughly one close in five. The generator is seeded during load.
            If Rnd() >= 0.8 Then
                MsgBox("Es recomendado realizar copias de seguridad, a cargo del usuario, para evitar pérdidas no deseadas de la información generada, y, si corresponde, de la licencia adquirida. TelteRix no se responsabiliza por los daños generados en accidentes informáticos o mal manejo informático por parte de los usuarios.", MsgBoxStyle.Exclamation)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' End terminates the application as soon as the main window begins to close, taking every
    ''' child form down with it.
    ''' </summary>
    Private Sub LanbeRen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    ''' <summary>
    ''' Builds the menus, reads the data path, sizes the window, then loads passwords, configuration
    ''' and company data. Later steps depend on this order: Ruta must be set before any database is
    ''' opened. Any exception falls to the catch, which applies fallback settings.
    ''' </summary>
    Private Sub LanbeRen_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' The wait cursor is reset on both the normal and the error path.
            Me.Cursor = Cursors.WaitCursor

            ' Adding the top-level menus in this order gives them indexes 0 to 3. Every handler
            ' and every Enabled check in this class addresses the menus by those indexes.
            MainMenu.MenuItems.Add("&Programa")
            With MainMenu.MenuItems(0)
                With .MenuItems
                    ' Icons are loaded from files in the startup folder. A missing file throws
                    ' here and sends Load straight to its catch, skipping all later setup.
                    .Add(New IconMenuItem("&Maestro de formularios ", New Icon(Application.StartupPath & "\vbMDIForm.ico"), AddressOf MenuItemProgramaClick, Shortcut.CtrlM))
                    .Add(New IconMenuItem("C&onfiguración general ", Nothing, AddressOf MenuItemProgramaClick, Shortcut.CtrlO))
                    ' The separator occupies index 2, which is why the Programa handler has no
                    ' case 2.
                    .Add("-")
                    .Add(New IconMenuItem("TelteRix.example &Web ", Nothing, AddressOf MenuItemProgramaClick, Shortcut.CtrlW))
                    .Add(New IconMenuItem("&Transferir datos entre empresas", Nothing, AddressOf MenuItemProgramaClick, Shortcut.None))
                    .Add(New IconMenuItem("&Acerca de LanbeRen.. ", New Icon(Application.StartupPath & "\TelteRix.ico"), AddressOf MenuItemProgramaClick, Shortcut.CtrlA))
                    .Add(New IconMenuItem("&Salir ", Nothing, AddressOf MenuItemProgramaClick, Shortcut.CtrlS))
                End With
            End With

            MainMenu.MenuItems.Add("&Administración")
            With MainMenu.MenuItems(1)
                With .MenuItems
                    .Add(New IconMenuItem("&Generación de sueldos ", New Icon(Application.StartupPath & "\money bag.ico"), AddressOf MenuItemAdministracionClick, Shortcut.CtrlG))
                    .Add(New IconMenuItem("&Consulta/Impresión de sueldos ", New Icon(Application.StartupPath & "\consultar.ico"), AddressOf MenuItemAdministracionClick, Shortcut.CtrlI))
                    .Add(New IconMenuItem("&Listado de sueldos ", New Icon(Application.StartupPath & "\lista.ico"), AddressOf MenuItemAdministracionClick, Shortcut.CtrlL))
                    .Add(New IconMenuItem("&Emitir Certificado de trabajo", New Icon(Application.StartupPath & "\concepto.ico"), AddressOf MenuItemAdministracionClick, Shortcut.None))
                End With
            End With

            ' The Data menu gets fourteen entries, indexes 0 to 13, with separators at 3, 8 and
            ' 10. The submenus below and the Datos handler rely on these positions.
            MainMenu.MenuItems.Add("&Datos")
            With MainMenu.MenuItems(2)
                With .MenuItems
                    .Add(New IconMenuItem("&Empleados", New Icon(Application.StartupPath & "\empleado.ico"), AddressOf MenuItemDatosClick, Shortcut.None))
                    .Add(New IconMenuItem("&Hijos de empleado", Nothing, AddressOf MenuItemDatosClick, Shortcut.None))
                    .Add(New IconMenuItem("Ce&ntro de costos", Nothing, AddressOf MenuItemDatosClick, Shortcut.None))
                    .Add("-")
                    .Add(New IconMenuItem("C&ategoría de empleados", Nothing, AddressOf MenuItemDatosClick, Shortcut.None))
                    .Add(New IconMenuItem("Conceptos &de liquidación", New Icon(Application.StartupPath & "\concepto.ico"), AddressOf MenuItemDatosClick, Shortcut.None))
                    .Add(New IconMenuItem("E&mpresa ", New Icon(Application.StartupPath & "\argentina.ico"), AddressOf MenuItemDatosClick, Shortcut.CtrlE))
                    .Add(New IconMenuItem("&Documentación ", Nothing, AddressOf MenuItemDatosClick, Shortcut.CtrlD))
                    .Add("-")
                    .Add(New IconMenuItem("E&xportación datos SICOSS", Nothing, AddressOf MenuItemDatosClick, Shortcut.None))
                    .Add("-")
                    .Add(New IconMenuItem("&Cambiar contraseña de acceso ", New Icon(Application.StartupPath & "\clave.ico"), AddressOf MenuItemDatosClick, Shortcut.CtrlC))
                    .Add(New IconMenuItem("Compactar &BDs ", New Icon(Application.StartupPath & "\compactar.ico"), AddressOf MenuItemDatosClick, Shortcut.CtrlB))
                    .Add(New IconMenuItem("Ac&tivación software LanbeRen 2010 ", Nothing, AddressOf MenuItemDatosClick, Shortcut.F4))
                End With
                ' Submenus are attached by Data-menu index: 0 employees, 1 children, 2 cost
                ' centres, 4 categories, 5 concepts, 9 SICOSS. Adding an entry above any of them
                ' changes these indexes.
                With .MenuItems(0)
                    With .MenuItems
                        .Add(New IconMenuItem("&Consultar empleado ", Nothing, AddressOf MenuItemEmpleadosClick, Shortcut.F2))
                        .Add(New IconMenuItem("&Nuevo empleado ", New Icon(Application.StartupPath & "\empleado.ico"), AddressOf MenuItemEmpleadosClick, Shortcut.F3))
                        .Add(New IconMenuItem("&Modificar/Eliminar empleado ", Nothing, AddressOf MenuItemEmpleadosClick, Shortcut.F4))
                        .Add("-")
                        .Add(New IconMenuItem("Maestro &de conceptos de empleados ", New Icon(Application.StartupPath & "\maestro.ico"), AddressOf MenuItemEmpleadosClick, Shortcut.F5))
                    End With
                End With
                With .MenuItems(1)
                    With .MenuItems
                        .Add(New IconMenuItem("&Consultar hijo ", Nothing, AddressOf MenuItemHijosClick, Shortcut.F6))
                        .Add(New IconMenuItem("Nuevo hijo ", New Icon(Application.StartupPath & "\hijo.ico"), AddressOf MenuItemHijosClick, Shortcut.F7))
                        .Add(New IconMenuItem("Modificar/Eliminar hijo ", Nothing, AddressOf MenuItemHijosClick, Shortcut.F8))
                    End With
                End With
                With .MenuItems(2)
                    With .MenuItems
                        .Add(New IconMenuItem("&Consultar Centro de costos", Nothing, AddressOf MenuItemCentroCostoClick, Shortcut.None))
                        .Add(New IconMenuItem("Nuevo Centro de costos", New Icon(Application.StartupPath & "\categoria.ico"), AddressOf MenuItemCentroCostoClick, Shortcut.None))
                        .Add(New IconMenuItem("Modificar/Eliminar Centro de costos", Nothing, AddressOf MenuItemCentroCostoClick, Shortcut.None))
                    End With
                End With
                With .MenuItems(4)
                    With .MenuItems
                        .Add(New IconMenuItem("&Consultar categoría ", Nothing, AddressOf MenuItemCategoriaClick, Shortcut.F9))
                        .Add(New IconMenuItem("Nueva categoría ", New Icon(Application.StartupPath & "\categoria.ico"), AddressOf MenuItemCategoriaClick, Shortcut.CtrlF10))
                        .Add(New IconMenuItem("Modificar/Eliminar categoría ", Nothing, AddressOf MenuItemCategoriaClick, Shortcut.CtrlF11))
                    End With
                End With
                With .MenuItems(5)
                    With .MenuItems
                        .Add(New IconMenuItem("&Consultar concepto ", Nothing, AddressOf MenuItemConceptosClick, Shortcut.CtrlF2))
                        .Add(New IconMenuItem("Nuevo concepto ", New Icon(Application.StartupPath & "\concepto.ico"), AddressOf MenuItemConceptosClick, Shortcut.CtrlF3))
                        .Add(New IconMenuItem("Modificar/Eliminar concepto ", Nothing, AddressOf MenuItemConceptosClick, Shortcut.CtrlF4))
                    End With
                End With
                With .MenuItems(9)
                    With .MenuItems
                        .Add(New IconMenuItem("&Nuevo campo de exportación SICOSS ", New Icon(Application.StartupPath & "\SIJP.ico"), AddressOf MenuItemSIJPClick, Shortcut.CtrlN))
                        .Add(New IconMenuItem("Maestro de cam&pos SICOSS ", Nothing, AddressOf MenuItemSIJPClick, Shortcut.CtrlP))
                        .Add("-")
                        .Add(New IconMenuItem("Estr&uctura de datos en archivo SICOSS ", Nothing, AddressOf MenuItemSIJPClick, Shortcut.CtrlU))
                    End With
                End With
            End With

            ' The Window menu has eight entries. Item 7 is turned into the open-window list after
            ' the menus are built.
            MainMenu.MenuItems.Add("&Ventana")
            With MainMenu.MenuItems(3)
                With .MenuItems
                    .Add(New IconMenuItem("&Mosaico ", New Icon(Application.StartupPath & "\mosaico.ico"), AddressOf MenuItemVentanaClick, Shortcut.CtrlM))
                    .Add(New IconMenuItem("&Cascada ", New Icon(Application.StartupPath & "\cascada.ico"), AddressOf MenuItemVentanaClick, Shortcut.CtrlC))
                    .Add("-")
                    .Add(New IconMenuItem("&Ayuda ", Nothing, AddressOf MenuItemVentanaClick, Shortcut.F1))
                    .Add("-")
                    .Add(New IconMenuItem("Calc&uladora de Windows", Nothing, AddressOf MenuItemVentanaClick, Shortcut.None))
                    .Add(New IconMenuItem("&Ordenar Iconos ", Nothing, AddressOf MenuItemVentanaClick, Shortcut.CtrlO))
                    .Add(New IconMenuItem("&Listado de ventanas ", Nothing, AddressOf MenuItemVentanaClick, Shortcut.CtrlL))
                End With
            End With

            ' Seeds the random generator with the current millisecond, 0 to 999, so the later Rnd
            ' calls for the close reminder and the DocEmpleado value differ between runs.
            Randomize(Date.Now.Millisecond)

            ' Path.Combine with a single element returns that path unchanged. If Ruta.txt exists
            ' it names the folder holding the databases; otherwise the databases are expected in
            ' the program folder.
            If Not File.Exists(Path.Combine(New String() {Application.StartupPath & "\Ruta.txt"})) Then
                Ruta = Application.StartupPath
            Else
                ' Input reads the first field of file number 1 into Ruta. FileClose with no
                ' arguments closes all files opened through FileOpen.
                FileOpen(1, Application.StartupPath & "\Ruta.txt", OpenMode.Input)
                Input(1, Ruta)
                FileClose()
            End If

            ' Only a normal-state window is resized; maximized or minimized states are left as
            ' they are. For example, a 1366×768 screen gives a 1326×668 window at left 20, top 25,
            ' leaving 20 pixels free on each side.
            If Me.WindowState = FormWindowState.Normal Then
                Dim intX As Integer = Screen.PrimaryScreen.Bounds.Width
                Dim intY As Integer = Screen.PrimaryScreen.Bounds.Height
                'pone al sistema full screen
                Me.Width = intX - 40
                Me.Height = intY - 100
                Me.Top = 25
                Me.Left = 20
            End If

            'Menu "Ventanas" listado de ventanas abiertas
            MainMenu.MenuItems(3).MenuItems(7).MdiList = True

            ' Points the help provider at the same help file, so F1 on the main form opens its
            ' table of contents.
            Ayuda.HelpNamespace = Application.StartupPath & "\Ayuda.chm"
            Ayuda.SetHelpNavigator(Me, HelpNavigator.TableOfContents)

            ' Only the first row of Valores is read, so an empty table throws and ends up in the
            ' catch. The stored number is halved and 25187 is subtracted. Str adds a leading space
            ' to positive numbers, which Trim removes. For example, 60000 gives 30000 - 25187 =
            ' 4813, giving "4813"; 60001 gives "4813.5".
            SubAbrirTblBDValores("SELECT * FROM Valores")
            Dim TRowValores As DataRow = TTValores.Rows(0)
            ContrasenPrincipal = Str((CType(TRowValores("Valores").ToString, Long)) / 2 - 25187).Trim
            ContrasenPrincipalGral = Str((CType(TRowValores("Valores").ToString, Long)) / 2 - 25187).Trim

            ' The company whose Directorio is '0' is read. Its ValoresEmpleado goes through the
            ' same halving and subtraction to give ContrasenSueldo. The row is kept for the window
            ' title and the directory below.
            SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Directorio = '0'")
            Dim TRowEmpresa As DataRow = TEmpresas.Rows(0)
            ContrasenSueldo = Str(CType(TRowEmpresa("ValoresEmpleado").ToString, Long) / 2 - 25187).Trim

            SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
            Dim TRow As DataRow = TConfiguracion.Rows(0)
            ' When MaestroVentana is true, the master form opens at start-up and its menu item is
            ' disabled, the same state the menu handler leaves.
            If CType(TRow("MaestroVentana").ToString, Boolean) Then
                frmMaestro.MdiParent = Me
                frmMaestro.Show()
                MainMenu.MenuItems(0).MenuItems(0).Enabled = False
            End If

            ' Bloqueo is in minutes and is converted to milliseconds for the timer. For example, 5
            ' becomes 5 × 60 × 1000 = 300000. Zero or a negative value turns the lock off.
            If CType(TRow("Bloqueo").ToString, Integer) > 0 Then
                TmrBloqueo.Enabled = True
                TmrBloqueo.Interval = CType(TRow("Bloqueo").ToString, Integer) * 60 * 1000
                TmrBloqueo.Start()
            Else
                TmrBloqueo.Stop()
                TmrBloqueo.Enabled = False
            End If

            ' These flags are only switched off here, never on. Their starting values are set
            ' outside this method.
            If Not CType(TRow("ActualizacionSoftware").ToString, Boolean) Then ActualizacionSoftwareSi = False
            If Not CType(TRow("ActualizacionVersion").ToString, Boolean) Then ActualizacionVersionSi = False

            ' An empty date means no update check has been recorded, so one runs right away.
            ' Otherwise a check runs once the stored date is 30 or more days before today. In both
            ' cases the program state must be "Profesional" and at least one update flag must
            ' still be True.
            If CType(TRow("FechaActualizacion").ToString & "", String) = "" Then
                If (ActualizacionSoftwareSi Or ActualizacionVersionSi) And EstadoPrograma = "Profesional" Then SubVerificarActualizacion(False)
            ElseIf DateDiff(DateInterval.Day, CType(TRow("FechaActualizacion").ToString, Date), Today) >= 30 And EstadoPrograma = "Profesional" Then
                If (ActualizacionSoftwareSi Or ActualizacionVersionSi) Then SubVerificarActualizacion(False)
            End If

            ' A zero DocEmpleado is replaced once by the square of a random whole number up to
            ' 10000, plus 315. For example, Rnd 0.1234 gives 1234² + 315 = 1523071. The value is
            ' written back through the adapter and then accepted, so the next start skips this
            ' branch.
            If CType(TRow("DocEmpleado").ToString, Long) = 0 Then
                Dim r As DataRow
                r = TConfiguracion.Rows(0)
                r("DocEmpleado") = (CInt(Rnd() * 10000) ^ 2) + 315
                BDConfiguracion.Update(TConfiguracion)
                TConfiguracion.AcceptChanges()
            End If
            ' The company and configuration tables are passed on. The title below is then built
            ' from EstadoPrograma and Evaluacion; Evaluacion adds the "modo prueba" suffix.
            SubDeterminarEstado(TEmpresas, TConfiguracion)
            If Evaluacion Then
                Me.Text = "LanbeRen 2010 - Sueldos y jornales  -  Empresa : " & TRowEmpresa("Empleador").ToString & "  -  Estado actual del software : ""estado " & EstadoPrograma & " modo prueba"""
            Else
                Me.Text = "LanbeRen 2010 - Sueldos y jornales  -  Empresa : " & TRowEmpresa("Empleador").ToString & "  -  Estado actual del software : ""estado " & EstadoPrograma & """"
            End If
            ' A company directory of "0" maps to "\" and any other value v maps to "\v\". The
            ' value therefore always starts and ends with a backslash and can go between a base
            ' path and a file name.
            Directorio = If(TRowEmpresa("Directorio").ToString = "0", "\", "\" & TRowEmpresa("Directorio").ToString & "\")
            ' Configuration switches are cached in shared flags that other forms read, instead of
            ' querying the table again.
            Mayuscula = CType(TRow("MayusculaApellido").ToString, Boolean)
            CambiarPunto = CType(TRow("CambiarPunto").ToString, Boolean)
            BorrarDatoNuevoRegistro = CType(TRow("BorrarDatosIngresados").ToString, Boolean)

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Fallback when any load step fails: Demo state, root directory, default input flags,
            ' and update checks turned off. Whatever menus were built before the failure stay in
            ' place.
            EstadoPrograma = "Demo" : Me.Text = "TelteRix LanbeRen 2010" : Directorio = "\" : Mayuscula = False : CambiarPunto = True : BorrarDatoNuevoRegistro = True : ActualizacionSoftwareSi = False : ActualizacionVersionSi = False : ActualizacionDeshabilitado = True
        End Try
    End Sub

    Private Sub LanbeRen_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Clears the status-bar hint once the pointer moves back over the form. This pairs with
        ' the status bar's own MouseMove below.
        BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub BarraEstado_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BarraEstado.Click
        ' Clicking the status bar opens the master form and leaves the same disabled-item state as
        ' the menu entry.
        MainMenu.MenuItems(0).MenuItems(0).Enabled = False
        frmMaestro.MdiParent = Me
        frmMaestro.Visible = True
    End Sub
    Private Sub BarraEstado_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BarraEstado.MouseMove
        BarraEstado.Panels(0).Text = "Realice clic aquí para abrir ""Maestro de formularios"""
    End Sub

    ''' <summary>
    ''' When the inactivity lock fires, the timer is stopped so it cannot fire again while the modal
    ''' password dialog is up. The cancel button reads "Salir" during the lock and is restored
    ''' afterward. The timer then restarts from its full interval.
    ''' </summary>
    Private Sub TmrBloqueo_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrBloqueo.Tick
        Dim ing As New IClave
        TmrBloqueo.Stop()
        ing.BtnCancelar.Text = "&Salir"
        ing.ShowDialog()
        ing.BtnCancelar.Text = "&Cancelar"
        TmrBloqueo.Start()
    End Sub

    ''' <summary>
    ''' Opens valores.mdb in the Ruta folder with the given SELECT and loads the result into a new
    ''' TTValores table. Each call replaces TTValores, so references to the old table do not see
    ''' later loads. If an error occurs before the new table is assigned, TTValores keeps its
    ''' previous value and only a message is shown.
    ''' </summary>
    Public Sub SubAbrirTblBDValores(ByVal SeleccionSQL As String)
        Try
            BDValores = New OleDbDataAdapter(SeleccionSQL, "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & Ruta & "\valores.mdb;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER")
            Dim BCValores As New OleDbCommandBuilder(BDValores)

            ' Bracket quoting lets the generated commands use column names that are reserved words
            ' or contain spaces.
            BCValores.QuotePrefix = "["
            BCValores.QuoteSuffix = "]"
            ' The command builder derives update, insert and delete commands from the SELECT. For
            ' update and delete, the selected table must return a primary key or unique column.
            ' Assigning the commands after quoting is set makes them use the bracketed names.
            BDValores.UpdateCommand = BCValores.GetUpdateCommand
            BDValores.InsertCommand = BCValores.GetInsertCommand
            BDValores.DeleteCommand = BCValores.GetDeleteCommand

            TTValores = New DataTable
            BDValores.Fill(TTValores)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
