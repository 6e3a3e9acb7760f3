''' <summary>
''' Maestro is a launcher panel that opens payroll-related child forms inside the LanbeRen MDI
''' window. Every button follows the same path. A restriction function is passed a window title, and
''' only when it returns False is the target form created (or reused), parented to LanbeRen and
''' shown. The matching LanbeRen menu entry and the button are then disabled. The salary forms also
''' require the IClave dialog to leave the shared ClaveAcceso flag True. MouseMove handlers write
''' hints into status-bar panel 0, and the form's own MouseMove clears that text. Closing is
''' cancelled and the form is only hidden, with the MaestroVentana flag and menu entry 0/0 reset so
''' it can be shown again.
''' </summary>
Friend Class Maestro


    Private Sub BtnCamposSIJP_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnCamposSIJP.Click
        Dim frmMACampoSIJP As MACampoSIJP
        Dim PanelStr As String


        PanelStr = "Maestro de campos SICOSS"
        ' The title string is the only input the check receives; a True result means the form is
        ' refused and nothing else happens.
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            frmMACampoSIJP = New MACampoSIJP
            'UPGRADE_WARNING: Establecer la propiedad frmMACampoSIJP.MDIParent en frmLanbeRen provocó nuevos errores.
            frmMACampoSIJP.MdiParent = LanbeRen

            frmMACampoSIJP.Visible = True
            ' The menu path is positional (top menu 2, submenu 9, item 1), so reordering
            ' LanbeRen's menus changes which entry gets disabled here. Casting Me.MdiParent
            ' requires Maestro itself to be an MDI child of LanbeRen, otherwise MainMenu is read
            ' from Nothing.
            CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(9).MenuItems(1).Enabled = False
            ' The button and its menu entry are disabled together, so neither route can open a
            ' second copy while they stay disabled; nothing in this class turns them back on.
            BtnCamposSIJP.Enabled = False
        End If
    End Sub

    Private Sub BtnCamposSIJP_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnCamposSIJP.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para ingresar a ""Maestro de Campos SICOSS"""
    End Sub

    Private Sub BtnEstructuraSIJP_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnEstructuraSIJP.Click
        Dim frmEDatosSIJP As EDatosSIJP
        Dim PanelStr As String


        PanelStr = "Estructura de datos de Archivos SICOSS"
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            frmEDatosSIJP = New EDatosSIJP
            'UPGRADE_WARNING: Establecer la propiedad frmEDatosSIJP.MDIParent en frmLanbeRen provocó nuevos errores.
            frmEDatosSIJP.MDIParent = LanbeRen

            frmEDatosSIJP.Visible = True
            ' Item 3 of the same submenu 9 as the SICOSS field master (item 1), so the two entries
            ' are kept apart only by index.
            CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(9).MenuItems(3).Enabled = False
            BtnEstructuraSIJP.Enabled = False
        End If
    End Sub

    Private Sub BtnEstructuraSIJP_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnEstructuraSIJP.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para ingresar a ""Estructura de datos de archivo SICOSS"""
    End Sub

    Private Sub BtnGSueldo_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnGSueldo.Click
        Dim frmIClave As IClave
        Dim frmGSueldos As GSueldos
        Dim PanelStr As String

        PanelStr = "Generación de sueldos"
        ' This button is checked with FnRestriccionVentana, while most of the others use
        ' FnRestriccionVentanaGSueldos.
        If Not FnRestriccionVentana(PanelStr) Then
            ' A disabled menu entry 2/12 is treated as a lock: salary generation is refused with a
            ' critical message and the password dialog is never shown.
            If LanbeRen.MainMenu.MenuItems(2).MenuItems(12).Enabled = False Then
                MsgBox("Si el formulario ""Compactar BDs"", no es posible ingresar al formulario ""Generación de sueldos"".", MsgBoxStyle.Critical)
            Else

                frmIClave = New IClave
                ' ShowDialog blocks until IClave closes. The outcome is not returned but read
                ' afterwards from the shared ClaveAcceso flag, so IClave must set that flag before
                ' closing.
                frmIClave.ShowDialog()
                ' If the password is rejected, no form is created and the button stays enabled, so
                ' the user can retry.
                If ClaveAcceso Then

                    frmGSueldos = New GSueldos
                    'UPGRADE_WARNING: Establecer la propiedad frmGSueldos.MDIParent en frmLanbeRen provocó nuevos errores.
                    frmGSueldos.MDIParent = LanbeRen

                    frmGSueldos.Visible = True
                    CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(1).MenuItems(0).Enabled = False
                    BtnGSueldo.Enabled = False
                End If
            End If
        End If
    End Sub

    Private Sub BtnGSueldo_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnGSueldo.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Generación de sueldos"""
    End Sub

    Private Sub BtnISueldo_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnISueldo.Click
        Dim frmIClave As IClave


        ' Both restriction checks must return False. Because And does not short-circuit, both
        ' functions always run even when the first already returns True.
        If Not FnRestriccionVentanaGSueldos("Consulta/Impresión de sueldos") And _
                Not FnRestriccionVentana("Consulta/Impresión de sueldos") Then

            frmIClave = New IClave
            frmIClave.ShowDialog()
            If ClaveAcceso Then

                'UPGRADE_WARNING: Establecer la propiedad frmISueldos.MDIParent en frmLanbeRen provocó nuevos errores.
                frmISueldos.MDIParent = LanbeRen

                frmISueldos.Visible = True
                CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(1).MenuItems(1).Enabled = False
                BtnISueldo.Enabled = False
            End If
        End If
    End Sub

    Private Sub BtnISueldo_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnISueldo.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Consulta/Impresión de sueldos"""
    End Sub

    Private Sub BtnLSueldo_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnLSueldo.Click
        Dim frmIClave As IClave
        Dim frmLSueldos As LSueldos
        Dim PanelStr As String


        PanelStr = "Listados de sueldos"
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            ' A new IClave is built on every click, so each attempt starts with a fresh dialog.
            frmIClave = New IClave
            frmIClave.ShowDialog()
            If ClaveAcceso Then

                frmLSueldos = New LSueldos
                'UPGRADE_WARNING: Establecer la propiedad frmLSueldos.MDIParent en frmLanbeRen provocó nuevos errores.
                frmLSueldos.MDIParent = LanbeRen

                frmLSueldos.Visible = True
                ' The items under top menu 1 (indices 0, 1, 2) correspond to generation,
                ' query/print and listings of salaries in the handlers above.
                CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(1).MenuItems(2).Enabled = False
                BtnLSueldo.Enabled = False
            End If
        End If
    End Sub

    Private Sub BtnLSueldo_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnLSueldo.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Listados de sueldos"""
    End Sub

    Private Sub BtnMAConcepto_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnMAConcepto.Click
        Dim frmMAConcepto As MAConcepto
        Dim PanelStr As String


        PanelStr = "Maestro de conceptos de empleados"
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            frmMAConcepto = New MAConcepto
            'UPGRADE_WARNING: Establecer la propiedad frmMAConcepto.MDIParent en frmLanbeRen provocó nuevos errores.
            frmMAConcepto.MdiParent = LanbeRen

            frmMAConcepto.Visible = True
            ' Employee-related entries sit under submenu 2/0 (new = 1, modify = 2, concept master
            ' = 4), while concept entries use submenu 2/5.
            CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(0).MenuItems(4).Enabled = False
            BtnMAConcepto.Enabled = False
        End If
    End Sub

    Private Sub BtnMAConcepto_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnMAConcepto.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Maestro de conceptos de empleados"""
    End Sub

    Private Sub BtnMConcepto_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnMConcepto.Click
        Dim frmMConcepto As MConcepto
        Dim PanelStr As String


        PanelStr = "Modificar/Eliminar concepto"
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            frmMConcepto = New MConcepto
            'UPGRADE_WARNING: Establecer la propiedad frmMConcepto.MDIParent en frmLanbeRen provocó nuevos errores.
            frmMConcepto.MdiParent = LanbeRen

            frmMConcepto.Visible = True
            CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(5).MenuItems(2).Enabled = False
            BtnMConcepto.Enabled = False
        End If
    End Sub

    Private Sub BtnMConcepto_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnMConcepto.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Modificar/Eliminar concepto"""
    End Sub

    Private Sub BtnMEmpleado_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnMEmpleado.Click
        Dim frmMEmpleado As MEmpleado
        Dim PanelStr As String


        PanelStr = "Modificar/Eliminar empleado"
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            frmMEmpleado = New MEmpleado
            'UPGRADE_WARNING: Establecer la propiedad frmMEmpleado.MDIParent en frmLanbeRen provocó nuevos errores.
            frmMEmpleado.MdiParent = LanbeRen

            frmMEmpleado.Visible = True
            CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(0).MenuItems(2).Enabled = False
            BtnMEmpleado.Enabled = False
        End If
    End Sub

    Private Sub BtnMEmpleado_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnMEmpleado.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Modificar/Eliminar empleado"""
    End Sub

    Private Sub BtnNCategoria_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnNCategoria.Click
        Dim PanelStr As String


        PanelStr = "Nueva categoría"
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            'UPGRADE_WARNING: Establecer la propiedad frmNCategoria.MDIParent en frmLanbeRen provocó nuevos errores.
            frmNCategoria.MdiParent = LanbeRen

            frmNCategoria.Visible = True
            CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(4).MenuItems(1).Enabled = False
            BtnNCategoria.Enabled = False
        End If
    End Sub

    Private Sub BtnNCategoria_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnNCategoria.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Nueva categoría"""
    End Sub

    Private Sub BtnNConcepto_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnNConcepto.Click
        Dim frmNConcepto As NConcepto
        Dim PanelStr As String


        PanelStr = "Nuevo concepto"
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            frmNConcepto = New NConcepto
            'UPGRADE_WARNING: Establecer la propiedad frmNConcepto.MDIParent en frmLanbeRen provocó nuevos errores.
            frmNConcepto.MdiParent = LanbeRen

            frmNConcepto.Visible = True
            ' Item 1 of submenu 2/5, next to MConcepto's item 2 in the same submenu.
            CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(5).MenuItems(1).Enabled = False
            BtnNConcepto.Enabled = False
        End If
    End Sub

    Private Sub BtnNConcepto_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnNConcepto.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Nuevo concepto"""
    End Sub

    Private Sub BtnNEmpleado_Click( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.EventArgs) _
            Handles BtnNEmpleado.Click
        Dim frmNEmpleado As NEmpleado
        Dim PanelStr As String


        PanelStr = "Nuevo empleado"
        If Not FnRestriccionVentanaGSueldos(PanelStr) Then

            frmNEmpleado = New NEmpleado
            'UPGRADE_WARNING: Establecer la propiedad frmNEmpleado.MDIParent en frmLanbeRen provocó nuevos errores.
            frmNEmpleado.MdiParent = LanbeRen

            frmNEmpleado.Visible = True
            CType(Me.MdiParent, LanbeRen).MainMenu.MenuItems(2).MenuItems(0).MenuItems(1).Enabled = False
            BtnNEmpleado.Enabled = False
        End If
    End Sub

    Private Sub BtnNEmpleado_MouseMove( _
            ByVal eventSender As System.Object, _
            ByVal eventArgs As System.Windows.Forms.MouseEventArgs) _
            Handles BtnNEmpleado.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para abrir ""Nuevo empleado"""
    End Sub

    Private Sub Maestro_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the close keeps this instance alive; it is hidden instead, so LanbeRen can
        ' show it again without rebuilding it.
        e.Cancel = True
        ' Re-enables the menu entry that opens Maestro, which is expected to be disabled while
        ' Maestro is visible.
        LanbeRen.MainMenu.MenuItems.Item(0).MenuItems(0).Enabled = True
        ' Cleared together with the hide so the shared flag matches the form's visibility;
        ' Maestro_Load sets it back to True.
        MaestroVentana = False
        'UPGRADE_WARNING: Establecer la propiedad frmMaestro.Visible en False provocó nuevos errores.
        Me.Visible = False
    End Sub

    Private Sub Maestro_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Any failure during setup is reported in a message box and the load carries on, leaving
        ' the form partly configured.
        Try

            ' The second argument is a name handed to SubIconGenerico for each picture box.
            SubIconGenerico(Image1, "User")
            SubIconGenerico(Image5, "15-33")
            SubIconGenerico(Image9, "GRAPH14")
            SubIconGenerico(Image11, "_In Box")

            MaestroVentana = True
            Me.Width = 566
            ' Top is computed from the height the form has before it is set below. With LanbeRen
            ' 800 high and the form 428: (800 - 428) * 0.7 / 2 = 130.2, which CInt rounds to 130.
            ' The 0.7 factor places the form above true vertical centre.
            Me.Top = CInt((LanbeRen.Height - Me.Height) * 0.7 / 2)
            ' Horizontal centring uses the fixed 566 width set just above; for a 1024-wide
            ' LanbeRen this gives (1024 - 566) / 2 = 229.
            Me.Left = CInt((LanbeRen.Width - Me.Width) / 2)
            ' Any EstadoPrograma value other than exactly "Profesional" (case-sensitive) takes the
            ' Else branch and shows the email link and note.
            If EstadoPrograma = "Profesional" Then
                VnlEmailTelteRix.Visible = False
                EqtNota.Visible = False


            Else
                VnlEmailTelteRix.Visible = True
                EqtNota.Visible = True

                ' EqtDiasPrueba is cleared here only; it is left untouched in the "Profesional"
                ' branch.
                EqtDiasPrueba.Text = ""

            End If

            ' Rnd returns a value in [0, 1), so roughly half of loads take this branch. That path
            ' loads the local page into WebComunicacion and uses the taller 514 height. The other
            ' path uses 428, which leaves the web area outside the visible form.
            If Rnd() >= 0.5 Then
                WebComunicacion.Navigate(Application.StartupPath & "/propaganda5.htm")
                Me.Height = 514
            Else
                Me.Height = 428
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Maestro_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Stop followed by Start restarts LanbeRen's lock timer from zero, so pointer movement
        ' over Maestro postpones it. A timer that is already stopped is left stopped.
        If LanbeRen.TmrBloqueo.Enabled Then
            LanbeRen.TmrBloqueo.Stop()
            LanbeRen.TmrBloqueo.Start()
        End If
        ' Clears the hint written by the buttons' MouseMove handlers once the pointer is over the
        ' form's own surface.
        LanbeRen.BarraEstado.Panels.Item(0).Text = ""
    End Sub

    Private Sub VnlEmailTelteRix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VnlEmailTelteRix.Click
        Try


            ' The label text becomes a mailto: URI, which the shell hands to the default mail
            ' handler. A missing handler raises an exception, which is caught and shown below.
            System.Diagnostics.Process.Start("mailto:" & VnlEmailTelteRix.Text)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
