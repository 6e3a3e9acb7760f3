Option Strict Off
Option Explicit On

''' <summary>
''' Compacts the director.mdb and sueldos.mdb Jet databases of companies listed from the Empresas
''' table, and can give one of those databases a new password while compacting it. The button
''' handler walks the list (all items, or only the selected ones) and calls SubCompactar for each
''' index. SubCompactar first calls SubAperturaEmpresas, which fills the form fields (folder
''' fragment, decoded current passwords, main-company flags) that the later steps read. Each
''' database is compacted into a temporary "c" copy. The original is then renamed to a "2" backup,
''' and the copy takes the original name.
''' </summary>
Friend Class CompactarBD
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each database has three names in the company folder: the live file, the "c" compacted output
    ''' and the "2" backup of the previous live file, which the next run deletes.
    ''' </summary>
    Private Const BaseDirector As String = "director.mdb"
    Private Const BaseDirectorc As String = "directorc.mdb"
    Private Const BaseDirector2 As String = "director2.mdb"
    Private Const BaseSueldo As String = "sueldos.mdb"
    Private Const BaseSueldoc As String = "sueldosc.mdb"
    Private Const BaseSueldo2 As String = "sueldos2.mdb"
    ''' <summary>
    ''' Current passwords decoded from the company row by SubAperturaEmpresas; they open the live
    ''' files, and they also protect the compacted copies when no password change is requested.
    ''' </summary>
    Private ContrasenPrincipalActual As String
    Private ContrasenSueldoActual As String
    ''' <summary>
    ''' Keeps the main password as it was before a change, so the sueldos step can put the shared
    ''' main password back after overwriting it.
    ''' </summary>
    Private ContrasenPrincipalOrig As String = ""
    ''' <summary>
    ''' Set together with NombreEmpresaActivaPrincipal: True only when the company row's Directorio
    ''' is "0".
    ''' </summary>
    Private CambioContrasenBDPrincipal As Boolean
    Private NombreEmpresaActiva As Boolean
    Private NombreEmpresaActivaPrincipal As Boolean
    ''' <summary>
    ''' Fragment placed between RUTA and a file name: "\" for Directorio "0", otherwise "\" &amp;
    ''' Directorio &amp; "\". It is reset for each company before any file is touched.
    ''' </summary>
    Private EmpresaLocal As String = ""

    ''' <summary>
    ''' With the all-companies box checked, every list index is processed; otherwise only selected
    ''' indices are. A failure or password mismatch inside one company ends that call only, and the
    ''' loop goes on to the next index.
    ''' </summary>
    Private Sub BtnCompactar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCompactar.Click
        Cursor = System.Windows.Forms.Cursors.WaitCursor

        Dim CE As Integer

        If ChcEmpresa.Checked = True Then

            For CE = 0 To ListaEmpresa.Items.Count - 1 Step 1

                SubCompactar(CE)

            Next CE

        Else

            For CE = 0 To ListaEmpresa.Items.Count - 1 Step 1

                If ListaEmpresa.GetSelected(CE) = True Then

                    SubCompactar(CE)

                End If

            Next CE

        End If

        ' SubCompactar reports errors through its own handler, so failures inside it don't skip
        ' this reset.
        Cursor = System.Windows.Forms.Cursors.Default

    End Sub


    ''' <summary>
    ''' Compacts both databases of the company at list index ContarLocal. director.mdb receives the
    ''' new password when the password box is checked and OpnBDSueldos is not chosen. sueldos.mdb
    ''' receives it when the box is checked and OpnBDGeneral is not chosen. In every other case the
    ''' database keeps its current password.
    ''' </summary>
    Private Sub SubCompactar(ByRef ContarLocal As Integer)

        'Declarando variables
        Dim JRO As New JRO.JetEngine
        Dim EmpleadorLocal As String = ""
        Dim TablaDatosEmpresas As DataRow
        Dim DirVal As DataRow
        Dim ValoresEmpleado As DataRow

        Try

            ' Must run first, because it sets EmpresaLocal and both current passwords that every
            ' path below uses.
            SubAperturaEmpresas(EmpleadorLocal, ContarLocal)

            'Si hay problema de coincidencia de contraseña
            If ChcContrasen.Checked = True And TexContrasenaNueva.Text <> TexContrasenaNueva2.Text Then

                ' Checked before any file is deleted or renamed, so a mismatch leaves both
                ' databases untouched.
                MessageBox.Show("Las nuevas ""contraseñas"" indicadas son diferentes.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                Exit Sub

            End If

            'BORRAR segunda Director.mdb
            If Dir(RUTA & EmpresaLocal & BaseDirector2) <> "" Then

                ' Rename below raises an error if the target name already exists, so the old
                ' backup has to go first.
                Kill(RUTA & EmpresaLocal & BaseDirector2)

            End If

            'BORRAR copia compactada directorc.mdb
            If Dir(RUTA & EmpresaLocal & BaseDirectorc) <> "" Then

                ' CompactDatabase fails if its destination file already exists, so a leftover copy
                ' from an interrupted run is removed.
                Kill(RUTA & EmpresaLocal & BaseDirectorc)

            End If

            'Compactar BD Director.mdb
            If ChcContrasen.Checked = False Or (ChcContrasen.Checked = True And OpnBDSueldos.Checked = True) Then

                ' Source and destination share the current password; Engine Type=4 writes the copy
                ' in the Jet 4.0 format.
                JRO.CompactDatabase(("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RUTA & EmpresaLocal & BaseDirector & ";Jet OLEDB:Database Password=" & ContrasenPrincipalActual.Trim), ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RUTA & EmpresaLocal & BaseDirectorc & ";Jet OLEDB:Engine Type=4;Jet OLEDB:Database Password=" & ContrasenPrincipalActual.Trim))

                ' The original becomes the backup before the compacted copy takes its name, so one
                ' of the two files always holds the data.
                Rename(RUTA & EmpresaLocal & BaseDirector, RUTA & EmpresaLocal & BaseDirector2)
                Rename(RUTA & EmpresaLocal & BaseDirectorc, RUTA & EmpresaLocal & BaseDirector)

            Else

                ' The typed current password must equal the decoded one. On a mismatch only a
                ' message is shown, and director.mdb is not compacted in this run.
                If ContrasenPrincipalActual.Trim = TexContrasenaActual.Text.Trim Then

                    JRO.CompactDatabase(("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RUTA & EmpresaLocal & BaseDirector & ";Jet OLEDB:Database Password=" & ContrasenPrincipalActual.Trim), ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RUTA & EmpresaLocal & BaseDirectorc & ";Jet OLEDB:Engine Type=4;Jet OLEDB:Database Password=" & TexContrasenaNueva.Text))

                    Rename(RUTA & EmpresaLocal & BaseDirector, RUTA & EmpresaLocal & BaseDirector2)
                    Rename(RUTA & EmpresaLocal & BaseDirectorc, RUTA & EmpresaLocal & BaseDirector)

                    ' For the main company, the old main password is saved before it is replaced.
                    If CambioContrasenBDPrincipal = True Then

                        ContrasenPrincipalOrig = ContrasenPrincipal
                        ContrasenPrincipal = TexContrasenaNueva.Text

                    End If

                    ' Reloads the company row so the new password can be stored in it.
                    SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & ListaEmpresa.Items(ContarLocal).ToString.Replace("'", "''") & "'")

                    TablaDatosEmpresas = TEmpresas.Rows(0)
                    ' Stored encoded: digits n become (n + 25187) * 2, so 100 gives 50574. CLng
                    ' throws on non-numeric text, and the catch below reports that.
                    TablaDatosEmpresas.Item("Valores") = Str((CLng(TexContrasenaNueva.Text.Trim) + 25187) * 2).Trim
                    BDEmpresas.Update(TEmpresas)
                    ' Marks the saved row unchanged, so the next Update on TEmpresas doesn't send
                    ' it again.
                    TEmpresas.AcceptChanges()

                    ' For the main company, the same encoded value also goes into the first row of
                    ' the Valores table.
                    If TablaDatosEmpresas.Item("Directorio").ToString = "0" Then

                        SubAbrirTblBDValores("SELECT * FROM Valores")
                        DirVal = TTValores.Rows(0)
                        DirVal.Item("Valores") = Str((CLng(TexContrasenaNueva.Text.Trim) + 25187) * 2).Trim
                        BDValores.Update(TTValores)
                        TTValores.AcceptChanges()

                    End If

                    ' For the main company, both the main and general passwords take the new
                    ' value. For other companies, the general password is set to whatever
                    ' ContrasenPrincipalOrig holds.
                    If NombreEmpresaActivaPrincipal = True Then

                        ContrasenPrincipal = TexContrasenaNueva.Text
                        ContrasenPrincipalGral = TexContrasenaNueva.Text

                    Else

                        ContrasenPrincipalGral = ContrasenPrincipalOrig
                        ContrasenPrincipal = TexContrasenaNueva.Text

                    End If

                    MessageBox.Show("Se compactó con éxito la BD director.mdb de la empresa " & EmpleadorLocal, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Else

                    MessageBox.Show("La ""contraseña"" actual indicada es diferente.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)

                End If

            End If

            'BORRAR segunda Sueldos.mdb
            If Dir(RUTA & EmpresaLocal & BaseSueldo2) <> "" Then

                ' The same cleanup, compaction and swap sequence as for director.mdb, applied to
                ' sueldos.mdb.
                Kill(RUTA & EmpresaLocal & BaseSueldo2)

            End If

            'BORRAR copia compactada sueldosc.mdb
            If Dir(RUTA & EmpresaLocal & BaseSueldoc) <> "" Then

                Kill(RUTA & EmpresaLocal & BaseSueldoc)

            End If

            'Compactar BD Sueldos.mdb
            If ChcContrasen.Checked = False Or (ChcContrasen.Checked = True And OpnBDGeneral.Checked = True) Then

                JRO.CompactDatabase(("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RUTA & EmpresaLocal & BaseSueldo & ";Jet OLEDB:Database Password=" & ContrasenSueldoActual.Trim), ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RUTA & EmpresaLocal & BaseSueldoc & ";Jet OLEDB:Engine Type=4;Jet OLEDB:Database Password=" & ContrasenSueldoActual.Trim))

                Rename(RUTA & EmpresaLocal & BaseSueldo, RUTA & EmpresaLocal & BaseSueldo2)
                Rename(RUTA & EmpresaLocal & BaseSueldoc, RUTA & EmpresaLocal & BaseSueldo)

            Else

                ' The typed current password is compared with the decoded sueldos password this
                ' time.
                If ContrasenSueldoActual.Trim = TexContrasenaActual.Text.Trim Then

                    JRO.CompactDatabase(("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RUTA & EmpresaLocal & BaseSueldo & ";Jet OLEDB:Database Password=" & ContrasenSueldoActual.Trim), ("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & RUTA & EmpresaLocal & BaseSueldoc & ";Jet OLEDB:Engine Type=4;Jet OLEDB:Database Password=" & TexContrasenaNueva.Text))

                    Rename(RUTA & EmpresaLocal & BaseSueldo, RUTA & EmpresaLocal & BaseSueldo2)
                    Rename(RUTA & EmpresaLocal & BaseSueldoc, RUTA & EmpresaLocal & BaseSueldo)

                    If CambioContrasenBDPrincipal = True Then

                        ContrasenPrincipalOrig = ContrasenPrincipal
                        ContrasenPrincipal = TexContrasenaNueva.Text.Trim

                    End If

                    SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & ListaEmpresa.Items(ContarLocal).ToString.Replace("'", "''") & "'")

                    ValoresEmpleado = TEmpresas.Rows(0)
                    ' Uses the same encoding as the main value, written to the ValoresEmpleado
                    ' column.
                    ValoresEmpleado.Item("ValoresEmpleado") = Str((CLng(TexContrasenaNueva.Text.Trim) + 25187) * 2)
                    BDEmpresas.Update(TEmpresas)
                    TEmpresas.AcceptChanges()

                    ' For the main company, the sueldos password is updated, and the main
                    ' passwords return to ContrasenPrincipalOrig, which undoes the overwrite made
                    ' a few steps above.
                    If NombreEmpresaActivaPrincipal = True Then

                        ContrasenSueldo = TexContrasenaNueva.Text
                        ContrasenPrincipal = ContrasenPrincipalOrig
                        ContrasenPrincipalGral = ContrasenPrincipalOrig

                    End If

                Else

                    MessageBox.Show("La ""contraseña"" actual indicada es diferente.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)

                End If

            End If

            MessageBox.Show("Se compactó con éxito la BD sueldos.mdb de la empresa " & EmpleadorLocal, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch err As Exception

            ' Any failure (no matching row, file in use, bad number) ends this company's work
            ' here. Deletions and renames already done stay as they are.
            MessageBox.Show(err.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)

        End Try

    End Sub


    ''' <summary>
    ''' Finds the company row by its Empleador name, doubling apostrophes so the name fits inside
    ''' the quoted SQL literal, and sets the fields SubCompactar depends on.
    ''' </summary>
    Private Sub SubAperturaEmpresas(ByRef EmpleadorLocal As String, ByRef ContarLocal As Integer)

        Try
            Dim TEmp As DataRow

            'Abre la empresa seleccionada, en tabla Empresas
            SubAbrirEmpresasGral("SELECT * FROM Empresas WHERE Empleador = '" & ListaEmpresa.Items(ContarLocal).ToString.Replace("'", "''") & "'")

            TEmp = TEmpresas.Rows(0)
            EmpleadorLocal = TEmp.Item("Empleador").ToString

            ' Reverses the stored encoding by halving and subtracting 25187, so 50574 gives 100;
            ' Trim drops the leading space that Str adds.
            ContrasenPrincipalActual = Str(CInt(TEmp.Item("Valores").ToString) / 2 - 25187).Trim
            ContrasenSueldoActual = Str(CInt(TEmp.Item("ValoresEmpleado").ToString) / 2 - 25187).Trim

            ' Directorio "0" puts the files directly under RUTA and makes this the main company.
            ' Any other value names a subfolder.
            If TEmp.Item("Directorio").ToString = "0" Then

                EmpresaLocal = "\"
                CambioContrasenBDPrincipal = True
                NombreEmpresaActivaPrincipal = True

            Else

                EmpresaLocal = "\" & TEmp.Item("Directorio").ToString & "\"
                CambioContrasenBDPrincipal = False
                NombreEmpresaActivaPrincipal = False

            End If


        Catch err As Exception

            ' Rethrows so the caller's handler shows the message and skips that company's
            ' compaction.
            Throw

        End Try

    End Sub


    ''' <summary>
    ''' With all companies chosen, the list is ignored and the button is enabled. Unchecking calls
    ''' the list handler directly to reapply the selection rules.
    ''' </summary>
    Private Sub ChcEmpresa_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcEmpresa.CheckStateChanged

        If ChcEmpresa.Checked = True Then

            ListaEmpresa.Enabled = False
            BtnCompactar.Enabled = True

        Else

            ListaEmpresa.Enabled = True
            ListaEmpresa_SelectedIndexChanged(Me.ListaEmpresa, New System.EventArgs())

        End If

    End Sub


    ''' <summary>
    ''' Adds every Empresas row's Empleador name to the list; SubCompactar later uses that name to
    ''' find the row again.
    ''' </summary>
    Private Sub CompactarBD_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        Dim TablaDatosEmpresasGral As DataRow

        Try

            SubAbrirEmpresasGral("SELECT * FROM Empresas")

            'Cargar las bases de datos de empresas en la lista
            For Ciclo = 0 To TEmpresas.Rows.Count - 1 Step 1

                TablaDatosEmpresasGral = TEmpresas.Rows(Ciclo)

                ListaEmpresa.Items.Add(TablaDatosEmpresasGral.Item("Empleador").ToString)

            Next Ciclo


        Catch err As Exception

            MessageBox.Show(err.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Stop)

        End Try

    End Sub


    Private Sub CompactarBD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Re-enables an item of the main form's menu once this form closes.
        My.Forms.LanbeRen.MainMenu.MenuItems(2).MenuItems(12).Enabled = True

    End Sub


    Private Sub CompactarBD_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Fixed window size in pixels.
        Me.Width = 430
        Me.Height = 546

    End Sub


    Private Sub ListaEmpresa_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaEmpresa.SelectedIndexChanged

        ' SelectedIndex is -1 when nothing is selected.
        If ListaEmpresa.SelectedIndex <> -1 Then

            BtnCompactar.Enabled = True

            If ListaEmpresa.SelectedItems.Count = 1 Then

                ChcContrasen.Enabled = True

            Else

                ' A multiple selection unchecks and disables the password box, so one new password
                ' can't be applied to several selected companies.
                ChcContrasen.Checked = False
                ChcContrasen.Enabled = False

            End If

        Else

            ' With nothing selected, every compaction and password control is disabled.
            BtnCompactar.Enabled = False
            ChcContrasen.Enabled = False
            TexContrasenaActual.Enabled = False
            TexContrasenaNueva.Enabled = False
            TexContrasenaNueva2.Enabled = False
            OpnBDGeneral.Enabled = False
            OpnBDSueldos.Enabled = False

        End If

    End Sub


    Private Sub TextContrasenaActual_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TexContrasenaActual.KeyPress
        ' The same helper filters keystrokes in all three password boxes.
        SubCondicionNumeroEntero(TexContrasenaActual, e.KeyChar)
    End Sub
    
    
    Private Sub TextContrasenaNueva_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TexContrasenaNueva.KeyPress
        SubCondicionNumeroEntero(TexContrasenaNueva, e.KeyChar)
    End Sub


    Private Sub TextContrasenaNueva2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TexContrasenaNueva2.KeyPress
        SubCondicionNumeroEntero(TexContrasenaNueva2, e.KeyChar)
    End Sub


    ''' <summary>
    ''' Shared by both option buttons. Switching the target database clears the three password
    ''' boxes, so text typed for one database isn't applied to the other.
    ''' </summary>
    Private Sub OpnBDGeneral_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpnBDGeneral.CheckedChanged, OpnBDSueldos.CheckedChanged

        TexContrasenaActual.Text = ""
        TexContrasenaNueva.Text = ""
        TexContrasenaNueva2.Text = ""

        If OpnBDGeneral.Checked = True Or OpnBDSueldos.Checked = True Then

            TexContrasenaActual.Enabled = True
            TexContrasenaNueva.Enabled = True
            TexContrasenaNueva2.Enabled = True

        End If

    End Sub


    Private Sub ChcContraseña_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChcContrasen.CheckedChanged

        ' The option buttons can be used only while the password box is checked.
        If ChcContrasen.Checked = True Then

            OpnBDGeneral.Enabled = True
            OpnBDSueldos.Enabled = True

        Else

            OpnBDGeneral.Enabled = False
            OpnBDSueldos.Enabled = False

        End If

    End Sub

End Class
