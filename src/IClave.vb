''' <summary>
''' Asks for an access code, typed or entered with the ten digit buttons, and sets the shared
''' ClaveAcceso flag to True only when it matches the value stored in the first configuration row.
''' The form is kept between uses: each showing clears the flag, and closing empties the field and
''' hides the form, so callers read ClaveAcceso after the dialog closes.
''' </summary>
Friend Class IClave
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub BtnAceptar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnAceptar.Click
        Try
            If TexClave.Text = "" Then
                MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
            Dim Fila As DataRow = TConfiguracion.Rows(0)
            ' The stored Clave must equal the typed number squared minus 257, so typing 20 gives
            ' 400 - 257 = 143. A non-numeric entry or an empty Configuracion table throws and is
            ' caught below.
            If Fila.Item("Clave").ToString = (CDbl(TexClave.Text) ^ 2) - 257 Then
                ClaveAcceso = True
            Else
                MessageBox.Show("La ""clave de acceso"" no es correcta.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' The dialog closes whether or not the code matched, and after a wrong code
            ' ClaveAcceso stays False.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnCancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnCancelar.Click
        ' A button captioned "&Salir" ends the whole application, while any other caption only
        ' closes this dialog.
        If BtnCancelar.Text = "&Salir" Then
            End
        Else
            Me.Close()
        End If
    End Sub

    Private Sub IClave_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        TexClave.Text = ""
        Me.Visible = False
        ' Se cierra sin cancelar: un diálogo modal no se elimina al cerrarse, y solo así Mono vuelve a
        ' habilitar las demás ventanas (ocultarlo las deja deshabilitadas).
    End Sub

    ' frmIClave se conserva entre usos: cada vez que se muestra empieza sin acceso.
    Private Sub IClave_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Visible Then ClaveAcceso = False
    End Sub

    Private Sub IClave_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ClaveAcceso = False
        SubIconGuarDat(Me.Image2)
        SubIconSalir(Me.Image3)
        Me.Show()
        TexClave.Focus()
    End Sub


    Private Sub TexClave_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexClave.KeyPress
        SubCondicionClave(eventArgs.KeyChar)
    End Sub

    Private Sub BtnNumero0_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnNumero0.Click, BtnNumero1.Click, BtnNumero2.Click, BtnNumero3.Click, BtnNumero4.Click, BtnNumero5.Click, BtnNumero6.Click, BtnNumero7.Click, BtnNumero8.Click, BtnNumero9.Click
        If Me.TexClave.Text.Length < 4 Then
            ' A button's ToString ends with its text, so its last character is the digit. The
            ' four-digit limit applies only to these buttons.
            Me.TexClave.Text = Me.TexClave.Text & sender.ToString.Substring(sender.ToString.Length - 1)
        End If
    End Sub

End Class
