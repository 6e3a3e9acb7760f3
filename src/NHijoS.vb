Friend Class NHijoS
    Inherits System.Windows.Forms.Form
    'Cuando no se guarda el registro ingresado (boolean)
    Dim DatosNoGuardados As Boolean
    ''' <summary>
    ''' Saves one child for the employee picked in frmMHijoS. On success it clears the unsaved flag
    ''' before closing, so the closing prompt does not appear.
    ''' </summary>
    Private Sub BtnGuarDatHijo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatHijo.Click
        'Guardar datos
        'Variable : TblSueldo
        Try
            'Datos requeridos
            If TexNombreHijo.Text = "" Then
                ' Only the name is required. The document number and birth date may be blank.
                MsgBox("Faltan datos requeridos.", MsgBoxStyle.Critical)
            Else
                'Cursor
                Me.Cursor = Cursors.WaitCursor
                SubAbrirTblBDSueldo("SELECT * FROM Hijos")
                ' The file number is the text of the employee list up to its first space after the
                ' first character. For "125 PEREZ JUAN", InStr gives 4, Left gives "125 " and Val
                ' gives 125. Quotes in the payroll name are doubled so it stays a single SQL
                ' literal.
                SubAbrirTblBDSueldo2("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' AND Legajo = " & Val(Strings.Left(frmMHijoS.CmbEmpleado.Text, InStr(2, frmMHijoS.CmbEmpleado.Text, " "))))
                SubAbrirTblBDSueldo3("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
                'TblSueldo2
                Dim TDatosSueldo2 As Data.DataRow
                ' If no employee matches the payroll and file number, Rows(0) throws. The Catch
                ' then reports it and nothing is saved.
                TDatosSueldo2 = TTblSueldo2.Rows(0)
                'TblSueldo
                Dim TNuevoRegistro As Data.DataRow
                TNuevoRegistro = TTblSueldo.NewRow
                'TblSueldo3
                Dim TDatosSueldo3 As Data.DataRow
                ' The document type is stored as the label text from the payroll's Descripcion
                ' row, not as a code.
                TDatosSueldo3 = TTblSueldo3.Rows(0)
                'Guardar
                'Nombre de sueldo
                TNuevoRegistro.Item("NombreSueldo") = GlbListaSueldo
                'Legajo del empleado
                TNuevoRegistro.Item("Legajo") = Val(Strings.Left(frmMHijoS.CmbEmpleado.Text, InStr(2, frmMHijoS.CmbEmpleado.Text, " ")))

                '******Datos del hijo******
                'Nombre
                TNuevoRegistro.Item("ApellidoNombreHijo") = TexNombreHijo.Text
                'Tipo de documento / Documento
                If OpnDNIHijo.Checked = True Then
                    ' The column mapping matches the one in Load: DNI uses DocEmpleado1, CI uses
                    ' 2, LC uses 3 and LE uses 4. The radio buttons are exclusive, so only one of
                    ' these branches writes.
                    TNuevoRegistro.Item("DocumentoHijo") = TDatosSueldo3.Item("DocEmpleado1").ToString
                End If
                If OpnCIHijo.Checked = True Then
                    TNuevoRegistro.Item("DocumentoHijo") = TDatosSueldo3.Item("DocEmpleado2").ToString
                End If
                If OpnLEHijo.Checked = True Then
                    TNuevoRegistro.Item("DocumentoHijo") = TDatosSueldo3.Item("DocEmpleado4").ToString
                End If
                If OpnLCHijo.Checked = True Then
                    TNuevoRegistro.Item("DocumentoHijo") = TDatosSueldo3.Item("DocEmpleado3").ToString
                End If

                'Número de documento
                TNuevoRegistro.Item("NumeroHijo") = TexNumeroHijo.Text
                'Nacimiento
                If TexNacimientoHijo.Text = "" Then
                Else
                    ' A blank birth date leaves the column unset, so it stays DBNull rather than
                    ' an empty string.
                    TNuevoRegistro.Item("NacimientoHijo") = TexNacimientoHijo.Text
                End If
                'Actualizar datos
                TTblSueldo.Rows.Add(TNuevoRegistro)
                ' Update has to run before AcceptChanges. Accepting first would clear the row's
                ' Added state, and nothing would be written.
                BDTblSueldo.Update(TTblSueldo)
                'Aceptar los cambios en el DataTable
                TTblSueldo.AcceptChanges()
                'Si la configuración de Sueldo esta tildada
                If BorrarDatoNuevoRegistro = True Then SubLimpiarTex()
                'Cuando los datos no son guardados
                DatosNoGuardados = False
                'Llamar a una actualización de lista
                frmMHijoS.CmbEmpleado_SelectedIndexChanged(eventSender, eventArgs)
                'Cursor
                Me.Cursor = Cursors.Default
                'Cerrar formulario
                Me.Close()
            End If
        Catch ex As Exception
            ' The wait cursor may already be set when a step throws, so it is restored here.
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BtnGuarDatHijo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatHijo.MouseMove
        'Barra de Estado
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub
    ''' <summary>
    ''' Answering Yes cancels the close so the user can still press save. Answering No closes the
    ''' window and discards the entry.
    ''' </summary>
    Private Sub NHijoS_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Saber si el formulario a cerrarse contiene datos no guardados
        If DatosNoGuardados = True Then
            If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
                'e.Cancel = True : El formulario seleccionado no se va a cerrar
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub NHijoS_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Variable : TblSueldo
        Try
            'Iconos
            'Guardar dato
            Icono.SubIconGuarDat(Me.Imagen1)
            'Salir
            Icono.SubIconSalir(Me.Imagen2)
            'Cuando los datos no son guardados
            DatosNoGuardados = False
            'Elemento seleccionado actualmente
            Me.Text = "Nuevo hijo - Sueldo : " & GlbListaSueldo
            EqtEmpleado.Text = "Empleado seleccionado (R) : " & frmMHijoS.CmbEmpleado.Text
            ' Only this form's query result is used here. The option captions come from the first
            ' Descripcion row of the payroll. If there is no row, the error is shown and the
            ' captions stay empty.
            SubAbrirTblBDSueldo("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
            'Empleado
            Dim TDatos As Data.DataRow
            TDatos = TTblSueldo.Rows(0)
            OpnDNIHijo.Text = TDatos.Item("DocEmpleado1").ToString
            OpnCIHijo.Text = TDatos.Item("DocEmpleado2").ToString
            OpnLCHijo.Text = TDatos.Item("DocEmpleado3").ToString
            OpnLEHijo.Text = TDatos.Item("DocEmpleado4").ToString
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub NHijoS_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        'Barra de Estado
        LanbeRen.BarraEstado.Panels.Item(0).Text = ""
    End Sub
    Private Sub TexNacimientoHijo_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimientoHijo.KeyUp
        'Formatear fecha
        SubCondicionFecha(TexNacimientoHijo, eventArgs.KeyCode)
        'Cuando los datos no son guardados
        DatosNoGuardados = True
    End Sub
    Private Sub TexNombreHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombreHijo.KeyPress
        'Mayúscula
        SubMayuscula(eventArgs)
        'Cuando los datos no son guardados
        DatosNoGuardados = True
    End Sub
    Private Sub TexNumeroHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNumeroHijo.KeyPress
        'Cuando los datos no son guardados
        DatosNoGuardados = True
    End Sub
    Private Sub DiseñoHijo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoHijo.MouseMove
        'Barra de Estado
        LanbeRen.BarraEstado.Panels.Item(0).Text = ""
    End Sub

    ''' <summary>
    ''' The loop reaches only the direct children of DiseñoHijo. TexNumeroHijo sits inside the
    ''' nested DiseñoDocumentoHijo group, so it is cleared separately below.
    ''' </summary>
    Private Sub SubLimpiarTex()
        'Borrar datos en los textbox
        For Each Eqt As Control In DiseñoHijo.Controls
            If TypeOf Eqt Is TextBox Then
                Eqt.Text = ""
            End If
        Next
        TexNumeroHijo.Text = ""

    End Sub
    Private Sub BotonSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonSalir.Click
        'Salir
        Me.Close()
    End Sub
    Private Sub OpnCIHijo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnCIHijo.Click
        'Cuando los datos no son guardados
        DatosNoGuardados = True
    End Sub
    Private Sub OpnDNIHijo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnDNIHijo.Click
        'Cuando los datos no son guardados
        DatosNoGuardados = True
    End Sub
    Private Sub OpnLCHijo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnLCHijo.Click
        'Cuando los datos no son guardados
        DatosNoGuardados = True
    End Sub
    Private Sub OpnLEHijo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpnLEHijo.Click
        'Cuando los datos no son guardados
        DatosNoGuardados = True
    End Sub
    Private Sub BotonSalir_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BotonSalir.MouseMove
        'Barra de Estado
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para salir del formulario actual"
    End Sub


End Class
