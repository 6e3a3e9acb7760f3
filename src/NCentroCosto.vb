Public Class NCentroCosto

    Private DatosNoGuardados As Boolean
    'Rutina para solicitar confirmación de salvar datos ingresados ante intento de salir sin guardarlos
    Private Sub NCentroCosto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closing is always cancelled, so the window is only hidden and keeps its instance and
        ' typed values.
        Dim Respuesta As DialogResult

        'este comando inhibe el proceso de cerrar de Windows
        e.Cancel = True

        'si se hicieron cambios se consulta si se desea guardar los mismos
        If DatosNoGuardados = True Then
            ' Button2 is the default, so pressing Enter answers No and hides the window.
            Respuesta = MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        Else
            ' With no pending changes this counts as a No answer, so the window hides without
            ' asking.
            Respuesta = Windows.Forms.DialogResult.No
        End If

        'luego de consultar al operador si desea guardar los datos:
        'si se contesta afirmativamente la ventana permanece abierta para guardar los datos
        If Respuesta = Windows.Forms.DialogResult.Yes Then
        Else
            'en caso de contestar negativamente se oculta la ventana de ingreso de datos y se actualizan las ventanas LanbeRen
            Me.Visible = False
            LanbeRen.MainMenu.MenuItems(2).MenuItems(2).MenuItems(1).Enabled = True
            NEmpleado.BtnCentroCostoRapido.Enabled = True
        End If

    End Sub
    'Sub NCentroCosto_Load que establece el icono de la ventana
    Private Sub NCentroCosto_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'llamada a subrutina SubIconVentana que establece el icono de la ventana
        SubIconVentana(Me, "GRAPH14")
        'llamada a subrutina SubIconGuarDat que establece el ícono en el PictureBox
        SubIconGuarDat(Image1)

        DatosNoGuardados = False

    End Sub

    Private Sub BtnGuarDat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGuarDat.Click

        Dim RTbl As DataRow

        Try

            'prevenir ingreso de datos obligatorios en blanco
            If Trim(TexNombre.Text) = "" Then
                ' 16 shows the critical icon with only an OK button.
                MsgBox("Faltan datos requeridos.", 16 + 0)
                Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            'datos ingresados se guardan en las BDs
            'subrutina SubAbrirTblBD abre la tabla de datos SCentroCosto
            SubAbrirTblBD("SELECT * FROM SCentroCosto")

            'Empresa
            SubAbrirTblBD2("SELECT * FROM Empresa")

            ' This expects at least one Empresa row; an empty table throws here and the Catch
            ' shows the error.
            RTbl = TTbl2.Rows(0)

            Dim TTblR As DataRow
            TTblR = TTbl.NewRow
            TTblR("Empleador") = RTbl.Item("Empleador").ToString
            ' Only the name is trimmed; the code and the remarks are saved as typed.
            TTblR("CentroCosto") = Trim(TexNombre.Text)
            TTblR("Codigo") = TexCodigo.Text
            TTblR("Observacion") = TexObservacion.Text
            TTbl.Rows.Add(TTblR)
            ' The new row goes to the database through BDTbl before the success message.
            BDTbl.Update(TTbl)
            TTbl.AcceptChanges()

            ' 64 shows the information icon.
            MsgBox("Los datos se guardaron en las BDs.", 64 + 0)

            ' The flag is cleared after a save, so closing afterwards won't ask again.
            DatosNoGuardados = False

            Me.Cursor = Cursors.Default

        Catch ex As Exception

            ' The cursor must also be restored here, because an error skips the reset after the
            ' save.
            Me.Cursor = Cursors.Default

            'mensaje de error cuando no se pueden guardar los datos
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' This clears the hint that the save button's MouseMove puts in the status bar.
    ''' </summary>
    Private Sub NCentroCosto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove

        'limpiar texto de la barra de estado
        LanbeRen.BarraEstado.Panels(0).Text = ""

    End Sub

    Private Sub TexCodigo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexCodigo.TextChanged

        'este cambio en los datos hace necesario guardar los datos
        DatosNoGuardados = True

    End Sub
    Private Sub TexNombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexNombre.TextChanged

        'este cambio en los datos hace necesario guardar los datos
        DatosNoGuardados = True

    End Sub
    Private Sub TexObservacion_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TexObservacion.TextChanged

        'este cambio en los datos hace necesario guardar los datos
        DatosNoGuardados = True

    End Sub

    Private Sub BtnGuarDat_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove

        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"

    End Sub


End Class
