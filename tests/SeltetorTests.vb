Imports Xunit
Imports SELTETOR

Public Class CCdvGenRegrasTests
    <Fact>
    Public Sub VerificaFormatoPlaca_AntigaMercosulEDeDuasLetras()
        ' A plate needs seven characters: three letters, a digit, a letter or digit, then two
        ' digits, so "ABC1D23" passes and "ABC12D3" fails.
        Assert.True(CCdvGen.VerificaFormatoPlaca("ABC1234"))
        Assert.True(CCdvGen.VerificaFormatoPlaca("ABC1D23"))
        Assert.False(CCdvGen.VerificaFormatoPlaca("AB12345"))
        Assert.False(CCdvGen.VerificaFormatoPlaca("ABC12D3"))
        Assert.False(CCdvGen.VerificaFormatoPlaca("ABC123"))

        ' The old form takes two letters and three or four digits.
        Assert.True(CCdvGen.VerificaFormatoPlacaAntiga("AB1234"))
        Assert.True(CCdvGen.VerificaFormatoPlacaAntiga("AB123"))
        Assert.False(CCdvGen.VerificaFormatoPlacaAntiga("A12345"))
        Assert.False(CCdvGen.VerificaFormatoPlacaAntiga("AB12C4"))
    End Sub

    <Fact>
    Public Sub FormataDocumento_MascaraPorTipoDePessoa()
        ' A person's ten-digit number is padded to eleven with a leading zero before the mask.
        Assert.Equal("012.345.678-90", CCdvGen.formataDocumento("F", "1234567890"))
        Assert.Equal("12.345.678/0001-95", CCdvGen.formataDocumento("J", "12345678000195"))
        ' An unknown type gets no mask and keeps only the digits.
        Assert.Equal("123", CCdvGen.formataDocumento("X", "1-2-3"))
    End Sub
End Class
