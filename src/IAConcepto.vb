''' <summary>
''' Lets the user pick one payroll concept for the employee and salary chosen on frmISueldos and add
''' it to that salary. Load fills the list with the SConceptos rows whose category is the employee's
''' own or Sin Categoría. Each selection re-queries that one concept into TTbl, which replaces the
''' list Load read, shows its Valor and Multiplicador, and sets which boxes and buttons can be used
''' according to its type. Accepting, by button or by right-clicking the list, appends the concept
''' to frmISueldos.TblConcepto, saves a Parcial row and, for FHorario only, a Valores row, then runs
''' the calculation on frmISueldos before closing. Both formula buttons hand their text box to one
''' shared EFormula editor.
''' </summary>
Friend Class IAConcepto

    ''' <summary>
    ''' One editor instance lives as long as this form and is reused by both formula buttons; its
    ''' expression box is overwritten with the target text box's contents before each call.
    ''' </summary>
    Dim frmEformula As New EFormula
    Dim ResultadoFormulaCondicional As Boolean
    Dim ResultadoFormula, ResultadoFuncion As Single
    Dim EcuacionMulti, EcuacionValor As String
    Dim PosicionNumero As Integer
    Dim EcuacionesFormulaCondicional As String
    Dim LongitudEcuacionesFormulaCondicional As Integer
    Dim NumeroFormulaMultiplicador As Single
    ''' <summary>
    ''' Handed to SubTablaOrdenarDatos on every column click.
    ''' </summary>
    Dim lvwColumnSorter As ListViewColumnSorter

    '------------------------------------------------------------------------------------
    '                                Evento BtnAceptar_Click
    '------------------------------------------------------------------------------------
    Private Sub BtnAceptar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnAceptar.Click
        Dim NuevaFila   As DataRow
        Dim NuevaFila2  As DataRow
        Dim Emp         As Integer
        Try
            'Limpio de datos las tablas
            '--------------------------
            SubAbrirTblBDSueldo("SELECT * FROM Valores WHERE NombreSueldo = '" & Replace(frmISueldos.ListaSueldo.Text, "'", "''") & "'")
            SubAbrirTblBDSueldo2("SELECT * FROM Parcial WHERE NombreSueldo = '" & Replace(frmISueldos.ListaSueldo.Text, "'", "''") & "'")
            '----------------------------------
            ' Carga concepto en tabla Conceptos
            '----------------------------------
            Emp = frmISueldos.TblConcepto.Items.Count - 1
            ' The list shows "Legajo  Apellido   Nombre": the space after the surname is searched
            ' for past the two after the legajo. For "12  Perez   Juan", that space is at 10, so
            ' the surname is the 7 characters from 3 and Right takes "Juan".
            Dim FinApellido As Integer = InStr(InStr(frmISueldos.ListaEmpleado.Text, " ") + 2, frmISueldos.ListaEmpleado.Text, " ")
            ' SelectedItems(0) throws when nothing is selected. The Catch then shows the message
            ' and the form stays open.
            frmISueldos.TblConcepto.Items.Add(TblConceptoDisponible.SelectedItems(0).SubItems(0).Text, Emp)
            frmISueldos.TblConcepto.Items(Emp + 1).SubItems.Add(TblConceptoDisponible.SelectedItems(0).SubItems(1).Text)
            frmISueldos.TblConcepto.Items(Emp + 1).SubItems.Add(TblConceptoDisponible.SelectedItems(0).SubItems(2).Text)
            '-------------------
            ' Carga tabla Valores
            '-------------------
            If TblConceptoDisponible.SelectedItems(0).SubItems(2).Text = "FHorario" Then
                NuevaFila = TTblSueldo.NewRow
                NuevaFila.Item("NombreSueldo") = frmISueldos.ListaSueldo.Text                                                                'NombreSueldo
                ' Substring takes InStr characters, and InStr is 1-based, so the trailing space is
                ' included. For "12  Perez   Juan" this stores "12 ".
                NuevaFila.Item("Legajo") = frmISueldos.ListaEmpleado.Text.Substring(0, InStr(frmISueldos.ListaEmpleado.Text, " "))             'Legajo Empleado
                NuevaFila.Item("Apellido") = Trim(Mid(frmISueldos.ListaEmpleado.Text, InStr(frmISueldos.ListaEmpleado.Text, " "), FinApellido - InStr(frmISueldos.ListaEmpleado.Text, " "))) 'Apellido Empleado
                NuevaFila.Item("Nombre") = Trim(Microsoft.VisualBasic.Right(frmISueldos.ListaEmpleado.Text, Len(frmISueldos.ListaEmpleado.Text) - FinApellido))    'Nombre Empleado
                NuevaFila.Item("Concepto") = TblConceptoDisponible.SelectedItems(0).SubItems(1).Text
                NuevaFila.Item("Categoria") = Trim(TblConceptoDisponible.SelectedItems(0).SubItems(3).Text)
                NuevaFila.Item("Tipo") = "FH"
                ' Both values come straight from the text boxes. For FHorario,
                ' TblConceptoDisponible_SelectedIndexChanged filled them from SConceptos, and the
                ' user may then have edited the multiplier.
                NuevaFila.Item("Multiplicador") = TexMulti.Text
                NuevaFila.Item("Valor") = TexValor.Text
                '------------------------
                ' Actualizan tabla Valores
                '------------------------
                TTblSueldo.Rows.Add(NuevaFila)
                ' The new row is written before AcceptChanges runs. AcceptChanges marks it
                ' unchanged so that a later Update on the same table does not insert it again.
                BDTblSueldo.Update(TTblSueldo)
                TTblSueldo.AcceptChanges()
            End If
            '----------------------
            ' Carga Tabla Parcial
            '----------------------
            NuevaFila2 = TTblSueldo2.NewRow
            NuevaFila2.Item("NombreSueldo") = frmISueldos.ListaSueldo.Text                                                                           'NombreSueldo
            NuevaFila2.Item("Legajo") = frmISueldos.ListaEmpleado.Text.Substring(0, InStr(frmISueldos.ListaEmpleado.Text, " "))                      'Legajo Empleado
            NuevaFila2.Item("Apellido") = Trim(Mid(frmISueldos.ListaEmpleado.Text, InStr(frmISueldos.ListaEmpleado.Text, " "), FinApellido - InStr(frmISueldos.ListaEmpleado.Text, " "))) 'Apellido Empleado
            NuevaFila2.Item("Nombre") = Trim(Microsoft.VisualBasic.Right(frmISueldos.ListaEmpleado.Text, Len(frmISueldos.ListaEmpleado.Text) - FinApellido)) 'Nombre Empleado
            ' Maps the display name back to the two-letter code used in Load. FH stores the typed
            ' Multiplicador, FM stores both formulas, and every type stores FormulaValor, which the
            ' recalculation values. A name not listed leaves Tipo unset.
            Select Case TblConceptoDisponible.SelectedItems(0).SubItems(2).Text
                Case "FHorario"
                    NuevaFila2.Item("Tipo") = "FH"
                    NuevaFila2.Item("Multiplicador") = TexMulti.Text
                    NuevaFila2.Item("FormulaValor") = TexValor.Text
                Case "FFijo"
                    NuevaFila2.Item("Tipo") = "FF"
                    NuevaFila2.Item("FormulaValor") = TexValor.Text
                Case "FMHorario"
                    NuevaFila2.Item("Tipo") = "FM"
                    NuevaFila2.Item("FormulaMulti") = TexMulti.Text
                    NuevaFila2.Item("FormulaValor") = TexValor.Text
                Case "FAdicional"
                    NuevaFila2.Item("Tipo") = "FA"
                    NuevaFila2.Item("FormulaValor") = TexValor.Text
                Case "FInvisible"
                    NuevaFila2.Item("Tipo") = "FI"
                    NuevaFila2.Item("FormulaValor") = TexValor.Text
                Case "FDeductivo"
                    NuevaFila2.Item("Tipo") = "FD"
                    NuevaFila2.Item("FormulaValor") = TexValor.Text
            End Select
            NuevaFila2.Item("Orden") = TblConceptoDisponible.SelectedItems(0).SubItems(0).Text           'Orden
            NuevaFila2.Item("Concepto") = TblConceptoDisponible.SelectedItems(0).SubItems(1).Text        'Concepto
            ' Resultado starts at zero and is filled in by the calculation triggered below.
            NuevaFila2.Item("Resultado") = 0
            '------------------------
            ' Actualizan tabla Parcial
            '------------------------
            TTblSueldo2.Rows.Add(NuevaFila2)
            BDTblSueldo2.Update(TTblSueldo2)
            TTblSueldo2.AcceptChanges()

            ' The calculation runs only after both tables have been updated, so it sees the new
            ' Parcial row.
            frmISueldos.BtnCalculo_Click(ISueldos.BtnCalculo, New System.EventArgs())
            ' The form closes only when every step succeeded. If an earlier step throws, the Catch
            ' shows the error, and whatever was already done is not undone, such as the list item
            ' or a saved Valores row.
            Me.Close()
        Catch Err As Exception
            MessageBox.Show(Err.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '------------------------------------------------------------------------------------------------------------
    '                                     Evento BtnAceptar_MouseTrasladar
    '------------------------------------------------------------------------------------------------------------
    Private Sub BtnAceptar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnAceptar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para salir adicionando el concepto"
    End Sub

    '------------------------------------------------------------------------------------
    '                              Evento BtnCancelar_Click
    '------------------------------------------------------------------------------------
    Private Sub BtnCancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    '------------------------------------------------------------------------------------------------------------
    '                                     Evento BtnCancelar_MouseTrasladar
    '------------------------------------------------------------------------------------------------------------
    Private Sub BtnCancelar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnCancelar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para salir sin adicionar el concepto"
    End Sub

    '------------------------------------------------------------------------------------------------------------
    '                                     Evento BtnFormula_MouseTrasladar
    '------------------------------------------------------------------------------------------------------------
    Private Sub BtnFormula_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs)
        LanbeRen.BarraEstado.Panels(0).Text = ("Presione aquí para editar la ecuación seleccionada")
    End Sub

    Private Sub IAConcepto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim FilaEmpleado     As DataRow
        Dim FilaConcepto    As DataRow
        Dim Emp1             As Integer
        Dim aux As System.Windows.Forms.PictureBox
        Try
            ' Each PictureBox is copied to aux, passed to the Icono routine, and then assigned
            ' back to the form's field.
            aux = Me.Image2
            Icono.SubIconSalir(aux)
            Me.Image2 = aux
            aux = Me.Image1
            Icono.SubIconGuarDat(aux)
            Me.Image1 = aux
            ' Loads every concept ordered by Orden and then Concepto, so the list below keeps that
            ' order.
            SubAbrirTblBD("SELECT * FROM SConceptos ORDER BY Orden, Concepto")
            ' Legajo is the text before the first space and goes unquoted into the SQL, so it is
            ' read as a number. Rows(0) throws when no employee matches, and the list stays empty.
            SubAbrirTblBD2("SELECT * FROM SEmpleados WHERE Legajo = " & frmISueldos.ListaEmpleado.Text.Substring(0, InStr(frmISueldos.ListaEmpleado.Text, " ")))
            ' The employee row is needed only for its Categoria, which filters the concepts below.
            FilaEmpleado = TTbl2.Rows(0)
            TblConceptoDisponible.Items.Clear()
            With TblConceptoDisponible
                .FullRowSelect = True
                With .Columns
                    .Add("Orden", 90, HorizontalAlignment.Right)
                    .Add("Concepto", 150, HorizontalAlignment.Left)
                    .Add("Tipo", 100, HorizontalAlignment.Left)
                    .Add("Categoría", 150, HorizontalAlignment.Left)
                End With
                'Carga tabla conceptos disponibles para agregar
                '----------------------------------------------
                For Ciclo = 0 To TTbl.Rows.Count - 1
                    FilaConcepto = TTbl.Rows(Ciclo)
                    If FilaConcepto("Categoria").ToString = "Sin Categoría" Or FilaConcepto("Categoria").ToString = FilaEmpleado("Categoria").ToString Then
                        ' Same indexing pattern as in BtnAceptar_Click: the appended item is at
                        ' Emp1 + 1.
                        Emp1 = .Items.Count - 1
                        .Items.Add(FilaConcepto("Orden").ToString, Emp1)
                        .Items(Emp1 + 1).SubItems.Add("" & FilaConcepto("Concepto").ToString)
                        ' Turns the stored two-letter code into the name shown in the Tipo column,
                        ' the reverse of the mapping in BtnAceptar_Click. An unknown code adds no
                        ' subitem, so the category text would shift into column 2.
                        Select Case FilaConcepto("Tipo").ToString
                            Case "FF"
                                .Items(Emp1 + 1).SubItems.Add("FFijo")
                            Case "FH"
                                .Items(Emp1 + 1).SubItems.Add("FHorario")
                            Case "FM"
                                .Items(Emp1 + 1).SubItems.Add("FMHorario")
                            Case "FA"
                                .Items(Emp1 + 1).SubItems.Add("FAdicional")
                            Case "FI"
                                .Items(Emp1 + 1).SubItems.Add("FInvisible")
                            Case "FD"
                                .Items(Emp1 + 1).SubItems.Add("FDeductivo")
                        End Select
                        ' The category is shown with a leading space, which is why later code
                        ' trims SubItems(3). Uncategorized rows display "Sin categoría" with a
                        ' lowercase c, not the stored "Sin Categoría".
                        If FilaConcepto("Categoria").ToString <> "Sin Categoría" Then
                            .Items(Emp1 + 1).SubItems.Add(" " & FilaConcepto("Categoria").ToString)
                        Else
                            .Items(Emp1 + 1).SubItems.Add(" Sin categoría")
                        End If
                    End If
                Next
            End With
            ' Running the selection handler once resets both text boxes and the buttons to the
            ' state for the current selection.
            TblConceptoDisponible_SelectedIndexChanged(TblConceptoDisponible, New System.EventArgs())
            TblConceptoDisponible.Focus()
        Catch Err As Exception
            MessageBox.Show(Err.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    '------------------------------------------------------------------------------------------------------------
    '                                     Evento IAConcepto_MouseTrasladar
    '------------------------------------------------------------------------------------------------------------
    Private Sub IAConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Clears the status bar hint when the pointer is over the form itself rather than over a
        ' control.
        LanbeRen.BarraEstado.Panels(0).Text = "" 'Barra
    End Sub

    '-------------------------------------------------------------------------------------------------------
    '                                     Evento TexMulti_Press
    '-------------------------------------------------------------------------------------------------------
    Private Sub TexMulti_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMulti.KeyPress
        ' Whatever KeyAscii holds after SubCondicionNumeroConDecimal returns is written back, and
        ' that is the character TexMulti receives.
        Dim KeyAscii As Char = eventArgs.KeyChar
        SubCondicionNumeroConDecimal(Me.TexMulti, KeyAscii)
        eventArgs.KeyChar = KeyAscii
    End Sub

    '-------------------------------------------------------------------------------------------------------
    '                                     Evento TexValor_KeyPress
    '-------------------------------------------------------------------------------------------------------
    Private Sub TexValor_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexValor.KeyPress
        'Mover cursor a la izquierda y derecha
        '-------------------------------------
        SubCondicionVentanaEcuacion()
    End Sub

    Private Sub TexMulti_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TexMulti.KeyUp
        ' TexMulti is read-only only for FMHorario concepts. There, typing never changes the
        ' Accept button.
        If TexMulti.ReadOnly Then 'Esta condicionado para deshabilitar modificaciones en la fórmula al editarlo
            'No se toma ninguna acción
        ElseIf TexMulti.Text = "" Then
            ' For an FHorario concept, an empty multiplier disables Accept. Right-clicking the
            ' list still calls BtnAceptar_Click directly.
            BtnAceptar.Enabled = False
        Else
            BtnAceptar.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Starts from a cleared, disabled state, then enables controls according to the selected
    ''' concept's Tipo. Load also calls it with no selection, and then it only performs that reset.
    ''' </summary>
    Private Sub TblConceptoDisponible_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblConceptoDisponible.SelectedIndexChanged
        Dim FilaConcepto    As DataRow
        Try
            BtnFormula0.Enabled = False
            TexMulti.Enabled = False
            ' Read-only is cleared here so that the FMHorario setting does not carry over to the
            ' next concept chosen.
            TexMulti.ReadOnly = False
            EqtMultiplicador.Enabled = False
            BtnFormula0.Enabled = False
            TexMulti.Text = ""
            TexValor.Text = ""
            With TblConceptoDisponible
                If .SelectedItems.Count > 0 Then
                    ' FHorario and FMHorario concepts are looked up by name and by the category
                    ' shown in the row, trimmed of its leading space. All other types are looked
                    ' up under the stored "Sin Categoría".
                    If .SelectedItems(0).SubItems(2).Text = "FHorario" Or .SelectedItems(0).SubItems(2).Text = "FMHorario" Then
                        SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(.SelectedItems(0).SubItems(1).Text, "'", "''") & "' And Categoria = '" & Replace(Trim(.SelectedItems(0).SubItems(3).Text), "'", "''") & "'")
                    Else
                        SubAbrirTblBD("SELECT * FROM SConceptos WHERE Concepto = '" & Replace(.SelectedItems(0).SubItems(1).Text, "'", "''") & "' And Categoria = '" & "Sin Categoría" & "'")
                    End If
                    ' Rows(0) throws when the query matches nothing. The Catch shows the error,
                    ' leaving both boxes empty.
                    FilaConcepto = TTbl.Rows(0)
                    TexValor.Text = FilaConcepto("Valor").ToString
                    TexMulti.Text = "" & FilaConcepto("Multiplicador").ToString
                    BtnAceptar.Enabled = True
                    ' FHorario makes the multiplier editable and disables Accept until
                    ' TexMulti_KeyUp sees text in the box, even when the multiplier came
                    ' prefilled. FFijo, FAdicional, FInvisible and FDeductivo leave both boxes
                    ' disabled and Accept enabled.
                    If FilaConcepto("Tipo").ToString = "FH" Then
                        TexMulti.Enabled = True
                        EqtMultiplicador.Enabled = True
                        BtnAceptar.Enabled = False
                    ElseIf FilaConcepto("Tipo").ToString = "FM" Then
                        BtnFormula0.Enabled = True
                        TexMulti.Enabled = True
                        TexMulti.ReadOnly = True
                        EqtMultiplicador.Enabled = True
                    End If
                End If
            End With
        Catch Err As Exception
            MessageBox.Show(Err.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TblConceptoDisponible_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConceptoDisponible.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ("Con clic derecho del mouse guarda el concepto seleccionado")
    End Sub

    Private Sub TblConceptoDisponible_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConceptoDisponible.MouseDown
        ' A right click on the list accepts the selected concept at once, by calling the Accept
        ' handler without checking whether BtnAceptar is enabled.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            BtnAceptar_Click(BtnAceptar, New System.EventArgs())
        End If
    End Sub

    Private Sub TblConceptoDisponible_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConceptoDisponible.ColumnClick
        Dim Opcion As String
        ' The Orden column is sorted as numbers and every other column as text.
        If e.Column = 0 Then
            Opcion = "Numeric"
        Else
            Opcion = "String"
        End If
        SubTablaOrdenarDatos(TblConceptoDisponible, e, lvwColumnSorter, Opcion)
    End Sub

    ''' <summary>
    ''' One handler serves both formula buttons. A Button's ToString ends with its caption, so the
    ''' last five characters pick the target: a caption ending in "ulti." edits TexMulti and one
    ''' ending in "Valor" edits TexValor. Any other caption does nothing.
    ''' </summary>
    Private Sub BtnFormula0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFormula0.Click, BtnFormula1.Click
        Select Case sender.ToString.Substring(sender.ToString.Length - 5)
            Case "ulti."
                ' The editor is preloaded with the box's current expression, and then
                ' SubLlamarEFormula is given the same box as its target.
                frmEformula.TexExpresionFormula.Text = Me.TexMulti.Text
                SubLlamarEFormula(Me.TexMulti, frmEformula)
            Case "Valor"
                frmEformula.TexExpresionFormula.Text = Me.TexValor.Text
                SubLlamarEFormula(Me.TexValor, frmEformula)
        End Select
    End Sub

End Class
