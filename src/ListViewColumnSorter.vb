''' <summary>
''' Compara dos filas de un ListView por el texto de la columna SortColumn, como número, fecha o texto según DataType.
''' </summary>
Public Class ListViewColumnSorter
    Implements IComparer

    Public SortColumn As Integer = 0
    Public Order As SortOrder = SortOrder.None
    Public DataType As String

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        ' Mono ordena la lista en cada Items.Add, antes de que quien la llena dé sus celdas a Items(ItmX + 1): la fila con
        ' sólo su texto, o sin la columna, va al final, y la de menos celdas (la recién agregada) la última.
        Dim CeldasX As Integer = CType(x, ListViewItem).SubItems.Count, CeldasY As Integer = CType(y, ListViewItem).SubItems.Count
        If Math.Min(CeldasX, CeldasY) <= Math.Max(SortColumn, 1) Then Return CeldasY - CeldasX
        Dim TextoX As String = CType(x, ListViewItem).SubItems(SortColumn).Text
        Dim TextoY As String = CType(y, ListViewItem).SubItems(SortColumn).Text
        Dim Resultado As Integer

        If DataType = Numerics And IsNumeric(TextoX) And IsNumeric(TextoY) Then
            Resultado = CDbl(TextoX).CompareTo(CDbl(TextoY))
        ElseIf DataType = Dates And IsDate(TextoX) And IsDate(TextoY) Then
            Resultado = CDate(TextoX).CompareTo(CDate(TextoY))
        Else
            Resultado = String.Compare(TextoX, TextoY, True)
        End If

        If Order = SortOrder.Descending Then Return -Resultado
        If Order = SortOrder.Ascending Then Return Resultado
        Return 0
    End Function
End Class
