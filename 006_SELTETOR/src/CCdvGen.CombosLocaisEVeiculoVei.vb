' Fills shared combo controls either from the cached model and component lists in ListasEstaticas
' or from fixed 'text;code' rows, and queries, creates and updates vehicle records through SOAP
' clients built by CreateWS or CreateObjWebService. The vehicle path runs from
' salvarVeiculoBaseVei through consultaDadosVei to the state base, then to a marca-modelo lookup
' that falls back to cadastrarMarcaModelo. That fallback chains salvarMarca, salvarModelo and
' salvarModeloAno, each feeding the next the id it got back. Most methods catch any error and
' rethrow a plain Exception with the same message and the original as inner exception.
Imports NorteNix.FunServ

Partial Public Class CCdvGen

    ''Método para montar Modelos Local
    Public Overloads Shared Sub montaComboModelo_Local(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, ByVal bAdicionaBranco As Boolean, ByVal m_codTipoVeiculo As Integer, ByVal m_nroIntMarca As Integer)
        Try

            ' When the cached model list is Nothing, the combo is left exactly as it was, not even
            ' cleared.
            If Not ListasEstaticas.ListaModelos Is Nothing Then

                ' Filters on both vehicle type and brand. The rows carry the model id, name, type
                ' and brand, and are sorted by name before Distinct is applied.
                Dim modelo = (From _modelos In ListasEstaticas.ListaModelos _
                            Select _modelos.nroIntModelo, _modelos.nomeModelo, _modelos.codTipoVeiculo, _modelos.nroIntMarca _
                            Where codTipoVeiculo = m_codTipoVeiculo And nroIntMarca = m_nroIntMarca).OrderBy(Function(e) e.nomeModelo).Distinct


                ' Clearing first keeps items from an earlier brand or type from piling up when the
                ' method is called again for the same combo.
                objCombo.Clear()

                ' The whole filtered set goes in as one array. The members set next use nomeModelo
                ' for the text and nroIntModelo for the value.
                objCombo.AddItem(modelo.ToArray)

                objCombo.DisplayMember = "nomeModelo"
                objCombo.ValueMember = "nroIntModelo"

            End If
        Catch ex As Exception
            ' Wrapping keeps the message and the original as InnerException, but a caller that
            ' catches a specific exception type will only see Exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''Validar Combo componentes
    Public Overloads Shared Sub montaComboComponente_Local(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, ByVal bAdicionaBranco As Boolean, _
                                                           ByVal m_codTipoVeiculo As Integer, _
                                                           Optional ByVal bDataBloqueio As Boolean = False, Optional ByVal bOcultaControlados As Boolean = False)

        Try
            ' As with models, a Nothing component list leaves the combo untouched.
            If Not ListasEstaticas.ListaComponentes Is Nothing Then
                objCombo.Clear()

                ' Only bOcultaControlados changes the query: with it, the rows also carry
                ' indPrazoInclusao. bDataBloqueio alone, or neither flag, gives the same
                ' three-column rows, and every branch filters by vehicle type only.
                If bDataBloqueio Or bOcultaControlados Then

                    If bOcultaControlados Then 'Se não estiver controlado pelo CDV então não deve aparecer
                        Dim componente = (From _componentes In ListasEstaticas.ListaComponentes _
                                    Select _componentes.codTipoVeiculo, _componentes.nroIntComponente, _componentes.nomeComponente, _componentes.indPrazoInclusao _
                                    Where codTipoVeiculo = m_codTipoVeiculo).OrderBy(Function(e) e.nomeComponente).Distinct
                        objCombo.AddItem(componente.ToArray)
                    Else
                        Dim componente = (From _componentes In ListasEstaticas.ListaComponentes _
                                    Select _componentes.codTipoVeiculo, _componentes.nroIntComponente, _componentes.nomeComponente _
                                    Where codTipoVeiculo = m_codTipoVeiculo).OrderBy(Function(e) e.nomeComponente).Distinct
                        objCombo.AddItem(componente.ToArray)
                    End If
                Else

                    Dim componente = (From _componentes In ListasEstaticas.ListaComponentes _
                                Select _componentes.codTipoVeiculo, _componentes.nroIntComponente, _componentes.nomeComponente _
                                Where codTipoVeiculo = m_codTipoVeiculo).OrderBy(Function(e) e.nomeComponente).Distinct
                    objCombo.AddItem(componente.ToArray)
                End If


                ' These are set after the items are added, so whichever branch ran, the text shown
                ' is nomeComponente and the value is nroIntComponente.
                objCombo.DisplayMember = "nomeComponente"
                objCombo.ValueMember = "nroIntComponente"
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''Validar Combo Tipo de Operação
    Public Overloads Shared Sub montaComboTpOperacaoSaida(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                          ByVal bAdicionaBranco As Boolean)

        Try
            objCombo.Clear()
            ' ValueCol is set to 1 before any item is added. Each item below is a 'text;code'
            ' string, so the code sits in the second of its two parts.
            objCombo.ValueCol = 1

            If bAdicionaBranco Then
                ' A lone semicolon makes a row with empty text and empty code. Because it is added
                ' first, it is what SelectedIndex = 0 picks when a blank is requested.
                objCombo.AddItem(";", -1)
            End If

            'Saídas
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.Venda) & ";" & EnumDescription(tpNotaFiscalOperacao.Venda), -1)
            ' Each row pairs the description of a tpNotaFiscalOperacao_text member with that of
            ' the same-named tpNotaFiscalOperacao member. The exit list is Venda, Transferencia,
            ' EnvioConserto and Devolucao.
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.Transferencia) & ";" & EnumDescription(tpNotaFiscalOperacao.Transferencia), -1)
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.EnvioConserto) & ";" & EnumDescription(tpNotaFiscalOperacao.EnvioConserto), -1)
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.Devolucao) & ";" & EnumDescription(tpNotaFiscalOperacao.Devolucao), -1)

            ' Index 0 is the blank row when bAdicionaBranco is True, and otherwise Venda.
            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''Validar Combo Tipo de Operação
    Public Overloads Shared Sub montaComboTpOperacaoEntrada(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                          ByVal bAdicionaBranco As Boolean)

        Try
            objCombo.Clear()
            objCombo.ValueCol = 1

            If bAdicionaBranco Then
                objCombo.AddItem(";", -1)
            End If

            'Entradas
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.Compra) & ";" & EnumDescription(tpNotaFiscalOperacao.Compra), -1)
            ' Transferencia also appears among the exit types, so the same code can come from
            ' either combo.
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.Transferencia) & ";" & EnumDescription(tpNotaFiscalOperacao.Transferencia), -1)

            ' Index 0 is the blank row or, without it, Compra.
            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''Validar Combo Tipo de Operação
    Public Overloads Shared Sub montaComboTpOperacaoRetorno(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                          ByVal bAdicionaBranco As Boolean)

        Try
            objCombo.Clear()
            objCombo.ValueCol = 1

            If bAdicionaBranco Then
                objCombo.AddItem(";", -1)
            End If

            'Retornos
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.Recusa) & ";" & EnumDescription(tpNotaFiscalOperacao.Recusa), -1)
            ' Devolucao is shared with the exit list.
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.Devolucao) & ";" & EnumDescription(tpNotaFiscalOperacao.Devolucao), -1)
            objCombo.AddItem(EnumDescription(tpNotaFiscalOperacao_text.RetornoConserto) & ";" & EnumDescription(tpNotaFiscalOperacao.RetornoConserto), -1)

            ' Selects the blank row or, without it, Recusa.
            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''Combo Validação
    Public Overloads Shared Sub montaComboValidacaoRT(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                          ByVal bAdicionaBranco As Boolean, Optional ByVal bAdicionaSimNao As Boolean = False)

        Try
            objCombo.Clear()
            ' Same 'text;code' layout as the operation combos; the codes here are single letters
            ' or Sim/Nao.
            objCombo.ValueCol = 1

            If bAdicionaBranco Then
                objCombo.AddItem(";", -1)
            End If

            ' Sim and Não bracket the three reuse grades, so with both flags the order is blank,
            ' Sim, R, P, N, Não.
            If bAdicionaSimNao Then
                objCombo.AddItem("Sim;Sim", -1)
            End If

            objCombo.AddItem("Reutilizável;R", -1)
            objCombo.AddItem("Passível de Reutilização;P", -1)
            objCombo.AddItem("Não Reutilizável;N", -1)

            If bAdicionaSimNao Then
                ' Não uses the code 'Nao', which keeps it distinct from 'N' for Não Reutilizável.
                objCombo.AddItem("Não;Nao", -1)
            End If

            ' Example: with bAdicionaBranco False and bAdicionaSimNao True, Sim is selected; with
            ' both False, Reutilizável (code R) is selected.
            objCombo.SelectedIndex = 0

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''Consulta veiculo pelo SOAPWS de veiculos
    Public Overloads Shared Function consultaVeiSOAP(ByVal veiPedido As SELTETOR.VeiVeiculoSoapWS.veiculoPedido, ByVal bIgnoraMensagens As Boolean) As SELTETOR.VeiVeiculoSoapWS.veiculoResposta
        Try
            ' The client is built by NorteNix.Servidor.FunServ.CreateObjWebService with the key
            ' "VEI", not by the CreateWS used in the save methods.
            Dim veiWs As SELTETOR.VeiVeiculoSoapWS.VeiculoSoapClient = NorteNix.Servidor.FunServ.CreateObjWebService(GetType(SELTETOR.VeiVeiculoSoapWS.VeiculoSoapClient), "VEI")
            Dim veiResposta = New SELTETOR.VeiVeiculoSoapWS.veiculoResposta

            ' The call's result replaces the empty response created above. A Nothing reply skips
            ' every check and is returned as it is.
            veiResposta = veiWs.consultaVeiculo(veiPedido)

            If Not veiResposta Is Nothing Then
                If Not veiResposta.descSituacao Is Nothing Then
                    ' Status text is trimmed and compared without regard to case, so ' bx normal '
                    ' maps to Baixado. Any text not listed leaves codSituacao as the service sent
                    ' it.
                    If veiResposta.descSituacao.Trim.Equals("CIRCULACAO", StringComparison.OrdinalIgnoreCase) Then
                        veiResposta.codSituacao = tpSituacaoVeiculo.Circulacao

                    ElseIf veiResposta.descSituacao.Trim.Equals("BAIXADO", StringComparison.OrdinalIgnoreCase) Or _
                           veiResposta.descSituacao.Trim.Equals("BX NORMAL", StringComparison.OrdinalIgnoreCase) Or _
                           veiResposta.descSituacao.Trim.Equals("BX MILITAR", StringComparison.OrdinalIgnoreCase) Or _
                           veiResposta.descSituacao.Trim.Equals("BX TRANSF", StringComparison.OrdinalIgnoreCase) Then
                        veiResposta.codSituacao = tpSituacaoVeiculo.Baixado
                    End If
                End If

                ' The checks run in order and stop at the first failure: invalid status, then
                ' missing type (codTipo 0), then a year model that is unspecified or 0. Setting
                ' bIgnoraMensagens skips all three and returns the response whatever it holds.
                If Not bIgnoraMensagens Then
                    'Se não for crítica então força a exceção
                    If veiResposta.codSituacao = tpSituacaoVeiculo.ND Then
                        Throw New Exception("Veículo em Situação Inválida.")
                    End If

                    If veiResposta.codTipo = 0 Then
                        Throw New Exception("O veículo não tem um tipo definido.")
                    ElseIf (Not veiResposta.anoModeloSpecified) OrElse veiResposta.anoModelo = 0 Then
                        Throw New Exception("O veículo não tem um ano modelo definido.")
                    End If
                End If

            End If

            Return veiResposta

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''Consulta veiculo pelo SOAPWS de veiculos
    Public Overloads Shared Function consultaPlacaVei(ByVal sPlaca As String, Optional ByVal bIgnoraMensagens As Boolean = False) As SELTETOR.VeiVeiculoSoapWS.veiculoResposta
        Try
            Dim veiPedido As New SELTETOR.VeiVeiculoSoapWS.veiculoPedido
            ' Trim runs on the caller's value, so a Nothing plate fails here and comes back as the
            ' wrapped exception.
            veiPedido.placa = sPlaca.Trim

            Return consultaVeiSOAP(veiPedido, bIgnoraMensagens)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''Consulta veiculo pelo SOAPWS de BASE
    Public Overloads Shared Function consultaDadosVei(ByVal veiPedido As SELTETOR.SisVeiculoSoapWS.veiculoPedido, ByVal bIgnoraMensagens As Boolean) As SELTETOR.SisVeiculoSoapWS.veiculoResposta
        Try
            ' Delegates to sisConsultaVeiSOAP with the third argument fixed to False. Whatever
            ' that returns, including Nothing, is passed through.
            Return sisConsultaVeiSOAP(veiPedido, bIgnoraMensagens, False)

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Always asks the brand service to include a new record and returns what the service sends
    ''' back. There is no Try block here, so service errors reach the caller unwrapped.
    ''' </summary>
    Public Shared Function salvarMarca(ByVal marcaED As SELTETOR.CdvMarcaSoapWS.marcaED) As SELTETOR.CdvMarcaSoapWS.marcaED
        Dim marcaWS As SELTETOR.CdvMarcaSoapWS.MarcaSoapClient = CreateWS(GetType(SELTETOR.CdvMarcaSoapWS.MarcaSoapClient))
        Return marcaWS.inclui(marcaED)
    End Function

    ''' <summary>
    ''' Translates a model from the invoice service's types into the model service's types.
    ''' modelo.marcaED and modelo.tipoVeiculoED must not be Nothing, since both are read
    ''' unconditionally.
    ''' </summary>
    Public Shared Function salvarModelo(ByVal modelo As SELTETOR.CdvNotaFiscalSoapWS.modeloED) As Long
        Dim nroIntMarca As Long
        ' An existing brand id is reused. Without one, a new active brand is created from
        ' nomeMarca and its returned id is used, so a missing id always creates a brand.
        If modelo.marcaED.nroIntMarcaSpecified Then
            nroIntMarca = modelo.marcaED.nroIntMarca
        Else
            Dim marca = New SELTETOR.CdvMarcaSoapWS.marcaED With {.nomeMarca = modelo.marcaED.nomeMarca, .tpSituacao = "A"}
            nroIntMarca = salvarMarca(marca).nroIntMarca
        End If

        ' Only the name, type code and brand id carry over. The model is sent with situation 'A',
        ' and the id the service assigns is returned.
        Dim modeloED = New SELTETOR.CdvModeloSoapWS.modeloED With {.nomeModelo = modelo.nomeModelo, .tipoVeiculoED = New SELTETOR.CdvModeloSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = modelo.tipoVeiculoED.codTipoVeiculo}, .marcaED = New SELTETOR.CdvModeloSoapWS.marcaED With {.nroIntMarcaSpecified = True, .nroIntMarca = nroIntMarca}, .tpSituacao = "A"}
        Dim modeloWS As SELTETOR.CdvModeloSoapWS.ModeloSoapClient = CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient))
        Return modeloWS.inclui(modeloED).nroIntModelo
    End Function

    ''' <summary>
    ''' Links a model id to a year for the credenciado taken from getMTM.Cliente, sends the link as
    ''' active, and returns the new model-year id.
    ''' </summary>
    Public Shared Function salvarModeloAno(ByVal nroIntModelo As Long, ByVal ano As Long) As Long


        Dim modelo = New SELTETOR.CdvModeloSoapWS.modeloAnoED With {.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente, _
                                                                .modelo = New SELTETOR.CdvModeloSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = nroIntModelo}, _
                                                                .anoSpecified = True, .ano = ano, _
                                                                .tpSituacao = "A"}
        Dim modeloWS As SELTETOR.CdvModeloSoapWS.ModeloSoapClient = CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient))
        Return modeloWS.incluiModeloAno(modelo).nroIntModeloAno
    End Function

    ''' <summary>
    ''' Cadastra uma marca-modelo a partir da consulta de um veiculo novo
    ''' </summary>
    ''' <param name="veiculo"></param>
    ''' <returns></returns>
    Private Shared Function cadastrarMarcaModelo(ByVal veiculo As SELTETOR.SisVeiculoSoapWS.veiculoResposta) As SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED
        ' Stays Nothing when the state base gives no brand text, so the caller must handle a
        ' Nothing result.
        Dim objMarcaModelo As SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED = Nothing
        ' The placa is preferred and the chassi is used only when the placa is empty. With
        ' neither, the method throws before any service call.
        Dim veiPedido = New SELTETOR.SisVeiculoSoapWS.veiculoPedido() With {.versao = 11, .versaoSpecified = True}
        If Not String.IsNullOrEmpty(veiculo.placa) Then
            veiPedido.placa = veiculo.placa
        ElseIf Not String.IsNullOrEmpty(veiculo.chassi) Then
            veiPedido.chassi = veiculo.chassi
        Else
            Throw New Exception("Especifique uma placa ou chassi para cadastrar o veículo.")
        End If

        ' Messages are not ignored here, so a vehicle with invalid status, no type or no year
        ' model raises an exception instead of returning.
        Dim veiResposta = sisConsultaVeiSOAP(veiPedido, False, False)

        If veiResposta Is Nothing Then
            Throw New Exception("Veículo não encontrado na base estadual.")
        Else
            If Not String.IsNullOrEmpty(veiResposta.descMarca) Then
                ' descMarca is split at its first '/': for 'ABC/XYZ 1.0' the brand is 'ABC' and
                ' the model 'XYZ 1.0'. Text without a '/' makes IndexOf return -1, and
                ' Substring(0, -1) then throws.
                Dim nomeMarca = veiResposta.descMarca.Substring(0, veiResposta.descMarca.IndexOf("/"))
                Dim nomeModelo = veiResposta.descMarca.Substring(veiResposta.descMarca.IndexOf("/") + 1)
                ' A new brand is always included here. Its id is then passed with
                ' nroIntMarcaSpecified set, so salvarModelo reuses it rather than creating a
                ' second brand.
                Dim nroIntMarca = salvarMarca(New SELTETOR.CdvMarcaSoapWS.marcaED With {.nomeMarca = nomeMarca, .tpSituacao = "A"}).nroIntMarca
                Dim nroIntModelo = salvarModelo(New SELTETOR.CdvNotaFiscalSoapWS.modeloED() With {.marcaED = New SELTETOR.CdvNotaFiscalSoapWS.marcaED With {.nomeMarca = nomeMarca, .nroIntMarcaSpecified = True, .nroIntMarca = nroIntMarca}, _
                                                .nomeModelo = nomeModelo, _
                                                .tipoVeiculoED = New SELTETOR.CdvNotaFiscalSoapWS.tipoVeiculoED With {.codTipoVeiculo = veiResposta.codTipo, .codTipoVeiculoSpecified = True}})
                ' The year comes from anoModelo, which the checks in the lookup above guarantee is
                ' specified and nonzero.
                Dim nroIntModeloAno = salvarModeloAno(nroIntModelo, veiResposta.anoModelo)
                ' The result is built locally from the ids just created, in the same type the
                ' marca-modelo service's consulta returns, so the caller can treat either source
                ' alike.
                objMarcaModelo = New SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED With {.modeloED = New SELTETOR.CdvMarcaModeloRenavamSoapWS.modeloED With {.nroIntModelo = nroIntModelo, .nroIntModeloSpecified = True, _
                                                                .nomeModelo = nomeModelo, _
                                                                .marcaED = New SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaED With {.nroIntMarca = nroIntMarca, .nomeMarca = nomeMarca}, _
                                                                .tipoVeiculoED = New SELTETOR.CdvMarcaModeloRenavamSoapWS.tipoVeiculoED With {.codTipoVeiculo = veiResposta.codTipo, .codTipoVeiculoSpecified = True}}}
            End If
        End If

        Return objMarcaModelo
    End Function

    ''Adicionada chamada a este método no webservice da nota
    ''Como a nota de baixa eletrônica desativou a alteração da situação do veículo que dá baixa, então o dado no CDV somente tem
    ''Já o cadastro de veículo se adiciona tanto sua tbVeiculo quanto a base estadual
    ''Incluida a gravação do veículo na base estadual
    Private Shared Function salvarVeiculoBaseVei(ByVal itemVeiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED, ByVal bSomenteAtualizar As Boolean) As SELTETOR.CdvVeiculoSoapWS.veiculoED
        Try
            Dim veiResposta As SELTETOR.SisVeiculoSoapWS.veiculoResposta = Nothing

            ' Plate lookups enforce the status, type and year checks, while chassi lookups pass
            ' True and skip them. With neither field filled, no lookup runs and the method returns
            ' the input unchanged.
            If Not String.IsNullOrEmpty(itemVeiculoED.txtPlaca) Then
                veiResposta = consultaDadosVei(New SELTETOR.SisVeiculoSoapWS.veiculoPedido() With {.placa = itemVeiculoED.txtPlaca}, False)
            ElseIf Not String.IsNullOrEmpty(itemVeiculoED.txtChassi) Then
                veiResposta = consultaDadosVei(New SELTETOR.SisVeiculoSoapWS.veiculoPedido() With {.chassi = itemVeiculoED.txtChassi}, True)
            End If

            ''Se ao forçar a consulta encontrar o veículo na base estadual
            If Not veiResposta Is Nothing Then
                Dim veiWS As SELTETOR.CdvVeiculoSoapWS.VeiculoSoapClient = CreateWS(GetType(SELTETOR.CdvVeiculoSoapWS.VeiculoSoapClient))
                Dim marcaModeloWS As SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient = CreateWS(GetType(SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient))
                ' The key is the renavam brand code from the state base. When the service knows no
                ' match, the brand, model and model year are registered from the state data
                ' instead.
                Dim modeloRenavam = marcaModeloWS.consulta(New SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED With {.codMarcaRenavamSpecified = True, _
                                                                                                                               .codMarcaRenavam = veiResposta.codMarca})

                If modeloRenavam Is Nothing Then
                    modeloRenavam = cadastrarMarcaModelo(veiResposta)
                End If

                If bSomenteAtualizar Then
                    ' Keeps the caller's Calmetec flag, defaulting Nothing to 'N', and refreshes
                    ' only the situation before the record goes to altera.
                    itemVeiculoED.indAutorizadoCalmetec = IIf(itemVeiculoED.indAutorizadoCalmetec Is Nothing, "N", itemVeiculoED.indAutorizadoCalmetec)
                    itemVeiculoED.codSituacaoVeiculoSpecified = True
                    itemVeiculoED.codSituacaoVeiculo = veiResposta.codSituacao

                    ''A consulta retornaria Nothing somente se ignorasse a situação acima, o que nunca vai acontecer nesta parte do código
                    itemVeiculoED = veiWS.altera(itemVeiculoED)
                Else

                    ''Corrige os possíveis dados cadastrados inicialmente sem a placa
                    If Not itemVeiculoED.txtPlaca Is Nothing AndAlso itemVeiculoED.txtChassi Is Nothing Then
                        ' Looks up an existing record by the chassi from the state base. If one is
                        ' found, its placa is filled in and it is saved through the update branch,
                        ' which cannot recurse again.
                        Dim veiculo = New SELTETOR.CdvVeiculoSoapWS.veiculoED
                        veiculo.txtPlaca = Nothing
                        veiculo.txtChassi = veiResposta.chassi.Trim
                        veiculo = pesquisaVeiculo(veiculo)

                        If veiculo IsNot Nothing Then
                            veiculo.txtPlaca = veiResposta.placa
                            salvarVeiculoBaseVei(veiculo, True)
                        End If

                    End If

                    ' The caller's record is replaced, not edited: only state-base data and the
                    ' fixed flags below are sent to inclui. anoModelo is set even when it is 0,
                    ' while anoFabricacao is added only for a positive year model.
                    itemVeiculoED = New SELTETOR.CdvVeiculoSoapWS.veiculoED() With {.anoModeloSpecified = True, .anoModelo = veiResposta.anoModelo, .txtCor = veiResposta.descCor}
                    If veiResposta.anoModelo > 0 Then
                        itemVeiculoED.anoModeloSpecified = True
                        itemVeiculoED.anoModelo = veiResposta.anoModelo
                        itemVeiculoED.anoFabricacaoSpecified = True
                        itemVeiculoED.anoFabricacao = veiResposta.anoFabricacao
                    End If

                    If Not veiResposta.placa Is Nothing Then itemVeiculoED.txtPlaca = veiResposta.placa.Trim

                    ' Trim assumes the state base returned a chassi; a Nothing chassi fails here
                    ' and surfaces as the wrapped exception.
                    itemVeiculoED.txtChassi = veiResposta.chassi.Trim
                    itemVeiculoED.txtRenavam = veiResposta.renavam
                    itemVeiculoED.indAutorizadoCalmetec = "N"
                    ' New records always start with Calmetec authorisation 'N' and engine
                    ' restriction 'S'.
                    itemVeiculoED.indRestricaoMotor = "S"
                    itemVeiculoED.codSituacaoVeiculoSpecified = True
                    itemVeiculoED.codSituacaoVeiculo = veiResposta.codSituacao

                    ' modeloRenavam is Nothing when cadastrarMarcaModelo found no brand text, and
                    ' in that case the record is included without a model.
                    If modeloRenavam IsNot Nothing Then
                        itemVeiculoED.modelo = New SELTETOR.CdvVeiculoSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = modeloRenavam.modeloED.nroIntModelo, .nomeModelo = modeloRenavam.modeloED.nomeModelo}
                        itemVeiculoED.modelo.marcaED = New SELTETOR.CdvVeiculoSoapWS.marcaED With {.nroIntMarcaSpecified = True, .nroIntMarca = modeloRenavam.modeloED.marcaED.nroIntMarca, .nomeMarca = modeloRenavam.modeloED.marcaED.nomeMarca}
                        itemVeiculoED.modelo.tipoVeiculoED = New SELTETOR.CdvVeiculoSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = modeloRenavam.modeloED.tipoVeiculoED.codTipoVeiculo}
                    End If

                    itemVeiculoED = veiWS.inclui(itemVeiculoED)
                End If

                ' Runs after either branch, on the record returned by altera or inclui.
                itemVeiculoED.codSituacao = veiResposta.codSituacao
                'Se por algum motivo o veículo está bloqueado, dessa forma não podemos salvar o status através deste WS 
                'Então criamos um atributo extra para marcar o bloqueio

            End If

            ' Returns the service's record when the state base found the vehicle, and otherwise
            ' the input as given.
            Return itemVeiculoED

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Shared Function consultaVeiculoPorCaixaDeCambio(ByVal nroCaixaCambio As String) As String
        Try
            ' A fresh REST client comes from veiRenavamRest.Criar on every call, and its string
            ' result is returned as it is.
            Return veiRenavamRest.Criar().consultaVeiculoPorCaixaDeCambio(nroCaixaCambio)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

End Class
