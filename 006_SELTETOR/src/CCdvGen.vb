' Shared helpers for the CDV screens. They create SOAP clients for the CDV services, choose
' endpoints and login data per environment, cache the action-permission object, and fill prCombo
' controls from fixed text;value pairs, from enums or from service lookups. Every service call
' here goes through CreateWS, which reads bServicoLocal to pick a client factory and then attaches
' the SOEAuth behavior and five-minute timeouts. All state is Shared, so bServicoLocal, pSysCom
' and the cached permission object are process-wide and are read at call time. Most methods
' rethrow failures as a plain Exception with the original as InnerException, while
' montaComboPlaca, listaPlacas, montaComboMunicipio and montaComboFornecedor pass errors to
' TrataErro and return normally.
Imports NorteNix.MDI.GDD.ManutBD
Imports NorteNix.Controls.Gerais
Imports NorteNix.Util

Partial Public Class CCdvGen

    Private Shared moTrataBD As NorteNix.MDI.GDD.ManutBD
    Private Shared moPermObjAcao As PermObjAcao
    ''' <summary>
    ''' Late-bound object: getSoeauthToken calls getTokenSoeAuth on it by name, so whatever is
    ''' assigned here must expose that member.
    ''' </summary>
    Public Shared pSysCom As Object 'PRInfra.sysCom
    ''' <summary>
    ''' Read by CreateWS on every call. True selects the PrInfraLocal factory plus the
    ''' ChamadaSemContexto behavior, and False (the default) selects the FunServ factory.
    ''' </summary>
    Public Shared bServicoLocal As Boolean
    Private Shared m_ComponentesOrdenacao As OrdenacaoComponenteDS
    Private Shared m_novoComponenteOrdem As DataRow

    ''' <summary>
    ''' Not cached: each read runs validaTipoCredenciado again against the current getMTM data.
    ''' </summary>
    Public Shared ReadOnly Property CDVLogado() As Boolean
        Get

            Return validaTipoCredenciado()

        End Get
    End Property

    ''' <summary>
    ''' Queries the person service filtered only by the logged-in client's credential code. Returns
    ''' True when the first returned element is not Nothing, and False when the service returns
    ''' Nothing or a first element that is Nothing.
    ''' </summary>
    Public Shared Function goCDVTpSituacao() As Boolean
        Try
            Dim oProxy As CdvPessoaSoapWS.PessoaSoapClient = CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            Dim oED As New SELTETOR.CdvPessoaSoapWS.pessoaED
            oED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            Dim aED = oProxy.lista(oED)
            If aED IsNot Nothing AndAlso aED(0) IsNot Nothing Then
                Return True
            End If
            Return False
        Catch ex As Exception
            ' Rethrowing as a plain Exception hides the original type from callers, who must look
            ' at InnerException to tell failures apart. The same pattern is used throughout this
            ' class.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Same lookup as goCDVTpSituacao, but filtered with tpIntegrado = "N", and the result is
    ''' inverted. Finding a record returns False, and finding none returns True.
    ''' </summary>
    Public Shared Function goCDVTpIntegrado() As Boolean
        Try
            Dim oProxy As CdvPessoaSoapWS.PessoaSoapClient = CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            Dim oED As New SELTETOR.CdvPessoaSoapWS.pessoaED With {.tpIntegrado = "N"}
            oED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            Dim aED = oProxy.lista(oED)
            If aED IsNot Nothing AndAlso aED(0) IsNot Nothing Then
                Return False
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Lazy single instance: sSistema is used only when no instance exists yet. Later calls return
    ''' the cached object even if they pass a different system name, until goPermLogoff clears it.
    ''' </summary>
    Public Shared Function goPermObjAcao(ByVal sSistema As String) As PermObjAcao
        Try
            If moPermObjAcao Is Nothing Then
                moPermObjAcao = New PermObjAcao(sSistema)
            End If

            Return moPermObjAcao
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Dropping the cached instance makes the next goPermObjAcao call build a new PermObjAcao, so
    ''' permissions are reloaded after a logoff.
    ''' </summary>
    Public Shared Sub goPermLogoff()
        Try
            If Not moPermObjAcao Is Nothing Then
                moPermObjAcao = Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Shared Function getSoeauthToken() As String
        ' Without a pSysCom object the token is an empty string rather than an error, so callers
        ' get a value even before pSysCom is assigned.
        If pSysCom IsNot Nothing Then
            Return pSysCom.getTokenSoeAuth
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' No return type is declared, so the client comes back as Object and callers assign it to the
    ''' typed proxy. The later Endpoint accesses are late-bound, which is why wsType must produce a
    ''' WCF-style client with an Endpoint property.
    ''' </summary>
    Public Shared Function CreateWS(ByVal wsType As Type)
        Dim ws As Object
        If (bServicoLocal) Then
            ws = PrInfraLocal.CreateObjWebService(wsType, "cdv")
            ' Only the local path gets ChamadaSemContexto. The server path relies on whatever
            ' FunServ.CreateObjWebService configures.
            ws.Endpoint.Behaviors.Add(New NorteNix.Servidor.ChamadaSemContexto)
        Else
            ws = NorteNix.Servidor.FunServ.CreateObjWebService(wsType, "CDV")
        End If
        ' Runs for both paths, so every client from CreateWS carries exactly one SoeauthBehavior.
        AtribuirTokenSoeAuth(ws)
        ' Both timeouts are set to 5 minutes on the binding, replacing whatever the factory
        ' configured, so slow lists do not fail at a shorter default.
        ws.Endpoint.Binding.SendTimeout = New TimeSpan(0, 5, 0)
        ws.Endpoint.Binding.ReceiveTimeout = New TimeSpan(0, 5, 0)
        Return ws
    End Function

    ''' <summary>
    ''' Idempotent: the scan stops at the first SoeauthBehavior found and adds one only when none
    ''' exists. Endpoint behavior collections are keyed by type and reject a second entry of the
    ''' same type, so the scan is what keeps a repeated call from failing.
    ''' </summary>
    Public Shared Sub AtribuirTokenSoeAuth(obj As Object)
        Dim adicionarToken As Boolean = True
        For Each item As Object In obj.Endpoint.Behaviors
            If TypeOf (item) Is SoeauthBehavior Then
                adicionarToken = False
                Exit For
            End If
        Next
        If adicionarToken Then
            obj.Endpoint.Behaviors.Add(New SoeauthBehavior)
        End If
    End Sub


    ''' <summary>
    ''' Unlike CreateWS, this returns the factory result as is, with no SoeauthBehavior, no
    ''' ChamadaSemContexto and no timeout changes.
    ''' </summary>
    Public Shared Function CreateLocalWS(ByVal wsType As Type)
        Return PrInfraLocal.CreateObjWebService(wsType, "CDV")
    End Function

    Private Shared Function validaTipoCredenciado() As Boolean
        Try
            ' CInt converts TipoCredenciado first, so a value that cannot be converted throws and
            ' is rethrown wrapped. Otherwise the result is True only for exactly 24.
            Return CInt(NorteNix.Servidor.FunServ.getMTM.TipoCredenciado).Equals(24)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Shared Function validaAtividadeCredenciado() As Boolean
        Try
            ' True as soon as any activity equals 1, 2 or 3. An empty activity list returns False.
            For Each dblAtividade As Double In NorteNix.Servidor.FunServ.getMTM.AtividadesCredenciado
                If dblAtividade.Equals(1) Or dblAtividade.Equals(2) Or dblAtividade.Equals(3) Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds the service URL as base address plus nomeWS, with nothing inserted between them, so
    ''' each base ends in a slash and nomeWS must not start with one. RestWS matters only in the
    ''' Case Else branch, which covers every environment not listed, including production.
    ''' </summary>
    Private Shared Function defineEnderecoWS(nomeWS As String, Optional RestWS As Boolean = False) As String
        Try
            Dim endereco As String = ""
            Select Case NorteNix.Servidor.FunServ.getMTM.Ambiente
                Case NorteNix.Servidor.AmbienteLogado.Desenvolvimento
                    endereco = "https://servicos.des.example/"
                Case NorteNix.Servidor.AmbienteLogado.Teste
                    endereco = "https://servicos.tes.example:443/"
                Case NorteNix.Servidor.AmbienteLogado.Homologacao
                    endereco = "https://servicos.hml.example/"
                Case NorteNix.Servidor.AmbienteLogado.Treinamento
                    endereco = "https://servicos.tre.example:443/"
                Case Else
                    If RestWS = True Then
                        endereco = "https://servicos.example:443/"
                    Else
                        endereco = "https://gateway.example:443/"
                    End If
            End Select
            ' A non-empty EnderecoServicosWeb overrides the environment choice entirely. For
            ' example, with it set, defineAmbienteRest("x") and defineAmbienteSoeProxy both use
            ' that same base, and RestWS no longer makes a difference.
            If NorteNix.Util.Paths.EnderecoServicosWeb <> "" Then endereco = NorteNix.Util.Paths.EnderecoServicosWeb
            Return endereco & nomeWS
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' SOAP-style lookup: RestWS stays False, so in Case Else environments this uses the gateway
    ''' base rather than the REST base.
    ''' </summary>
    Public Shared Function defineAmbienteSoeProxy() As String
        Try
            Dim endereco As String = ""
            endereco = defineEnderecoWS("soeproxy")

            Return endereco
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Chooses a system user name and password by environment and wraps them in a WSE
    ''' UsernameToken. Teste has no case of its own here, so it falls into Case Else together with
    ''' any unlisted environment.
    ''' </summary>
    Private Shared Function defineUserToken() As Microsoft.Web.Services3.Security.Tokens.UsernameToken
        Try
            Dim strNomeSistema As String = Nothing
            Dim strSenhaSistema As String = Nothing
            Select Case NorteNix.Servidor.FunServ.getMTM.Ambiente
                Case NorteNix.Servidor.AmbienteLogado.Desenvolvimento
                    strNomeSistema = "DESSIS#1985"
                    strSenhaSistema = "<SENHA_DESENVOLVIMENTO>"
                Case NorteNix.Servidor.AmbienteLogado.Homologacao
                    strNomeSistema = "HMLSIS#1985"
                    strSenhaSistema = "<SENHA_HOMOLOGACAO>"
                Case NorteNix.Servidor.AmbienteLogado.Treinamento
                    strNomeSistema = "TRESIS#1985"
                    strSenhaSistema = "<SENHA_TREINAMENTO>"
                Case Else
                    strNomeSistema = "SISTEMA#1986"
                    strSenhaSistema = "<SENHA_PRODUCAO>"
            End Select

            Dim objSenha As New Microsoft.Web.Services3.Security.Tokens.UsernameToken(strNomeSistema, strSenhaSistema, Microsoft.Web.Services3.Security.Tokens.PasswordOption.SendPlainText)
            Return objSenha
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' REST variant of defineEnderecoWS. In Case Else environments it takes the REST base, and
    ''' elsewhere the result is identical to the SOAP variant for the same name.
    ''' </summary>
    Public Shared Function defineAmbienteRest(sistema As String) As String
        Try
            Dim endereco As String = ""
            endereco = defineEnderecoWS(sistema, True)

            Return endereco
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Same environment mapping as defineUserToken, but the system name and number are passed as
    ''' separate InfoLoginED arguments. Teste again falls into Case Else.
    ''' </summary>
    Public Shared Function defineInfoLogin() As InfoLoginED
        Try
            Dim objInfoLogin As InfoLoginED = Nothing
            Select Case NorteNix.Servidor.FunServ.getMTM.Ambiente
                Case NorteNix.Servidor.AmbienteLogado.Desenvolvimento
                    objInfoLogin = New InfoLoginED("DESSIS", "1985", "<SENHA_DESENVOLVIMENTO>")
                Case NorteNix.Servidor.AmbienteLogado.Homologacao
                    objInfoLogin = New InfoLoginED("HMLSIS", "1985", "<SENHA_HOMOLOGACAO>")
                Case NorteNix.Servidor.AmbienteLogado.Treinamento
                    objInfoLogin = New InfoLoginED("TRESIS", "1985", "<SENHA_TREINAMENTO>")
                Case Else
                    objInfoLogin = New InfoLoginED("SISTEMA", "1986", "<SENHA_PRODUCAO>")
            End Select
            Return objInfoLogin
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Método que monta um prCombo com as placas de uma nota fiscal.
    ''' </summary>
    ''' <param name="objCombo">prCombo em memoria (pode exibir uma linha em branco).</param>
    ''' <param name="nfED">Nota Fiscal.</param>
    ''' <param name="bAdicionaBranco">Determina se deverá ser adicionada uma linha em branco.</param>
    Public Shared Sub montaComboPlaca(ByRef objCombo As prCombo, ByVal nfED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED, _
                                      ByVal bAdicionaBranco As Boolean)
        Try
            ' Clearing first means repeated calls replace the items instead of appending to them.
            objCombo.Clear()

            If bAdicionaBranco Then
                ' The blank entry is an empty PlacaChassiED object, so it takes part in
                ' DisplayMember/ValueMember binding like the real entries.
                objCombo.AddItem(New PlacaChassiED, -1)
            End If

            ' listaPlacas returns Nothing both when no item qualifies and after an error it has
            ' already reported, and that result is passed straight to AddItem.
            objCombo.AddItem(listaPlacas(nfED))


            objCombo.DisplayMember = "Value"
            objCombo.ValueMember = "Chassi"


            ' Sorting on the display text can move the blank entry away from the top if its text
            ' does not sort first.
            objCombo.Sorted = True

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Função que retorna uma enumeração de objetos PlacaChassiED contendo a placa e o chassi de uma peça.
    ''' </summary>
    ''' <param name="nfED">Nota Fiscal.</param>
    ''' <returns>Enumeração de objetos PlacaChassiED.</returns>
    Public Shared Function listaPlacas(ByVal nfED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED) As PlacaChassiED()

        ' Builds the distinct plate/chassis pairs from one invoice's items through a single
        ' listaNotaFiscalItem call. Items with no vehicle or with another codTipoItem are ignored.
        ' For example, items with codTipoItem 1, 3 and 5, all with vehicles, yield two entries.
        ' The result is Nothing rather than an empty array when nothing qualifies.
        Try
            Dim listaPlacaChassiED As PlacaChassiED() = Nothing

            Dim proxyNotaFiscal As SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CreateWS(GetType(SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient))

            Dim nfItemED As New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED()
            nfItemED.notaFiscalCompra = New SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED()
            ' The Specified flag makes the SOAP serializer send nroIntNotaFiscal. Without it the
            ' value-type filter would be left out and the query would not be limited to this
            ' invoice.
            nfItemED.notaFiscalCompra.nroIntNotaFiscalSpecified = True
            nfItemED.notaFiscalCompra.nroIntNotaFiscal = nfED.nroIntNotaFiscal

            Dim aItens() As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED = proxyNotaFiscal.listaNotaFiscalItem(nfItemED)
            'Filtrar pelo tipo de movimento (codTipoItem) igual a Entrada (1) ou Transferência (5)
            If aItens IsNot Nothing Then
                For Each notaFiscalItemED As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalItemED In aItens
                    If notaFiscalItemED.veiculo IsNot Nothing Then
                        If notaFiscalItemED.codTipoItem = 1 Or notaFiscalItemED.codTipoItem = 5 Then
                            Dim placaChassi As New PlacaChassiED
                            placaChassi.Placa = notaFiscalItemED.veiculo.txtPlaca
                            placaChassi.Chassi = notaFiscalItemED.veiculo.txtChassi

                            ' The array grows by one slot per new pair, so its length always
                            ' equals the number of pairs kept.
                            If listaPlacaChassiED Is Nothing Then
                                ReDim listaPlacaChassiED(0)
                                listaPlacaChassiED(0) = placaChassi
                            ElseIf Not listaPlacaChassiED.Contains(placaChassi) Then
                                ReDim Preserve listaPlacaChassiED(UBound(listaPlacaChassiED) + 1)
                                listaPlacaChassiED(UBound(listaPlacaChassiED)) = placaChassi
                            End If
                        End If
                    End If
                Next
            End If

            Return listaPlacaChassiED

        Catch ex As Exception
            TrataErro(ex)
            ' After TrataErro reports the error, callers get Nothing, the same value as for an
            ' invoice with no qualifying items.
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Métdo que monta um prCombo com formato de municipios filtrando por sigla estadual ubf.
    ''' </summary>
    ''' <param name="objCombo">prCombo em memoria (pode exibir uma linha em branco).</param>
    ''' <param name="sUF">Sigla da UF.</param>
    ''' <param name="bAdicionaBranco">Determina se deverá ser adicionada uma linha em branco.</param>
    Public Shared Sub montaComboMunicipio(ByRef objCombo As prCombo, _
                                          ByVal sUF As String, ByVal sLocalidade As String, _
                                          ByVal bAdicionaBranco As Boolean)
        Try
            Dim municipios As List(Of NorteNix.Util.Enderecos.ED.MunicipioED)
            Dim aED As NorteNix.Util.Enderecos.ED.MunicipioED

            objCombo.Clear()
            If bAdicionaBranco Then
                objCombo.AddItem(New NorteNix.Util.Enderecos.ED.MunicipioED, -1)
            End If

            ' Municipalities are loaded only for a UF whose trimmed form has exactly two
            ' characters. For any other value the combo keeps at most the blank row, and
            ' DisplayMember, ValueMember and Sorted are not set.
            If String.IsNullOrEmpty(sUF) = False AndAlso sUF.Trim.Length = 2 Then

                ' The two False flags are passed through to ListaMunicCep unchanged. sLocalidade
                ' narrows the list for the given UF.
                municipios = NorteNix.Util.Enderecos.FunEnd.ListaMunicCep(sLocalidade, sUF, False, False)
                For Each aED In municipios
                    objCombo.AddItem(aED, -1)
                Next

                objCombo.DisplayMember = "NomeMunicipio"
                objCombo.ValueMember = "CodigoMunicipio"

                objCombo.Sorted = True
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' filtroCDV picks the service call: "S" lists the credential's suppliers, "N" lists
    ''' non-credentialed suppliers registered by it (filtering on codCredenciadoCadastro), and "T"
    ''' lists all suppliers. Every branch sends the same situation filter and an ascending
    ''' nomePessoa order.
    ''' </summary>
    Public Shared Sub montaComboFornecedor(ByRef objCombo As prCombo, ByVal sCodCredenciado As String, _
                ByVal bAdicionaBranco As Boolean, ByVal tpSituacao As tpSituacao, ByVal filtroCDV As Char)
        ' Declared outside the Try and never initialized, so it stays Nothing for any filtroCDV
        ' other than S, N or T, and the combo then holds only the optional blank row.
        Dim fornecedores As CdvPessoaSoapWS.pessoaED()

        Try
            Dim proxyPessoa As CdvPessoaSoapWS.PessoaSoapClient = CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))

            Dim NomeOrdem As New CdvPessoaSoapWS.ordem
            NomeOrdem.propriedade = "nomePessoa"
            NomeOrdem.asc = True

            Dim Ordenacao As New CdvPessoaSoapWS.propLista
            Ordenacao.ordem = New CdvPessoaSoapWS.ordem() {NomeOrdem}

            objCombo.Clear()
            If bAdicionaBranco = True Then
                objCombo.AddItem(New CdvPessoaSoapWS.pessoaED, -1)
            End If

            Select Case filtroCDV
                Case "S"c
                    'Filtro dos fornecedores para o CDV
                    Dim pessoaED As New CdvPessoaSoapWS.pessoaED
                    pessoaED.codCredenciado = sCodCredenciado
                    ' EnumDescription turns the tpSituacao enum into the code text the service
                    ' field expects.
                    pessoaED.tpSituacao = EnumDescription(tpSituacao)
                    'seta o filtro e a ordenacao
                    pessoaED.propLista = Ordenacao
                    fornecedores = proxyPessoa.listaFornecedoresCredenciado(pessoaED)
                Case "N"c
                    Dim pessoaED As New CdvPessoaSoapWS.pessoaED
                    pessoaED.codCredenciadoCadastro = sCodCredenciado
                    pessoaED.tpSituacao = EnumDescription(tpSituacao)
                    'seta o filtro e a ordenacao
                    pessoaED.propLista = Ordenacao
                    fornecedores = proxyPessoa.listaFornecedoresNaoCredenciados(pessoaED)
                Case "T"c
                    Dim pessoaED As New CdvPessoaSoapWS.pessoaED
                    pessoaED.codCredenciado = sCodCredenciado
                    pessoaED.tpSituacao = EnumDescription(tpSituacao)
                    'seta o filtro e a ordenacao
                    pessoaED.propLista = Ordenacao
                    fornecedores = proxyPessoa.listaFornecedores(pessoaED)
                Case Else
                    'Não retorna ninguém
            End Select


            ' An empty or missing list skips the lookup of the logged-in person, so no extra
            ' service call is made when there is nothing to filter.
            If fornecedores IsNot Nothing Then
                If fornecedores.Length > 0 Then
                    'essa consulta bloqueia que seja adicionado ao combo a si mesmo.
                    'eliminando o sujeito oculto (por consequencia ordem de se pesquisar por exclusão).
                    'se ninguém quiser se excluir, ou seja cadastrar no sistema a si mesmo, com outros perfis, a consulta
                    'deve ser suprimida.
                    '** Não deve ser igual ao o proprio do sistema, o objetivo de pesquisar fornecedores é o de ordem/trasportadora/exp...
                    'usuários não é analogo, qualquer um pode ter perfil destes.
                    Dim oPessoaCDV As CdvPessoaSoapWS.pessoaED = buscaPessoaCDVLogada(sCodCredenciado)
                    ' The logged-in person is dropped by comparing nomePessoa, so any other
                    ' supplier with the same name is dropped as well. When buscaPessoaCDVLogada
                    ' returns Nothing, every supplier is added.
                    If oPessoaCDV IsNot Nothing Then
                        Dim aPessoas = (From obj In fornecedores
                               Where obj.nomePessoa <> oPessoaCDV.nomePessoa).ToArray
                        objCombo.AddItem(aPessoas)
                    Else
                        objCombo.AddItem(fornecedores)
                    End If

                End If
            End If

            objCombo.DisplayMember = "nomePessoa"
            objCombo.ValueMember = "nroIntPessoa"

            ' The server already orders by nomePessoa, and Sorted re-sorts on the combo's display
            ' text.
            objCombo.Sorted = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Public Shared Sub montaComboSituacaoPeca(ByRef objCombo As prCombo, ByVal bAdicionaBranco As Boolean)
        Try
            ' Distinct: the alias members repeat values.
            Dim values As Array = [Enum].GetValues(GetType(SELTETOR.tpCodSitPecaEstoque)).Cast(Of SELTETOR.tpCodSitPecaEstoque).Distinct().ToArray()

            objCombo.Clear()
            ' ValueCol = 1 makes the combo split each "text;value" string at the semicolon and use
            ' the second part as the value. The ";" row is therefore a blank text with a blank
            ' value.
            objCombo.ValueCol = 1

            If bAdicionaBranco = True Then
                objCombo.AddItem(";", -1)
            End If

            For Each situacao As SELTETOR.tpCodSitPecaEstoque In values
                ' Skips the zero member and Inservivel. Every other distinct value becomes
                ' "description;number", so a member with value 3 is stored with value text "3".
                If situacao <> 0 AndAlso _
                            situacao <> tpCodSitPecaEstoque.Inservivel Then
                    objCombo.AddItem(EnumDescription(situacao) & ";" & CInt(situacao), -1)
                End If
            Next

            ' Selects the blank row when one was added, otherwise the first listed situation,
            ' whose position follows the order returned by Enum.GetValues.
            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Has no blank option. Only Todas, Emitida and NaoEmitida are added, with fixed labels instead
    ''' of EnumDescription, and any other member is ignored.
    ''' </summary>
    Public Shared Sub montaComboSituacaoEtiqueta(ByRef objCombo As prCombo)
        Try
            ' Distinct: the alias members repeat values.
            Dim values As Array = [Enum].GetValues(GetType(SELTETOR.tpCodSitEtiqueta)).Cast(Of SELTETOR.tpCodSitEtiqueta).Distinct().ToArray()

            objCombo.Clear()
            objCombo.ValueCol = 1

            For Each situacao As SELTETOR.tpCodSitEtiqueta In values
                Select Case situacao
                    Case tpCodSitEtiqueta.Todas
                        objCombo.AddItem("Todas" & ";" & CInt(situacao), -1)
                    Case tpCodSitEtiqueta.Emitida
                        objCombo.AddItem("Emitida" & ";" & CInt(situacao), -1)
                    Case tpCodSitEtiqueta.NaoEmitida
                        objCombo.AddItem("Não Emitida" & ";" & CInt(situacao), -1)
                End Select
            Next

            ' Selects whichever of the three members comes first in Enum.GetValues order, since
            ' Distinct keeps that order.
            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Método que monta um prCombo com as peças.
    ''' </summary>
    ''' <param name="objCombo">prCombo em memoria (pode exibir uma linha em branco).</param>
    ''' <param name="bAdicionaBranco">Determina se deverá ser adicionada uma linha em branco.</param>
    ''' <param name="indDiversa">Indica o tipo de peça: Diversa, Ambas ou Nenhuma (para montagem do combo).</param>
    ''' <param name="bOriginaria">Se for True, pega somente as peças originárias.</param>  
    Public Shared Sub montaComboPeca(ByRef objCombo As prCombo, ByVal bAdicionaBranco As Boolean, ByVal indDiversa As tpIndSimNao, ByVal tpSituacao As tpSituacao, Optional bOriginaria As Boolean = False)
        Try
            Dim proxyCdvPeca As CdvPecaSoapWS.PecaSoapClient = CreateWS(GetType(CdvPecaSoapWS.PecaSoapClient))
            Dim pecaED As New CdvPecaSoapWS.pecaED
            Dim ordemNomeReduzido As New CdvPecaSoapWS.ordem
            ordemNomeReduzido.propriedade = "nomeReduzido"
            ordemNomeReduzido.asc = True
            Dim aOrdenar As New CdvPecaSoapWS.propLista
            aOrdenar.ordem = New CdvPecaSoapWS.ordem() {ordemNomeReduzido}

            objCombo.Clear()
            If bAdicionaBranco = True Then
                objCombo.AddItem(New CdvPecaSoapWS.pecaED, -1)
            End If
            'só coloca no combo diversa caso tenha esse indicador
            If indDiversa <> tpIndSimNao.Todos Then
                pecaED.indDiversa = EnumDescription(indDiversa)
            End If
            pecaED.tpSituacao = EnumDescription(tpSituacao)
            pecaED.propLista = aOrdenar

            ' bOriginaria switches to listaOriginarias with the same filter. Unlike the other
            ' object combos, Sorted is not set, so the order is the server's nomeReduzido
            ' ordering.
            If bOriginaria = True Then
                objCombo.AddItem(proxyCdvPeca.listaOriginarias(pecaED))
            Else
                objCombo.AddItem(proxyCdvPeca.lista(pecaED))
            End If

            objCombo.DisplayMember = "nomeReduzido"
            objCombo.ValueMember = "nroIntPeca"
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Método para consulta o Nome Reduzido da Peça.
    ''' </summary>
    ''' <param name="nroIntPeca">Número da Peça.</param>
    ''' <returns>Nome Reduzido da Peça.</returns>
    Public Shared Function consultaNomePeca(ByVal nroIntPeca As Long) As String
        Try
            Dim proxyCdvPeca As CdvPecaSoapWS.PecaSoapClient = CreateWS(GetType(CdvPecaSoapWS.PecaSoapClient))
            'Busca o nome reduzido da Peça
            Dim peca As New CdvPecaSoapWS.pecaED
            Dim ordemNomeReduzido As New CdvPecaSoapWS.ordem
            ordemNomeReduzido.propriedade = "nomeReduzido"
            ordemNomeReduzido.asc = True
            Dim aOrdenar As New CdvPecaSoapWS.propLista
            aOrdenar.ordem = New CdvPecaSoapWS.ordem() {ordemNomeReduzido}
            peca.tpSituacao = "A"
            peca.propLista = aOrdenar
            ' Without this flag the SOAP serializer would not send nroIntPeca, so the lookup would
            ' not carry the part number.
            peca.nroIntPecaSpecified = True
            peca.nroIntPeca = nroIntPeca
            peca = proxyCdvPeca.consulta(peca)
            Return peca.nomeReduzido
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    Public Shared Sub montaComboTipoNota(ByRef objCombo As prCombo, ByVal bAdicionaBranco As Boolean)
        Try
            objCombo.Clear()
            objCombo.ValueCol = 1

            If bAdicionaBranco = True Then
                objCombo.AddItem(";", -1)
            End If

            ' Fixed pairs: the visible text is in column 0 and the stored code (E or S) in column
            ' 1, matching ValueCol = 1.
            objCombo.AddItem("Entrada;E", -1)
            objCombo.AddItem("Saída;S", -1)

            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Shared Sub montaComboSimNao(ByRef objCombo As prCombo, ByVal bAdicionaBranco As Boolean)
        Try
            objCombo.Clear()
            objCombo.ValueCol = 1

            If bAdicionaBranco = True Then
                objCombo.AddItem(";", -1)
            End If

            ' Values are the single-letter codes S and N, not Boolean values.
            objCombo.AddItem("Sim;S", -1)
            objCombo.AddItem("Não;N", -1)

            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    Public Shared Sub montaComboAnaliseAprovado(ByRef objCombo As prCombo, ByVal bAdicionaBranco As Boolean)
        Try
            objCombo.Clear()
            objCombo.ValueCol = 1

            If bAdicionaBranco = True Then
                objCombo.AddItem(";", -1)
            End If

            ' The stored codes do not follow the labels' first letters: "Em análise" stores N and
            ' "Reanálise" stores L, so callers must compare against these codes.
            objCombo.AddItem("Em análise;N", -1)
            objCombo.AddItem("Aprovado;S", -1)
            objCombo.AddItem("Reprovado;R", -1)
            objCombo.AddItem("Reanálise;L", -1)

            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Shared Sub montaComboAvaliadores(ByRef objCombo As prCombo, ByVal bAdicionaBranco As Boolean)
        Try

            'se o combo estiver inabilitado não faz acesso ao serviço
            If objCombo.Enabled = False Then
                Exit Sub
            End If

            objCombo.Clear()
            objCombo.ValueCol = 1

            If bAdicionaBranco = True Then
                objCombo.AddItem(";", -1)
            End If

            Dim proxy As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
            Dim aAvaliadores As CdvNotaFiscalSoapWS.organizacaoMatriculaVO() = proxy.listarAvaliadores()

            If aAvaliadores IsNot Nothing Then
                For Each om As CdvNotaFiscalSoapWS.organizacaoMatriculaVO In aAvaliadores
                    ' The "organization/registration" string serves as both the visible text and
                    ' the value. For example, organization X with registration 12 gives the item
                    ' "X/12;X/12".
                    Dim oMatOrg As String = om.organizacao & "/" & om.matricula.ToString
                    objCombo.AddItem(oMatOrg & ";" & oMatOrg, -1)
                Next
            End If


            ' SelectedIndex = 0 is set whether or not the service returned any evaluators.
            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Shared Sub montaComboTipoPessoa(ByRef objCombo As prCombo, ByVal bAdicionaBranco As Boolean)
        Try
            objCombo.Clear()
            objCombo.ValueCol = 1

            If bAdicionaBranco = True Then
                objCombo.AddItem(";", -1)
            End If

            ' Stores F or J as the value for natural and legal person respectively.
            objCombo.AddItem("Pessoa Física;F", -1)
            objCombo.AddItem("Pessoa Jurídica;J", -1)

            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
