''' <summary>
''' Dialog telling the user the software will start in "estado Demo": on load it puts CmtExpiro
''' before that message, clicking the email label opens a mailto link, and the accept button closes
''' it.
''' </summary>
Public Class Mensaje
    
    Private Sub Mensaje_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SubIconGenerico(Me.Image3, "LanbeRen400")

        EqtMensaje.Text = CmtExpiro & ". El software se iniciará en ""estado Demo"". Para poder seguir usando LanbeRen en ""estado Profesional"" debe contactarse a:"
    End Sub

    Private Sub BtnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAceptar.Click
        Me.Close()
    End Sub

    Private Sub VnlEmailTelteRix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VnlEmailTelteRix.Click
        Try
            ' Any failure to launch the mailto handler shows an error box instead of escaping the
            ' click handler.
            System.Diagnostics.Process.Start("mailto:" & VnlEmailTelteRix.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
