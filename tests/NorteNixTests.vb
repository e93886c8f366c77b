Imports Xunit
Imports NorteNix.Util

Public Class FisJurTests
    <Fact>
    Public Sub ValidaCPFeCNPJ_DigitosVerificadores()
        ' Each valid number is followed by one with its last check digit changed and one with its
        ' first check digit changed, so both digits are checked.
        Assert.True(FisJur.ValidaCPF("111.444.777-35"))
        Assert.False(FisJur.ValidaCPF("111.444.777-36"))
        Assert.False(FisJur.ValidaCPF("111.444.777-05"))

        Assert.True(FisJur.ValidaCNPJ("11.222.333/0001-81"))
        Assert.False(FisJur.ValidaCNPJ("11.222.333/0001-82"))
        Assert.False(FisJur.ValidaCNPJ("11.222.333/0001-91"))
    End Sub
End Class
