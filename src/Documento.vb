''' <summary>
''' Shows eight document names kept in the Documentacion table and saves edits back to it. Both Load
''' and the save button call Operacion.SubAbrirTblBD first and then work on TTbl as that call leaves
''' it. Rows 0 to 7 are matched by position to TexDocumento1 through TexDocumento8, and saving
''' pushes the changes through BDTbl. Status bar hints follow the mouse, and closing re-enables a
''' main menu entry.
''' </summary>
Friend Class Documento

    Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
        Try
            ' The table is reopened before writing, so the edits go into freshly fetched rows;
            ' with fewer than eight rows the indexer throws and the catch reports it.
            Operacion.SubAbrirTblBD("SELECT * FROM Documentacion")
            TTbl.Rows(0).Item("NombreDocumento") = TexDocumento1.Text
            TTbl.Rows(1).Item("NombreDocumento") = TexDocumento2.Text
            TTbl.Rows(2).Item("NombreDocumento") = TexDocumento3.Text
            TTbl.Rows(3).Item("NombreDocumento") = TexDocumento4.Text
            TTbl.Rows(4).Item("NombreDocumento") = TexDocumento5.Text
            TTbl.Rows(5).Item("NombreDocumento") = TexDocumento6.Text
            TTbl.Rows(6).Item("NombreDocumento") = TexDocumento7.Text
            TTbl.Rows(7).Item("NombreDocumento") = TexDocumento8.Text
            ' Update writes the modified rows through BDTbl, and AcceptChanges then marks them
            ' unchanged in TTbl.
            BDTbl.Update(TTbl)
            TTbl.AcceptChanges()
        Catch myException As Exception
            ' If Update fails, AcceptChanges is skipped, so the edited rows stay modified in TTbl.
            MessageBox.Show(myException.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para  guardar los cambios realizados"
    End Sub

    Private Sub Documento_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Indexes are zero-based, so 2 and 7 pick the third menu and its eighth entry.
        LanbeRen.MainMenu.MenuItems(2).MenuItems(7).Enabled = True
    End Sub

    Private Sub Documento_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Try
            Icono.SubIconGuarDat(Image7)
            Me.Height = 300
            Me.Width = 616
            Operacion.SubAbrirTblBD("SELECT * FROM Documentacion")
            ' ToString turns a DBNull name into an empty string, so a blank row shows an empty
            ' box.
            TexDocumento1.Text = TTbl.Rows(0).Item("NombreDocumento").ToString
            TexDocumento2.Text = TTbl.Rows(1).Item("NombreDocumento").ToString
            TexDocumento3.Text = TTbl.Rows(2).Item("NombreDocumento").ToString
            TexDocumento4.Text = TTbl.Rows(3).Item("NombreDocumento").ToString
            TexDocumento5.Text = TTbl.Rows(4).Item("NombreDocumento").ToString
            TexDocumento6.Text = TTbl.Rows(5).Item("NombreDocumento").ToString
            TexDocumento7.Text = TTbl.Rows(6).Item("NombreDocumento").ToString
            TexDocumento8.Text = TTbl.Rows(7).Item("NombreDocumento").ToString
        Catch myException As Exception
            MessageBox.Show(myException.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Documento_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        ' Clears the save hint once the pointer leaves the button for the form.
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

    Private Sub DisEmpleador_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisEmpleador.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

End Class
