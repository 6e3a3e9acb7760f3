Option Strict Off
Option Explicit On 
''' <summary>
''' Modal information window that fills its labels at load time and opens mail or web links through
''' the shell when they are clicked.
''' </summary>
Friend Class Version
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only dismisses the window; nothing is saved or returned to the caller.
    ''' </summary>
    Private Sub aceptar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles aceptar.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' All label text is assigned here, so it replaces whatever the designer set.
    ''' </summary>
    Private Sub version_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Company and product names come from the assembly's attributes, so they follow the
        ' project settings rather than literals in this form.
        EqtEmpresa.Text = Application.CompanyName
        EqtPrograma.Text = Application.ProductName

        ' Evaluacion and EstadoPrograma are read from outside this class; when the flag is True, a
        ' trial-mode suffix is appended.
        If Evaluacion = True Then
            ' Chr(34) is a double quote, so the state appears quoted, for example "X" modo prueba.
            EqtEstado.Text = "Estado actual del software LanbeRen 2010 : " & Chr(34) & EstadoPrograma & Chr(34) & " modo prueba"
        Else
            EqtEstado.Text = "Estado actual del software LanbeRen 2010 : " & Chr(34) & EstadoPrograma & Chr(34)
        End If

        EqtCopy.Text = "Copyright 2010 TelteRix®"

        EqtVersion.Text = " Versión " & Application.ProductVersion & " - Modificación a medida: No"

        EqtNombre.Text = "Ing. Martín Gómez"
        VnlEmailTelteRix.Text = "info@empresa.example"
        VnlEmailPropio.Text = "mgomez@correo.example"
        EqtLeyendaMSN.Text = "Skype (opcional):"
        VnlURL.Text = "http://www.empresa.example"
        VnlURLVentaTec.Text = "Sistema VentaTec de Gestión"
        EqtDerecho.Text = "Reservados todos los derechos"
        EqtLugar.Text = "Buenos Aires - Argentina"
    End Sub

    Private Sub VnlEmailPropio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VnlEmailPropio.LinkClicked
        Try
            ' Starting a mailto: URI hands it to the system's default mail handler; if none is
            ' registered, the exception is shown instead of crashing the form.
            Process.Start("mailto:" & VnlEmailPropio.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub VnlEmailTelteRix_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VnlEmailTelteRix.LinkClicked
        Try
            Process.Start("mailto:" & VnlEmailTelteRix.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub VnlURLVentaTec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VnlURLVentaTec.LinkClicked
        Try
            Process.Start("http://www.empresa.example/lanberen.htm")
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub VnlURL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles VnlURL.LinkClicked
        Try
            ' The label text is passed as the URL, so it must stay a valid web address.
            Process.Start(VnlURL.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
