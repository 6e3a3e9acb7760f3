''' <summary>
''' Lets the user pick an employee of the payroll set named by GlbListaSueldo, list that employee's
''' children from the Hijos table, and edit or delete one child's document type, document number and
''' birth date. Load fills the employee combo from Empleado and the four document-type option labels
''' from Descripcion. Choosing an employee queries Hijos by Legajo and fills TblHijo, and selecting
''' a list row copies it into the editors. The save and delete buttons query the one matching row
''' again, by payroll, Legajo and child name, and write it back through BDTblSueldo. All queries go
''' through Operacion, and each handler reads the shared TTblSueldo and TTblSueldo2 tables right
''' after its own query. The DatosNoGuardados flag is set by edits and cleared by loading, selecting
''' or saving, and it drives the warnings shown on changing employee or closing.
''' </summary>
Friend Class MHijoS
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Sorter shared with SubTablaOrdenarDatos, so the sort column and direction carry over between
    ''' header clicks.
    ''' </summary>
    Dim lvwColumnSorter As ListViewColumnSorter
    ''' <summary>
    ''' Combo text of the employee whose children are listed, as "Legajo" + five spaces + "Nombre".
    ''' It is set only after a load succeeds, so save and delete act on this employee even if the
    ''' combo shows another.
    ''' </summary>
    Dim SeleccionEmpleado As String
    ''' <summary>
    ''' True once the user edits a field; checked before switching employee and on close.
    ''' </summary>
    Dim DatosNoGuardados As Boolean

    Public Sub New()
        MyBase.New()

        InitializeComponent()

        ' The sorter is attached once, before any rows exist, so every later Items.Add and
        ' ColumnClick uses it.
        lvwColumnSorter = New ListViewColumnSorter()
        TblHijo.ListViewItemSorter = lvwColumnSorter
    End Sub

    Private Sub BtnEliminar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnEliminar.Click
        Try
            ' An empty name box means no child row has been selected since the last load or clear.
            If TexNombreHijo.Text = "" Then
                MessageBox.Show("Antes debe seleccionar los datos de un hijo.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Dim SeleccionHijo As String = TexNombreHijo.Text

                ' The Legajo is taken from SeleccionEmpleado, not from the combo, so the row
                ' deleted belongs to the listed employee.
                If MsgBox("¿Desea eliminar los datos del hijo " & StrConv(TblHijo.SelectedItems(0).SubItems.Item(0).Text, vbUpperCase) & " del empleado " & StrConv(SeleccionEmpleado, vbUpperCase) & "?", vbYesNo, "TelteRix LanbeRen 2010") = vbYes Then
                    Me.Cursor = Cursors.WaitCursor

                    ' The Legajo is the text up to the first space found from position 2 on,
                    ' passed through Val. For example, "123     Ana" gives InStr = 4, Left = "123
                    ' " and Val = 123, while "7     Ana" gives 7. Doubling single quotes keeps
                    ' names such as O'Brien inside the SQL literal.
                    Operacion.SubAbrirTblBDSueldo("SELECT * FROM Hijos WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' AND Legajo = " & Val(Microsoft.VisualBasic.Left(SeleccionEmpleado, InStr(2, SeleccionEmpleado, " "))) & " AND ApellidoNombreHijo = '" & Replace(SeleccionHijo, "'", "''") & "'")

                    ' Only the first matching row is deleted; Update then sends the delete to the
                    ' database and AcceptChanges clears the row state.
                    With TTblSueldo.Rows(0)
                        .Delete()
                    End With

                    BDTblSueldo.Update(TTblSueldo)
                    TTblSueldo.AcceptChanges()

                    DatosNoGuardados = False

                    Dim Borrar As ListViewItem

                    ' The list row is removed only after the database delete succeeds; on an
                    ' exception the catch leaves the list unchanged.
                    For Each Borrar In TblHijo.SelectedItems
                        TblHijo.Items.Remove(Borrar)
                    Next

                    DatosNoGuardados = False

                    Me.Cursor = Cursors.Default
                End If
            End If

        Catch excep As Exception
            Me.Cursor = Cursors.Default

            MessageBox.Show(excep.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BtnEliminar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnEliminar.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para eliminar los datos seleccionados"
    End Sub
    Private Sub BtnGuarDatHijo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatHijo.Click
        Try
            ' Same guard as delete: a child row must have been loaded into the editors.
            If TexNombreHijo.Text = "" Then
                MessageBox.Show("Antes debe seleccionar el nombre de un empleado.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                ' Descripcion is queried again so the chosen option can be stored as its label
                ' text rather than as an index.
                Operacion.SubAbrirTblBDSueldo("SELECT * FROM Hijos WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' AND Legajo = " & Val(Microsoft.VisualBasic.Left(SeleccionEmpleado, InStr(2, SeleccionEmpleado, " "))) & " And ApellidoNombreHijo = '" & Replace(TexNombreHijo.Text, "'", "''") & "'")
                Operacion.SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")

                With TTblSueldo.Rows(0)
                    Dim FilaDescripcion As DataRow = TTblSueldo2.Rows(0)

                    ' DocumentoHijo holds the label of the checked option; LC maps to DocEmpleado3
                    ' and LE to DocEmpleado4, matching how Load sets the option texts. If no
                    ' option is checked, the stored type is left as it was.
                    If OpnDNIHijo.Checked = True Then
                        .Item("DocumentoHijo") = FilaDescripcion.Item("DocEmpleado1").ToString
                    ElseIf OpnCIHijo.Checked = True Then
                        .Item("DocumentoHijo") = FilaDescripcion.Item("DocEmpleado2").ToString
                    ElseIf OpnLEHijo.Checked = True Then
                        .Item("DocumentoHijo") = FilaDescripcion.Item("DocEmpleado4").ToString
                    ElseIf OpnLCHijo.Checked = True Then
                        .Item("DocumentoHijo") = FilaDescripcion.Item("DocEmpleado3").ToString
                    End If

                    ' Concatenating with "" stores an empty string, not DBNull, when the number
                    ' box is empty.
                    .Item("NumeroHijo") = "" & TexNumeroHijo.Text
                    ' An empty birth date is stored as DBNull, since an empty string cannot be
                    ' converted to a date column.
                    If TexNacimientoHijo.Text <> "" Then
                        .Item("NacimientoHijo") = TexNacimientoHijo.Text
                    Else
                        .Item("NacimientoHijo") = DBNull.Value
                    End If
                End With

                ' The database is written first, and the list row is updated only when that write
                ' does not throw.
                BDTblSueldo.Update(TTblSueldo)
                TTblSueldo.AcceptChanges()

                ' Sub-items follow the column order set in Load: 0 name, 1 type, 2 number, 3 birth
                ' date.
                With TblHijo
                    .SelectedItems(0).SubItems(3).Text = TexNacimientoHijo.Text
                    .SelectedItems(0).SubItems(2).Text = TexNumeroHijo.Text

                    If OpnDNIHijo.Checked = True Then
                        .SelectedItems(0).SubItems(1).Text = OpnDNIHijo.Text
                    ElseIf OpnCIHijo.Checked = True Then
                        .SelectedItems(0).SubItems(1).Text = OpnCIHijo.Text
                    ElseIf OpnLEHijo.Checked = True Then
                        .SelectedItems(0).SubItems(1).Text = OpnLEHijo.Text
                    ElseIf OpnLCHijo.Checked = True Then
                        .SelectedItems(0).SubItems(1).Text = OpnLCHijo.Text
                    End If
                End With

                DatosNoGuardados = False
            End If
        Catch excep As Exception
            MessageBox.Show(excep.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BtnGuarDatHijo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatHijo.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub
    Private Sub BtnGuarDatHijoNuevo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatHijoNuevo.Click
        ' Adding a child needs only a chosen employee, not a selected child row.
        If SeleccionEmpleado = "" Then
            MessageBox.Show("Antes debe seleccionar el nombre de un empleado.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            frmNHijoS.ShowDialog()
        End If
    End Sub
    Private Sub BtnGuarDatHijoNuevo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatHijoNuevo.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para ingresar al formulario ""Nuevo Hijo - Sueldo"""
    End Sub
    Sub CmbEmpleado_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbEmpleado.SelectedIndexChanged
        Try
            ' Answering Yes leaves without reloading, so the user can still save.
            ' SeleccionEmpleado keeps the previous employee, so a save then goes to that employee.
            If DatosNoGuardados Then
                If MessageBox.Show("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then Exit Sub
            End If

            Me.Cursor = Cursors.WaitCursor

            ' The Legajo comes from the combo's new text, parsed the same way as in delete.
            Operacion.SubAbrirTblBDSueldo("SELECT * FROM Hijos WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "' AND Legajo = " & Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))))
            Operacion.SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")

            TexNombreHijo.Text = ""
            TexNacimientoHijo.Text = ""
            TexNumeroHijo.Text = ""

            DatosNoGuardados = False

            TblHijo.Items.Clear()

            With Me.TblHijo
                ' A nonzero row count converts to True; zero rows show the "no children" message
                ' and leave the list empty.
                If TTblSueldo.Rows.Count Then
                    For Ciclo = 0 To TTblSueldo.Rows.Count - 1
                        Dim Fila As DataRow = TTblSueldo.Rows(Ciclo)
                        Dim Longitud As Integer

                        ' The index of the new item is Longitud + 1. For an empty list Longitud is
                        ' -1 and the item lands at Items(0). Longitud is also passed as the image
                        ' index.
                        Longitud = .Items.Count - 1
                        .Items.Add(Fila.Item("ApellidoNombreHijo").ToString, Longitud)
                        .Items(Longitud + 1).SubItems.Add("" & Fila.Item("DocumentoHijo").ToString)
                        .Items(Longitud + 1).SubItems.Add("" & Fila.Item("NumeroHijo").ToString)
                        ' Dates are shown in the short date format; a null birth date becomes
                        ' ToString "" and gives an empty cell, so the columns stay aligned.
                        If Fila.Item("NacimientoHijo").ToString <> "" Then
                            .Items(Longitud + 1).SubItems.Add("" & FormatDateTime(Fila.Item("NacimientoHijo").ToString, DateFormat.ShortDate))
                        Else
                            .Items(Longitud + 1).SubItems.Add("")
                        End If
                    Next Ciclo
                Else
                    MessageBox.Show("No tiene datos de hijos en las BDs.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End With

            ' The employee is recorded only after the list is filled, so a failed load keeps the
            ' previous selection.
            SeleccionEmpleado = CmbEmpleado.Text

            DatosNoGuardados = False

            Me.Cursor = Cursors.Default
        Catch excep As Exception
            Me.Cursor = Cursors.Default

            MessageBox.Show(excep.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub MHijoS_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Warns only when an employee is selected, since without one there is nothing to save.
        If DatosNoGuardados = True And SeleccionEmpleado <> "" Then
            ' Yes cancels the close so the user can press save; No closes and drops the edits.
            If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", vbYesNo, "TelteRix LanbeRen 2010") = vbYes Then
                e.Cancel = True
            End If
        End If
    End Sub
    Private Sub MHijoS_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            ' Icons are loaded into the button images before the data, so they show even if a
            ' query throws.
            Icono.SubIconGuarDat(Me.Imagen3)
            Icono.SubIconEliminar(Me.Imagen7)
            Icono.SubIconSalir(Me.Imagen1)

            ' Columns are added in the order that every SubItems index in the form relies on.
            With Me.TblHijo
                .FullRowSelect = True
                With .Columns
                    .Add("Nombre", 200, HorizontalAlignment.Left)
                    .Add("Tipo", 50, HorizontalAlignment.Left)
                    .Add("Documento", 85, HorizontalAlignment.Right)
                    .Add("Nacimiento", 85, HorizontalAlignment.Right)
                End With
            End With

            DatosNoGuardados = False

            Me.Text = "Modificar/Elimiar hijo - Sueldo : " & GlbListaSueldo

            ' Empleado rows fill the combo, and the Descripcion row gives the four document-type
            ' labels.
            Operacion.SubAbrirTblBDSueldo("SELECT * FROM Empleado WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")
            Operacion.SubAbrirTblBDSueldo2("SELECT * FROM Descripcion WHERE NombreSueldo = '" & Replace(GlbListaSueldo, "'", "''") & "'")

            ' Only the first Descripcion row is read; a payroll set with none throws and goes to
            ' the catch.
            With TTblSueldo2.Rows(0)
                OpnDNIHijo.Text = .Item("DocEmpleado1").ToString
                OpnCIHijo.Text = .Item("DocEmpleado2").ToString
                OpnLCHijo.Text = .Item("DocEmpleado3").ToString
                OpnLEHijo.Text = .Item("DocEmpleado4").ToString
            End With

            CmbEmpleado.Items.Clear()
            For Variable.Ciclo = 0 To TTblSueldo.Rows.Count - 1
                With TTblSueldo.Rows(Variable.Ciclo)
                    ' Five spaces between Legajo and name keep the leading Legajo separable by the
                    ' InStr and Val parse used elsewhere.
                    CmbEmpleado.Items.Add(.Item("Legajo").ToString & Space(5) & .Item("Nombre").ToString)
                End With
            Next Variable.Ciclo

            TblHijo.Items.Clear()

            ' Clears the editors so no child from an earlier session looks selected.
            SubLimpiarTex()

        Catch excep As Exception
            MessageBox.Show(excep.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub MHijoS_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = ""
    End Sub
    Private Sub TexNacimientoHijo_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimientoHijo.KeyUp
        ' SubCondicionFecha receives the box and the key code on every key release, and any key,
        ' navigation keys included, marks the data as changed.
        SubCondicionFecha(TexNacimientoHijo, CInt(eventArgs.KeyCode))
        DatosNoGuardados = True
    End Sub
    Private Sub TexNumeroHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNumeroHijo.KeyPress
        DatosNoGuardados = True
    End Sub
    Private Sub DiseñoHijo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoHijo.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = ""
    End Sub

    Private Sub SubLimpiarTex()
        ' Only TextBox controls placed directly in DiseñoHijo are reached by this loop.
        For Each Nuevo As System.Windows.Forms.Control In DiseñoHijo.Controls
            If TypeOf Nuevo Is System.Windows.Forms.TextBox Then
                Nuevo.Text = ""
            End If
        Next Nuevo

        ' TexNumeroHijo is cleared explicitly, whether or not the loop reached it.
        TexNumeroHijo.Text = ""
    End Sub

    Private Sub TblHijo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblHijo.SelectedIndexChanged
        With TblHijo
            ' The event also fires when the selection is cleared, with no items selected, so the
            ' editors are filled only when a row is selected.
            If .SelectedItems.Count > 0 Then
                Me.TexNombreHijo.Text = .SelectedItems(0).SubItems(0).Text
                Me.TexNacimientoHijo.Text = .SelectedItems(0).SubItems(3).Text
                Me.TexNumeroHijo.Text = .SelectedItems(0).SubItems(2).Text

                ' The option whose label equals the stored type is checked; if none matches, the
                ' previous option stays checked.
                If .SelectedItems(0).SubItems(1).Text = Me.OpnDNIHijo.Text Then
                    Me.OpnDNIHijo.Checked = True
                ElseIf .SelectedItems(0).SubItems(1).Text = Me.OpnCIHijo.Text Then
                    Me.OpnCIHijo.Checked = True
                ElseIf .SelectedItems(0).SubItems(1).Text = Me.OpnLCHijo.Text Then
                    Me.OpnLCHijo.Checked = True
                ElseIf .SelectedItems(0).SubItems(1).Text = Me.OpnLEHijo.Text Then
                    Me.OpnLEHijo.Checked = True
                End If

                ' The editors now match the stored row, so there is nothing unsaved.
                DatosNoGuardados = False
            End If
        End With
    End Sub
    Private Sub TblHijo_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblHijo.ColumnClick
        Dim Orden As String

        ' Column 3 holds birth dates and is sorted as dates; all other columns are sorted as text.
        If e.Column = 3 Then
            Orden = "Date"
        Else
            Orden = "String"
        End If

        SubTablaOrdenarDatos(TblHijo, e, lvwColumnSorter, Orden)
    End Sub
    ''' <summary>
    ''' Changing the document-type option counts as an unsaved edit.
    ''' </summary>
    Private Sub OpnCIHijo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnCIHijo.Click
        DatosNoGuardados = True
    End Sub
    Private Sub OpnDNIHijo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnDNIHijo.Click
        DatosNoGuardados = True
    End Sub
    Private Sub OpnLCHijo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnLCHijo.Click
        DatosNoGuardados = True
    End Sub
    Private Sub OpnLEHijo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnLEHijo.Click
        DatosNoGuardados = True
    End Sub
    Private Sub BotonSalir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BotonSalir.Click
        Me.Close()
    End Sub
    Private Sub BotonSalir_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BotonSalir.MouseMove
        LanbeRen.BarraEstado.Panels.Item(0).Text = "Presione aquí para salir del formulario actual"
    End Sub
End Class
