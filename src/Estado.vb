''' <summary>
''' Form whose cancel button shows a cancelling message, sets the shared Variable.Cancelar flag,
''' then closes itself.
''' </summary>
Friend Class Estado
	Inherits System.Windows.Forms.Form
	
	Private Sub BtnCancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancelar.Click
		
		Me.EqtEstado.Text = "Cancelando.."
		Variable.Cancelar = True
		
		Me.Close()
		
	End Sub
End Class
