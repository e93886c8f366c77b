' Shared helpers query the state vehicle SOAP services and adapt their answers for the rest of the
' class. Each service call builds a client, sets its Url through defineEnderecoWS, adds a
' UsernameToken from defineUserToken plus a signature made from that token, and then calls one
' operation. The services' known not-found messages become Nothing, and other errors are
' rewrapped. sisConsultaVeiSOAP resolves a vehicle's situation, with a second BIN query to detect
' baixa, and consultaOrigemVei builds on it. verificaRestricoesVeiculo joins the restriction chain
' (the state list, then the national BIN list converted to restricaoED) with the deposit query
' into a three-slot flag array, and the remaining helpers copy component data between service
' types and clear search controls.
Imports WebServices3 = Microsoft.Web.Services3

Partial Public Class CCdvGen

    ''' <summary>
    ''' Queries a vehicle and replaces codSituacao with the value from retornaSituacaoVeiculoCDV. If
    ''' the caller is not the vehicle query form and the request is not already a BIN query, a
    ''' vehicle in Circulacao is queried again with dadosBIN set, and a Baixado answer there marks
    ''' the first answer Baixado. Unless bIgnoraMensagens is set, an invalid situation, a zero type
    ''' or a missing model year throws. Returns Nothing when the service reports the vehicle as not
    ''' found.
    ''' </summary>
    Public Shared Function sisConsultaVeiSOAP(ByVal veiPedido As SisVeiculoSoapWS.veiculoPedido, ByVal bIgnoraMensagens As Boolean, Optional bFrmConsultaVeiculo As Boolean = False) As SisVeiculoSoapWS.veiculoResposta

        Try
            Dim veiRespostaED As New SisVeiculoSoapWS.veiculoResposta()
            Dim sisVeiculoSOAPWS As New SisVeiculoSoapWS.VeiculoSoapService

            ' The relative path picks the service; every call in this class passes False as the
            ' second argument.
            sisVeiculoSOAPWS.Url = defineEnderecoWS("vei/VeiculoSoap?wsdl", False)

            'Criação do User Token e assinatura SOAP
            Dim user As WebServices3.Security.Tokens.UsernameToken = defineUserToken()
            ' The token is added to the security header and also signs the message; MustUnderstand
            ' False marks that header as optional for the receiver.
            With sisVeiculoSOAPWS.RequestSoapContext
                .Security.Tokens.Add(user)
                .Security.Elements.Add(New WebServices3.Security.MessageSignature(user))
                CType(.Security, WebServices3.Xml.WSESoapHeader).MustUnderstand = False
            End With

            veiRespostaED = sisVeiculoSOAPWS.consultaVeiculo(veiPedido)

            If Not veiRespostaED Is Nothing Then
                ' The description-based value overwrites the raw code, so the comparisons below
                ' use tpSituacaoVeiculo values.
                veiRespostaED.codSituacao = retornaSituacaoVeiculoCDV(veiRespostaED)

                ' Both conditions must be false: the query form asks for the plain situation, and
                ' a request that already has dadosBIN set would only repeat the same query.
                If Not bFrmConsultaVeiculo And Not veiPedido.dadosBIN Then
                    If veiRespostaED.codSituacao = tpSituacaoVeiculo.Circulacao Then    'Circulação
                        ' The caller's request object is reused for the BIN query and its flags
                        ' are reset to False afterwards, so it ends with dadosBINSpecified False
                        ' even if it came in True.
                        veiPedido.dadosBIN = True
                        veiPedido.dadosBINSpecified = True
                        Dim veiRespostaED_BIN As New SisVeiculoSoapWS.veiculoResposta

                        veiRespostaED_BIN = sisVeiculoSOAPWS.consultaVeiculo(veiPedido)

                        veiPedido.dadosBIN = False
                        veiPedido.dadosBINSpecified = False

                        If Not veiRespostaED_BIN Is Nothing Then   'Se o veículo tiver baixa.
                            veiRespostaED_BIN.codSituacao = retornaSituacaoVeiculoCDV(veiRespostaED_BIN)
                            ' Only a change to Baixado is taken from the BIN answer; any other
                            ' situation leaves the first answer at Circulacao.
                            If veiRespostaED_BIN.codSituacao = tpSituacaoVeiculo.Baixado Then
                                veiRespostaED.codSituacao = tpSituacaoVeiculo.Baixado
                            End If
                        End If

                    End If
                End If

                If Not bIgnoraMensagens Then

                    ' The checks run in order and the first failure throws, e.g. situation ND with
                    ' codTipo 0 reports only the situation message. A model year counts as missing
                    ' when it is unspecified or zero. These exceptions are rewrapped by the Catch
                    ' below with the same message.
                    If veiRespostaED.codSituacao = tpSituacaoVeiculo.ND Then
                        Throw New System.Exception("Veículo em Situação Inválida.")
                    ElseIf veiRespostaED.codTipo = 0 Then
                        Throw New System.Exception("O veículo não tem um tipo definido.")
                    ElseIf Not veiRespostaED.anoModeloSpecified OrElse veiRespostaED.anoModelo = 0 Then
                        Throw New System.Exception("O veículo não tem um ano modelo definido.")
                    End If

                End If
            End If

            Return veiRespostaED

        Catch ex As Exception
            ' Only these two service messages become Nothing. The first must match exactly and the
            ' second only needs to appear within the message, so other wording falls through to
            ' the rethrow.
            If ex.Message.Equals("Nenhum veículo encontrado com os critérios informados.") OrElse ex.Message.Contains("Veículo não encontrado na base de dados do CALMETEC") Then
                Return Nothing
            Else
                Throw New System.Exception(ex.Message, ex)
            End If
        End Try

    End Function

    ''' <summary>
    ''' Maps the text in descSituacao to a tpSituacaoVeiculo value. "CIRCULACAO" gives Circulacao
    ''' when it matches exactly apart from case. "BAIXADO", "BX NORMAL", "BX MILITAR" or "BX TRANSF"
    ''' give Baixado after trimming. For example " bx normal " gives Baixado, but " circulacao "
    ''' with spaces keeps the code. Any other text, or a null description, keeps the codSituacao the
    ''' service sent.
    ''' </summary>
    Public Shared Function retornaSituacaoVeiculoCDV(ByVal veiResposta As SisVeiculoSoapWS.veiculoResposta) As Short

        Dim SituacaoInt As Short = veiResposta.codSituacao

        If Not veiResposta Is Nothing Then
            If Not veiResposta.descSituacao Is Nothing Then
                If veiResposta.descSituacao.Equals("CIRCULACAO", StringComparison.OrdinalIgnoreCase) Then
                    SituacaoInt = tpSituacaoVeiculo.Circulacao
                ElseIf veiResposta.descSituacao.Trim.Equals("BAIXADO", StringComparison.OrdinalIgnoreCase) Or veiResposta.descSituacao.Trim.Equals("BX NORMAL", StringComparison.OrdinalIgnoreCase) _
                        Or veiResposta.descSituacao.Trim.Equals("BX MILITAR", StringComparison.OrdinalIgnoreCase) Or veiResposta.descSituacao.Trim.Equals("BX TRANSF", StringComparison.OrdinalIgnoreCase) Then
                    SituacaoInt = tpSituacaoVeiculo.Baixado
                End If
            End If
        End If

        Return SituacaoInt

    End Function

    ''' <summary>
    ''' Searches by placa, or by chassi when the plate is empty, and queries the state restriction
    ''' list first. Only when that returns Nothing does it try the national BIN list, whose items
    ''' are converted to restricaoED. A null vehicle returns Nothing.
    ''' </summary>
    Public Shared Function sisConsultaRestricoesSOAP(ByVal VeiculoED As CdvVeiculoSoapWS.veiculoED) As SisRestricaoSoapWS.restricaoED()

        Try
            Dim SisVeiculoSoapWS_RestricaoPesqED As SisRestricaoSoapWS.restricaoPesqED = Nothing
            Dim RestricaoRetorno() As SisRestricaoSoapWS.restricaoED = Nothing
            Dim RestricaoBinRetorno() As SisRestricaoSoapWS.restricaoBinED = Nothing

            If Not VeiculoED Is Nothing Then
                If Not String.IsNullOrEmpty(VeiculoED.txtPlaca) Then
                    SisVeiculoSoapWS_RestricaoPesqED = New SisRestricaoSoapWS.restricaoPesqED With {.placa = VeiculoED.txtPlaca}

                ElseIf Not String.IsNullOrEmpty(VeiculoED.txtChassi) Then
                    SisVeiculoSoapWS_RestricaoPesqED = New SisRestricaoSoapWS.restricaoPesqED With {.chassi = VeiculoED.txtChassi}
                End If

                'Primeiro tenta consultar restrições no RESTRICAO
                RestricaoRetorno = sisConsultaRestricoesRS(SisVeiculoSoapWS_RestricaoPesqED)

                ' An empty array from the state service is not Nothing, so it does not start the
                ' BIN fallback.
                If RestricaoRetorno Is Nothing Then
                    'Restrições Baixa
                    RestricaoBinRetorno = sisConsultaRestricoesBIN(SisVeiculoSoapWS_RestricaoPesqED)
                    If Not RestricaoBinRetorno Is Nothing Then
                        RestricaoRetorno = converteRestricacaoBIN(RestricaoBinRetorno)
                    End If
                End If

                Return RestricaoRetorno
            Else
                Return Nothing
            End If
        Catch ex As Exception

            ' The number in the message tells this wrapper apart from tags (2), (3) and (4) in the
            ' other queries. A nested failure reads like "Falha ao consultar restrições (1): Falha
            ' ao consultar restrições (2): ...".
            Throw New System.Exception("Falha ao consultar restrições (1): " & ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Copies codigo and descricao from each BIN restriction into a new restricaoED, growing the
    ''' array by one slot per item and keeping the order. For example, three BIN entries give bounds
    ''' 0 to 2. Nothing or an empty input returns Nothing rather than an empty array.
    ''' </summary>
    Private Shared Function converteRestricacaoBIN(ByVal VeiRestricaoBinED() As SisRestricaoSoapWS.restricaoBinED) As SisRestricaoSoapWS.restricaoED()
        Try
            Dim VeiRestricaoED() As SisRestricaoSoapWS.restricaoED = Nothing

            If Not VeiRestricaoBinED Is Nothing Then
                For Each Restricao As SisRestricaoSoapWS.restricaoBinED In VeiRestricaoBinED
                    If VeiRestricaoED Is Nothing Then
                        ReDim VeiRestricaoED(0)
                    Else
                        ReDim Preserve VeiRestricaoED(VeiRestricaoED.GetUpperBound(0) + 1)
                    End If
                    ' codigoSpecified is set so the code is serialized; the new item always goes
                    ' into the slot the ReDim just added.
                    VeiRestricaoED(VeiRestricaoED.GetUpperBound(0)) = New SisRestricaoSoapWS.restricaoED With {.codigoSpecified = True, .codigo = Restricao.codigo, .descricao = Restricao.descricao}
                Next
            End If
            Return VeiRestricaoED
        Catch ex As Exception
            Throw New System.Exception("Falha ao converter restrições: " & ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' Calls listaCompleta. "Nenhuma restrição encontrada." counts as no restrictions and returns
    ''' Nothing, which lets sisConsultaRestricoesSOAP fall back to the BIN list. Other errors get
    ''' tag (2).
    ''' </summary>
    Public Shared Function sisConsultaRestricoesRS(ByVal VeiRestricaoPesqED As SisRestricaoSoapWS.restricaoPesqED) As SisRestricaoSoapWS.restricaoED()

        Try
            Dim sisRestricoeSOAPWS As New SisRestricaoSoapWS.RestricaoSoapService

            sisRestricoeSOAPWS.Url = defineEnderecoWS("vei/RestricaoSoap?wsdl", False)

            Dim user As WebServices3.Security.Tokens.UsernameToken = defineUserToken()
            With sisRestricoeSOAPWS.RequestSoapContext
                .Security.Tokens.Add(user)
                .Security.Elements.Add(New WebServices3.Security.MessageSignature(user))
                CType(.Security, WebServices3.Xml.WSESoapHeader).MustUnderstand = False
            End With

            Return sisRestricoeSOAPWS.listaCompleta(VeiRestricaoPesqED)

        Catch ex As Exception
            If ex.Message = "Nenhuma restrição encontrada." Then
                Return Nothing
            Else
                Throw New System.Exception("Falha ao consultar restrições (2): " & ex.Message, ex)
            End If

        End Try

    End Function

    ''' <summary>
    ''' Same client setup as sisConsultaRestricoesRS, but it calls listaBaseNacional. Either
    ''' national not-found message returns Nothing; other errors get tag (3).
    ''' </summary>
    Public Shared Function sisConsultaRestricoesBIN(ByVal VeiRestricaoPesqED As SisRestricaoSoapWS.restricaoPesqED) As SisRestricaoSoapWS.restricaoBinED()
        Try
            Dim sisRestricoeSOAPWS As New SisRestricaoSoapWS.RestricaoSoapService

            sisRestricoeSOAPWS.Url = defineEnderecoWS("vei/RestricaoSoap?wsdl", False)

            Dim user As WebServices3.Security.Tokens.UsernameToken = defineUserToken()
            With sisRestricoeSOAPWS.RequestSoapContext
                .Security.Tokens.Add(user)
                .Security.Elements.Add(New WebServices3.Security.MessageSignature(user))
                CType(.Security, WebServices3.Xml.WSESoapHeader).MustUnderstand = False
            End With

            Return sisRestricoeSOAPWS.listaBaseNacional(VeiRestricaoPesqED)

        Catch ex As Exception
            If ex.Message = "Nenhum veículo encontrado na base nacional com o critério informado." OrElse ex.Message = "Nenhuma restrição encontrada na base nacional." Then
                Return Nothing
            Else
                Throw New System.Exception("Falha ao consultar restrições (3): " & ex.Message, ex)
            End If
        End Try
    End Function

    ''' <summary>
    ''' Queries consultaVeiculoDeposito by placa, or by chassi when the plate is empty. A null
    ''' vehicle, or one with neither identifier, returns Nothing without calling the service. Errors
    ''' get tag (4).
    ''' </summary>
    Public Shared Function sisConsultaCRD(ByVal VeiculoED As CdvVeiculoSoapWS.veiculoED) As SisConsultaCrdWS.crdVeiculoED

        Try
            Dim SisCrdWebService As New SisConsultaCrdWS.CrdWebservices
            Dim CRDPesqED As SisConsultaCrdWS.crdVeiculoPesqED = Nothing

            If Not VeiculoED Is Nothing Then

                SisCrdWebService.Url = defineEnderecoWS("crd/CrdWebservices/CrdWebservices?wsdl", False)

                If Not String.IsNullOrEmpty(VeiculoED.txtPlaca) Then
                    CRDPesqED = New SisConsultaCrdWS.crdVeiculoPesqED With {.placa = VeiculoED.txtPlaca}

                ElseIf Not String.IsNullOrEmpty(VeiculoED.txtChassi) Then
                    CRDPesqED = New SisConsultaCrdWS.crdVeiculoPesqED With {.chassi = VeiculoED.txtChassi}
                End If

                Dim user As WebServices3.Security.Tokens.UsernameToken = defineUserToken()
                With SisCrdWebService.RequestSoapContext
                    .Security.Tokens.Add(user)
                    .Security.Elements.Add(New WebServices3.Security.MessageSignature(user))
                    CType(.Security, WebServices3.Xml.WSESoapHeader).MustUnderstand = False
                End With

                If Not CRDPesqED Is Nothing Then
                    Return SisCrdWebService.consultaVeiculoDeposito(CRDPesqED)
                End If
            End If

            Return Nothing

        Catch ex As Exception
            Throw New System.Exception("Falha ao consultar restrições (4): " & ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns three tipoRestricoes flags: slot 0 Alerta, slot 1 ContatarCRVA, slot 2
    ''' ContatarDIVDES; slots that are not set keep the enum default. A Baixado vehicle returns
    ''' Nothing, and a null vehicle returns the array with every slot at its default. Descriptions
    ''' of alert restrictions are appended to sMsgAlertaRestricao, which must not be Nothing.
    ''' </summary>
    Public Shared Function verificaRestricoesVeiculo(ByVal VeiculoED As CdvVeiculoSoapWS.veiculoED, ByRef sMsgAlertaRestricao As Text.StringBuilder) As tipoRestricoes()

        Try
            If Not VeiculoED Is Nothing AndAlso VeiculoED.codSituacao = tpSituacaoVeiculo.Baixado Then   '<- Para Vistoria, não devemos tratar essa condição
                Return Nothing
            End If

            Dim RestricaoRetornoED() As SisRestricaoSoapWS.restricaoED = Nothing
            Dim CRDVeiRetornoED As SisConsultaCrdWS.crdVeiculoED = Nothing
            Dim VeiRestricao(2) As tipoRestricoes
            'VeiRestricao(0) - Alerta
            'VeiRestricao(1) - Contactar CRVA Crvei
            'VeiRestricao(2) - Contactar DIVDES

            If Not VeiculoED Is Nothing Then

                ' Both queries finish before either result is read, so a failure in either one
                ' leaves the method with no partial result.
                RestricaoRetornoED = CCdvGen.sisConsultaRestricoesSOAP(VeiculoED)
                CRDVeiRetornoED = CCdvGen.sisConsultaCRD(VeiculoED)

                If Not RestricaoRetornoED Is Nothing AndAlso RestricaoRetornoED.Length > 0 Then
                    For Each RestricaoED As SisRestricaoSoapWS.restricaoED In RestricaoRetornoED

                        ' A code is tested as an alert first; a code that counts as an alert is
                        ' not also checked against the CRVA list.
                        If Constantes.TiposVeiculoRestricoes.IsRestricoesAlerta(RestricaoED.codigo) Then
                            VeiRestricao(0) = tipoRestricoes.Alerta
                            ' The prefix is added only to an empty builder, so text already passed
                            ' in by the caller is followed by a comma instead. For example, an
                            ' empty builder with alerts A and B ends as "Atenção! Veículo possui:
                            ' A, B.".
                            If sMsgAlertaRestricao.Length = 0 Then
                                sMsgAlertaRestricao.Append("Atenção! Veículo possui: ")
                            Else
                                sMsgAlertaRestricao.Append(", ")
                            End If
                            sMsgAlertaRestricao.Append(RestricaoED.descricao)
                        ElseIf Constantes.TiposVeiculoRestricoes.IsRestricoesCRVA(RestricaoED.codigo) Then
                            VeiRestricao(1) = tipoRestricoes.ContatarCRVA
                        End If

                    Next
                    ' The final period is added whenever the builder holds any text, including
                    ' text that came from the caller.
                    If sMsgAlertaRestricao.Length > 0 Then
                        sMsgAlertaRestricao.Append(".")
                    End If
                End If

                If Not CRDVeiRetornoED Is Nothing Then
                    ' Any one of the deposit, DMI or auction flags sets slot 2.
                    If CRDVeiRetornoED.emDeposito Or CRDVeiRetornoED.emDmi Or CRDVeiRetornoED.emLeilao Then
                        VeiRestricao(2) = tipoRestricoes.ContatarDIVDES
                    End If
                End If

            End If
            Return VeiRestricao

        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try

    End Function
    ''' <summary>
    ''' Returns the certificate number of the latest baixa request for the vehicle, searched by
    ''' placa or else by chassi. A null vehicle, no answer, an answer without nroCertidao and any
    ''' exception all give 0, so 0 covers both "none" and a failed call.
    ''' </summary>
    Public Shared Function sisConsultaRequisicaoBaixa(ByVal veiculoED As CdvVeiculoSoapWS.veiculoED) As Long
        Try
            'Consulta último número de requisição de baixa para veículo
            Dim requisicaoWS As New SisRequisicaoBaixaSoapWS.RequisicaoBaixaSoapService
            Dim requisicaoPesq As New SisRequisicaoBaixaSoapWS.requisicaoBaixaPesquisa

            If Not veiculoED Is Nothing Then
                requisicaoWS.Url = defineEnderecoWS("vei/RequisicaoBaixaSoap?wsdl", False)

                'Criação do User Token e assinatura SOAP
                Dim user As WebServices3.Security.Tokens.UsernameToken = defineUserToken()
                With requisicaoWS.RequestSoapContext
                    .Security.Tokens.Add(user)
                    .Security.Elements.Add(New WebServices3.Security.MessageSignature(user))
                    CType(.Security, WebServices3.Xml.WSESoapHeader).MustUnderstand = False
                End With

                If Not String.IsNullOrEmpty(veiculoED.txtPlaca) Then
                    requisicaoPesq.placa = veiculoED.txtPlaca
                Else
                    requisicaoPesq.chassi = veiculoED.txtChassi
                End If
                Dim requisicaoRet As SisRequisicaoBaixaSoapWS.requisicaoBaixaRetorno = requisicaoWS.consultaUltimo(requisicaoPesq)
                If Not requisicaoRet Is Nothing AndAlso requisicaoRet.nroCertidaoSpecified Then
                    Return requisicaoRet.nroCertidao
                End If
            End If

            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Looks the vehicle up with dadosBIN False through sisConsultaVeiSOAP with its checks turned
    ''' off and returns ufPlaca. An unknown vehicle gives an empty string, and veiculoED must not be
    ''' Nothing.
    ''' </summary>
    Public Shared Function consultaOrigemVei(ByVal veiculoED As CdvVeiculoSoapWS.veiculoED) As String
        Try
            'Consulta Origem (UF) do Veículo Sistema Veículo

            Dim Veiculo As New SisVeiculoSoapWS.veiculoPedido

            If Not String.IsNullOrEmpty(veiculoED.txtPlaca) Then
                Veiculo.placa = veiculoED.txtPlaca
            Else
                Veiculo.chassi = veiculoED.txtChassi
            End If
            Veiculo.dadosBIN = False
            Veiculo.dadosBINSpecified = True

            ' bFrmConsultaVeiculo keeps its default of False, so a vehicle in Circulacao also gets
            ' the BIN query, although only ufPlaca from the first answer is used.
            Dim VeiRetornoED As SisVeiculoSoapWS.veiculoResposta = sisConsultaVeiSOAP(Veiculo, True)

            If Not VeiRetornoED Is Nothing Then
                Return VeiRetornoED.ufPlaca
            End If
            Return ""
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Lists people filtered by codCredenciado and returns the match only when exactly one comes
    ''' back; no match or several matches give Nothing. Errors go to TrataErro and also give
    ''' Nothing.
    ''' </summary>
    Public Shared Function buscaPessoaCDVLogada(ByVal sCodCredenciado As String) As CdvPessoaSoapWS.pessoaED
        Try
            ' Consultar dados da pessoa 
            Dim pessoaED As New CdvPessoaSoapWS.pessoaED
            Dim pessoaSDK As CdvPessoaSoapWS.PessoaSoapClient = CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            Dim pessoas As CdvPessoaSoapWS.pessoaED()

            pessoaED.codCredenciado = sCodCredenciado

            pessoas = pessoaSDK.lista(pessoaED)

            If Not pessoas Is Nothing AndAlso pessoas.Length = 1 Then
                Return pessoas(0)
            End If

            Return Nothing
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Copies a flat componenteHierarquicoVO, whose piece and vehicle-type fields sit on the object
    ''' itself with Peca and TpVei suffixes, into a componenteED with nested pecaED and
    ''' tipoVeiculoED. A Nothing input returns an empty componenteED, not Nothing. An error goes to
    ''' TrataErro and returns Nothing.
    ''' </summary>
    Public Shared Function PreencheComponenteED(ByVal ComponenteReduzidoED As CdvComponenteSoapWS.componenteHierarquicoVO) As CdvEstoqueSoapWS.componenteED

        Try
            Dim CompNovoED As New CdvEstoqueSoapWS.componenteED
            If Not ComponenteReduzidoED Is Nothing Then
                With ComponenteReduzidoED
                    ' The id Specified flags are set to True so the ids are serialized.
                    ' qtdMaxPermitidaSpecified is copied from the source instead, so an unset
                    ' quantity stays unset.
                    CompNovoED.nroIntComponenteSpecified = True
                    CompNovoED.nroIntComponente = .nroIntComponente
                    CompNovoED.nomeComponente = .nomeComponente
                    CompNovoED.nomeReduzido = .nomeReduzido
                    CompNovoED.indComponentePrincipal = .indComponentePrincipal
                    CompNovoED.indDiscriminaComponente = .indDiscriminaComponente
                    CompNovoED.indExcludente = .indExcludente
                    CompNovoED.indMonitoria = .indMonitoria
                    CompNovoED.qtdMaxPermitida = .qtdMaxPermitida
                    CompNovoED.qtdMaxPermitidaSpecified = .qtdMaxPermitidaSpecified
                    CompNovoED.tpSituacao = .tpSituacao
                    CompNovoED.indDesmonteObrigatorio = .indDesmonteObrigatorio

                    'Peca
                    CompNovoED.pecaED = New CdvEstoqueSoapWS.pecaED With {.nroIntPecaSpecified = True}
                    CompNovoED.pecaED.nroIntPeca = .nroIntPeca
                    CompNovoED.pecaED.nomeCompleto = .nomeCompletoPeca
                    CompNovoED.pecaED.nomeReduzido = .nomeReduzidoPeca
                    CompNovoED.pecaED.indDiversa = .indDiversaPeca
                    CompNovoED.pecaED.tpSituacao = .tpSituacaoPeca

                    'Tipo Veículo
                    CompNovoED.tipoVeiculoED = New CdvEstoqueSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True}
                    CompNovoED.tipoVeiculoED.codTipoVeiculo = .codTipoVeiculo
                    CompNovoED.tipoVeiculoED.txtDescricao = .txtDescricaoTpVei
                    CompNovoED.tipoVeiculoED.txtAbreviatura = .txtAbreviaturaTpVei
                    CompNovoED.tipoVeiculoED.tpSituacao = .tpSituacaoTpVei
                End With
            End If
            Return CompNovoED

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Overload for a component whose piece and vehicle type are already nested, giving the same
    ''' output shape as the other overload. When the input is not Nothing, its pecaED and
    ''' tipoVeiculoED must be present. Otherwise the copy throws, the error goes to TrataErro and
    ''' the result is Nothing.
    ''' </summary>
    Public Shared Function PreencheComponenteED(ByVal ComponenteReduzidoED As CdvComponenteSoapWS.componenteED) As CdvEstoqueSoapWS.componenteED

        Try
            Dim CompNovoED As New CdvEstoqueSoapWS.componenteED

            If Not ComponenteReduzidoED Is Nothing Then
                With ComponenteReduzidoED
                    CompNovoED.nroIntComponenteSpecified = True
                    CompNovoED.nroIntComponente = .nroIntComponente
                    CompNovoED.nomeComponente = .nomeComponente
                    CompNovoED.nomeReduzido = .nomeReduzido
                    CompNovoED.indComponentePrincipal = .indComponentePrincipal
                    CompNovoED.indDiscriminaComponente = .indDiscriminaComponente
                    CompNovoED.indExcludente = .indExcludente
                    CompNovoED.indMonitoria = .indMonitoria
                    CompNovoED.qtdMaxPermitida = .qtdMaxPermitida
                    CompNovoED.qtdMaxPermitidaSpecified = .qtdMaxPermitidaSpecified
                    CompNovoED.tpSituacao = .tpSituacao
                    CompNovoED.indDesmonteObrigatorio = .indDesmonteObrigatorio

                    'Peca
                    CompNovoED.pecaED = New CdvEstoqueSoapWS.pecaED With {.nroIntPecaSpecified = True}
                    CompNovoED.pecaED.nroIntPeca = .pecaED.nroIntPeca
                    CompNovoED.pecaED.nomeCompleto = .pecaED.nomeCompleto
                    CompNovoED.pecaED.nomeReduzido = .pecaED.nomeReduzido
                    CompNovoED.pecaED.indDiversa = .pecaED.indDiversa
                    CompNovoED.pecaED.tpSituacao = .pecaED.tpSituacao

                    'Tipo Veículo
                    CompNovoED.tipoVeiculoED = New CdvEstoqueSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True}
                    CompNovoED.tipoVeiculoED.codTipoVeiculo = .tipoVeiculoED.codTipoVeiculo
                    CompNovoED.tipoVeiculoED.txtDescricao = .tipoVeiculoED.txtDescricao
                    CompNovoED.tipoVeiculoED.txtAbreviatura = .tipoVeiculoED.txtAbreviatura
                    CompNovoED.tipoVeiculoED.tpSituacao = .tipoVeiculoED.tpSituacao
                End With
            End If

            Return CompNovoED

        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Clears the search fields in a control collection. Check boxes are unchecked, and the listed
    ''' input controls get ResetText. Any other control with a Controls property is walked
    ''' recursively, so fields inside containers are cleared too. Members are called late-bound on
    ''' Object and resolve at run time.
    ''' </summary>
    Public Shared Sub ResetaCamposPesquisa(ByRef CtrlCol As Control.ControlCollection)
        Try
            If Not CtrlCol Is Nothing AndAlso CtrlCol.Count > 0 Then
                For Each Ctrl As Object In CtrlCol
                    If TypeOf (Ctrl) Is CheckBox Then
                        Ctrl.Checked = False
                    ElseIf TypeOf (Ctrl) Is NorteNix.Controls.Gerais.prCombo Or _
                        TypeOf (Ctrl) Is NorteNix.Controls.Gerais.prMask Or _
                        TypeOf (Ctrl) Is NorteNix.Controls.Gerais.prDataHora Or _
                            TypeOf (Ctrl) Is NorteNix.Controls.Gerais.prCPFCNPJ Or TypeOf (Ctrl) Is NorteNix.Controls.Veiculos.VeiPlaca Then
                        ' A ResetText failure on one control is ignored so the remaining controls
                        ' are still cleared.
                        Try
                            Ctrl.ResetText()
                        Catch ex As Exception
                        End Try
                    Else
                        Dim tipoC As Type = Ctrl.GetType
                        ' The reflection check runs before the late-bound Ctrl.Controls access, so
                        ' a control without that property is skipped instead of raising a
                        ' missing-member error.
                        If Not tipoC.GetProperty("Controls") Is Nothing AndAlso Not Ctrl.Controls Is Nothing Then
                            ResetaCamposPesquisa(Ctrl.Controls)
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            Throw New System.Exception(ex.Message, ex)
        End Try
    End Sub
End Class
