Imports System.Data.OleDb
Imports System.Net.Mail
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.IO
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Drawing.Printing
Imports System.Reflection

Partial Module Operacion
    ''' <summary>
    ''' Helper routines for a Windows Forms payroll application: list sorting, an 11-digit CUIT/CUIL
    ''' check-digit test, an online update check, a trial/registration state check, conversion of
    ''' comma-decimal numbers to dot-decimal, and keystroke filters for text boxes. The update check
    ''' runs FnRetHTML, then SubActualizacionSoftware, then prompts the user, and finally stamps
    ''' FechaActualizacion in the Configuracion table. The state check runs SubFechaRegistro, which
    ''' creates the stored start-date file if it is missing, before FnDiasPrueba reads that file. It
    ''' then ends in SubRegistro, which sets EstadoPrograma and the visibility of two frmMaestro
    ''' controls. The routines share global flags such as ActualizacionVersionSi,
    ''' ActualizacionSoftwareSi, ActualizacionDeshabilitado, Evaluacion and BloqueoTbl.
    ''' </summary>
    Private ExpresionAccessOriginal As String

    Function FnRetHTML(ByVal Url As String) As String
        ' Issues a plain request and returns the whole response body as one string; network or
        ' HTTP errors are not caught here and propagate to the caller.
        Dim wRequest As WebRequest = System.Net.WebRequest.Create(Url)
        Using wResponse As WebResponse = wRequest.GetResponse()
            Return New StreamReader(wResponse.GetResponseStream()).ReadToEnd()
        End Using
    End Function

    ''' <summary>
    ''' Clicking the same column flips the direction, and clicking a new column starts it ascending.
    ''' TipoVariable is handed to the sorter as its DataType before the ListView re-sorts.
    ''' </summary>
    Sub SubTablaOrdenarDatos(ByRef ControlList As ListView, ByRef e As ColumnClickEventArgs, ByRef lvwColumnSorter As ListViewColumnSorter, ByVal TipoVariable As String)
        Try
            ' Determine whether the clicked column is already the column that is 
            ' being sorted.
            If (e.Column = lvwColumnSorter.SortColumn) Then
                ' Reverse the current sort direction for this column.
                If (lvwColumnSorter.Order = Windows.Forms.SortOrder.Ascending) Then
                    lvwColumnSorter.Order = Windows.Forms.SortOrder.Descending
                Else
                    lvwColumnSorter.Order = Windows.Forms.SortOrder.Ascending
                End If
            Else
                ' Set the column number that is to be sorted; default to ascending.
                lvwColumnSorter.SortColumn = e.Column
                lvwColumnSorter.Order = Windows.Forms.SortOrder.Ascending
            End If

            ' Perform the sort with these new sort options.

            lvwColumnSorter.DataType = TipoVariable
            ControlList.Sort()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Sub SubCUITValido(ByVal Numero As String)
        Dim Acumulado As Integer, Valida As Boolean = False, Correcto As Double

        ' Only dashes are stripped, so "20-12345678-6" becomes "20123456786"; spaces or other
        ' separators make the value fail the length or numeric test.
        Numero = Numero.Replace("-", "")

        If IsNumeric(Numero) Then
            If Numero.Length = 11 Then
                Acumulado = 0
                ' Each of the 11 digits is multiplied by the weights 5,4,3,2,7,6,5,4,3,2,1, with
                ' the last digit at weight 1. For 20123456786 the first ten give 148, plus 6 makes
                ' 154.
                Acumulado += CInt(Numero.Substring(0, 1)) * 5
                Acumulado += CInt(Numero.Substring(1, 1)) * 4
                Acumulado += CInt(Numero.Substring(2, 1)) * 3
                Acumulado += CInt(Numero.Substring(3, 1)) * 2
                Acumulado += CInt(Numero.Substring(4, 1)) * 7
                Acumulado += CInt(Numero.Substring(5, 1)) * 6
                Acumulado += CInt(Numero.Substring(6, 1)) * 5
                Acumulado += CInt(Numero.Substring(7, 1)) * 4
                Acumulado += CInt(Numero.Substring(8, 1)) * 3
                Acumulado += CInt(Numero.Substring(9, 1)) * 2
                Acumulado += CInt(Numero.Substring(10, 1)) * 1

                ' Division is done in Double, and the value is an integer only when the sum is a
                ' multiple of 11. For example 154/11 = 14 is accepted, while 148/11 is rejected.
                Correcto = Acumulado / 11

                If Math.Round(Correcto, 0) = Correcto Then
                    MessageBox.Show("El C.U.I.L/C.U.I.T es correcto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Valida = True
                End If
            End If
        End If

        ' Any failure path, whether not numeric, not 11 digits, or a sum not divisible by 11,
        ' reaches this single rejection message.
        If Valida = False Then MessageBox.Show("El C.U.I.L/C.U.I.T no es correcto.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    ''' <summary>
    ''' Results come back through the ByRef flags, which are only ever set to True here, so the
    ''' caller must start them at False. Each comparison runs only when its global Si flag is on.
    ''' </summary>
    Private Sub SubActualizacionSoftware(ByVal DatoSoftware As String, ByRef ActualizacionSoftware As Boolean, ByRef ActualizacionVersion As Boolean)
        If ActualizacionVersionSi Then
            ' Compares the installed version's text before the first dot found from index 3 (e.g.
            ' "2010" in "2010.105.0.0") with the remote text from offset 16 up to the first dot
            ' found from offset 18.
            If Val(Application.ProductVersion.Substring(0, Application.ProductVersion.IndexOf(".", 3))) < Val(DatoSoftware.Substring(16, DatoSoftware.IndexOf(".", 18) - 16)) Then ActualizacionVersion = True
        End If

        If ActualizacionSoftwareSi Then
            ' Compares the three characters after that same dot on each side, parsed with Val, so
            ' "105" against "107" reports a software update.
            If (Val(Application.ProductVersion.Substring(Application.ProductVersion.IndexOf(".", 3) + 1, 3)) < Val(DatoSoftware.Substring(DatoSoftware.IndexOf(".", 18) + 1, 3))) Then ActualizacionSoftware = True
        End If
    End Sub

    Sub SubVerificarActualizacion(Optional ByVal Config As Boolean = False)
        Dim ActualizacionSoftware As Boolean = False, ActualizacionVersion As Boolean = False
        Try
            Dim Contenido As String
            Dim DatoSoftware As String


            ' Any download or parsing failure, including a missing marker that makes IndexOf
            ' return -1, jumps to the Catch. That Catch reports the problem only when Config is
            ' True, i.e. when the user asked explicitly.
            Contenido = FnRetHTML("http://www.telterix.example/versionsoftwareactual.txt")
            ' Takes the slice that starts at the marker and ends at the first ";" found at or
            ' after index 75 of the whole content.
            DatoSoftware = Contenido.Substring(Contenido.IndexOf("ST2010VB2010EXP"), Contenido.IndexOf(";", 75) - Contenido.IndexOf("ST2010VB2010EXP"))
            SubActualizacionSoftware(DatoSoftware, ActualizacionSoftware, ActualizacionVersion)

            ' When both kinds of update exist and both checks are enabled, one combined prompt
            ' replaces the two separate notices below.
            If (ActualizacionVersionSi And ActualizacionSoftwareSi And (ActualizacionVersion And ActualizacionSoftware)) Then
                If MessageBox.Show("En la actualidad se encuentran disponibles actualizaciones de software y versión de LanbeRen 2010." & vbCrLf & vbCrLf & _
                    "¿Desea consultar las actualizaciones disponibles en http://www.telterix.example?" & vbCrLf & vbCrLf & vbCrLf & "Puede deshabilitar la notificación automática de nuevas actualizaciones de versión y/o software de LanbeRen 2010 en ""Configuración general"".", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                    System.Diagnostics.Process.Start("http://www.telterix.example/lanberenactualizacion.htm")
                End If
            Else

                ' Version and software notices are independent here, so one, both or neither may
                ' appear. The "none available" messages are shown only when Config is True.
                If ActualizacionVersion And ActualizacionVersionSi Then
                    If Not ActualizacionDeshabilitado Then
                        If not ActualizacionDeshabilitado Then
                            MsgBox("En la actualidad se encuentra disponible al menos una actualización de versión de LanbeRen a menor valor económico, si adquirió una versión anterior de LanbeRen 2010." & vbCrLf & vbCrLf & "Puede deshabilitar la notificación automática de nuevas actualizaciones de versión y/o software de LanbeRen 2010 en ""Configuración general"".", MsgBoxStyle.Information, "TelteRix LanbeRen 2010")
                        else
                            MsgBox("En la actualidad se encuentra disponible al menos una actualización de versión de LanbeRen a menor valor económico, si adquirió una versión anterior de LanbeRen 2010.", MsgBoxStyle.Information, "TelteRix LanbeRen 2010")
                        end if
                    Else
                        MsgBox("En la actualidad se encuentra disponible al menos una actualización de versión de LanbeRen a menor valor económico, si adquirió una versión anterior de LanbeRen 2010.", MsgBoxStyle.Information, "TelteRix LanbeRen 2010")
                    End If
                ElseIf Config And ActualizacionVersionSi Then
                    MsgBox("En la actualidad no hay disponibles actualizaciones de versión de LanbeRen 2010.", MsgBoxStyle.Information, "TelteRix LanbeRen 2010")
                End If

                If ActualizacionSoftware And ActualizacionSoftwareSi Then
                    If Not ActualizacionDeshabilitado Then
                        If MessageBox.Show("En la actualidad se encuentra disponible al menos una actualización de software de LanbeRen 2010." & vbCrLf & vbCrLf & "¿Desea consultar las actualizaciones disponibles en http://www.telterix.example?" & vbCrLf & vbCrLf & vbCrLf _
                       & "Puede deshabilitar la notificación automática de nuevas actualizaciones de versión y/o software de LanbeRen 2010 en ""Configuración general"".", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                            System.Diagnostics.Process.Start("http://www.telterix.example/lanberenactualizacion.htm")
                        End If
                    Else
                        If MessageBox.Show("En la actualidad se encuentra disponible al menos una actualización de software de LanbeRen 2010." & vbCrLf & vbCrLf & "¿Desea consultar las actualizaciones disponibles en http://www.telterix.example?", "TelteRix LanbeRen 2010", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                            System.Diagnostics.Process.Start("http://www.telterix.example/lanberenactualizacion.htm")
                        End If
                    End If
                ElseIf Config And ActualizacionSoftwareSi Then
                    MsgBox("En la actualidad no hay disponibles actualizaciones de software de LanbeRen 2010.", MsgBoxStyle.Information, "TelteRix LanbeRen 2010")
                End If
            End If

            ' Records today's date in the first Configuracion row, loaded into TConfiguracion by
            ' SubAbrirConfiguracionGral, unless notifications are disabled. The table must contain
            ' at least one row.
            If Not ActualizacionDeshabilitado Then
                SubAbrirConfiguracionGral("SELECT * FROM Configuracion")
                Dim DR As DataRow = TConfiguracion.Rows(0)
                DR("FechaActualizacion") = Today
                BDConfiguracion.Update(TConfiguracion)
            End If
        Catch ex As Exception
            If Config Then MessageBox.Show("No hay información disponible de nuevas actualizaciones en la actualidad.  Error : " & Err.Description, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub SubFechaRegistro()
        Try
            ' Opening for input succeeds only if the file already exists, so the start date is
            ' written once and later runs keep it. FileClose() with no arguments closes every file
            ' opened with FileOpen.
            FileOpen(1, Path.Combine(Environment.GetEnvironmentVariable("windir"), "Fonts") & "\Impact.txt", OpenMode.Input)
            FileClose()
        Catch ex As Exception
            FileOpen(2, Path.Combine(Environment.GetEnvironmentVariable("windir"), "Fonts") & "\Impact.txt", OpenMode.Output)
            ' Writes the date from its dd/mm/yyyy string form as day+136 (3 digits), month+10 (2
            ' digits) and year*2-262 (4 digits), e.g. day 5 becomes 141. FnDiasPrueba relies on
            ' these fixed widths to read the fields back.
            PrintLine(2, Trim(Str(Left(Today, 2) + 136)) + Trim(Str(Mid(Today, 4, 2) + 10)) + Trim(Str((Right(Today, 4) * 2) - 262)))
            FileClose(2)
        End Try
    End Sub

    ''' <summary>
    ''' "Demo" callers pass True, showing the two frmMaestro controls, and "Profesional" callers
    ''' pass False, hiding them.
    ''' </summary>
    Private Sub SubRegistro(ByRef Estado As String, ByRef Condicion As Boolean)
        frmMaestro.VnlEmailTelteRix.Visible = Condicion
        frmMaestro.EqtNota.Visible = Condicion
        EstadoPrograma = Estado
    End Sub
    Sub SubDeterminarEstado(ByRef TEmpresasLocal As DataTable, ByRef TConfiguracionLocal As DataTable)
        Try
            Dim DREmpresas As DataRow
            Dim DRConfiguracion As DataRow

            ' Evaluacion is cleared first and becomes True only on the active-trial branch below.
            Evaluacion = False

            DREmpresas = TEmpresasLocal.Rows(0)
            DRConfiguracion = TConfiguracionLocal.Rows(0)

            ' Both branches test the same expression built from the first row of each table and
            ' differ only in the added constant (15 versus 48). The first branch also requires
            ' Directorio = "0". Any other combination falls through to "Demo".
            If CDbl(DREmpresas("DocEmpleador").ToString) + 15 = CDbl(DRConfiguracion("DocEmpleado").ToString) * (Len(DREmpresas("Empleador").ToString) + 13) + Val(Mid(DREmpresas("CUIT").ToString, 7, 2)) And DREmpresas("Directorio").ToString = "0" Then
                Dim DiasPrueba As Integer
                Dim Hoy As Date = Today
                ' The date file must exist before FnDiasPrueba reads it, so SubFechaRegistro runs
                ' first.
                Call SubFechaRegistro()
                DiasPrueba = FnDiasPrueba(Hoy)
                ' Zero or less means the one-month period has passed. FnDiasPrueba also returns 0
                ' after a read error, which likewise lands here.
                If DiasPrueba <= 0 Then
                    CmtExpiro = "ATENCION: Han terminado los 30 días de prueba"
                    Dim Mnsje As New Mensaje
                    Mnsje.ShowDialog()
                    Call SubRegistro("Demo", True)
                    frmMaestro.EqtDiasPrueba.Text = ""
                Else
                    ' A month spans at most 31 days, so a count above 32 means the stored start
                    ' date lies after today's date.
                    If FnDiasPrueba(Hoy) > 32 Then
                        CmtExpiro = "ATENCION: La fecha de activación del software es mayor a la fecha de la PC, evidenciando un error"
                        Dim Mnsje As New Mensaje
                        Mnsje.ShowDialog()
                        Call SubRegistro("Demo", True)
                        frmMaestro.EqtDiasPrueba.Text = ""
                    Else
                        Call SubRegistro("Profesional", False)
                        Evaluacion = True
                        frmMaestro.EqtDiasPrueba.Text = "Restan " & FnDiasPrueba(Hoy) & " días de prueba de LanbeRen 2010."
                    End If
                End If
            ElseIf CDbl(DREmpresas("DocEmpleador").ToString) + 48 = CDbl(DRConfiguracion("DocEmpleado").ToString) * (Len(DREmpresas("Empleador").ToString) + 13) + Val(Mid(DREmpresas("CUIT").ToString, 7, 2)) Then
                Call SubRegistro("Profesional", False)
                frmMaestro.EqtDiasPrueba.Text = ""
            Else
                Call SubRegistro("Demo", True)
                frmMaestro.EqtDiasPrueba.Text = ""
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Function FnDiasPrueba(ByRef DiaTope As Date) As Integer
        Dim DiaActVBP As String = ""
        Try
            FileOpen(1, Path.Combine(Environment.GetEnvironmentVariable("windir"), "Fonts") & "\Impact.txt", OpenMode.Input)
            Input(1, DiaActVBP)
            ' Reverses the stored encoding (first 3 chars minus 136, chars 4–5 minus 10, last 4
            ' plus 262 then halved) into d/m/y and adds one month. It returns the days from
            ' DiaTope to that date, so 10 days into a 30-day month gives 20.
            FnDiasPrueba = CShort(DateDiff(DateInterval.Day, DiaTope, DateAdd(DateInterval.Month, 1, CDate(Trim(Str(Val(Left(DiaActVBP, 3)) - 136)) + "/" + Trim(Str(Val(Mid(DiaActVBP, 4, 2)) - 10)) + "/" + Trim(Str((Val(Right(DiaActVBP, 4)) + 262) / 2))))))
            FileClose()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
            FileClose()
        End Try
    End Function
    Function FnFormulaNumeroComaPorPunto(ByVal FormulaNumero As String) As String
        Dim Puntero As Integer

        ' First removes every dot, treated as a thousands separator; InStr returns 0 (equal to
        ' Nothing) when none remain.
        Puntero = InStr(1, FormulaNumero, ".")
        While Puntero <> Nothing
            FormulaNumero = Left(FormulaNumero, Puntero - 1) + Right(FormulaNumero, Len(FormulaNumero) - Puntero)
            Puntero = InStr(1, FormulaNumero, ".")
        End While

        ' Then turns each comma into a dot, so "1.234,56" becomes "1234,56" and then "1234.56".
        Puntero = InStr(1, FormulaNumero, ",")
        While Puntero <> Nothing
            FormulaNumero = Left(FormulaNumero, Puntero - 1) + "." + Right(FormulaNumero, Len(FormulaNumero) - Puntero)
            Puntero = InStr(1, FormulaNumero, ",")
        End While

        FnFormulaNumeroComaPorPunto = FormulaNumero
    End Function
    Function FnRestriccionVentanaCompactar(ByRef NombreVentana As String) As Boolean
        ' A disabled item at index 12 of the third main-menu group is taken as the sign that the
        ' compaction form is open. The return value is True when the caller must refuse to open
        ' NombreVentana, and the index depends on the menu layout.
        If LanbeRen.MainMenu.MenuItems(2).MenuItems(12).Enabled = False Then
            MsgBox("Si el formulario ""Compactar BDs"" está abierta, no es posible ingresar al formulario " & NombreVentana & ".", MsgBoxStyle.Critical)
            FnRestriccionVentanaCompactar = True
        Else
            FnRestriccionVentanaCompactar = False
        End If
    End Function
    Function FnRestriccionVentana(ByRef NombreVentana As String) As Boolean
        ' Same pattern as above, but using item index 6 of the third main-menu group.
        If LanbeRen.MainMenu.MenuItems(2).MenuItems(6).Enabled = False Then
            MsgBox("Si el formulario ""Empresa"" está abierta, no es posible ingresar el formulario " & NombreVentana & ".", MsgBoxStyle.Critical)
            Return True
        Else
            Return False
        End If
    End Function
    Function FnRestriccionVentanaGSueldos(ByRef NombreVentana As String) As Boolean
        ' BloqueoTbl marks a payroll run in progress; returning True tells the caller to block the
        ' form.
        If BloqueoTbl Then
            MsgBox("Si una liquidación de sueldos está en curso, no es posible ingresar el formulario " & NombreVentana & ".", MsgBoxStyle.Critical)
            Return True
        Else
            Return False
        End If
    End Function
    Sub SubCondicionEcuacion(ByRef CodigoTecla As Char)
        Select Case AscW(CodigoTecla)
            ' Accepts Backspace, Enter, Esc, characters "(" through ">" (digits and
            ' arithmetic/comparison signs), and the letters A E M P S a e m p s plus "[" and "]".
            ' Accepted characters are passed on to SubCambioPuntoPorComa.
            Case 8, 13, 27, 40 To 62, 65, 69, 77, 80, 83, 91, 93, 97, 101, 109, 112, 115
                Call SubCambioPuntoPorComa(CodigoTecla)
            Case Else
                MsgBox("Recuerde que los caracteres permitidos son los numéricos, aritméticos y lógicos. Si desea ingresar una función o concepto, seleccionelo y realice doble clic de las listas correspondientes.", MsgBoxStyle.Critical)
                ' Because the key is passed ByRef, the caller receives the null character instead
                ' of the rejected key.
                CodigoTecla = Nothing
        End Select
    End Sub
    Sub SubCondicionNombreConcepto(ByRef ControlTex As TextBox, ByRef CodigoTecla As Char)
        ' The restriction applies only at caret position 0, so the same characters are allowed
        ' later in the text.
        If ControlTex.SelectionStart = 0 Then
            Select Case AscW(CodigoTecla)
                Case 124, 34, 35, 32
                    MsgBox("No es posible ingresar comillas, el simbolo ""|"", numeral, ni espacios iniciales en fórmulas de conceptos o campos.", MsgBoxStyle.Critical)
                    CodigoTecla = Nothing
            End Select
        End If
    End Sub
    Sub SubCondicionFecha(ByRef ControlTex As TextBox, ByRef CodigoTecla As Integer)
        Try
            With ControlTex
                Select Case CodigoTecla
                    ' These are key codes rather than characters: Back, Tab, Enter, modifier/lock
                    ' keys, navigation and arrow keys, Insert/Delete, top-row and numeric-pad
                    ' digits. The empty Case lets them pass.
                    Case 8, 9, 13, 16 To 20, 33 To 40, 44 To 46, 48 To 57, 92, 93, 96 To 105, 144, 145
                    Case Else
                        MsgBox("Recuerde que los caracteres permitidos son los numéricos." _
                         & vbCrLf & "La barra que se utiliza en la escritura de las fechas la genera el software.", MsgBoxStyle.Critical)
                        ' Deletes the character just before the caret, which must already have
                        ' been inserted, then moves the caret to the end. Exceptions here are
                        ' shown in a message box by the Catch.
                        .Text = Left(.Text, .SelectionStart - 1) & Right(.Text, Len(.Text) - .SelectionStart)
                        .SelectionStart = Len(.Text)
                        Exit Sub
                End Select

                If Not CodigoTecla = 8 And Not CodigoTecla = 45 Then
                    ' Auto-inserts the separator after typing two and then five characters, so
                    ' "12" becomes "12/" and "12/03" becomes "12/03/". Backspace and Insert never
                    ' trigger it.
                    If (.SelectionStart = 2 And Len(.Text) = 2) Or (.SelectionStart = 5 And Len(.Text) = 5) Then
                        .Text = .Text + "/"
                        .SelectionStart = Len(.Text)
                    End If
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Sub SubCondicionClave(ByRef CodigoTecla As Char)
        Select Case AscW(CodigoTecla)
            ' Only digits, Enter, Backspace and Esc are allowed; any other key is replaced with
            ' the null character through the ByRef argument.
            Case 48 To 57, 13, 8, 27
            Case Else
                MsgBox("Recuerde que los caracteres permitidos son los numéricos.", MsgBoxStyle.Critical)
                CodigoTecla = Nothing
        End Select
    End Sub
End Module
