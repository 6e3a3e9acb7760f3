''' <summary>
''' Checks that the typed dataset keys SEmpleados on Legajo alone and ties SHijos to that same
''' column through the EmpleadosHijos relation.
''' </summary>
Public Class DataSetTests
    <Fact>
    Public Sub DirectorTieneClavesYRelaciones()
        Dim Datos As New directorDataSet
        Assert.Equal("Legajo", Datos.SEmpleados.PrimaryKey.Single.ColumnName)
        Dim Relacion As DataRelation = Datos.Relations("EmpleadosHijos")
        Assert.Same(Datos.SEmpleados.LegajoColumn, Relacion.ParentColumns.Single)
        Assert.Same(Datos.SHijos, Relacion.ChildTable)
    End Sub
End Class
