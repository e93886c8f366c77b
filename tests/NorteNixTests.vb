Imports Xunit
Imports NorteNix.Util

Public Class FisJurTests
    <Fact>
    Public Sub ValidaCPF_DigitosVerificadores()
        Assert.True(FisJur.ValidaCPF("111.444.777-35"))
        Assert.False(FisJur.ValidaCPF("111.444.777-36"))
        Assert.False(FisJur.ValidaCPF("111.444.777-05"))
    End Sub

    <Fact>
    Public Sub ValidaCNPJ_DigitosVerificadores()
        Assert.True(FisJur.ValidaCNPJ("11.222.333/0001-81"))
        Assert.False(FisJur.ValidaCNPJ("11.222.333/0001-82"))
        Assert.False(FisJur.ValidaCNPJ("11.222.333/0001-91"))
    End Sub
End Class

Public Class PathsTests
    Private Shared Sub GravaIni(ByVal conteudo As String)
        IO.Directory.CreateDirectory("TELTALIX/D1/Comum")
        IO.File.WriteAllText("TELTALIX/D1/Comum/prCaminhos.ini", conteudo)
    End Sub

    <Fact>
    Public Sub Caminhos_VemDoArquivoDeConfiguracao()
        GravaIni("[TELTALIXCaminhos]" & vbCrLf & "AMLOCAL=/opt/modulos" & vbCrLf & "VEI=/opt/vei\" & vbCrLf)
        Assert.Equal("/opt/modulos\", Paths.CaminhoAutomodulosLocais())
        Assert.Equal("", Paths.CaminhoServidorComponentes())
        Assert.Equal("/opt/vei\", Paths.CaminhoModulo("gidveic"))
        Assert.Equal("TELTALIX\D1\GIDHAB\", Paths.CaminhoModulo("GIDHAB"))
    End Sub
End Class
