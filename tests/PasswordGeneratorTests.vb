''' <summary>
''' Requires Generate to return eight ASCII letters or digits, and two successive calls on one
''' generator to differ.
''' </summary>
Public Class PasswordGeneratorTests
    <Fact>
    Public Sub Generate_GivesEightLettersOrDigits_DifferentEachCall()
        Dim generator As New PasswordGenerator()
        Dim first As String = generator.Generate()
        Assert.Matches("^[a-zA-Z0-9]{8}$", first)
        Assert.NotEqual(first, generator.Generate())
    End Sub
End Class
