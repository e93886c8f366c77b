' Fills prCombo drop-downs and returns lookup arrays for the vehicle register by calling SOAP
' services: vehicle types, groups, brands, components, models, generic models, credenciados,
' yards, colours and model years. The lista functions build a query object, usually with one
' ascending sort key and the current client code from FunServ.getMTM.Cliente, and return the
' service array. Most montaCombo routines clear the combo, optionally add a blank or fixed first
' item, add that array and name DisplayMember and ValueMember after properties of the returned
' type. The _Local variants call no service and read ListasEstaticas.ListaModelos instead.
Imports NorteNix
Imports NorteNix.Servidor
Imports NorteNix.Util
Imports NorteNix.Controls
Imports SELTETOR.CdvPessoaSoapWS
Imports SELTETOR.CdvVeiculoSoapWS
Imports SELTETOR.CdvMarcaModeloRenavamSoapWS

Partial Public Class CCdvGen

    Public Shared Function listaTipoVeiculo(ByVal tpSituacao As tpSituacao) As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Try
            Dim cdvTipoVeiculoSoapWS As SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient
            cdvTipoVeiculoSoapWS = CreateWS(GetType(SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient))

            Dim PpropLista As New SELTETOR.CdvTipoVeiculoSoapWS.propLista
            With PpropLista
                Dim strCodCred As String = String.Empty

                Dim Porder As New CdvTipoVeiculoSoapWS.ordem
                With Porder
                    .propriedade = "txtDescricao"
                    .asc = True
                End With
                ' ReDim .ordem(0) makes a one-element array, so exactly one sort key is sent; a
                ' second key would need ReDim .ordem(1) and a second ordem object.
                ReDim .ordem(0)
                .ordem(0) = Porder

                ' The client code is sent as codCredenciado alongside the situation text and sort
                ' order.
                strCodCred = NorteNix.Servidor.FunServ.getMTM.Cliente

                Return cdvTipoVeiculoSoapWS.lista( _
                    New SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED With { _
                    .tpSituacao = EnumDescription(tpSituacao), _
                    .propLista = PpropLista, _
                    .codCredenciado = strCodCred})
            End With
        Catch Exc As Exception
            ' The exception is rethrown with the same message and the original as InnerException,
            ' so callers catching a specific exception type must look at InnerException; the same
            ' wrapping is used throughout this class.
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Function


    ''' <summary>
    ''' Clear runs first, so calling this again replaces the items rather than appending to them.
    ''' With bAdicionaBranco an empty tipoVeiculoED is added before the service list, giving an
    ''' entry that stands for no type.
    ''' </summary>
    Public Shared Sub montaComboTipoVeiculo(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                         ByVal bAdicionaBranco As Boolean, _
                                         ByVal tpSituacao As tpSituacao)
        Try
            objCombo.Clear()
            If bAdicionaBranco Then objCombo.AddItem(New SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED, -1)
            objCombo.AddItem(listaTipoVeiculo(tpSituacao))
            ' These are property names of tipoVeiculoED passed as strings, so the compiler does
            ' not check them against the service type.
            objCombo.DisplayMember = "txtDescricao"
            objCombo.ValueMember = "codTipoVeiculo"
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub


    ''' <summary>
    ''' Loads distinct model years for a model into the combo. The combo changes only when the model
    ''' service returns a list and listaAnoModeloCredenciado returns a non-Nothing array; since
    ''' Clear is inside that branch, in every other case the combo keeps its previous items.
    ''' </summary>
    Public Shared Sub montaComboAno(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, ByVal modeloED As SELTETOR.CdvMarcaModeloRenavamSoapWS.modeloED, Optional ByVal bAdicionarModeloAnoCredenciado As Boolean = False)
        Try
            Dim veiculoVOAdicionais As SELTETOR.CdvVeiculoSoapWS.veiculoED() = Nothing
            Dim marcaModeloWS As SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient
            marcaModeloWS = CreateWS(GetType(SELTETOR.CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient))

            Dim marcaModeloRenavamED As New SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED
            Dim listaMarcaModelo As SELTETOR.CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED()
            With marcaModeloRenavamED
                NorteNix.Util.FunGen.ClonarObjeto(.modeloED, modeloED)
            End With
            listaMarcaModelo = marcaModeloWS.lista(marcaModeloRenavamED)
            If Not listaMarcaModelo Is Nothing Then
                If bAdicionarModeloAnoCredenciado Then
                    ' veiculoVOAdicionais is still Nothing at this point, so
                    ' listaAnoModeloCredenciado receives no prior entries to merge with.
                    veiculoVOAdicionais = listaAnoModeloCredenciado(modeloED, veiculoVOAdicionais)
                End If
                'adiciona os anos distintos do renavam e de anos adicionais
                If Not veiculoVOAdicionais Is Nothing Then
                    ' Duplicates are removed before binding; anoModelo serves as both text and
                    ' value, so the selected value is the year itself, and Sorted lets the combo
                    ' order the years.
                    veiculoVOAdicionais = listaAnoModeloDistinto(veiculoVOAdicionais)
                    objCombo.Clear()
                    objCombo.Sorted = True
                    objCombo.DisplayMember = "anoModelo"
                    objCombo.ValueMember = "anoModelo"
                    objCombo.AddItem(veiculoVOAdicionais)
                End If
            End If
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub

    'monta Combo Grupo
    Public Shared Sub montaComboGrupo(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, ByVal bAdicionaBranco As Boolean, ByVal tpSituacao As tpSituacao)
        ' There is no Try here, so errors from montaListaGrupo reach the caller with their own
        ' type and without extra wrapping.
        objCombo.Clear()
        If bAdicionaBranco Then objCombo.AddItem(New SELTETOR.CdvGrupoSoapWS.grupoED, -1)
        objCombo.AddItem(montaListaGrupo(tpSituacao))
        objCombo.DisplayMember = "txtNomeGrupo"
        objCombo.ValueMember = "nroIntGrupo"
        ' The items already arrive ordered by txtNomeGrupo from montaListaGrupo; Sorted is set
        ' after they and any blank entry have been added.
        objCombo.Sorted = True
    End Sub
    'monta lista grupo
    Public Shared Function montaListaGrupo(ByVal tpSituacao As tpSituacao, Optional ByVal nroIntGrupo As Integer = 0) As SELTETOR.CdvGrupoSoapWS.grupoED()
        Try
            Dim cdvGrupoSoapWS As SELTETOR.CdvGrupoSoapWS.GrupoSoapClient
            cdvGrupoSoapWS = CreateWS(GetType(SELTETOR.CdvGrupoSoapWS.GrupoSoapClient))

            Dim PpropLista As New SELTETOR.CdvGrupoSoapWS.propLista
            With PpropLista

                Dim Porder As New CdvGrupoSoapWS.ordem
                With Porder
                    .propriedade = "txtNomeGrupo"
                    .asc = True
                End With
                ReDim .ordem(0)
                .ordem(0) = Porder

                Dim grupo As New CdvGrupoSoapWS.grupoPesqED
                grupo.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente

                grupo.propLista = PpropLista

                ' A field is serialized only when its Specified flag is True, so
                ' montaListaGrupo(Ativos, 5) asks for group 5 while the default 0 leaves
                ' nroIntGrupo out of the request.
                If nroIntGrupo > 0 Then
                    grupo.nroIntGrupoSpecified = True
                    grupo.nroIntGrupo = nroIntGrupo
                End If

                If tpSituacao <> SELTETOR.tpSituacao.Todos Then grupo.tpSituacao = EnumDescription(tpSituacao)

                Return cdvGrupoSoapWS.listaGrupo(grupo)
            End With
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Function

    ''' <summary>
    ''' Delegates with tipoVeiculoED Nothing, which makes montaListaMarca build a vehicle-type
    ''' filter holding only the client code.
    ''' </summary>
    Public Shared Sub montaComboMarca(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                      ByVal bAdicionaBranco As Boolean, _
                                      ByVal tpSituacao As tpSituacao)
        Try
            montaComboMarca(objCombo, Nothing, bAdicionaBranco, tpSituacao)
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub
    ''' <summary>
    ''' The blank entry, when requested, is an empty marcaVO added before the brands returned by
    ''' montaListaMarca.
    ''' </summary>
    Public Shared Sub montaComboMarca(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                      ByVal tipoVeiculoED As SELTETOR.CdvMarcaSoapWS.tipoVeiculoED, _
                                      ByVal bAdicionaBranco As Boolean, _
                                      ByVal tpSituacao As tpSituacao)
        Try
            objCombo.Clear()
            If bAdicionaBranco Then objCombo.AddItem(New CdvMarcaSoapWS.marcaVO, -1)
            objCombo.AddItem(montaListaMarca(tipoVeiculoED, tpSituacao))
            objCombo.DisplayMember = "nomeMarca"
            objCombo.ValueMember = "nroIntMarca"
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub


    ''' <summary>
    ''' The optional first entry has nroIntMarca 0 and text A MESMA, so a value of 0 from this combo
    ''' means that choice rather than a real brand.
    ''' </summary>
    Public Shared Sub montaComboMarcaAgrupador(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, ByVal tpSituacao As tpSituacao, ByVal bAdicionaMesmo As Boolean)
        Try
            objCombo.Clear()
            If bAdicionaMesmo Then objCombo.AddItem(New SELTETOR.CdvMarcaSoapWS.marcaVO With {.nroIntMarca = 0, .nomeMarca = "A MESMA"}, -1)
            objCombo.AddItem(montaListaMarca(Nothing, tpSituacao))
            objCombo.DisplayMember = "nomeMarca"
            objCombo.ValueMember = "nroIntMarca"
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub

    ''' <summary>
    ''' Returns brands sorted by nomeMarca through listaReduzida, which also receives the client
    ''' code as its second argument in both branches.
    ''' </summary>
    Public Shared Function montaListaMarca(ByVal tipoVeiculoED As SELTETOR.CdvMarcaSoapWS.tipoVeiculoED, _
                                            ByVal tpSituacao As tpSituacao) As SELTETOR.CdvMarcaSoapWS.marcaVO()
        Try
            Dim cdvMarcaSoapWS As SELTETOR.CdvMarcaSoapWS.MarcaSoapClient
            cdvMarcaSoapWS = CreateWS(GetType(SELTETOR.CdvMarcaSoapWS.MarcaSoapClient))

            Dim PpropLista As New SELTETOR.CdvMarcaSoapWS.propLista
            With PpropLista

                Dim Porder As New CdvMarcaSoapWS.ordem
                With Porder
                    .propriedade = "nomeMarca"
                    .asc = True
                End With
                ReDim .ordem(0)
                .ordem(0) = Porder

                Dim strCodCred As String = NorteNix.Servidor.FunServ.getMTM.Cliente

                ' Without a vehicle type, a new tipoVeiculoED carrying only codCredenciado is
                ' sent. With one, the caller's object is sent unchanged, and its codCredenciado is
                ' not filled in here.
                If tipoVeiculoED Is Nothing Then
                    Return cdvMarcaSoapWS.listaReduzida(New SELTETOR.CdvMarcaSoapWS.marcaED With { _
                                                        .tipoVeiculoED = New CdvMarcaSoapWS.tipoVeiculoED With {.codCredenciado = strCodCred}, _
                                                        .tpSituacao = EnumDescription(tpSituacao), _
                                                        .propLista = PpropLista}, strCodCred)
                Else
                    Return cdvMarcaSoapWS.listaReduzida(New SELTETOR.CdvMarcaSoapWS.marcaED With { _
                                                        .tipoVeiculoED = tipoVeiculoED, _
                                                        .tpSituacao = EnumDescription(tpSituacao), _
                                                        .propLista = PpropLista}, strCodCred)
                End If
            End With
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Function

    ''' <summary>
    ''' Chooses between two service calls: listaComponenteCredenciado for the additional-components
    ''' path and listaReduzida otherwise. i_tipoVeiculoED is read without a Nothing check in both
    ''' paths, so callers must pass an instance; Nothing ends as a wrapped NullReferenceException.
    ''' </summary>
    Public Shared Function montaListaComponente(i_tipoVeiculoED As CdvComponenteSoapWS.tipoVeiculoED, _
                                                    ByVal tpSituacao As tpSituacao, _
                                                    ByVal bComponentesAdicionais As Boolean, _
                                                    ByVal bIgnoraRestricaoMotor As Boolean, _
                                                    Optional ByVal bDataBloqueio As Boolean = False, _
                                                    Optional ByVal bOcultaControlados As Boolean = False, _
                                                    Optional ByVal bIgnoraRestPlaca As Boolean = False) As CdvComponenteSoapWS.componenteVO()
        Try

            ' CREATE DA VARIAVEL DE COMPONENTE
            Dim cdvComponenteSoapWS As CdvComponenteSoapWS.ComponenteSoapClient
            cdvComponenteSoapWS = CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))

            ' VARIAVEL OPCIONAL
            Dim ppropLista As New CdvComponenteSoapWS.propLista

            Dim componenteED As New CdvComponenteSoapWS.componenteED()

            ' FILTRO DE STATUS - ATIVO
            If tpSituacao <> SELTETOR.tpSituacao.Todos Then componenteED.tpSituacao = EnumDescription(tpSituacao)

            ' The three optional flags are applied only when CDVLogado is True; otherwise
            ' bDataBloqueio, bOcultaControlados and bIgnoraRestPlaca have no effect on the
            ' request.
            If CDVLogado Then

                ' ATIVAR SE NAO TIVER QUE RESPPEITAR DATAS DE BLOQUEIO
                If bDataBloqueio Then componenteED.indRespeitaBloqueio = EnumDescription(tpIndSimNao.Nao)

                ' VERIFICAÇÃO PARA TIRAR COMPONENTES FORA DO PRAZO CONFORME PARAMETRIZAÇÃO
                If bOcultaControlados Then componenteED.indPrazoInclusao = EnumDescription(tpIndSimNao.Nao)

                ' ALTERADO PARA VOID NO WS CORRETAMENTE O NOME -- indIgnoraRestPlacaSpecified
                componenteED.permitePecasLiberadasManual = bIgnoraRestPlaca

            End If

            ' ETAPA 1 OBTER O PESO DOS COMPONENTES PERMITidos
            ' ETAPA 2 PEGAR O PESO DO ITEM PREENCHIDO
            ' ETAPA 3 LISTAR TODOS QUE NÃO ESTÃO PRESENTES NO 1 
            ' ETAPA 4 E TEM PESO MENOR QUE O DO 2
            If bComponentesAdicionais AndAlso CDVLogado Then

                ' variavel de tipo veiculo
                Dim ppropTipoVeiculoED As New CdvComponenteSoapWS.tipoVeiculoED

                ' verifica se foi passado tipo veiculo
                If i_tipoVeiculoED.codTipoVeiculo <> 0 Then
                    ' A type code of 0 leaves codTipoVeiculoSpecified False, so the field is not
                    ' serialized; a code of 4 sends type 4.
                    ppropTipoVeiculoED.codTipoVeiculoSpecified = True
                    ppropTipoVeiculoED.codTipoVeiculo = i_tipoVeiculoED.codTipoVeiculo
                End If

                ' CODIGO DA CONFIGURAÇÃO PARA REMONTAR
                ppropTipoVeiculoED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente

                ' variavel de componente
                componenteED.tipoVeiculoED = ppropTipoVeiculoED

                ' This path is taken only when both bComponentesAdicionais and CDVLogado are True,
                ' and it is the only place bIgnoraRestricaoMotor is used; the client code is set
                ' on the type filter only in this path.
                Return cdvComponenteSoapWS.listaComponenteCredenciado(componenteED, bIgnoraRestricaoMotor)

            Else

                ' FILTRO POR CODIGO DE TIPO VEICULO
                componenteED.tipoVeiculoED = New CdvComponenteSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = i_tipoVeiculoED.codTipoVeiculo}

                ' CHAMADA DA LISTA
                componenteED.propLista = ppropLista
                ' Here codTipoVeiculoSpecified is always True, so a type code of 0 is sent as 0
                ' instead of being left out. ppropLista carries no ordem entries, so no sort key
                ' is requested.
                Return cdvComponenteSoapWS.listaReduzida(componenteED)

            End If

        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)

        End Try
    End Function

    ''' <summary>
    ''' Always passes False for bIgnoraRestricaoMotor and bDataBloqueio and leaves bIgnoraRestPlaca
    ''' at its default False; with bAdicionaBranco an empty componenteVO is added first.
    ''' </summary>
    Public Shared Sub montaComboComponente(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                              tipoVeiculoED As CdvComponenteSoapWS.tipoVeiculoED, _
                                              ByVal bAdicionaBranco As Boolean, _
                                              ByVal tpSituacao As tpSituacao, _
                                              ByVal bComponentesAdicionais As Boolean, _
                                              Optional ByVal bComponentePaiNaFrente As Boolean = False, _
                                              Optional ByVal bOcultaControlados As Boolean = False)
        Try
            objCombo.Clear()
            If bAdicionaBranco Then objCombo.AddItem(New CdvComponenteSoapWS.componenteVO, -1)
            ' This method's bComponentesAdicionais selects the business-specific list, and
            ' bOcultaControlados is passed through; motor restrictions are not ignored.
            objCombo.AddItem(montaListaComponente(tipoVeiculoED, tpSituacao, bComponentesAdicionais, False, False, bOcultaControlados))

            'ANTES 'nomeComponente'
            objCombo.DisplayMember = IIf(bComponentePaiNaFrente, "nomeReduzido", "nomeComponente")
            ' IIf picks nomeReduzido when bComponentePaiNaFrente is True and nomeComponente
            ' otherwise, while the value stays nroIntComponente either way, so selection logic
            ' does not depend on that flag.
            objCombo.ValueMember = "nroIntComponente"


        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub
    ''' <summary>
    ''' The caller passes a marcaED from the brand service, but the model service has its own
    ''' marcaED and tipoVeiculoED types, so only the ids are copied into new objects of the
    ''' model-service types.
    ''' </summary>
    Public Shared Function montaListaModelo(ByVal marcaED As SELTETOR.CdvMarcaSoapWS.marcaED, _
                                            ByVal tpSituacao As tpSituacao) As SELTETOR.CdvModeloSoapWS.modeloVO()
        Try
            Dim cdvModeloSoapWS As SELTETOR.CdvModeloSoapWS.ModeloSoapClient
            cdvModeloSoapWS = CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient))

            Dim PpropLista As New SELTETOR.CdvModeloSoapWS.propLista
            With PpropLista

                Dim Porder As New CdvModeloSoapWS.ordem
                With Porder
                    .propriedade = "nomeModelo"
                    .asc = True
                End With
                ReDim .ordem(0)
                .ordem(0) = Porder

                Dim modeloED As New SELTETOR.CdvModeloSoapWS.modeloED With {.tpSituacao = EnumDescription(tpSituacao)}
                ' Filters are added only for positive ids: marcaED Nothing sends just situation
                ' and sort; nroIntMarca 0 with codTipoVeiculo 3 sends only the type filter;
                ' nroIntMarca 12 with no tipoVeiculoED sends only brand 12.
                If Not marcaED Is Nothing Then
                    If marcaED.nroIntMarca > 0 Then
                        modeloED.marcaED = New CdvModeloSoapWS.marcaED With {.nroIntMarcaSpecified = True, .nroIntMarca = marcaED.nroIntMarca}
                    End If
                    If (Not marcaED.tipoVeiculoED Is Nothing) AndAlso marcaED.tipoVeiculoED.codTipoVeiculo > 0 Then
                        modeloED.tipoVeiculoED = New CdvModeloSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = marcaED.tipoVeiculoED.codTipoVeiculo}
                    End If
                End If
                modeloED.propLista = PpropLista
                Return cdvModeloSoapWS.listaReduzida(modeloED)
            End With
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Function

    ''' <summary>
    ''' When marcaED is Nothing nothing happens, and the combo is not even cleared, so it keeps the
    ''' models of any earlier brand.
    ''' </summary>
    Public Shared Sub montaComboModelo(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                       ByVal marcaED As SELTETOR.CdvMarcaSoapWS.marcaED, _
                                        ByVal bAdicionaBranco As Boolean, _
                                        ByVal tpSituacao As tpSituacao)
        Try
            If Not marcaED Is Nothing Then
                objCombo.Clear()
                If bAdicionaBranco Then objCombo.AddItem(New CdvModeloSoapWS.modeloVO, -1)
                objCombo.AddItem(montaListaModelo(marcaED, SELTETOR.tpSituacao.Ativos))
                objCombo.DisplayMember = "nomeModelo"
                objCombo.ValueMember = "nroIntModelo"
            End If
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub

    'ModeloGenerico
    Public Shared Sub montaComboModeloGenerico(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                     ByVal bAdicionaBranco As Boolean, _
                                     ByVal tpSituacao As tpSituacao)
        ' Clears the combo and, with bAdicionaBranco, adds an empty modeloGenericoED before the
        ' generic models, shown by nomeModeloGenerico with nroIntModeloGenerico as value.
        Try
            objCombo.Clear()
            If bAdicionaBranco Then objCombo.AddItem(New CdvModeloSoapWS.modeloGenericoED, -1)
            objCombo.AddItem(montaListaModeloGenerico(SELTETOR.tpSituacao.Ativos))
            objCombo.DisplayMember = "nomeModeloGenerico"
            objCombo.ValueMember = "nroIntModeloGenerico"
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub


    Public Shared Function montaListaModeloGenerico(ByVal tpSituacao As tpSituacao) As SELTETOR.CdvModeloSoapWS.modeloGenericoED()
        Try
            Dim cdvModeloSoapWS As SELTETOR.CdvModeloSoapWS.ModeloSoapClient
            cdvModeloSoapWS = CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient))

            Dim PpropLista As New SELTETOR.CdvModeloSoapWS.propLista
            With PpropLista

                Dim Porder As New CdvModeloSoapWS.ordem
                With Porder
                    .propriedade = "nomeModeloGenerico"
                    .asc = True
                End With
                ReDim .ordem(0)
                .ordem(0) = Porder

                Dim modeloED As New SELTETOR.CdvModeloSoapWS.modeloGenericoED With {.tpSituacao = EnumDescription(tpSituacao)}
                modeloED.propLista = PpropLista
                Return cdvModeloSoapWS.listaModeloGenerico(modeloED)
            End With
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Function


    'Credenciado
    Public Shared Sub montaComboCredenciado(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                            ByVal bAdicionaBranco As Boolean, _
                                            ByVal tpSituacao As tpSituacao)
        ' Lists credenciados sorted by codCredenciado, and the code serves as both displayed text
        ' and value, so the selected value is that code string.
        Try
            Dim cdvPessoaSoapWS As SELTETOR.CdvPessoaSoapWS.PessoaSoapClient
            cdvPessoaSoapWS = CreateWS(GetType(SELTETOR.CdvPessoaSoapWS.PessoaSoapClient))

            Dim PpropLista As New SELTETOR.CdvPessoaSoapWS.propLista
            With PpropLista
                Dim Porder As New CdvPessoaSoapWS.ordem
                With Porder
                    .propriedade = "codCredenciado"
                    .asc = True
                End With
                ReDim .ordem(0)
                .ordem(0) = Porder
            End With

            objCombo.Clear()
            If bAdicionaBranco Then objCombo.AddItem(New CdvPessoaSoapWS.pessoaED, -1)
            objCombo.AddItem(cdvPessoaSoapWS.pesquisaCredenciado(New SELTETOR.CdvPessoaSoapWS.pessoaED With {.tpSituacao = EnumDescription(tpSituacao), .propLista = PpropLista}))
            objCombo.DisplayMember = "codCredenciado"
            objCombo.ValueMember = "codCredenciado"
            ' Must run after the items are added, so the stored code in
            ' CdvPropriedades.CdvSelecionado can be matched to one of them.
            PersisteCredenciado(objCombo)

        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub


    'carrega combo dos patios
    Public Shared Sub montaComboPatios(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, ByVal credenciado As String)
        ' Builds the yard list for one credenciado from prComboItem objects, whose Texto and Valor
        ' properties are the display and value members.
        Try
            Dim objComboItem As New prComboItem
            objComboItem.Valor = 0 'pega o retorno como objeto

            objComboItem.Texto = "Todos"
            objCombo.Clear()
            objCombo.DisplayMember = "Texto"
            objCombo.ValueMember = "Valor"
            objCombo.AddItem(objComboItem, -1)

            Dim cdvPessoaSoapWS As SELTETOR.CdvPessoaSoapWS.PessoaSoapClient
            cdvPessoaSoapWS = CreateWS(GetType(SELTETOR.CdvPessoaSoapWS.PessoaSoapClient))

            Dim credenciadospatio() As SELTETOR.CdvPessoaSoapWS.credenciadoPatioVO
            credenciadospatio = cdvPessoaSoapWS.listarPatios(credenciado)

            If Not credenciadospatio Is Nothing Then
                For Each patio As CdvPessoaSoapWS.credenciadoPatioVO In credenciadospatio

                    objComboItem = New prComboItem
                    ' Each yard's value is nroIntCredenciadoPatio and its text is descricao.
                    objComboItem.Valor = patio.nroIntCredenciadoPatio
                    objComboItem.Texto = patio.descricao
                    objCombo.AddItem(objComboItem, -1)

                Next
            End If
            objCombo.SelectedIndex = 0
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub


    ''' <summary>
    ''' Reselects the last chosen credenciado stored in CdvPropriedades.CdvSelecionado by setting
    ''' objCombo.Value; when that is Nothing or empty, the combo's selection is left as it was.
    ''' </summary>
    Public Shared Sub PersisteCredenciado(ByRef objCombo As NorteNix.Controls.Gerais.prCombo)
        Try
            If Not String.IsNullOrEmpty(CdvPropriedades.CdvSelecionado) Then
                objCombo.Value = CdvPropriedades.CdvSelecionado 'procura e seleciona
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' If listaCoresVeiculo returns Nothing the combo is left untouched; otherwise abreviatura
    ''' serves as both text and value, so the selected value is the abbreviation.
    ''' </summary>
    Public Shared Sub montaComboCorVeiculo(ByRef objCombo As NorteNix.Controls.Gerais.prCombo)
        Try
            Dim veiWS As SELTETOR.CdvVeiculoSoapWS.VeiculoSoapClient
            veiWS = CreateWS(GetType(SELTETOR.CdvVeiculoSoapWS.VeiculoSoapClient))
            Dim cores As SELTETOR.CdvVeiculoSoapWS.dominioED() = veiWS.listaCoresVeiculo()
            If Not cores Is Nothing Then
                objCombo.Clear()
                objCombo.Sorted = True
                objCombo.DisplayMember = "abreviatura"
                objCombo.ValueMember = "abreviatura"
                objCombo.AddItem(cores)
            End If
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub

    'metodo para montar combo marcas a partir do array de marcas carregado do banco por pesquisa do modelo
    Public Shared Sub montaComboMarca_Local(ByRef objCombo As NorteNix.Controls.Gerais.prCombo, _
                                      ByVal bAdicionaBranco As Boolean, ByVal m_codTipoVeiculo As Integer)
        ' Uses the models already cached in ListasEstaticas.ListaModelos instead of calling a
        ' service; if that cache is Nothing the combo is left untouched, and if no model matches
        ' m_codTipoVeiculo the combo ends up cleared and empty.
        Try
            Dim modelos As SELTETOR.CdvModeloSoapWS.modeloVO() = ListasEstaticas.ListaModelos
            If Not modelos Is Nothing Then

                'pesquisa no array de marcas carregado na pesquisa inicial
                Dim marcas = (From _marcas In modelos _
                Select New With {Key .nroIntMarca = _marcas.nroIntMarca, _
                                 Key .nomeMarca = _marcas.nomeMarca, _
                                 Key .codTipoVeiculo = _marcas.codTipoVeiculo}).Where(Function(e) e.codTipoVeiculo = m_codTipoVeiculo) _
                                 .OrderBy(Function(e) e.nomeMarca).Distinct.ToArray()

                objCombo.Clear()
                ' The anonymous type declares all three properties with Key, so Distinct compares
                ' by nroIntMarca, nomeMarca and codTipoVeiculo together: three cached models of
                ' brand 10 with type 2 give one entry. The combo binds to nomeMarca and
                ' nroIntMarca by name.
                objCombo.AddItem(marcas)
                objCombo.DisplayMember = "nomeMarca"
                objCombo.ValueMember = "nroIntMarca"
            End If
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Sub

    'metodo para pesquisar e retornar marcas diretamente no array de marcas carregado do banco por pesquisa do modelo 
    Public Shared Function montaListaMarca_Local(ByVal m_codTipoVeiculo As Integer) As Object()
        ' Returns the same distinct brand list as montaComboMarca_Local, typed as Object() because
        ' its elements are anonymous-type instances. Code outside this method can reach
        ' nroIntMarca, nomeMarca and codTipoVeiculo only through late binding or reflection.
        Try
            Dim modelos As SELTETOR.CdvModeloSoapWS.modeloVO() = ListasEstaticas.ListaModelos
            If Not modelos Is Nothing Then

                'pesquisa no array de marcas carregado na pesquisa inicial
                Dim consultaMarcas = (From _marcas In modelos _
                        Select New With {Key .nroIntMarca = _marcas.nroIntMarca, _
                                         Key .nomeMarca = _marcas.nomeMarca, _
                                         Key .codTipoVeiculo = _marcas.codTipoVeiculo}).Where(Function(e) e.codTipoVeiculo = m_codTipoVeiculo) _
                                         .OrderBy(Function(e) e.nomeMarca)
                ' consultaMarcas is a deferred query, so it is run once over
                ' ListasEstaticas.ListaModelos. If no row matches the vehicle type, Nothing is
                ' returned instead of an empty array, and callers must test for it.
                Dim marcas = consultaMarcas.Distinct().ToArray()
                If marcas.Length > 0 Then
                    Return marcas
                Else
                    Return Nothing
                End If
            Else
                Return Nothing
            End If
        Catch Exc As Exception
            Throw New Exception(Exc.Message, Exc)
        End Try
    End Function

End Class
