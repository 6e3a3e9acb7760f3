''' <summary>
''' Corre una acción del programa y cierra cada cuadro de mensaje que abra, guardando su texto.
''' </summary>
Module Dialogos
    ''' <summary>
    ''' Each tick runs inside the modal loop of any box the action opens, so boxes are answered
    ''' while Accion is still blocked; texts are returned in the order seen, and Finally stops the
    ''' timer even if Accion throws.
    ''' </summary>
    Function Mensajes(ByVal Accion As Action, Optional ByVal Respuesta As DialogResult = DialogResult.OK) As List(Of String)
        Dim Textos As New List(Of String)
        Dim Reloj As New Timer With {.Interval = 50}
        AddHandler Reloj.Tick, Sub()
                                   For Each Ventana As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If Ventana.GetType.Name = "MessageBoxForm" Then
                                           ' Control texts, the buttons such as Yes No, come
                                           ' first, then the message read from a non-public field;
                                           ' a missing field adds only a blank.
                                           Textos.Add(String.Join(" ", Ventana.Controls.Cast(Of Control).Select(Function(c) c.Text)) & " " & CStr(Ventana.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)?.GetValue(Ventana)))
                                           Ventana.DialogResult = Respuesta
                                       End If
                                   Next
                               End Sub
        Reloj.Start()
        Try
            Accion()
        Finally
            Reloj.Stop()
        End Try
        Return Textos
    End Function
End Module
