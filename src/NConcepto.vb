' A form that collects one formula definition and appends it as a new row to the SConceptos table.
' The row holds a name, an order number, a two-letter type code chosen by option buttons, a
' category, a value expression and, for the FM type only, a multiplier expression. The form shares
' Variable.TTbl, Variable.TTbl2 and Variable.BDTbl with the Operacion module, which opens the
' tables before the form reads or writes them. The option buttons enable or disable the category,
' multiplier and general controls through SubActivarDesactivarControl. Nearly every edit raises
' DatosNoGuardados, which the save clears and the closing handler checks.
Option Strict Off
Option Explicit On

Friend Class NConcepto
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Set True by edit handlers and False after Load and after a successful save. Activated saves
  ''' and restores it, because refilling the category combo can raise its change event.
  ''' </summary>
  Dim DatosNoGuardados As Boolean

    ''' <summary>
    ''' The order of steps matters: the required fields are checked first, then both tables are
    ''' opened, then the expressions are checked, and only then is a row built and written.
    ''' </summary>
    Private Sub BtnGuarDat_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BtnGuarDat.Click
    Dim Datos, Datos2 As DataRow

        Try
      If TexNombreFormula.Text = "" Or TexOrden.Text = "" Then
        MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
      Else
        Me.Cursor = Cursors.WaitCursor
        Call Operacion.SubAbrirTblBD("SELECT * FROM SConceptos")
                Call Operacion.SubAbrirTblBD2("SELECT * FROM Empresa")

        ' The multiplier expression is required only when the FM option is checked.
        If TexExpresionFormula.Text = "" Or (OpnFMHorario.Checked And TexMultiFormula.Text = "") Then
          MessageBox.Show("Faltan datos requeridos.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
          Call Operacion.SubComputoFormula(TexExpresionFormula.Text, ListaConcepto)
                If OpnFMHorario.Checked Then Call Operacion.SubComputoFormula(TexMultiFormula.Text, ListaConcepto)

          ' When Variable.Cancelar is set after the formula check, nothing is written. The flag is
          ' reset so that the next save attempt starts clear.
          If Variable.Cancelar Then
            Variable.Cancelar = False
          Else
            ' The comparison ignores case, so "AJUSTE REDONDEO" is rejected as well.
            If TexNombreFormula.Text.ToLower = "Ajuste redondeo".ToLower Then
              MsgBox("El nombre de concepto ""Ajuste redondeo"" no puede ser usado, ya que lo usa el sistema.", MsgBoxStyle.Critical)
            Else
              Datos = Variable.TTbl.NewRow
              ' Takes the first Empresa row. If that table is empty, this throws and the Catch
              ' shows the message.
              Datos2 = Variable.TTbl2.Rows(0)
                            Datos.Item("Empleador") = Datos2.Item("Empleador").ToString
              Datos.Item("Concepto") = TexNombreFormula.Text
              If TexOrden.Text <> "" Then Datos.Item("Orden") = TexOrden.Text

              ' The first checked option in this chain sets Tipo. If none is checked, the column
              ' is left at its default.
              If OpnFMHorario.Checked Then
                Datos.Item("Tipo") = "FM"
              ElseIf OpnFHorario.Checked Then
                Datos.Item("Tipo") = "FH"
              ElseIf OpnFFijo.Checked Then
                Datos.Item("Tipo") = "FF"
              ElseIf OpnFAdicional.Checked Then
                Datos.Item("Tipo") = "FA"
              ElseIf OpnFInvisible.Checked Then
                Datos.Item("Tipo") = "FI"
              ElseIf OpnFDeduccion.Checked Then
                Datos.Item("Tipo") = "FD"
              End If

              ' The combo is enabled only after FH or FM is chosen. Every other type stores "Sin
              ' Categoría", the value that Activated leaves out of the combo list.
              If CmbCategoriaHorario.Enabled = True Then
                Datos.Item("Categoria") = CmbCategoriaHorario.Text
              Else
                Datos.Item("Categoria") = "Sin Categoría"
              End If

              Datos.Item("Valor") = TexExpresionFormula.Text
              Datos.Item("Multiplicador") = ""
              If Datos.Item("Tipo").ToString = "FM" Then Datos.Item("Multiplicador") = TexMultiFormula.Text
              ' Stores the CheckState enum value (Unchecked 0, Checked 1, Indeterminate 2), not a
              ' Boolean.
              Datos.Item("Alternativo") = ChcAlternativo.CheckState
              Datos.Item("General") = ChcGeneralFormula.CheckState
              Datos.Item("Observacion") = TexFormulaObservacion.Text

              ' Update sends the insert through the adapter. AcceptChanges then marks the row
              ' unchanged, so a later Update on the same table does not insert it again.
              Variable.TTbl.Rows.Add(Datos)
              Variable.BDTbl.Update(Variable.TTbl)
              Variable.TTbl.AcceptChanges()

              ' FM and FH disable the general check box but do not uncheck it, so this chain has
              ' no branch for them. CInt throws on order text that does not fit an Integer, and by
              ' then the row is already stored.
              If ChcGeneralFormula.Checked Then
                If OpnFFijo.Checked Then
                  Call Operacion.SubConceptoAutomatico("FF", TexNombreFormula.Text, TexExpresionFormula.Text, ChcAlternativo.Checked, CInt(TexOrden.Text))
                ElseIf OpnFAdicional.Checked Then
                  Call Operacion.SubConceptoAutomatico("FA", TexNombreFormula.Text, TexExpresionFormula.Text, ChcAlternativo.Checked, CInt(TexOrden.Text))
                ElseIf OpnFInvisible.Checked Then
                  Call Operacion.SubConceptoAutomatico("FI", TexNombreFormula.Text, TexExpresionFormula.Text, ChcAlternativo.Checked, CInt(TexOrden.Text))
                ElseIf OpnFDeduccion.Checked Then
                  Call Operacion.SubConceptoAutomatico("FD", TexNombreFormula.Text, TexExpresionFormula.Text, ChcAlternativo.Checked, CInt(TexOrden.Text))
                End If
              End If

              ' Repeats the call that Activated makes on ListaConcepto, now that the new row is
              ' stored.
              Call Operacion.SubVariablesFormula(ListaConcepto)
              MessageBox.Show("Los datos se guardaron en las BDs.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Information)
              ' Clearing the text boxes raises TextChanged, which sets DatosNoGuardados. That is
              ' why the flag is set False only after this block.
              If Variable.BorrarDatoNuevoRegistro Then
                Call SubLimpiarTex()
                Call Operacion.SubVariablesFormula(ListaConcepto)
              End If
              DatosNoGuardados = False
            End If
          End If
        End If

        Me.Cursor = Cursors.Default
      End If

    Catch ex As Exception
      ' The cursor is reset here too, because an exception can leave the wait cursor set earlier
      ' in the Try block.
      Me.Cursor = Cursors.Default
      MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Try
  End Sub

    Private Sub BtnGuarDat_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles BtnGuarDat.MouseMove
    LanbeRen.BarraEstado.Panels(0).Text = "Antes de salir presione aquí para salvar, en caso necesario, los datos ingresados"
  End Sub

  Private Sub ChcAlternativo_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcAlternativo.CheckStateChanged
    DatosNoGuardados = True
  End Sub

    Private Sub ChcGeneralFormula_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChcGeneralFormula.CheckStateChanged
    DatosNoGuardados = True
  End Sub

  Private Sub CmbCategoriaHorario_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbCategoriaHorario.SelectedIndexChanged
    DatosNoGuardados = True
  End Sub

    ''' <summary>
    ''' Runs each time the form gains focus. If the lock timer is running, stopping and starting it
    ''' makes its interval count again from now.
    ''' </summary>
    Private Sub NConcepto_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
    Dim Categoria As DataRow
    Dim CategoriaActual As String, Cambios As Boolean

        Try
      If LanbeRen.TmrBloqueo.Enabled = True Then
        LanbeRen.TmrBloqueo.Stop()
        LanbeRen.TmrBloqueo.Start()
      End If

      Call Operacion.SubAbrirTblBD("SELECT * FROM SCategoria ORDER BY Categoria")

      CategoriaActual = CmbCategoriaHorario.Text
      ' Kept so that the events raised by clearing and refilling the combo do not mark the form as
      ' changed.
      Cambios = DatosNoGuardados
      CmbCategoriaHorario.Items.Clear()
      For Variable.Ciclo = 0 To Variable.TTbl.Rows.Count - 1
        Categoria = Variable.TTbl.Rows(Variable.Ciclo)
        ' "Sin Categoría" is left out because the save writes it automatically when the combo is
        ' disabled.
        If Categoria.Item("Categoria").ToString <> "Sin Categoría" Then CmbCategoriaHorario.Items.Add(Categoria.Item("Categoria").ToString)
      Next Variable.Ciclo
      ' Restores whatever text was shown before the refill, even if that text is no longer among
      ' the items.
      CmbCategoriaHorario.Text = CategoriaActual
      DatosNoGuardados = Cambios

            Call Operacion.SubVariablesFormula(ListaConcepto)

        Catch ex As Exception
            MessageBox.Show(ex.Message, "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

  ''' <summary>
  ''' Answering Yes cancels the close so the user can press the save button. Answering No lets the
  ''' close proceed and drops the edits.
  ''' </summary>
  Private Sub NConcepto_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    If DatosNoGuardados = True Then
      If MsgBox("Realizó cambios en datos que no guardó en las BDs. ¿Desea guardar los cambios de los datos en las BDs?", MsgBoxStyle.YesNo, "TelteRix LanbeRen 2010") = MsgBoxResult.Yes Then
        e.Cancel = True
        Exit Sub
      End If
    End If

    ' These lines run only when closing goes ahead, and they re-enable the menu entry and the
    ' button on Variable.frmMaestro.
    LanbeRen.MainMenu.MenuItems(2).MenuItems(5).MenuItems(1).Enabled = True
    Variable.frmMaestro.BtnNConcepto.Enabled = True
  End Sub

  Private Sub NConcepto_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    Me.Width = 720
    Me.Height = 406
    Me.Top = 70
    Call Icono.SubIconVentana(Me, "15-33")
    Call Icono.SubIconGuarDat(Image1)
    ' Both flags start cleared, so a form that has just been opened neither cancels a save nor
    ' asks on close.
    Variable.Cancelar = False
    DatosNoGuardados = False
  End Sub

    Private Sub NConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = ""
    End Sub

  ''' <summary>
  ''' Inserts the selected list text at the caret position. Example: the text A+ with the caret at 2
  ''' and the item Sueldo gives A+"Sueldo". The text is left unquoted only when the whole box holds
  ''' exactly "ProporcionalSAC[   ]", quotes included.
  ''' </summary>
  Private Sub ListaConcepto_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaConcepto.DoubleClick
    If OpnValor.Checked = True Then
      If TexExpresionFormula.Text = """ProporcionalSAC[   ]""" Then
        TexExpresionFormula.Text = Strings.Left(TexExpresionFormula.Text, TexExpresionFormula.SelectionStart) & ListaConcepto.Text & Strings.Right(TexExpresionFormula.Text, Len(TexExpresionFormula.Text) - TexExpresionFormula.SelectionStart)
      Else
        TexExpresionFormula.Text = Strings.Left(TexExpresionFormula.Text, TexExpresionFormula.SelectionStart) & """" & ListaConcepto.Text & """" & Strings.Right(TexExpresionFormula.Text, Len(TexExpresionFormula.Text) - TexExpresionFormula.SelectionStart)
      End If
    ElseIf TexMultiFormula.Enabled = True Then
      If TexMultiFormula.Text = """ProporcionalSAC[   ]""" Then
        TexMultiFormula.Text = Strings.Left(TexMultiFormula.Text, TexMultiFormula.SelectionStart) & ListaConcepto.Text & Strings.Right(TexMultiFormula.Text, Len(TexMultiFormula.Text) - TexMultiFormula.SelectionStart)
      Else
        TexMultiFormula.Text = Strings.Left(TexMultiFormula.Text, TexMultiFormula.SelectionStart) & """" & ListaConcepto.Text & """" & Strings.Right(TexMultiFormula.Text, Len(TexMultiFormula.Text) - TexMultiFormula.SelectionStart)
      End If
    End If
  End Sub

    Private Sub ListaConcepto_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ListaConcepto.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Realice doble clic aquí, para insertar en la ecuación el concepto seleccionado de la lista"
    End Sub

    ''' <summary>
    ''' Functions go into the value expression when OpnValor is checked, or into the multiplier when
    ''' FM is checked. In any other case the message is shown and nothing is inserted.
    ''' </summary>
    Private Sub ListaFuncion_DoubleClick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListaFuncion.DoubleClick
        If OpnValor.Checked Then
            Call Operacion.SubSeleccionFuncion(ListaFuncion, TexExpresionFormula)
        ElseIf OpnFMHorario.Checked Then
            Call Operacion.SubSeleccionFuncion(ListaFuncion, TexMultiFormula)
        Else
            MessageBox.Show("Solo puede insertar ecuaciones en ""Exp. multiplicador"" en conceptos FMHorario.", "TelteRix LanbeRen 2010", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ListaFuncion_MouseMove(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ListaFuncion.MouseMove
        LanbeRen.BarraEstado.Panels(0).Text = "Realice doble clic aquí, para insertar en la ecuación la función seleccionda de la lista"
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the option being cleared as well as for the one being set. Both
    ''' mark the form as changed, but only the newly checked option reconfigures the controls.
    ''' </summary>
    Private Sub OpnFAdicional_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnFAdicional.CheckedChanged
    DatosNoGuardados = True
    If OpnFAdicional.Checked Then Call SubActivarDesactivarControl(False, False, True)
  End Sub

  Private Sub OpnFDeduccion_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnFDeduccion.CheckedChanged
    DatosNoGuardados = True
    If OpnFDeduccion.Checked Then Call SubActivarDesactivarControl(False, False, True)
  End Sub

  Private Sub OpnFFijo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnFFijo.CheckedChanged
    DatosNoGuardados = True
    If OpnFFijo.Checked Then Call SubActivarDesactivarControl(False, False, True)
  End Sub

  ''' <summary>
  ''' FM enables the category and the multiplier and disables the general check box.
  ''' </summary>
  Private Sub OpnFMHorario_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnFMHorario.CheckedChanged
    DatosNoGuardados = True
    If OpnFMHorario.Checked Then Call SubActivarDesactivarControl(True, True, False)

  End Sub

  ''' <summary>
  ''' FH enables only the category.
  ''' </summary>
  Private Sub OpnFHorario_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnFHorario.CheckedChanged
    DatosNoGuardados = True
    If OpnFHorario.Checked Then Call SubActivarDesactivarControl(True, False, False)
  End Sub

  Private Sub OpnFInvisible_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpnFInvisible.CheckedChanged
    DatosNoGuardados = True
    If OpnFInvisible.Checked Then Call SubActivarDesactivarControl(False, False, True)
  End Sub

  ''' <summary>
  ''' The ByRef parameters are only read; each one sets the Enabled state of a control group.
  ''' </summary>
  Private Sub SubActivarDesactivarControl(ByRef Categoria As Boolean, ByRef Multi As Boolean, ByRef General As Boolean)
    CmbCategoriaHorario.Enabled = Categoria 'Combo Categoría.
    EqtCategoria.Enabled = Categoria 'Etiqueta Categoría.

    EqtMultiFormula.Enabled = Multi 'Etiqueta Expresión Multiplicador.
    TexMultiFormula.Enabled = Multi 'Caja de texto para Expresión Multiplicador.

    ChcGeneralFormula.Enabled = General 'Caja de chequeo general.
  End Sub

    Private Sub TexExpresionFormula_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexExpresionFormula.TextChanged
    DatosNoGuardados = True
  End Sub

    ''' <summary>
    ''' Every typed character is passed to Operacion.SubCondicionEcuacion before the box takes it.
    ''' </summary>
    Private Sub TexExpresionFormula_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexExpresionFormula.KeyPress
        Call Operacion.SubCondicionEcuacion(eventArgs.KeyChar)
    End Sub

    ''' <summary>
    ''' The observation, name and order boxes set the flag on KeyPress rather than TextChanged, so
    ''' text set by code does not mark the form as changed.
    ''' </summary>
    Private Sub TexFormulaObservacion_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexFormulaObservacion.KeyPress
        DatosNoGuardados = True
    End Sub

    Private Sub TexMultiFormula_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TexMultiFormula.TextChanged
        DatosNoGuardados = True
    End Sub

    Private Sub TexMultiFormula_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexMultiFormula.KeyPress
        Call Operacion.SubCondicionEcuacion(eventArgs.KeyChar)
    End Sub

    Private Sub TexNombreFormula_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexNombreFormula.KeyPress
        DatosNoGuardados = True
        Call Operacion.SubCondicionNombreConcepto(TexNombreFormula, eventArgs.KeyChar)
    End Sub

    Private Sub TexOrden_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles TexOrden.KeyPress
        DatosNoGuardados = True
        Call Operacion.SubCondicionNumeroEntero(TexOrden, eventArgs.KeyChar)
    End Sub

  ''' <summary>
  ''' Me.Controls lists only the form's direct children, so text boxes placed inside containers keep
  ''' their text.
  ''' </summary>
  Private Sub SubLimpiarTex()
    Dim NewCtrl As System.Windows.Forms.Control

    For Each NewCtrl In Me.Controls
      If TypeOf NewCtrl Is TextBox Then NewCtrl.Text = ""
    Next NewCtrl
  End Sub

End Class
