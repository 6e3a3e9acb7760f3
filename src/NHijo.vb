''' <summary>
''' Records children for the employee picked in the combo box. On save it reads the employer name
''' and the form's fields, adds a row to the SHijos table, and appends the same values to the
''' TblHijo list. Each activation refills the employee combo and the four document-type radio labels
''' from the database and empties the list, so the list only shows rows saved since then. Edits set
''' DatosNoGuardados, while a save or a new employee clears it, and closing checks it to offer a
''' chance to stay and save. Column clicks sort the list through the shared lvwColumnSorter.
''' </summary>
Friend Class NHijo
    Private lvwColumnSorter As ListViewColumnSorter 'Creamos la instancia de la clase ordenar
    ''' <summary>
    ''' Set to True once a document type, number, observation or birth date is edited; keystrokes in
    ''' the name box don't set it.
    ''' </summary>
    Dim DatosNoGuardados As Boolean

    Public Sub New()
        MyBase.New()

        'Llamada requerida por el Diseñador de Windows Forms.
        InitializeComponent()

        'Crear una instancia de ordenamiento en columnas y establecer el ListView
        lvwColumnSorter = New ListViewColumnSorter()  ' Create a new instance of the ColumnHeaderSorter class.
        ' TblHijo exists only after InitializeComponent, so the sorter is attached here; every
        ' column click reuses this one instance, which keeps the sort state between clicks.
        Me.TblHijo.ListViewItemSorter = lvwColumnSorter  ' Assign the ColumnHeaderSorter to the ListView.
        'Agregue cualquier inicialización después de la llamada a InitializeComponent().
    End Sub

