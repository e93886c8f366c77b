Imports Xunit

' The searches of the list screens run from their menus in the running program (ServidorFixture)
' with the criteria each screen sends: its defaults ("T" for all, comma lists of operations, the
' dealer it always sends) and each filter (starts-with, the situation filters, "Exige RT"), the
' rows read back from what the server stand-in holds.
<Collection("Servidor")>
Public Class CriteriosTests
    Private ReadOnly moPrograma As ServidorFixture

    Public Sub New(ByVal fixture As ServidorFixture)
        moPrograma = fixture
    End Sub

    ''' <summary>Sets the options and texts given (a Boolean checks a radio button, a text goes into a
    ''' field or picks a combo's item) and clicks Localizar; a search that finds nothing shows its
    ''' notice, which is closed.</summary>
    Private Sub Busca(ByVal tela As Form, ByVal ParamArray campos As Object())
        Dim botao = moPrograma.NaTela(Function()
                                          For i = 0 To campos.Length - 1 Step 2
                                              Dim c = Campo(tela, CStr(campos(i)))
                                              Dim cb = ServidorFixture.Todos(c).OfType(Of ComboBox).FirstOrDefault()
                                              Dim caixa As Control = If(TryCast(c, TextBoxBase), If(ServidorFixture.Todos(c).OfType(Of TextBoxBase).FirstOrDefault(), c))
                                              If TypeOf campos(i + 1) Is Boolean Then
                                                  CType(c, RadioButton).Checked = CBool(campos(i + 1))
                                              ElseIf cb IsNot Nothing Then
                                                  cb.SelectedIndex = cb.FindStringExact(CStr(campos(i + 1)))
                                              Else
                                                  caixa.Text = CStr(campos(i + 1))
                                              End If
                                          Next
                                          Return CType(Campo(tela, "btnLocalizar"), Button)
                                      End Function)
        Dim aviso = moPrograma.Dispara(Sub() botao.PerformClick())
        If aviso IsNot Nothing Then
            Dim texto = ServidorFixture.Mensagem(aviso)
            moPrograma.Responde("OK")
            Assert.Contains("Nenhum", texto)
        End If
    End Sub

    Private Function Lista(ByVal tela As Form, ByVal sColuna As String) As String()
        Return moPrograma.NaTela(Function() Coluna(ServidorFixture.Todos(tela).OfType(Of NorteNix.Controls.Listas.prDataGrid).First(), sColuna))
    End Function

    ''' <summary>A list's situation filter: the default lists the rows awaiting, the option sFeito those
    ''' done (as their column sSituacao shows), sTodos both; gives the keys of the rows done.</summary>
    Private Function PorSituacao(ByVal tela As Form, ByVal sChave As String, ByVal sSituacao As String, ByVal feito As Func(Of String, Boolean), ByVal sFeito As String, ByVal sTodos As String) As String()
        Busca(tela)
        Dim aguardando = Lista(tela, sChave)
        Assert.All(Lista(tela, sSituacao), Sub(x) Assert.False(feito(x)))
        Busca(tela, sFeito, True)
        Dim feitos = Lista(tela, sChave)
        Assert.All(Lista(tela, sSituacao), Sub(x) Assert.True(feito(x)))
        Busca(tela, sTodos, True)
        Assert.Equal(aguardando.Concat(feitos).OrderBy(Function(x) x), Lista(tela, sChave).OrderBy(Function(x) x))
        Return feitos
    End Function

    Private Sub Abre(ByVal sMenu As String, ByVal acao As Action(Of Form))
        Dim tela = moPrograma.Menu(sMenu)
        Try
            acao(tela)
        Finally
            moPrograma.NaTela(Function()
                                  tela.Close()
                                  Return True
                              End Function)
        End Try
    End Sub

    <Fact>
    Public Sub Credenciado_ListasComOsCriteriosDasTelas()
        moPrograma.Entra(Operador.Credenciado)
        ' Stock: acoplado and identification go as "T" (all); the "Sim" option narrows; "Não"
        ' reconditioned takes the items never reconditioned; the written-off filter.
        Abre("mnuEstoque", Sub(tela)
                               Busca(tela)
                               Dim acoplados = Lista(tela, "Acoplado")
                               Assert.Equal({"Não", "Sim"}, acoplados.Distinct().OrderBy(Function(s) s))
                               Assert.Equal({"Não", "Sim"}, Lista(tela, "Identificacao").Distinct().OrderBy(Function(s) s))
                               Busca(tela, "cbAcoplado", "Sim")
                               Dim soAcoplados = Lista(tela, "Acoplado")
                               Assert.True(soAcoplados.Length > 0 AndAlso soAcoplados.Length < acoplados.Length AndAlso soAcoplados.All(Function(s) s = "Sim"))
                               Busca(tela, "cbAcoplado", "", "cbRecond", "Não")
                               Assert.NotEmpty(Lista(tela, "colRecond"))
                               Assert.DoesNotContain("Sim", Lista(tela, "colRecond"))
                               ' Written off: "Não" (the default) those in stock, "Sim" those sold, blank all.
                               Busca(tela, "cbRecond", "")
                               Dim emEstoque = Lista(tela, "colCodEstoque")
                               Busca(tela, "cbNFVBaixado", "Sim")
                               Dim baixados = Lista(tela, "colCodEstoque")
                               Assert.True(baixados.Length > 0 AndAlso Lista(tela, "nfSaida").All(Function(s) s <> ""))
                               Busca(tela, "cbNFVBaixado", "")
                               Assert.Equal(emEstoque.Concat(baixados).OrderBy(Function(s) s), Lista(tela, "colCodEstoque").OrderBy(Function(s) s))
                           End Sub)
        ' Purchase invoices (issued in the seed's months): "C,T" takes purchases and transfers, those
        ' without stock too.
        Abre("mnuNotaFiscalEntrada", Sub(tela)
                                         Busca(tela, "dhDataEmissao", "01/03/2024", "dhDataEmissaoAte", "31/05/2024")
                                         Assert.Equal({"Compra", "Transferência"}, Lista(tela, "Operacao").Distinct().OrderBy(Function(s) s))
                                         Assert.Contains("3001/1", Lista(tela, "codNotaFiscal"))
                                     End Sub)
        ' Return invoices: "U,D,R" takes a devolution and a return from repair.
        Abre("mnuNotaFiscalRetorno", Sub(tela)
                                         Busca(tela)
                                         Assert.Subset(New HashSet(Of String)(Lista(tela, "codNotaFiscal")), New HashSet(Of String) From {"2001/1", "2003/1"})
                                     End Sub)
        ' Suppliers: the dealer's own record and those it registered, neither clients nor other dealers.
        Abre("mnuFornecedor", Sub(tela)
                                  Busca(tela, "rdoSituacaoTodos", True)
                                  Dim nomes = Lista(tela, "colNome")
                                  Assert.Subset(New HashSet(Of String)(nomes), New HashSet(Of String) From {"DESMONTE CENTRAL LTDA", "JOÃO DA SILVA", "SEGURADORA PAMPA S.A."})
                                  Assert.DoesNotContain("MARIA SOUZA", nomes)
                                  Assert.DoesNotContain("AUTO PEÇAS SUL LTDA", nomes)
                              End Sub)
        ' Model information: a name contains the text by default, starts with it when chosen.
        Abre("mnuInfoModelo", Sub(tela)
                                  Busca(tela, "txtNomeModelo", "MILLE")
                                  Assert.Contains("UNO MILLE FIRE", Lista(tela, "nomeModelo"))
                                  Busca(tela, "rbComeca", True)
                                  Assert.DoesNotContain("UNO MILLE FIRE", Lista(tela, "nomeModelo"))
                                  Busca(tela, "txtNomeModelo", "UNO")
                                  Assert.Contains("UNO MILLE FIRE", Lista(tela, "nomeModelo"))
                              End Sub)
    End Sub

    <Fact>
    Public Sub Administracao_FiltrosDeSituacaoEDeExigeRT()
        moPrograma.Entra(Operador.Administracao)
        ' RENAVAM brands/models and models with their generic model: awaiting (the default), done, all.
        Abre("mnuMarcaModeloRenavam", Sub(tela) Assert.Contains("101001", PorSituacao(tela, "codMarcaRenavam", "registroValidado", Function(x) x = "Validado", "rdoIndSitValidado", "rdoIndSitTodos")))
        Abre("mnuModeloGenerico", Sub(tela) Assert.Contains("UNO MILLE FIRE", PorSituacao(tela, "nomeModelo", "modeloGenerico", Function(x) x <> "", "rbAssociado", "rbTodos")))
        ' The flat component list holds the children too, and "Exige RT" narrows it.
        Abre("mnuComponente", Sub(tela)
                                  Busca(tela)
                                  Dim todos = Lista(tela, "exiteRT")
                                  Assert.Contains("Conj. Chassi/Monobloco", Lista(tela, "pecaOriginaria"))
                                  Busca(tela, "rdoRTSim", True)
                                  Dim exigem = Lista(tela, "exiteRT")
                                  Assert.True(exigem.Length > 0 AndAlso exigem.Length < todos.Length AndAlso exigem.All(Function(s) s = "Sim"))
                                  Assert.Contains("MOTOR", Lista(tela, "nomeReduzido"))
                              End Sub)
    End Sub
End Class
