' Form helpers for the concept list: clearing text boxes, refusing column sorts with a message,
' showing a status-bar hint on hover, and sending double-clicks to the modify button's handler.
Imports System.Data.OleDb

Partial Friend Class ISueldos
    Inherits System.Windows.Forms.Form

    Private Sub SubLimpiarTex()

        Dim control As System.Windows.Forms.Control

        ' Me.Controls holds only direct children, so boxes inside DisValor are missed here and
        ' need the second loop.
        For Each control In Me.Controls
            If TypeOf (control) Is TextBox Then
                control.Text = ""
            End If
        Next

        For Each control In DisValor.Controls
            If TypeOf (control) Is TextBox Then
                control.Text = ""
            End If
        Next

    End Sub
    Private Sub TblConcepto_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles TblConcepto.ColumnClick
        MsgBox("La acción de ""orden de datos"" no se permite en este tipo de datos.", MsgBoxStyle.Information)
    End Sub
    Private Sub TblConcepto_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TblConcepto.MouseMove
        ' Sets the first status-bar panel of the LanbeRen default form instance on every mouse
        ' move.
        My.Forms.LanbeRen.BarraEstado.Panels.Item(0).Text = "Realice doble clic para modificar los datos del concepto seleccionado"
    End Sub
    Private Sub TblConcepto_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TblConcepto.DoubleClick
        ' Passes BtnModificar as sender so the handler behaves like a real button click.
        BtnModificar_Click(BtnModificar, New System.EventArgs)
    End Sub
End Class
