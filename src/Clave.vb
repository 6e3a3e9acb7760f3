''' <summary>
''' Lets the user replace the access key stored in the Configuracion table. Accept requires all
''' three fields to be filled, the old key to match the stored value, and the new key to match its
''' confirmation; it then writes the new value and closes. Each mouse-move handler puts a hint in
''' the main window's status bar, and the form's own handler clears it. Closing the form by any
''' route re-enables the main-menu entry.
''' </summary>
Friend Class Clave
	Inherits System.Windows.Forms.Form
	Private Sub BtnAceptar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnAceptar.Click
		Try
			If TexClaveActual.Text = "" Or TexClaveAnterior.Text = "" Or TexConfirmar.Text = "" Then
				MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
			Else
                Call SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
                With TConfiguracion.Rows(0)
                    ' The stored value is the key squared minus 257, so adding 257 and taking the
                    ' square root gives the key back: a stored -113 gives Sqrt(144) = 12, which
                    ' matches a typed "12". VB converts the text for this numeric comparison, so
                    ' non-numeric text raises an error that the Catch block shows.
                    If Math.Sqrt(CDbl(.Item("Clave").ToString) + 257) = TexClaveAnterior.Text Then
                        If TexClaveActual.Text = TexConfirmar.Text Then
                            ' This applies the same encoding in reverse: typing 12 stores 144 -
                            ' 257 = -113.
                            .Item("Clave") = (TexClaveActual.Text ^ 2) - 257
                            BDConfiguracion.Update(TConfiguracion)
                            ' Update has already written the row, and AcceptChanges then marks it
                            ' unchanged so a later Update does not send it again.
                            TConfiguracion.AcceptChanges()
                            Me.Close()
                        Else
                            'Las nuevas "claves de acceso" no tienen coincidencia.
                            MessageBox.Show("Las nuevas ""claves de acceso"" no tienen coincidencia.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        End If
                    Else
                        'La "clave de acceso" antigua no es correcta.
                        MessageBox.Show("La ""clave de acceso"" antigua no es correcta.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End With
            End If

		Catch ex As Exception
            ' Any failure ends here and leaves the form open, including an empty Configuracion
            ' table or non-numeric input.
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
	End Sub
	
	Private Sub BtnAceptar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnAceptar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para salir de Clave de acceso salvando los cambios"
	End Sub
	
	Private Sub BtnCancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancelar.Click
		Me.Close()
	End Sub
	
	Private Sub BtnCancelar_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnCancelar.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Presione aquí para salir de Clave de acceso sin salvar los cambios"
	End Sub
	
	Private Sub Clave_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' This runs after Accept, Cancel or the window's own close button.
        LanbeRen.MainMenu.MenuItems(2).MenuItems(11).Enabled = True
	End Sub
	
	Private Sub Clave_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call SubIconSalir(Image2)
		
		Call SubIconGuarDat(Image1)
		
		Me.Height = 227
		Me.Width = 399
	End Sub
	
	Private Sub Clave_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
	End Sub
	
	''' <summary>
	''' All three key fields pass each keystroke to the same SubCondicionClave routine.
	''' </summary>
	Private Sub TexClaveActual_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexClaveActual.KeyPress
		With eventArgs
			Call SubCondicionClave(.KeyChar)
		End With
	End Sub
	
	Private Sub TexClaveAnterior_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexClaveAnterior.KeyPress
		With eventArgs
			Call SubCondicionClave(.KeyChar)
		End With
	End Sub
	
	Private Sub TexConfirmar_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexConfirmar.KeyPress
		With eventArgs
			Call SubCondicionClave(.KeyChar)
		End With
	End Sub
End Class