#Region " Elementos creados por Windows Forms "
    Private Sub BtnGuarDatHijo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDatHijo.Click
        Try
            ' The name is the only field checked before saving; the other fields may be empty.
            If TexNombreHijo.Text = "" Then
                MsgBox("Faltan datos requeridos.", MsgBoxStyle.Critical)
            Else
                Me.Cursor = Cursors.WaitCursor

                Call SubAbrirTblBD("SELECT * FROM SHijos")
                ' The Legajo is the text before the first space found from position 2 of the combo
                ' text. For example, "125     PEREZ JUAN" gives InStr 4, Left "125 " and Val 125;
                ' with no space InStr returns 0, Left gives "" and Val gives 0.
                Call SubAbrirTblBD2("SELECT * FROM SEmpleados WHERE Legajo =" & Val(Microsoft.VisualBasic.Left(Me.CmbEmpleado.Text, InStr(2, Me.CmbEmpleado.Text, " "))))
                Call SubAbrirTblBD3("SELECT * FROM Empresa")


                ' Both lookups must return at least one row: Rows(0) on an empty result throws,
                ' and the Catch shows the message before any row is added.
                Dim ColEmpleador As DataRow = TTbl2.Rows(0)
                Dim NewRowX As DataRow = TTbl.NewRow
                Dim ColEmpre As DataRow = TTbl3.Rows(0)
                NewRowX("Empleador") = ColEmpre.Item("Empleador").ToString
                NewRowX("Legajo") = Val(Microsoft.VisualBasic.Left(Me.CmbEmpleado.Text, InStr(2, Me.CmbEmpleado.Text, " "))) 'MIDS DEVUELVE LA CANTIDAD DE CARACTERES PEDIDOS DESDE EL PRIMER NUMERO DADO, NO TIENE CANTIDAD DESDE UN ESPACIO ES NECESARIO INDICAR LA CANTIDAD EXACTA O USAR LEFT QUE BUSCA DESDE LA IZQUIEDA(CANTIDAD Y USAR INSTR PARA DETECTAR ESPACIO EN BLANCO).
                NewRowX("ApellidoNombreHijo") = TexNombreHijo.Text
                ' The first checked radio, in the order 0 to 3, names the document type; with none
                ' checked DocumentoHijo is left unset.
                If OpnHijo0.Checked Then
                    NewRowX("DocumentoHijo") = OpnHijo0.Text
                Else
                    If OpnHijo1.Checked Then
                        NewRowX("DocumentoHijo") = OpnHijo1.Text
                    Else
                        If OpnHijo2.Checked Then
                            NewRowX("DocumentoHijo") = OpnHijo2.Text
                        Else
                            If OpnHijo3.Checked Then
                                NewRowX("DocumentoHijo") = OpnHijo3.Text
                            End If
                        End If
                    End If
                End If
                NewRowX("NumeroHijo") = TexNumeroHijo.Text
                ' An empty birth date leaves the column unassigned instead of writing an empty
                ' string into it.
                If TexNacimientoHijo.Text <> "" Then NewRowX("NacimientoHijo") = TexNacimientoHijo.Text
                NewRowX("ObservacionHijo") = TexObservacionHijo.Text
                TTbl.Rows.Add(NewRowX)
                ' AcceptChanges after the update marks the new row unchanged, so a later update on
                ' TTbl doesn't send it again.
                BDTbl.Update(TTbl)
                TTbl.AcceptChanges()
                With TblHijo
                    ' Cantidad + 1 equals the item count before the add, which is the index of the
                    ' appended item; the subitems follow the column order Tipo, Documento,
                    ' Nacimiento, Observaciones set in Load.
                    Dim Cantidad As Integer = .Items.Count - 1
                    .Items.Add(TexNombreHijo.Text, Cantidad)
                    If OpnHijo0.Checked Then
                        .Items(Cantidad + 1).SubItems.Add(OpnHijo0.Text)
                    Else
                        If OpnHijo1.Checked Then
                            .Items(Cantidad + 1).SubItems.Add(OpnHijo1.Text)
                        Else
                            If OpnHijo2.Checked Then
                                .Items(Cantidad + 1).SubItems.Add(OpnHijo2.Text)
                            Else
                                If OpnHijo3.Checked Then
                                    .Items(Cantidad + 1).SubItems.Add(OpnHijo3.Text)
                                End If
                            End If
                        End If
                    End If
                    .Items(Cantidad + 1).SubItems.Add("" & TexNumeroHijo.Text)
                    .Items(Cantidad + 1).SubItems.Add("" & TexNacimientoHijo.Text)
                    .Items(Cantidad + 1).SubItems.Add("" & TexObservacionHijo.Text)
                End With
                DatosNoGuardados = False

                ' BorrarDatoNuevoRegistro decides whether the boxes are emptied for the next
                ' child; the radio choice is kept either way.
                If BorrarDatoNuevoRegistro Then Call SubLimpiarTex()
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub BtnGuarDatHijo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDatHijo.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
    End Sub
    Private Sub CmbEmpleado_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbEmpleado.SelectedIndexChanged
        ' A new employee starts with an empty list and a clear flag, because the rows shown
        ' belonged to the previous one.
        DatosNoGuardados = False
        TblHijo.Items.Clear()
    End Sub
    Private Sub NHijo_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Try
            ' Runs each time the form gains focus, so size, position, combo contents and radio
            ' labels are reset on every return.
            Me.Height = 450
            Me.Width = 749
            Me.Top = 15
            Me.Left = 30

            Call SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")
            Call SubAbrirTblBD2("SELECT * FROM Documentacion")
            Dim TextoComboBox As String
            ' Documentacion must have at least four rows; fewer makes Rows(n) throw, and the Catch
            ' shows the message with the remaining steps undone.
            Dim ColDocumentos As DataRow = TTbl2.Rows(0)
            OpnHijo0.Text = ColDocumentos.Item("NombreDocumento").ToString
            Dim ColDocumentos1 As DataRow = TTbl2.Rows(1)
            OpnHijo1.Text = ColDocumentos1.Item("NombreDocumento").ToString
            Dim ColDocumentos2 As DataRow = TTbl2.Rows(2)
            OpnHijo2.Text = ColDocumentos2.Item("NombreDocumento").ToString
            Dim ColDocumentos3 As DataRow = TTbl2.Rows(3)
            OpnHijo3.Text = ColDocumentos3.Item("NombreDocumento").ToString
            TextoComboBox = Me.CmbEmpleado.Text 'Para guardar lo que se ha tipeado o lo que se ha seleccionado antes de salir del Form para evitar que el último valor que visualizaba la persona no se pierda al volver al Form.
            ' Refilling the combo is no new selection: the handler, which clears the unsaved flag,
            ' stays out until the previous text is back.
            RemoveHandler Me.CmbEmpleado.SelectedIndexChanged, AddressOf CmbEmpleado_SelectedIndexChanged
            Me.CmbEmpleado.Items.Clear()
            For Ciclo = 0 To TTbl.Rows.Count - 1
                Dim Col As DataRow = TTbl.Rows(Ciclo)
                ' Each entry starts with the Legajo followed by five spaces, the format the save
                ' handler parses back to find the employee.
                Me.CmbEmpleado.Items.Add(Col.Item("Legajo").ToString & Space(5) & Col.Item("Apellido").ToString & " " & Col.Item("Nombre").ToString)
            Next
            Me.CmbEmpleado.Text = TextoComboBox
            AddHandler Me.CmbEmpleado.SelectedIndexChanged, AddressOf CmbEmpleado_SelectedIndexChanged
            ' The list is emptied on every activation, so it only lists children saved since the
            ' form last gained focus.
            Me.TblHijo.Items.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub NHijo_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call SubIconGuarDat(Image3)
        DatosNoGuardados = False

        With TblHijo
            .FullRowSelect = True
            With .Columns
                ' Column indexes 0 to 4 follow this order; TblHijo_ColumnClick relies on
                ' Nacimiento being index 3.
                .Add("Nombre", 200, HorizontalAlignment.Left)
                .Add("Tipo", 50, HorizontalAlignment.Left)
                .Add("Documento", 85, HorizontalAlignment.Right)
                .Add("Nacimiento", 85, HorizontalAlignment.Right)
                .Add("Observaciones", 200, HorizontalAlignment.Left)
            End With
        End With
    End Sub
    Private Sub NHijo_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub
    ''' <summary>
    ''' All four radios share this handler, so any change of document type marks the data as
    ''' unsaved.
    ''' </summary>
    Private Sub OpnHijo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnHijo0.CheckedChanged, OpnHijo1.CheckedChanged, OpnHijo2.CheckedChanged, OpnHijo3.CheckedChanged
        DatosNoGuardados = True
    End Sub
    Private Sub TexNacimientoHijo_KeyUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyEventArgs) Handles TexNacimientoHijo.KeyUp
        ' SubCondicionFecha gets the box and the key code after each key release; the flag is set
        ' on every key, navigation keys included.
        Call SubCondicionFecha(TexNacimientoHijo, eventArgs.KeyCode)
        DatosNoGuardados = True
    End Sub
    Private Sub TexNombreHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombreHijo.KeyPress
        Call SubMayuscula(eventArgs)
    End Sub
    Private Sub TexNumeroHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNumeroHijo.KeyPress
        DatosNoGuardados = True
    End Sub
    Private Sub TexObservacionHijo_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexObservacionHijo.KeyPress
        DatosNoGuardados = True
    End Sub
    Private Sub NHijo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Answering Yes cancels the close so the user can press the save button. Answering No, or
        ' having no pending edits, lets the form close and re-enables the menu item at MainMenu
        ' item 2, sub 1, sub 1.
        If DatosNoGuardados AndAlso MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
            e.Cancel = True
        Else
            LanbeRen.MainMenu.MenuItems.Item(2).MenuItems.Item(1).MenuItems.Item(1).Enabled = True
        End If
    End Sub
    Private Sub DiseñoHijo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoHijo.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub
#End Region

#Region " Elementos creados por el programador "
    Private Sub SubLimpiarTex()
        Dim Ctrl As Control
        ' Only TextBox controls directly inside DiseñoHijo are cleared and nested containers
        ' aren't searched; TexNumeroHijo is emptied separately so it is cleared wherever it sits.
        For Each Ctrl In Me.DiseñoHijo.Controls
            If TypeOf Ctrl Is TextBox Then Ctrl.Text = ""
        Next
        TexNumeroHijo.Text = ""
    End Sub
    Private Sub TblHijo_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblHijo.ColumnClick
        Dim ComparadorDato As String 'Almacenamos el tipo de comparador
        If e.Column = 3 Then 'Si la columna apretada es la de nacimiento, comparamos por fecha
            ComparadorDato = "Date"
        Else
            ComparadorDato = "String"
        End If

        ' SubTablaOrdenarDatos receives the shared sorter with the clicked column and comparison
        ' kind; any column other than 3 is compared as text.
        Call SubTablaOrdenarDatos(TblHijo, e, lvwColumnSorter, ComparadorDato) 'LLamamos a nuestro método para Ordener Columnas
    End Sub
#End Region

End Class
