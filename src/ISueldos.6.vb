' Handles conditional payroll formulas and the Historico flag of the selected employee's stored
' payroll result. A conditional formula is substituted and evaluated only if it contains a
' comparison operator. Cancelar is the shared state: it is set here on a bad formula and checked
' after substitution. Double-clicking TexHistorico flips the flag in the database, and the hover
' handlers set or clear a status-bar hint.
#Region "Imports"
Imports System.Data.OleDb
Imports System.Math
#End Region

Partial Friend Class ISueldos
	Inherits System.Windows.Forms.Form

    Private Sub InterpretacionFormulaCondicional(ByVal Formula As String, ByRef NombreConcepto As String)
        ' One operator is enough, so "a<=b" passes on both "<" and "=".
        If InStr(Formula, "<") <> 0 Or InStr(Formula, ">") <> 0 Or InStr(Formula, "=") <> 0 Then
            SubReemplazoVariableFuncion(Formula, NombreConcepto)
            ' Evaluation is skipped when substitution has set Cancelar, and the result lands in
            ' ResultadoFormulaCondicional.
            If Cancelar = False Then SubCalculoEcuacionCondicional(Formula, ResultadoFormulaCondicional)
        Else
            MessageBox.Show("No tiene ""operadores lógicos"" la expresión condicional, o es nula. Expresión : " & vbCrLf & Formula, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Cancelar = True
        End If
    End Sub

	Private Sub TexHistorico_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexHistorico.DoubleClick
        Try
            Dim ReadTblSueldo As DataRow
            If TexHistorico.Text <> "" Then
                Me.Cursor = Cursors.WaitCursor
                ' Legajo is the text before the first space, so "123 Perez" gives Val("123 ") =
                ' 123, and single quotes in the payroll name are doubled.
                SubAbrirTblBDSueldo("SELECT * FROM Resultado " & _
                                    "WHERE NombreSueldo = '" & ListaSueldo.Text.Replace("'", "''") & "' AND " & _
                                    "Legajo = " & Val(Microsoft.VisualBasic.Left(ListaEmpleado.Text, InStr(ListaEmpleado.Text, " "))))
                ' If no row matches, Rows(0) throws and the Catch below shows the message.
                ReadTblSueldo = TTblSueldo.Rows(0)
                ' The "True"/"False" string is converted back to Boolean for the test.
                If ReadTblSueldo("Historico").ToString Then
                    TexHistorico.Text = "No"
                    ReadTblSueldo("Historico") = False
                Else
                    TexHistorico.Text = "Sí"
                    ReadTblSueldo("Historico") = True
                End If
                ' The database is written first, and the table is then marked unchanged.
                BDTblSueldo.Update(TTblSueldo)
                TTblSueldo.AcceptChanges()
            End If
        Catch exc As Exception
            MessageBox.Show(exc.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

	Private Sub TexHistorico_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles TexHistorico.MouseMove
        ' The hint appears only while the payroll is unconfirmed.
        If ChcConfirmada.Checked = False Then
            Dim S As LanbeRen = LanbeRen
            S.BarraEstado.Panels(0).Text = "Haga doble clic aquí para modificar el valor Histórico"
        End If
	End Sub

	Private Sub DisValor_MouseMove1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DisValor.MouseMove
        Dim S As LanbeRen = LanbeRen
        S.BarraEstado.Panels(0).Text = ""
    End Sub
End Class
