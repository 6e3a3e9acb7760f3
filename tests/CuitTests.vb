''' <summary>
''' Checks that SubCUITValido reports 20-12345678-6 as correct and 20-12345678-0 as not correct.
''' </summary>
Public Class CuitTests
    <Fact>
    Public Sub CuitValidoYNoValido()
        Assert.Contains("es correcto", String.Join("|", Mensajes(Sub() Operacion.SubCUITValido("20-12345678-6"))))
        Assert.Contains("no es correcto", String.Join("|", Mensajes(Sub() Operacion.SubCUITValido("20-12345678-0"))))
    End Sub
End Class
