' Stand-in for Microsoft Excel, the COM server "Excel.Application" that LSueldos' export makes with
' CreateObject: only the members the code calls (Workbooks.Add, Sheets(n), Cells(row, col) = text,
' Visible; DisplayAlerts and Quit when the export fails). Mono's CreateObject finds this class by its
' ProgId in the program's own assembly. Made visible, it writes the cells of the last workbook to
' Excel.csv in Ruta (";"-separated, quoted).
Namespace Excel

    <Runtime.InteropServices.ProgId("Excel.Application")>
    Public Class Aplicacion
        Public ReadOnly Property Workbooks As New Libros
        Public Property DisplayAlerts As Boolean = True

        ' Closes without saving: the workbook is dropped, so nothing is written.
        Public Sub Quit()
            Workbooks.Ultimo = Nothing
        End Sub

        Public WriteOnly Property Visible As Boolean
            Set(ByVal valor As Boolean)
                If Not valor OrElse Workbooks.Ultimo Is Nothing Then Return
                Dim Lineas As New List(Of String)
                For Each Indice In New SortedSet(Of Integer)(Workbooks.Ultimo.Hojas.Keys)
                    Dim Celdas = Workbooks.Ultimo.Hojas(Indice).Celdas
                    Dim Filas As Integer = 0, Columnas As Integer = 0
                    For Each c In Celdas.Keys
                        Filas = Math.Max(Filas, c.Item1)
                        Columnas = Math.Max(Columnas, c.Item2)
                    Next
                    For f = 1 To Filas
                        Dim Campos(Columnas - 1) As String
                        For c = 1 To Columnas
                            Dim v As Object = Nothing
                            Celdas.TryGetValue(Tuple.Create(f, c), v)
                            Campos(c - 1) = """" & CStr(v).Replace("""", """""") & """"
                        Next
                        Lineas.Add(String.Join(";", Campos))
                    Next
                Next
                IO.File.WriteAllLines(IO.Path.Combine(Ruta, "Excel.csv"), Lineas)
            End Set
        End Property
    End Class

    Public Class Libros
        Friend Ultimo As Libro

        Public Function Add() As Libro
            Ultimo = New Libro
            Return Ultimo
        End Function
    End Class

    Public Class Libro
        Friend ReadOnly Hojas As New Dictionary(Of Integer, Hoja)

        Public Function Sheets(ByVal Indice As Integer) As Hoja
            If Not Hojas.ContainsKey(Indice) Then Hojas(Indice) = New Hoja
            Return Hojas(Indice)
        End Function
    End Class

    Public Class Hoja
        Friend ReadOnly Celdas As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        Public WriteOnly Property Cells(ByVal Fila As Integer, ByVal Columna As Integer) As Object
            Set(ByVal valor As Object)
                Celdas(Tuple.Create(Fila, Columna)) = valor
            End Set
        End Property
    End Class

End Namespace
