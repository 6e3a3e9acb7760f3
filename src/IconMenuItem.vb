''' <summary>
''' Ítem de menú que dibuja su icono a la izquierda del texto.
''' </summary>
Public Class IconMenuItem
    Inherits MenuItem

    ''' <summary>
    ''' Icon drawn in the item's left column; when it is Nothing, only the texts are drawn.
    ''' </summary>
    Private IconoItem As Icon

    Public Sub New(ByVal Texto As String, ByVal IconoMenu As Icon, ByVal Manejador As EventHandler, ByVal Atajo As Shortcut)
        MyBase.New(Texto, Manejador, Atajo)
        IconoItem = IconoMenu
        ' With OwnerDraw set, the menu calls OnMeasureItem and OnDrawItem below for this item
        ' instead of drawing it itself.
        OwnerDraw = True
    End Sub

    Protected Overrides Sub OnMeasureItem(ByVal e As MeasureItemEventArgs)
        ' The item is measured on the same string that is drawn: the text without its & mnemonic
        ' markers, followed by the shortcut text.
        Dim Medida As SizeF = e.Graphics.MeasureString(Text.Replace("&", "") & Atajo(), SystemInformation.MenuFont)
        ' The extra 48 pixels leave room for the 22-pixel icon column on the left and a gap before
        ' the right-aligned shortcut.
        e.ItemWidth = CInt(Medida.Width) + 48
        ' The height is never under 20, so the 16-pixel icon drawn 2 pixels down fits.
        e.ItemHeight = Math.Max(CInt(Medida.Height) + 4, 20)
    End Sub

    Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
        Dim Seleccionado As Boolean = (e.State And DrawItemState.Selected) = DrawItemState.Selected
        e.Graphics.FillRectangle(If(Seleccionado, SystemBrushes.Highlight, SystemBrushes.Menu), e.Bounds)
        If IconoItem IsNot Nothing Then e.Graphics.DrawIcon(IconoItem, New Rectangle(e.Bounds.Left + 2, e.Bounds.Top + 2, 16, 16))
        ' A disabled item is gray whether or not it is selected.
        Dim Pincel As Brush = If(Not Enabled, SystemBrushes.GrayText, If(Seleccionado, SystemBrushes.HighlightText, SystemBrushes.MenuText))
        e.Graphics.DrawString(Text.Replace("&", ""), SystemInformation.MenuFont, Pincel, e.Bounds.Left + 22, e.Bounds.Top + 2)
        ' Far alignment anchored at Right - 4 makes the shortcut end 4 pixels short of the right
        ' edge.
        e.Graphics.DrawString(Atajo(), SystemInformation.MenuFont, Pincel, e.Bounds.Right - 4, e.Bounds.Top + 2, New StringFormat With {.Alignment = StringAlignment.Far})
    End Sub

    Private Function Atajo() As String
        ' Shortcut.None gives an empty text, which adds no width and draws nothing.
        If Shortcut = Shortcut.None Then Return ""
        Return New KeysConverter().ConvertToString(CType(Shortcut, Keys))
    End Function
End Class
