''' <summary>
''' Adds, edits and deletes a row of SCentroCosto through TTbl and BDTbl, reopening the table after
''' each Update to see what was stored. The 'DEPOSITO' filter is expected to find the row saved as
''' "Deposito". It then reads Descripcion with a #...# date built from CDate("31/01/2006"), which
''' must find the row "1º ENERO 2006".
''' </summary>
Public Class BaseDatosTests
    <Fact>
    Public Sub AltaModificacionBajaYFechaEnDirector()
        Bases.Nuevas()
        Operacion.SubAbrirTblBD("SELECT * FROM SCentroCosto")
        Dim Fila As DataRow = TTbl.NewRow
        Fila("CentroCosto") = "Deposito" : Fila("Codigo") = "D1"
        TTbl.Rows.Add(Fila)
        BDTbl.Update(TTbl)

        Operacion.SubAbrirTblBD("SELECT * FROM SCentroCosto WHERE CentroCosto = 'DEPOSITO'")
        Assert.Equal(1, TTbl.Rows.Count)
        TTbl.Rows(0)("Observacion") = "planta baja"
        BDTbl.Update(TTbl)
        Operacion.SubAbrirTblBD("SELECT * FROM SCentroCosto WHERE CentroCosto = 'Deposito'")
        Assert.Equal("planta baja", TTbl.Rows(0)("Observacion"))
        TTbl.Rows(0).Delete()
        BDTbl.Update(TTbl)
        Operacion.SubAbrirTblBD("SELECT * FROM SCentroCosto WHERE CentroCosto = 'Deposito'")
        Assert.Equal(0, TTbl.Rows.Count)

        Operacion.SubAbrirTblBDSueldo("SELECT * FROM Descripcion WHERE FechaDerecha = #" & CDate("31/01/2006") & "#")
        Assert.Equal("1º ENERO 2006", TTblSueldo.Rows(0)("NombreSueldo"))
    End Sub
End Class
