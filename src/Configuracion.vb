' Runs the settings dialog. On load, it fills its checkboxes and lock-minutes box from the first
' row of TConfiguracion. Each checkbox click writes its value back to that row, often copies it to
' a matching global flag too, then saves through BDConfiguracion and accepts the change. The lock
' option also starts or stops the TmrBloqueo timer on the LanbeRen form. Three buttons run
' on-demand checks for software, version and help-file updates, and share one start minute, Tmp,
' with per-button counters that disable a button after too many checks within 15 minutes.
Option Strict On
Option Explicit On
Friend Class Configuracion
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Click counts for the three check buttons; they only grow while this instance lives, so once
    ''' one reaches 5 every later click of that button is tested against the time limit.
    ''' </summary>
    Dim CantidadUpdateVersion As Integer = 0
    Dim CantidadUpdateSoftware As Integer = 0
    Dim CantidadUpdateAyuda As Integer = 0
    ''' <summary>
    ''' Minute of the hour at the first check click of any of the three buttons, with zero meaning
    ''' not yet set; all three limits measure from this one value. Example: a version check at
    ''' minute 20 sets it, and a fifth help check at minute 30 gives 10, under the limit, so the
    ''' help button is disabled.
    ''' </summary>
    Dim Tmp As Integer = 0

    Private Sub Configuracion_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Whenever this form closes, the second item under the first menu of LanbeRen's main menu
        ' is enabled again.
        LanbeRen.MainMenu.MenuItems(0).MenuItems(1).Enabled = True
    End Sub

    Private Sub Configuracion_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Me.Height = 400
            Me.Width = 452
            ' SubAbrirConfiguracionGral fills TConfiguracion, and everything below reads its first
            ' row, so the table needs at least one row or the Catch shows the error.
            SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
            With TConfiguracion.Rows(0)
                ' Boolean columns come through ToString as True or False text, which CBool turns
                ' back into a Boolean; an empty value would fail here and land in the Catch.
                ChcIngresarSueldo.Checked = CBool(.Item("BorrarDatosIngresadosGSueldo").ToString)
                ChcRedondeo.Checked = CBool(.Item("RedondeoTotalNeto").ToString)
                ChcBorrarDatoRegistro.Checked = CBool(.Item("BorrarDatosIngresados").ToString)
                ChcMaestro.Checked = CBool(.Item("MaestroVentana").ToString)
                ChcDatosMayuscula.Checked = CBool(.Item("MayusculaApellido").ToString)
                ChcCambiarPunto.Checked = CBool(.Item("CambiarPunto").ToString)
                ChcSoftware.Checked = CBool(.Item("ActualizacionSoftware").ToString)
                ChcVersion.Checked = CBool(.Item("Actualizacionversion").ToString)

                ' Bloqueo holds the lock delay in minutes, with zero meaning off; ChcBloqueo_Click
                ' uses the same value to size the timer interval.
                If CInt(.Item("Bloqueo").ToString) > 0 Then
                    ChcBloqueo.Checked = True
                    NUDBloqueo.Enabled = True
                    ' ChcBloqueo is checked before this assignment, so the ValueChanged it raises
                    ' already sees the lock as on.
                    NUDBloqueo.Value = CInt(.Item("Bloqueo").ToString)
                Else
                    ChcBloqueo.Checked = False
                    NUDBloqueo.Enabled = False
                End If

            End With

            ' The next automatic check is shown only when updates are not disabled, at least one
            ' kind is switched on, and EstadoPrograma is Profesional. Its date is
            ' FechaActualizacion plus one calendar month.
            If Not ActualizacionDeshabilitado Then
                If ActualizacionSoftwareSi Or ActualizacionVersionSi Then
                    If EstadoPrograma = "Profesional" Then
                        EqtAutomatica.Text = "Próxima comprobación automática de actualizaciones: " & DateAdd(DateInterval.Month, 1, CDate(TConfiguracion.Rows(0).Item("FechaActualizacion").ToString))
                    Else
                        EqtAutomatica.Text = "Próxima comprobación automática de actualizaciones: No hay comprobaciones automáticas de actualizaciones configuradas. Las comprobaciones automáticas de actualizaciones se habilitan si LanbeRen 2010 se encuentra en ""estado Profesional""."
                    End If
                Else
                    EqtAutomatica.Text = "Próxima comprobación automática de actualizaciones: No hay comprobaciones automáticas de actualizaciones configuradas."
                End If
            Else
                EqtAutomatica.Text = "La estructura actual de las bases de datos no permiten verificar la información actualizada de ""comprobación de actualizaciones"". El estado de las comprobaciones de actualizaciones automáticas de versión y software es ""Deshabilitado""."
                ' With updates disabled, both update checkboxes are locked so neither flag can be
                ' changed from this form.
                ChcSoftware.Enabled = False
                ChcVersion.Enabled = False
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub Configuracion_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub BtnSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSoftware.Click
        ' The two global flags are forced to software-only around the call to
        ' SubVerificarActualizacion and then restored. The user's own choice is therefore
        ' unchanged after the manual check.
        Dim A As Boolean = ActualizacionSoftwareSi
        Dim V As Boolean = ActualizacionVersionSi

        ' The wait cursor covers the check, which runs on the UI thread.
        Cursor = Cursors.WaitCursor
        If Tmp = 0 Then
            Tmp = CInt(TimeOfDay.Minute)
        End If

        ActualizacionSoftwareSi = True : ActualizacionVersionSi = False
        SubVerificarActualizacion(True)
        ActualizacionSoftwareSi = A : ActualizacionVersionSi = V

        CantidadUpdateSoftware = CantidadUpdateSoftware + 1
        ' Tmp and TimeOfDay.Minute are both minutes within the hour, so the difference is taken
        ' modulo 60: a first click at 10:50 and a fifth at 11:05 gives 15. The limit is tested
        ' from the fifth click on.
        If CantidadUpdateSoftware >= 5 And (TimeOfDay.Minute - Tmp + 60) Mod 60 < 15 Then
            MessageBox.Show("Demasiadas consultas de ""actualización de software"" en un corto plazo de tiempo.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Nothing in this form enables the button again.
            BtnSoftware.Enabled = False
        End If
        Cursor = Cursors.Default
    End Sub

    Private Sub BtnVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVersion.Click
        Dim A As Boolean = ActualizacionSoftwareSi
        Dim V As Boolean = ActualizacionVersionSi
        Cursor = Cursors.WaitCursor

        If Tmp = 0 Then
            Tmp = CInt(TimeOfDay.Minute)
        End If

        ' Mirrors the software button with the roles swapped: only the version flag is on during
        ' the call.
        ActualizacionVersionSi = True : ActualizacionSoftwareSi = False
        SubVerificarActualizacion(True)
        ActualizacionVersionSi = V : ActualizacionSoftwareSi = A

        CantidadUpdateVersion = CantidadUpdateVersion + 1
        If CantidadUpdateVersion >= 5 And (TimeOfDay.Minute - Tmp + 60) Mod 60 < 15 Then
            MessageBox.Show("Demasiadas consultas de ""actualización de versión"" en un corto plazo de tiempo.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
            BtnVersion.Enabled = False
        End If

        Cursor = Cursors.Default
    End Sub

    Private Sub BtnAyuda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAyuda.Click
        If Tmp = 0 Then
            Tmp = CInt(TimeOfDay.Minute)
        End If

        Try
            ' FnRetHTML returns the text of the published version file. The help entry is cut from
            ' its marker up to the first semicolon at or after position 180.
            Dim Reemplazo As String = FnRetHTML("http://www.telterix.com.ar/versionsoftwareactual.txt")
            Dim VERAyuda As String = Reemplazo.Substring(Reemplazo.IndexOf("ST2010VB2010EXPHLP"), (Reemplazo.IndexOf(";", 180) - Reemplazo.IndexOf("ST2010VB2010EXPHLP")))
            ' The help file's write time is formatted as a short date and parsed back, which drops
            ' the time of day. It is then compared with the date parsed from the entry text
            ' starting at offset 19. A strictly later published date means an update is offered.
            If CDate(FormatDateTime(FechaArchivoAyuda, DateFormat.ShortDate)) < CDate(VERAyuda.Substring(19)) Then
                ' No is the default button, so pressing Enter does not open the browser.
                If MessageBox.Show("En la actualidad se encuentra disponible al menos una actualización dela información del archivo formato CHM de la ""Ayuda"" de LanbeRen 2010." & vbNewLine & vbNewLine & "¿Desea consultar las actualizaciones disponibles en http://www.telterix.com.ar?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    Process.Start("http://www.telterix.com.ar/lanberenactualizacion.htm")
                End If
            Else
                MsgBox("En la actualidad no hay disponibles actualizaciones dela información del archivo formato CHM de la ""Ayuda"" de LanbeRen 2010.", MsgBoxStyle.Information, "TelteRix LanbeRen 2010")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try

        ' The count is raised after the Try, so failed checks also count toward the limit.
        CantidadUpdateAyuda = CantidadUpdateAyuda + 1
        If CantidadUpdateAyuda >= 5 And (TimeOfDay.Minute - Tmp + 60) Mod 60 < 15 Then
            MessageBox.Show("Demasiadas consultas de actualización de archivo de ""Ayuda"" en un corto plazo de tiempo.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
            BtnAyuda.Enabled = False
        End If
    End Sub

    Private Function FechaArchivoAyuda() As Date
        ' The help file is looked for in the startup folder, and its last write time, not its
        ' creation time, is what gets compared.
        Dim Informacion As IO.FileInfo = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\Ayuda.chm")
        Dim FechaCreado As DateTime = Informacion.LastWriteTime
        Return FechaCreado
    End Function

    Private Sub ChcVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcVersion.Click
        With TConfiguracion.Rows(0)
            ' Row 0 is the settings row. The flag is written both to the row and to the global
            ' variable, then saved.
            .Item("ActualizacionVersion") = ChcVersion.Checked
            ActualizacionVersionSi = ChcVersion.Checked
            ' Update sends the changed row to the database, and AcceptChanges then marks the
            ' table's rows as unchanged.
            BDConfiguracion.Update(TConfiguracion)
            TConfiguracion.AcceptChanges()
        End With
    End Sub

    Private Sub ChcSoftware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcSoftware.Click
        With TConfiguracion.Rows(0)
            .Item("ActualizacionSoftware") = ChcSoftware.Checked
            ActualizacionSoftwareSi = ChcSoftware.Checked
            BDConfiguracion.Update(TConfiguracion)
            TConfiguracion.AcceptChanges()
        End With
    End Sub

    Private Sub ChcRedondeo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcRedondeo.Click
        Try
            With TConfiguracion.Rows(0)
                ' No global flag is set for this option; only the stored row changes.
                .Item("RedondeoTotalNeto") = ChcRedondeo.Checked
                BDConfiguracion.Update(TConfiguracion)
                TConfiguracion.AcceptChanges()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub ChcMaestro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcMaestro.Click
        Try
            With TConfiguracion.Rows(0)
                .Item("MaestroVentana") = ChcMaestro.Checked
                BDConfiguracion.Update(TConfiguracion)
                TConfiguracion.AcceptChanges()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub ChcIngresarSueldo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcIngresarSueldo.Click
        Try
            With TConfiguracion.Rows(0)
                .Item("BorrarDatosIngresadosGSueldo") = ChcIngresarSueldo.Checked
                BDConfiguracion.Update(TConfiguracion)
                TConfiguracion.AcceptChanges()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub ChcDatosMayuscula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcDatosMayuscula.Click
        Try
            With TConfiguracion.Rows(0)
                .Item("MayusculaApellido") = ChcDatosMayuscula.Checked
                ' The Mayuscula global takes the new value at once, alongside the stored column.
                Mayuscula = ChcDatosMayuscula.Checked
                BDConfiguracion.Update(TConfiguracion)
                TConfiguracion.AcceptChanges()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub ChcBorrarDatoRegistro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcBorrarDatoRegistro.Click
        Try
            With TConfiguracion.Rows(0)
                .Item("BorrarDatosIngresados") = ChcBorrarDatoRegistro.Checked
                ' BorrarDatoNuevoRegistro is updated together with the stored column, so both hold
                ' the same value after the click.
                BorrarDatoNuevoRegistro = ChcBorrarDatoRegistro.Checked
                BDConfiguracion.Update(TConfiguracion)
                TConfiguracion.AcceptChanges()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub ChcCambiarPunto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcCambiarPunto.Click
        Try
            With TConfiguracion.Rows(0)
                .Item("CambiarPunto") = ChcCambiarPunto.Checked
                CambiarPunto = ChcCambiarPunto.Checked
                BDConfiguracion.Update(TConfiguracion)
                TConfiguracion.AcceptChanges()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    Private Sub DisGeneral_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisGeneral.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub ChcBloqueo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcBloqueo.Click
        Try
            With TConfiguracion.Rows(0)

                If ChcBloqueo.Checked = True Then
                    NUDBloqueo.Enabled = True
                    .Item("Bloqueo") = NUDBloqueo.Value
                    ' The interval is in milliseconds: 5 minutes gives 5 * 60 * 1000 = 300000. The
                    ' row stores the box value in minutes.
                    LanbeRen.TmrBloqueo.Enabled = True : LanbeRen.TmrBloqueo.Interval = (Convert.ToInt32(NUDBloqueo.Value) * 60 * 1000) : LanbeRen.TmrBloqueo.Start()
                Else
                    NUDBloqueo.Enabled = False
                    ' Zero is the off value that Load tests for when it decides whether to check
                    ' the box.
                    .Item("Bloqueo") = 0
                    LanbeRen.TmrBloqueo.Stop() : LanbeRen.TmrBloqueo.Enabled = False
                End If

                BDConfiguracion.Update(TConfiguracion)
                TConfiguracion.AcceptChanges()
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
    End Sub

    ''' <summary>
    ''' Both Click and ValueChanged route here, so one arrow click can run this twice. By the second
    ''' run the value already equals the saved one, and nothing happens.
    ''' </summary>
    Private Sub NUDBloqueo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NUDBloqueo.Click, NUDBloqueo.ValueChanged
        ' A click on the number box or a new value, while the lock is on, reruns the checkbox handler, so the
        ' chosen value is saved and the timer interval is reset. The stored value that Load sets is skipped.
        If ChcBloqueo.Checked AndAlso NUDBloqueo.Value <> CInt(TConfiguracion.Rows(0).Item("Bloqueo").ToString) Then ChcBloqueo_Click(ChcBloqueo, New EventArgs)
    End Sub
End Class
