' Lets the user enter a category name and an observation, then appends them as a new SCategoria
' row stamped with the Empleador value from the first Empresa row. Key presses in either text box
' set an unsaved-data flag, a successful save clears it, and closing the form checks it. Closing
' hides the form instead of disposing it, then re-enables a menu item and buttons on frmMaestro
' and NEmpleado.
Option Strict Off
Option Explicit On
Friend Class NCategoria
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' True from the first key press in either text box until a successful save; read only when the
    ''' form is closing.
    ''' </summary>
    Dim DatosNoGuardados As Boolean

    Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
        Dim Fila As DataRow
        Dim TblSFila As DataRow

        Try
            ' A name of only spaces counts as missing; the observation may stay empty.
            If Trim(TexNombre.Text) = "" Then
                MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            'Busca info 
            SubAbrirTblBD("SELECT * FROM SCategoria")
            SubAbrirTblBD2("SELECT * FROM Empresa")
            ' The new row takes its columns from TTbl. If Empresa has no rows, Rows(0) throws, the
            ' catch shows the error and nothing is saved.
            TblSFila = TTbl.NewRow
            'Agrega datos a la BD
            Fila = TTbl2.Rows(0)
            TblSFila("Empleador") = Fila("Empleador").ToString
            TblSFila("Categoria") = Trim(TexNombre.Text)
            TblSFila("Observacion") = TexObservacion.Text
            TTbl.Rows.Add(TblSFila)
            ' Update sends the added row to the database, and AcceptChanges then marks it
            ' unchanged so a later Update does not insert it again.
            BDTbl.Update(TTbl)
            TTbl.AcceptChanges()

            MessageBox.Show("Los datos se guardaron en las BDs.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
            DatosNoGuardados = False 'Ya guardó los datos
            ' When BorrarDatoNuevoRegistro is set, the boxes are emptied so the next category can
            ' be typed at once.
            If BorrarDatoNuevoRegistro Then
                SubLimpiarTex()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub

    Private Sub NCategoria_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Runs on every activation, so the form returns to 507 by 250 even after being resized.
        Me.Width = 507
        Me.Height = 250
    End Sub

    Private Sub NCategoria_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing is always cancelled, so the form is only hidden and its instance is kept.
        e.Cancel = True 'Evita que se cierre inmediatamente el form

        If DatosNoGuardados Then 'Si los Datos No se guardaron aún en la BDs
            ' Yes leaves the form open so the user can press the save button; No hides it with the
            ' typed text still in place.
            If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Exit Sub 'Sale de este procedimiento sin ocultar el form
            End If
        End If
        Me.Visible = False
        LanbeRen.MainMenu.MenuItems(2).MenuItems(4).MenuItems.Item(1).Enabled = True
        frmMaestro.BtnNCategoria.Enabled = True
        NEmpleado.BtnCategoriaRapido.Enabled = True
    End Sub

    Private Sub NCategoria_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        SubIconVentana(Me, "GRAPH14")
        SubIconGuarDat(Image1)
        DatosNoGuardados = False 'No hay Datos que no se han guardado en las BDs
    End Sub

    Private Sub NCategoria_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub TexNombre_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombre.KeyPress
        DatosNoGuardados = True 'Hay Datos que no se han guardado en las BDs
    End Sub

    Private Sub TexObservacion_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexObservacion.KeyPress
        DatosNoGuardados = True 'Hay Datos que no se han guardado en las BDs
    End Sub

    Private Sub DiseñoCategoria_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoCategoria.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    ''' <summary>
    ''' Clears only TextBoxes placed directly in DiseñoCategoria, not those inside nested
    ''' containers.
    ''' </summary>
    Private Sub SubLimpiarTex()
        Dim ctl As Control
        For Each ctl In Me.DiseñoCategoria.Controls
            If TypeOf ctl Is System.Windows.Forms.TextBox Then
                ctl.Text = ""
            End If
        Next
    End Sub
End Class
