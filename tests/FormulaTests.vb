Public Class FormulaTests
    <Fact>
    Public Sub InterpreteRespetaPrecedencia()
        Cancelar = False
        Dim Expresion As String = "10-2*3", Resultado As Double
        Operacion.SubInterpreteEcuacion(Expresion, Resultado)
        Assert.False(Cancelar)
        Assert.Equal(4.0, Resultado, 3)
    End Sub
End Class
