''' <summary>
''' Lists the children recorded for one employee and shows the chosen child's data in text boxes.
''' Each activation reloads the employee combo from SEmpleados and empties the list. Picking an
''' employee reads the number at the start of the combo text, queries SHijos with it and fills
''' TblHijo; picking a row copies its cells into the text boxes. CambioInterno is set while the form
''' rewrites the combo itself, so the selection handler runs no query then. Column clicks sort
''' through the single ListViewColumnSorter attached in the constructor.
''' </summary>
Friend Class CHijos
	Inherits System.Windows.Forms.Form
	Private CambioInterno As Boolean
	Dim lvwColumnSorter As ListViewColumnSorter
	Public Sub New()
        ' Llamado necesario por el Diseñador de Windows Forms.
        InitializeComponent()

        ' Inicializar ListView
        lvwColumnSorter = New ListViewColumnSorter()
        Me.TblHijo.ListViewItemSorter = lvwColumnSorter

    End Sub
    Private Sub CmbEmpleado_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbEmpleado.SelectedIndexChanged
        Try
            If CambioInterno = False Then
                Cursor = Cursors.WaitCursor

				' The number is what precedes the first space searched from position 2, so "123
				' Perez Juan" gives Left(…, 4) = "123 " and Val yields 123; with no space InStr
				' returns 0, Left returns "" and Val gives 0.
				Call SubAbrirTblBD("SELECT * FROM SHijos WHERE Legajo = " & Val(Microsoft.VisualBasic.Left(CmbEmpleado.Text, InStr(2, CmbEmpleado.Text, " "))))
                TblHijo.Items.Clear()
                With TblHijo
				    For Ciclo = 0 To TTbl.Rows.Count - 1
                        With TTbl.Rows(Ciclo)
                            'La columna 0 del item se carga con el string de este modo no hay indexing error
                            Dim ic As Integer = (TblHijo.Items.Count - 1)
                            TblHijo.Items.Add(.Item("ApellidoNombreHijo").ToString, ic)
                            ' Subitems must follow the column order set in Load, because the
                            ' row-selection handler reads them back by index 1 to 4.
                            TblHijo.Items(ic + 1).SubItems.Add("" & .Item("DocumentoHijo").ToString)
                            TblHijo.Items(ic + 1).SubItems.Add("" & .Item("NumeroHijo").ToString)
                            ' An empty birth date is listed empty.
                            TblHijo.Items(ic + 1).SubItems.Add("" & If(.Item("NacimientoHijo").ToString = "", "", FormatDateTime(CDate(.Item("NacimientoHijo").ToString), DateFormat.ShortDate)))
                            TblHijo.Items(ic + 1).SubItems.Add("" & .Item("ObservacionHijo").ToString)
                        End With
                    Next Ciclo

                    ' Rebuilding the list leaves no row selected, so the detail boxes are emptied
                    ' to match.
                    TexNombreHijo.Text = ""
                    TexNacimientoHijo.Text = ""
                    TexNumeroHijo.Text = ""
                    TexTipo.Text = ""
                    TexObservacionHijo.Text = ""

                End With
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            ' The wait cursor is also reset on failure, so a failed query does not leave it
            ' showing.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub CHijos_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Try
            Dim _mnuCombo As String
			Call SubAbrirTblBD("SELECT * FROM SEmpleados ORDER BY Legajo")
			' The current text is kept so the same employee can be shown again after the combo
			' items are rebuilt.
			_mnuCombo = CmbEmpleado.Text
			CmbEmpleado.Items.Clear()
			For Ciclo = 0 To TTbl.Rows.Count - 1
				With TTbl.Rows(Ciclo)
					' This layout, with the number first and then a space, is what the selection
					' handler parses back.
					CmbEmpleado.Items.Add(.Item("Legajo").ToString & Space(5) & .Item("Apellido").ToString & " " & .Item("Nombre").ToString)
				End With
			Next Ciclo

			If _mnuCombo <> "" Then
                ' The flag makes the selection handler skip its query while the text is restored,
                ' and the list is then left empty until the user picks again.
                CambioInterno = True
				CmbEmpleado.Text = _mnuCombo
				SubLimpiarTex()
                TblHijo.Items.Clear()
                CambioInterno = False
            End If
		Catch ex As Exception
			MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
		End Try
	End Sub
    Private Sub CHijos_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main-menu entry reached by indexes 2, 1, 0 when this form closes.
        LanbeRen.MainMenu.MenuItems.Item(2).MenuItems.Item(1).MenuItems.Item(0).Enabled = True
    End Sub
    Private Sub CHijos_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Height = 392
        Me.Width = 755
        With TblHijo
            .FullRowSelect = True
            ' Column 3 holds the birth date, which the column-click handler sorts as a date.
            With .Columns
                .Add("Nombre", 200, HorizontalAlignment.Left)
                .Add("Tipo", 50, HorizontalAlignment.Left)
                .Add("Documento", 85, HorizontalAlignment.Right)
                .Add("Nacimiento", 85, HorizontalAlignment.Right)
                .Add("Observaciones", 200, HorizontalAlignment.Left)
            End With
        End With
	End Sub

	Private Sub CHijos_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
		LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub DiseñoHijo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DiseñoHijo.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub
    ''' <summary>
    ''' Only direct children of DiseñoHijo are visited, so text boxes inside nested containers are
    ''' not cleared.
    ''' </summary>
    Private Sub SubLimpiarTex()
        For Each _cont As Control In DiseñoHijo.Controls
            If TypeOf _cont Is TextBox Then
                _cont.Text = ""
            End If
        Next
    End Sub
    Private Sub TblHijo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblHijo.SelectedIndexChanged
        If TblHijo.SelectedItems.Count > 0 Then
            With TblHijo
                TexNombreHijo.Text = .SelectedItems(0).SubItems(0).Text
                TexNacimientoHijo.Text = .SelectedItems(0).SubItems(3).Text
                TexNumeroHijo.Text = .SelectedItems(0).SubItems(2).Text
                TexTipo.Text = .SelectedItems(0).SubItems(1).Text
                TexObservacionHijo.Text = .SelectedItems(0).SubItems(4).Text
            End With
        End If
    End Sub

    Private Sub TblHijo_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblHijo.ColumnClick
        Dim _TipoOrden As String
        ' Only the birth-date column sorts as dates; every other column, including the numeric
        ' ones, sorts as text.
        If e.Column = 3 Then
            _TipoOrden = "Date"
        Else
            _TipoOrden = "String"
        End If
        ' The sorter passed is the same instance attached to TblHijo in the constructor.
        Call SubTablaOrdenarDatos(TblHijo, e, lvwColumnSorter, _TipoOrden)
    End Sub
End Class
