Public Class FormulaTests
    <Fact>
    Public Sub PlaceholderCompiles()
        Assert.True(True)
    End Sub
End Class
