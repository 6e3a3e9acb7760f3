Public Class FormulaTests
    <Fact>
    Public Sub InterpreteRespetaPrecedencia()
        Cancelar = False
        Dim Expresion As String = "10-2*3", Resultado As Double
        Operacion.SubInterpreteEcuacion(Expresion, Resultado)
        Assert.False(Cancelar)
        Assert.Equal(4.0, Resultado, 3)
        ' Un número negativo al comienzo, seguido de más términos.
        Expresion = "-2*3+10"
        Operacion.SubInterpreteEcuacion(Expresion, Resultado)
        Assert.False(Cancelar)
        Assert.Equal(4.0, Resultado, 3)
    End Sub

    ' Tras el separador decimal sólo pasan cifras; lo seleccionado, que la tecla reemplaza, no cuenta.
    <Fact>
    Public Sub NumeroConDecimalRechazaLetrasTrasElSeparador()
        Dim Caja As New TextBox With {.Text = "1,5"}, Tecla As Char = "a"c
        Assert.Single(Mensajes(Sub() Operacion.SubCondicionNumeroConDecimal(Caja, Tecla)))
        Assert.Equal(ChrW(0), Tecla)
        Caja.SelectAll() : Tecla = ","c
        Assert.Empty(Mensajes(Sub() Operacion.SubCondicionNumeroConDecimal(Caja, Tecla)))
        Assert.NotEqual(ChrW(0), Tecla)
    End Sub

    <Fact>
    Public Sub ConceptoEntreComillasSeVerificaEnLaListaYValeSuResultadoEnLaLiquidacion()
        Bases.Nuevas()
        Dim Lista As New ListBox
        Operacion.SubVariablesFormula(Lista)
        Assert.Empty(Mensajes(Sub() Operacion.SubComputoFormula("""FFijo:Sueldo básico""*0,11", Lista)))
        Assert.False(Cancelar)
        ' Como en la generación de sueldos: el concepto entre comillas se reemplaza por su resultado.
        Dim Expresion As String = Trim(Str(Operacion.FnVariableConcepto("1º ENERO 2006", "FFijo:Sueldo básico", 1))) & "*0.11", Resultado As Double
        Operacion.SubInterpreteEcuacion(Expresion, Resultado)
        Assert.Equal(165.0, Resultado, 3)
    End Sub

    <Fact>
    Public Sub FuncionIndemnizacionSeVerificaYCalcula()
        Dim Lista As New ListBox
        Assert.Empty(Mensajes(Sub() Operacion.SubComputoFormula("""Indemnizacion[1000;50]""/2", Lista)))
        Assert.False(Cancelar)
        ' 93 meses de antigüedad son 7,75 años, que cuentan como 8; el 50 % se suma encima.
        Assert.Equal(12000.0F, Operacion.FnIndemnizacion(1000, 50, #4/1/1998#, #1/31/2006#))
    End Sub

    <Fact>
    Public Sub SiEvaluaLaCondicionYSusDosRamas()
        Dim Lista As New ListBox, Verdadera As Boolean
        Assert.Empty(Mensajes(Sub() Operacion.SubComputoFormula("#SI[10>2*3;1;(2+3)*4]", Lista)))
        Assert.False(Cancelar)
        Assert.Empty(Mensajes(Sub() Operacion.SubComputoFormula("#SI[10>2;#SI[1>2;5;6];7]", Lista)))
        Assert.False(Cancelar)
        Operacion.SubCalculoEcuacionCondicional("10>=2*5", Verdadera)
        Assert.True(Verdadera)
        Operacion.SubCalculoEcuacionCondicional("2*3<5", Verdadera)
        Assert.False(Verdadera)
    End Sub

    <Fact>
    Public Sub IndiceDePeriodoSumaElBrutoDeLasLiquidacionesDelMes()
        Bases.Nuevas()
        Dim Lista As New ListBox
        Assert.Empty(Mensajes(Sub() Operacion.SubComputoFormula("""TotalBruto[MM/EE/EEEE]""*0,5", Lista)))
        Assert.False(Cancelar)
        ' MM toma los días 1 a 28 del mes; EE y EEEE, el mes y el año del período que se liquida.
        Dim Bruto As Single
        Assert.Empty(Mensajes(Sub() Bruto = Operacion.FnCorchetesFecha("MM/EE/EEEE", "Bruto", 1, "GÓMEZ", "Juan Carlos", "2º ENERO 2006", "15/01/2006", "31/01/2006")))
        Assert.Equal(1650.0F, Bruto)
        Assert.False(Cancelar)
        ' Un empleado que no está en esa liquidación suma 0.
        Assert.Empty(Mensajes(Sub() Bruto = Operacion.FnCorchetesFecha("MM/EE/EEEE", "Bruto", 3, "PÉREZ", "Ana", "2º ENERO 2006", "15/01/2006", "31/01/2006")))
        Assert.Equal(0.0F, Bruto)
    End Sub

    <Fact>
    Public Sub VerificadorRechazaLasFormulasMalEscritas()
        Dim Lista As New ListBox
        For Each Formula In {"10 +2", "(10", "10**2", "10>2", """FFijo:Inexistente""*2", "2""TotalBruto""", """TotalBruto[MM-01-2006]""", """Indemnizacion[1000]""", "#SI[10;1;2]"}
            Dim Textos As List(Of String) = Mensajes(Sub() Operacion.SubComputoFormula(Formula, Lista))
            Assert.True(Cancelar, Formula)
            Assert.NotEmpty(Textos)
        Next
    End Sub
End Class
