' Builds the rows of a stock evaluation report either from an entry invoice or from a scrap
' vehicle, using the stock, component and vehicle SOAP services. The invoice path stores the
' linked-invoice flag in shared state, fetches the invoice's stock items, checks their evaluation
' status, and maps each item to one flat row enriched with vehicle data. The scrap path fetches
' the component hierarchy for the vehicle type, flattens it recursively into template rows with
' level and repetition, fills those rows with the vehicle's stock items, and then drops empty
' repeated child rows. Both paths warn the user and return Nothing when there is nothing to list,
' and errors go to FunGen.TrataErro, after which the method also returns Nothing. The
' linked-invoice flag lives in a shared field, so it persists between calls and must be set before
' the invoice stock query runs.
Imports SELTETOR.CdvVeiculoSoapWS
Imports NorteNix
Imports NorteNix.Servidor
Imports NorteNix.Util

''' <summary>
''' Entidade relacionada ao laudo de aúditoria de estoque completo
''' </summary>
Public Class RelAvaliacaoED
    ''' <summary>
    ''' Composed 16-character report code, built from the credential code and the stock sequential
    ''' number; it stays unset for scrap template rows that receive no stock item.
    ''' </summary>
    Private m_CodEstoque As String
    Private m_NomeComponente As String
    ''' <summary>
    ''' Component identifier; on scrap template rows it is what preencheListaSucata matches against
    ''' each stock item's component code.
    ''' </summary>
    Private m_CodComponente As Int32
    Private m_CodComponenteOriginario As Int32
    Private m_MatriculaAprovador As String
    Private m_TpValidacaoRT As String
    ''' <summary>
    ''' For invoice rows this is a running position starting at 1; for scrap rows it is copied from
    ''' the service's ordering number.
    ''' </summary>
    Private m_OrdenacaoComponente As Int32
    Private m_QtdMax As Int32
    ''' <summary>
    ''' Which copy of a repeated component this row is; child rows inherit their parent's copy
    ''' number, and removeComponenteVazio uses it together with the level.
    ''' </summary>
    Private m_OrdemRepeticao As Int32
    Private m_CodSituacaoVeiculo As Int32
    ''' <summary>
    ''' The indicator fields below hold the string values exactly as the component service returns
    ''' them, and no code here interprets them.
    ''' </summary>
    Private m_indDiversa As String
    Private m_indRespeitaBloqueio As String
    Private m_indExigeRT As String
    ''' <summary>
    ''' Depth in the component tree, where 1 is the root; invoice rows are always 1.
    ''' </summary>
    Private m_NivelHierarquico As Int32
    Private m_MarcaModelo As String
    Private m_Renavam As String
    Private m_AnoModelo As String
    Private m_PlacaChassi As String
    Private m_Cor As String
    Private m_Certidao As String

    Public Property CodEstoque() As String
        Get
            Return m_CodEstoque
        End Get
        Set(ByVal value As String)
            m_CodEstoque = value
        End Set
    End Property

    Public Property NomeComponente() As String
        Get
            Return m_NomeComponente
        End Get
        Set(ByVal value As String)
            m_NomeComponente = value
        End Set
    End Property

    Public Property CodComponente() As Int32
        Get
            Return m_CodComponente
        End Get
        Set(ByVal value As Int32)
            m_CodComponente = value
        End Set
    End Property

    Public Property CodComponenteOriginario() As Int32
        Get
            Return m_CodComponenteOriginario
        End Get
        Set(ByVal value As Int32)
            m_CodComponenteOriginario = value
        End Set
    End Property

    Public Property TpValidacaoRT() As String
        Get
            Return m_TpValidacaoRT
        End Get
        Set(ByVal value As String)
            m_TpValidacaoRT = value
        End Set
    End Property

    Public Property MatriculaAprovador() As String
        Get
            Return m_MatriculaAprovador
        End Get
        Set(ByVal value As String)
            m_MatriculaAprovador = value
        End Set
    End Property

    Public Property OrdenacaoComponente() As Int32
        Get
            Return m_OrdenacaoComponente
        End Get
        Set(ByVal value As Int32)
            m_OrdenacaoComponente = value
        End Set
    End Property

    Public Property QtdMax() As Int32
        Get
            Return m_QtdMax
        End Get
        Set(ByVal value As Int32)
            m_QtdMax = value
        End Set
    End Property

    Public Property OrdemRepeticao() As Int32
        Get
            Return m_OrdemRepeticao
        End Get
        Set(ByVal value As Int32)
            m_OrdemRepeticao = value
        End Set
    End Property

    Public Property CodSituacaoVeiculo() As Int32
        Get
            Return m_CodSituacaoVeiculo
        End Get
        Set(ByVal value As Int32)
            m_CodSituacaoVeiculo = value
        End Set
    End Property

    ''' <summary>
    ''' A row counts as stocked only when both the composed stock code and the component code are
    ''' positive; CodEstoque is a String, so VB converts it to a number before comparing it with 0.
    ''' </summary>
    Public ReadOnly Property possuiEstoque() As Boolean
        Get
            Return m_CodEstoque > 0 And m_CodComponente > 0
        End Get
    End Property

    Public Property RespeitaBloqueio() As String
        Get
            Return m_indRespeitaBloqueio
        End Get
        Set(ByVal value As String)
            m_indRespeitaBloqueio = value
        End Set
    End Property

    Public Property ExigeRT() As String
        Get
            Return m_indExigeRT
        End Get
        Set(ByVal value As String)
            m_indExigeRT = value
        End Set
    End Property

    Public Property IndDiversa() As String
        Get
            Return m_indDiversa
        End Get
        Set(ByVal value As String)
            m_indDiversa = value
        End Set
    End Property

    Public Property NivelHierarquico() As Int32
        Get
            Return m_NivelHierarquico
        End Get
        Set(ByVal value As Int32)
            m_NivelHierarquico = value
        End Set
    End Property

    Public Property MarcaModelo As String
        Get
            Return m_MarcaModelo
        End Get
        Set(ByVal value As String)
            m_MarcaModelo = value
        End Set
    End Property

    Public Property Renavam As String
        Get
            Return m_Renavam
        End Get
        Set(ByVal value As String)
            m_Renavam = value
        End Set
    End Property

    Public Property AnoModelo As String
        Get
            Return m_AnoModelo
        End Get
        Set(ByVal value As String)
            m_AnoModelo = value
        End Set
    End Property

    Public Property PlacaChassi As String
        Get
            Return m_PlacaChassi
        End Get
        Set(ByVal value As String)
            m_PlacaChassi = value
        End Set
    End Property

    Public Property Cor As String
        Get
            Return m_Cor
        End Get
        Set(ByVal value As String)
            m_Cor = value
        End Set
    End Property

    Public Property Certidao As String
        Get
            Return m_Certidao
        End Get
        Set(ByVal value As String)
            m_Certidao = value
        End Set
    End Property

    ''' <summary>
    ''' A single vehicle service client is created when the type initializes and is shared by every
    ''' call that looks up vehicle details.
    ''' </summary>
    Private Shared mVeiculoRN As VeiculoSoapClient = CCdvGen.CreateWS(GetType(VeiculoSoapClient))
    ''' <summary>
    ''' Written by NovoRelatorioNotaFiscal and read later by consultaEstoqueNotaFiscal, so the
    ''' stored value belongs to the most recent invoice request.
    ''' </summary>
    Private Shared m_NotaVinculada As Boolean

    ''' <summary>
    ''' Método principal da classe, retorna objeto do tipo RelAvaliacaoED
    ''' de acordo com o que foi selecionado na tela de impressão
    ''' </summary>
    ''' <param name="nroIntNotaFiscalEntrada">número do identificador unívoco da nota fiscal</param>
    ''' <returns>Lista de objetos do tipo RelAvaliacaoED preenchidos</returns>
    Public Shared Function NovoRelatorioNotaFiscal(ByVal nroIntNotaFiscalEntrada As Integer, ByVal bNotaVinculada As Boolean) As List(Of RelAvaliacaoED)
        ' The flag must be stored before the list is built, because the stock query reads it from
        ' shared state rather than receiving it as a parameter.
        m_NotaVinculada = bNotaVinculada

        Return preencheListaNotaFiscal(nroIntNotaFiscalEntrada)
    End Function

    ''' <summary>
    ''' Preenche a lista que será exibida na grid de validação
    ''' </summary>
    ''' <param name="nroIntNotaFiscalEntrada">número do identificador unívoco da nota fiscal</param>
    ''' <returns>Lista de objetos do tipo RelAvaliacaoED preenchidos</returns>
    Private Shared Function preencheListaNotaFiscal(ByVal nroIntNotaFiscalEntrada As Integer) As List(Of RelAvaliacaoED)
        Try

            ' Each stock item receives the next value, so rows are numbered 1, 2, 3… in the order
            ' the service returned them.
            Dim ordenacaoComponente As Int32 = 0
            Dim listaPesquisa As New List(Of RelAvaliacaoED)
            Dim listaEstoque As List(Of CdvEstoqueSoapWS.estoqueVO) = Nothing

            ' consultaEstoqueNotaFiscal returns Nothing when the service call fails, and calling
            ' ToList on Nothing throws; that exception lands in this Catch, which warns the user
            ' and ends with Nothing.
            Try
                listaEstoque = consultaEstoqueNotaFiscal(nroIntNotaFiscalEntrada).ToList
            Catch ex As Exception
                If listaEstoque Is Nothing OrElse listaEstoque.Count = 0 Then
                    CCdvGen.Aviso(
                        "Nenhum estoque cadastrado para esta nota fiscal!",
                        "Laudo de Avaliação de Estoque", MsgBoxStyle.OkOnly)
                End If
                Return Nothing
            End Try

            ' Set to True by validaEstoqueAvaliado only when it has already asked the user to
            ' confirm, so that a second warning is not shown.
            Dim bExibiuMsg As Boolean

            ' Returns False when no item has an approver, or when the user declines to print
            ' despite pending validations; only the first case shows the "not evaluated" warning
            ' here.
            If Not validaEstoqueAvaliado(listaEstoque, bExibiuMsg) Then
                If bExibiuMsg = False Then
                    CCdvGen.Aviso(
                        "Os estoques desta nota fiscal não foram avaliados!",
                        "Laudo de Avaliação de Estoque", MsgBoxStyle.OkOnly)
                End If
                Return Nothing
            End If

            ' Every stock item of the invoice becomes exactly one flat row; no hierarchy or
            ' repetition is built on this path.
            For Each componenteVO As CdvEstoqueSoapWS.estoqueVO In listaEstoque
                ordenacaoComponente += 1

                Dim objRelAvaliacaoED As New RelAvaliacaoED
                objRelAvaliacaoED.NomeComponente = componenteVO.nomeComponente
                objRelAvaliacaoED.QtdMax = 0
                ' nível hierarquico e ordem de repetição um, pois estamos trabalhando
                ' com a nota, aonde tudo é montado à níveis
                objRelAvaliacaoED.NivelHierarquico = 1
                objRelAvaliacaoED.OrdemRepeticao = 1

                objRelAvaliacaoED.OrdenacaoComponente = ordenacaoComponente

                ' A Catch around the whole method means that any failure while mapping an item
                ' discards the partial list and the method returns Nothing.
                objRelAvaliacaoED.CodComponente = componenteVO.nroIntComponente

                ' Outside production the code is "000" plus the last 2 characters of the client
                ' code plus the last 11 digits of the zero-padded sequential; for client "12345"
                ' and sequential 987 this gives "000" + "45" + "00000000987". In production the
                ' code is the last 5 client characters plus the same 11 digits, "12345" +
                ' "00000000987"; both forms are 16 characters long.
                If FunServ.getMTM.Ambiente <> AmbienteLogado.Producao Then
                    objRelAvaliacaoED.CodEstoque =
                        ("000" + Right(FunServ.getMTM.Cliente, 2).ToString +
                            Right(componenteVO.nroSequencialCdv.ToString.PadLeft(16, "0"), 11))
                Else
                    objRelAvaliacaoED.CodEstoque =
                        (Right(FunServ.getMTM.Cliente, 5).ToString +
                         Right(componenteVO.nroSequencialCdv.ToString.PadLeft(16, "0"), 11))
                End If

                ' The service's validation type wins; when it is missing, a "not accepted" stock
                ' situation is shown as "N", and any other case is left blank.
                If componenteVO.tpValidacaoRT IsNot Nothing Then
                    objRelAvaliacaoED.TpValidacaoRT = componenteVO.tpValidacaoRT
                Else
                    If componenteVO.codSitPecaEstoque = tpCodSitPecaEstoque.NaoAceito Then
                        objRelAvaliacaoED.TpValidacaoRT = "N"
                    Else
                        objRelAvaliacaoED.TpValidacaoRT = String.Empty
                    End If
                End If

                ' The approver's registration number is copied as text, and an item without an
                ' approver gets an empty string rather than Nothing.
                If componenteVO.nroRgRT IsNot Nothing Then
                    objRelAvaliacaoED.MatriculaAprovador = componenteVO.nroRgRT.ToString
                Else
                    objRelAvaliacaoED.MatriculaAprovador = String.Empty
                End If

                objRelAvaliacaoED.MarcaModelo = componenteVO.nomeMarca + "/" + componenteVO.nomeModelo

                ' VB treats Nothing as equal to "", so a missing plate also falls back to the
                ' chassis; IIf evaluates both branches before choosing one.
                objRelAvaliacaoED.PlacaChassi = IIf(componenteVO.txtPlaca <> "", componenteVO.txtPlaca, componenteVO.txtChassi)

                ' The year is compared numerically with 0, so a zero year is printed as blank
                ' instead of "0".
                objRelAvaliacaoED.AnoModelo = IIf(componenteVO.ano.ToString = 0, "", componenteVO.ano.ToString)

                ' Renavam, colour and certificate are filled only when a plate exists; rows
                ' without a plate leave these three properties unset.
                If Not String.IsNullOrEmpty(componenteVO.txtPlaca) Then

                    Dim VeiculoED As New CdvVeiculoSoapWS.veiculoED
                    If Not String.IsNullOrEmpty(componenteVO.txtPlaca) Then
                        VeiculoED.txtPlaca = componenteVO.txtPlaca
                    ElseIf Not String.IsNullOrEmpty(componenteVO.txtChassi) Then
                        VeiculoED.txtPlaca = componenteVO.txtChassi
                    End If
                    ' The vehicle search asks for one record starting at offset 0, and only that
                    ' first match is used.
                    Dim propLista As New CdvVeiculoSoapWS.propLista : propLista.inicio = 0 : propLista.tamanho = 1
                    VeiculoED.propLista = propLista
                    Dim list() As CdvVeiculoSoapWS.veiculoED = mVeiculoRN.lista(VeiculoED)

                    If list IsNot Nothing AndAlso list.Length > 0 Then
                        objRelAvaliacaoED.Renavam = list(0).txtRenavam
                        objRelAvaliacaoED.Cor = list(0).txtCor

                        ' An empty or missing write-off certificate is printed as "N/C".
                        If Not String.IsNullOrEmpty(list(0).txtCertidaoBaixa) Then
                            objRelAvaliacaoED.Certidao = list(0).txtCertidaoBaixa
                        Else
                            objRelAvaliacaoED.Certidao = "N/C"
                        End If
                    End If

                End If

                listaPesquisa.Add(objRelAvaliacaoED)
            Next

            ' An invoice whose items produced no rows falls through and returns Nothing, the same
            ' result as an error.
            If listaPesquisa.Count > 0 Then
                Return listaPesquisa
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

        Return Nothing
    End Function


    ''' <summary>
    ''' Consulta a nota fiscal de entrada, utilizando como parâmetro
    ''' o número sequencial do estoque
    ''' </summary>
    ''' <param name="nroIntNotaFiscalEntrada">número do identificador unívoco da nota fiscal</param>
    Private Shared Function consultaEstoqueNotaFiscal(ByVal nroIntNotaFiscalEntrada As Integer) As CdvEstoqueSoapWS.estoqueVO()
        Try
            ' The search is keyed only by the invoice's internal number; the Specified flag must
            ' be True, or the SOAP serializer omits the number.
            Dim pesqED As New CdvEstoqueSoapWS.estoquePesqED

            With pesqED
                Dim notaFiscalED As New CdvEstoqueSoapWS.notaFiscalED

                notaFiscalED.nroIntNotaFiscalSpecified = True
                notaFiscalED.nroIntNotaFiscal = nroIntNotaFiscalEntrada
                .notaFiscalEntradaED = notaFiscalED
            End With

            ' The shared flag selects the screen type sent to the service; its Specified flag is
            ' set just below, for the same serialization reason.
            If m_NotaVinculada Then

                pesqED.tpTelaCadastro = 4

            Else

                pesqED.tpTelaCadastro = 3

            End If

            pesqED.tpTelaCadastroSpecified = True

            ' consultaEstoqueSalvo adds the credential code and makes the actual call.
            Return consultaEstoqueSalvo(pesqED)
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Preenche a consulta de sucata que será exibida na grid de validação
    ''' </summary>
    ''' <param name="veiculoED">entidade contendo o identificador unívoco da sucata</param>
    ''' <returns>Lista de objetos do tipo RelAvaliacaoED preenchidos</returns>
    Public Shared Function NovoRelatorioSucata(ByVal veiculoED As CdvVeiculoSoapWS.veiculoED, ByRef matriculaAprovador As String) As List(Of RelAvaliacaoED)
        Try
            ' The vehicle's type drives which hierarchy is fetched, and its internal number drives
            ' which stock is matched; a missing model or type object throws and ends in TrataErro
            ' and Nothing.
            Return preencheListaSucata(
              montaEstruturaSucata(veiculoED.modelo.tipoVeiculoED.codTipoVeiculo), veiculoED.nroIntVeiculo)
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Monta a hierarquia de componentes que constituẻm uma sucata 
    ''' de acordo com o tipo da sucata
    ''' </summary>
    ''' <param name="codTipoVeiculo">código do tipo de veículo</param>
    Private Shared Function montaEstruturaSucata(ByVal codTipoVeiculo As Integer) As List(Of RelAvaliacaoED)
        Try
            ' Returns the scrap hierarchy flattened in depth-first order, or Nothing on error; an
            ' empty root yields an empty list.
            Dim listaEstruturaSucata As New List(Of RelAvaliacaoED)
            Dim componenteWS As CdvComponenteSoapWS.ComponenteSoapClient =
                CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))
            Dim componenteED As New CdvComponenteSoapWS.componenteED

            componenteED.tipoVeiculoED = New CdvComponenteSoapWS.tipoVeiculoED
            componenteED.tipoVeiculoED.codTipoVeiculo = codTipoVeiculo
            componenteED.tipoVeiculoED.codTipoVeiculoSpecified = True
            ' The situation filter is sent as the enum's description string and covers every
            ' situation.
            componenteED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.Todos)

            ' The credential code is sent only when a CDV user is logged in; otherwise it is an
            ' empty string.
            componenteED.tipoVeiculoED.codCredenciado = IIf(CCdvGen.CDVLogado, FunServ.getMTM.Cliente, "")

            If (Constantes.TiposVeiculoSucata.IsSucataAutosComMotor(componenteED.tipoVeiculoED.codTipoVeiculo) Or
               Constantes.TiposVeiculoSucata.IsSucataAutosSemMotor(componenteED.tipoVeiculoED.codTipoVeiculo)) Then

                'Para sucata de Auto (com Motor) e sem motor apresentar codigo 1 Conj. Chassi/Monobloco 
                'Para as demais sucatas o componente 767 Conj. Chassi
                componenteED.pecaED = New CdvComponenteSoapWS.pecaED
                componenteED.pecaED.nomeReduzido = "Conj. Chassi/Monobloco"
            Else
                componenteED.pecaED = New CdvComponenteSoapWS.pecaED
                componenteED.pecaED.nomeReduzido = "Conj. Chassi"
            End If

            Dim paiComponenteED As New CdvComponenteSoapWS.componenteHierarquicoVO
            ' The service returns a single root node, and addPaiComponenteSucata walks it starting
            ' at level 1, repetition 1.
            paiComponenteED = componenteWS.listaHierarquicaSucataVeicular(componenteED)
            listaEstruturaSucata = addPaiComponenteSucata(paiComponenteED)

            Return listaEstruturaSucata
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Adiciona o componente principal ou o primeiro componente utilizado para a sucata.
    ''' </summary>
    ''' <param name="paiComponenteED">componente pai da estrutura hierarquica de montagem de uma sucata</param>
    Private Shared Function addPaiComponenteSucata(ByVal paiComponenteED As CdvComponenteSoapWS.componenteHierarquicoVO) As List(Of RelAvaliacaoED)
        Dim listaEstruturaSucata As New List(Of RelAvaliacaoED)
        Try
            ' A Nothing root yields an empty list, which preencheListaSucata then reports as
            ' "Nothing to list".
            If paiComponenteED IsNot Nothing Then
                listaEstruturaSucata.AddRange(addComponenteSucata(paiComponenteED, 1, 1))
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

        ' The list is returned even after an error, holding whatever rows were added before the
        ' failure.
        Return listaEstruturaSucata
    End Function

    ''' <summary>
    ''' Inclui o componente pai e os seus respectivos filhos, respeitando
    ''' a hierarquia prevista
    ''' </summary>
    ''' <param name="componenteED">objeto do tipo componenteHierarquicoVO retornado via web service</param>
    ''' <param name="nivelHierarquico">nível hierarquico em que o componente se encontra</param>
    ''' <param name="ordemRepeticao">ordem numérica da repetição a ser adicionada</param>
    Private Shared Function addComponenteSucata(ByVal componenteED As CdvComponenteSoapWS.componenteHierarquicoVO,
                                                ByVal nivelHierarquico As Integer, ByVal ordemRepeticao As Integer) As List(Of RelAvaliacaoED)

        Dim listaComponente As New List(Of RelAvaliacaoED)

        Try
            ' Builds rows depth-first: each node's own row or rows come first, followed by the
            ' rows of its children, so a flat list keeps the tree order.
            If componenteED.listaFilhos IsNot Nothing Then
                ' A node allowed more than once is expanded into one row per copy, named "name 1",
                ' "name 2"…, with QtdMax 0, and each copy is followed by the whole child subtree
                ' tagged with that copy number. For example, an axle with a maximum of 2 and a
                ' single hub child gives: Axle 1 (level 2, copy 1), Hub (level 3, copy 1), Axle 2
                ' (level 2, copy 2), Hub (level 3, copy 2).
                If componenteED.qtdMaxPermitida > 1 Then
                    For repeticao As Integer = 1 To componenteED.qtdMaxPermitida
                        ' componente pai imprime apenas uma vez o cód e o nome
                        listaComponente.Add(New RelAvaliacaoED With {
                            .NomeComponente = componenteED.nomeReduzido + " " + repeticao.ToString,
                            .QtdMax = 0,
                            .NivelHierarquico = nivelHierarquico,
                            .OrdemRepeticao = repeticao,
                            .OrdenacaoComponente = componenteED.nroOrdenacaoComponente,
                            .CodComponente = componenteED.nroIntComponente,
                            .CodComponenteOriginario = componenteED.nroIntComponentePai,
                            .IndDiversa = componenteED.indDiversaPeca,
                            .RespeitaBloqueio = componenteED.indRespeitaBloqueio,
                            .ExigeRT = componenteED.indExigeRT})

                        ' Children are one level deeper and inherit the parent's copy number,
                        ' which removeComponenteVazio relies on to find unused repetitions.
                        For contadorFilhos As Integer = 0 To componenteED.listaFilhos.Length - 1
                            listaComponente.AddRange(
                                addComponenteSucata(componenteED.listaFilhos(contadorFilhos), nivelHierarquico + 1, repeticao))
                        Next
                    Next
                Else

                    ' A single-occurrence node keeps its maximum and the copy number it received,
                    ' while its children restart at copy 1.
                    listaComponente.Add(New RelAvaliacaoED With {
                        .NomeComponente = componenteED.nomeReduzido,
                        .QtdMax = componenteED.qtdMaxPermitida,
                        .NivelHierarquico = nivelHierarquico,
                        .OrdemRepeticao = ordemRepeticao,
                        .OrdenacaoComponente = componenteED.nroOrdenacaoComponente,
                        .CodComponente = componenteED.nroIntComponente,
                        .CodComponenteOriginario = componenteED.nroIntComponentePai,
                        .IndDiversa = componenteED.indDiversaPeca,
                        .RespeitaBloqueio = componenteED.indRespeitaBloqueio,
                        .ExigeRT = componenteED.indExigeRT})

                    For contadorFilhos As Integer = 0 To componenteED.listaFilhos.Length - 1
                        listaComponente.AddRange(
                            addComponenteSucata(componenteED.listaFilhos(contadorFilhos), nivelHierarquico + 1, 1))
                    Next
                End If
            Else

                ' A leaf has no subtree, so the only choice is between one row per allowed copy
                ' and a single row.
                If componenteED.qtdMaxPermitida > 1 Then
                    For repeticao As Integer = 1 To componenteED.qtdMaxPermitida
                        listaComponente.Add(New RelAvaliacaoED With {
                            .NomeComponente = componenteED.nomeReduzido + " " + repeticao.ToString,
                            .QtdMax = 0,
                            .NivelHierarquico = nivelHierarquico,
                            .OrdemRepeticao = repeticao,
                            .OrdenacaoComponente = componenteED.nroOrdenacaoComponente,
                            .CodComponente = componenteED.nroIntComponente,
                            .CodComponenteOriginario = componenteED.nroIntComponentePai,
                            .IndDiversa = componenteED.indDiversaPeca,
                            .RespeitaBloqueio = componenteED.indRespeitaBloqueio,
                            .ExigeRT = componenteED.indExigeRT})
                    Next
                Else
                    listaComponente.Add(New RelAvaliacaoED With {
                            .NomeComponente = componenteED.nomeReduzido,
                            .QtdMax = componenteED.qtdMaxPermitida,
                            .NivelHierarquico = nivelHierarquico,
                            .OrdemRepeticao = ordemRepeticao,
                            .OrdenacaoComponente = componenteED.nroOrdenacaoComponente,
                            .CodComponente = componenteED.nroIntComponente,
                            .CodComponenteOriginario = componenteED.nroIntComponentePai,
                            .IndDiversa = componenteED.indDiversaPeca,
                            .RespeitaBloqueio = componenteED.indRespeitaBloqueio,
                            .ExigeRT = componenteED.indExigeRT})
                End If
            End If
        Catch ex As Exception
            ' An error inside a child's call is handled there, so the parent still receives that
            ' child's partial rows and keeps going with the remaining children.
            FunGen.TrataErro(ex)
        End Try

        Return listaComponente
    End Function

    ''' <summary>
    ''' Consulta o estoque, utilizando como parâmetro o número de identificação da sucata
    ''' </summary>
    Private Shared Function consultaEstoqueSucata(ByVal nroIntVeiculo As Int32) As CdvEstoqueSoapWS.estoqueVO()
        Try
            ' The stock search is keyed by the vehicle's internal number, and the credential comes
            ' from the logged-in CDV or else from the selected one.
            Dim pesqED As New CdvEstoqueSoapWS.estoquePesqED

            With pesqED
                Dim veiculoED As New CdvEstoqueSoapWS.veiculoED

                veiculoED.nroIntVeiculoSpecified = True
                veiculoED.nroIntVeiculo = nroIntVeiculo
                .veiculoED = veiculoED
                'Estoque de sucata
            End With

            If CCdvGen.CDVLogado Then
                pesqED.codCredenciado = FunServ.getMTM.Cliente
            Else
                pesqED.codCredenciado = CdvPropriedades.CdvSelecionado
            End If
            Return consultaEstoqueSalvo(pesqED)
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Preenche a lista que será exibida na grid de validação.
    ''' </summary>
    ''' <param name="listaRelValidacaoED">lista de componentes para cadastrar</param>
    Private Shared Function preencheListaSucata(ByVal listaRelValidacaoED As List(Of RelAvaliacaoED), ByVal nroIntVeiculo As Integer) As List(Of RelAvaliacaoED)
        ' Holds the sequentials already assigned, so that no stock item fills two rows and derived
        ' items wait for their origin item.
        Dim listaEstoque As List(Of CdvEstoqueSoapWS.estoqueVO) = Nothing
        Dim listaUtilizadoSelecionado As New List(Of Int32)

        Try
            ' An empty or Nothing template skips straight to the "Nothing to list" warning below.
            If listaRelValidacaoED IsNot Nothing AndAlso listaRelValidacaoED.Count > 0 Then

                Try
                    ' As in the invoice path, a failed query returns Nothing, so ToList throws and
                    ' the Catch warns and returns Nothing.
                    listaEstoque = consultaEstoqueSucata(nroIntVeiculo).ToList
                Catch ex As Exception
                    If listaEstoque Is Nothing OrElse listaEstoque.Count = 0 Then
                        CCdvGen.Aviso(
                            "Nenhum estoque cadastrado para esta sucata!",
                            "Laudo de Avaliação de Estoque", MsgBoxStyle.OkOnly)
                    End If

                    Return Nothing
                End Try

                Dim bExibiuMsg As Boolean

                ' The same confirmation rules apply as in the invoice path; declining or having no
                ' evaluated item ends the method with Nothing.
                If Not validaEstoqueAvaliado(listaEstoque, bExibiuMsg) Then
                    If bExibiuMsg = False Then
                        CCdvGen.Aviso(
                            "Os estoques desta sucata não foram avaliados!",
                            "Laudo de Avaliação de Estoque", MsgBoxStyle.OkOnly)
                    End If

                    Return Nothing
                End If

                ' Template rows are visited in hierarchy order, and each unstocked row takes the
                ' first matching stock item that is still free.
                For Each objRelAvaliacaoED As RelAvaliacaoED In listaRelValidacaoED

                    ' Once every stock item has been assigned, the remaining rows cannot receive
                    ' stock, so the scan stops.
                    If listaUtilizadoSelecionado.Count = listaEstoque.Count Then Exit For

                    If Not objRelAvaliacaoED.possuiEstoque Then

                        For Each estoqueED As CdvEstoqueSoapWS.estoqueVO In listaEstoque
                            ' A match needs the same component code and a stock item that has not
                            ' been used yet.
                            If objRelAvaliacaoED.CodComponente = estoqueED.nroIntComponente AndAlso _
                                        Not listaUtilizadoSelecionado.Contains(estoqueED.nroSequencialCdv) Then

                                ' A stock item derived from another is skipped until its origin
                                ' has been assigned to an earlier row, so assignment follows the
                                ' template's order.
                                If estoqueED.nroSequencialCdvOrigemSpecified AndAlso Not listaUtilizadoSelecionado.Contains(estoqueED.nroSequencialCdvOrigem) Then
                                    Continue For
                                End If

                                ' Outside production the code is built as in the invoice path. In
                                ' production the 5-character prefix comes from the logged-in
                                ' client code, or else from the selected CDV, followed by the last
                                ' 11 digits of the padded sequential.
                                If FunServ.getMTM.Ambiente <> AmbienteLogado.Producao Then
                                    objRelAvaliacaoED.CodEstoque = ("000" + Right(FunServ.getMTM.Cliente, 2).ToString + Right(estoqueED.nroSequencialCdv.ToString.PadLeft(16, "0"), 11))
                                Else
                                    If CCdvGen.CDVLogado Then
                                        objRelAvaliacaoED.CodEstoque = (Right(FunServ.getMTM.Cliente, 5).ToString + Right(estoqueED.nroSequencialCdv.ToString.PadLeft(16, "0"), 11))
                                    Else
                                        objRelAvaliacaoED.CodEstoque = (Right(CdvPropriedades.CdvSelecionado, 5).ToString + Right(estoqueED.nroSequencialCdv.ToString.PadLeft(16, "0"), 11))
                                    End If
                                End If

                                ' Validation type and approver are mapped with the same rules as
                                ' invoice rows.
                                If estoqueED.tpValidacaoRT IsNot Nothing Then
                                    objRelAvaliacaoED.TpValidacaoRT = estoqueED.tpValidacaoRT
                                Else
                                    If estoqueED.codSitPecaEstoque = tpCodSitPecaEstoque.NaoAceito Then
                                        objRelAvaliacaoED.TpValidacaoRT = "N"
                                    Else
                                        objRelAvaliacaoED.TpValidacaoRT = String.Empty
                                    End If
                                End If

                                If estoqueED.nroRgRT IsNot Nothing Then
                                    objRelAvaliacaoED.MatriculaAprovador = estoqueED.nroRgRT.ToString
                                Else
                                    objRelAvaliacaoED.MatriculaAprovador = String.Empty
                                End If

                                ' Recording the sequential both blocks its reuse and unlocks any
                                ' items derived from it.
                                listaUtilizadoSelecionado.Add(estoqueED.nroSequencialCdv)

                                Exit For
                            End If
                        Next

                    End If

                Next

                ' Rows are returned only when at least one stock item was placed; the template
                ' list itself is changed in place and returned.
                If listaUtilizadoSelecionado.Count > 0 Then
                    removeComponenteVazio(listaRelValidacaoED)

                    Return listaRelValidacaoED
                End If
            End If

            ' This is reached when the template is empty or when no stock item matched any row.
            CCdvGen.Aviso("Nenhum componente para listar!", "Laudo de Avaliação de Estoque", MsgBoxStyle.OkOnly)
            Return Nothing
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Remove componentes do tipo diverso utilizados para completar o 
    ''' preenchimento da listagem
    ''' </summary>
    ''' <param name="listaEstoqueED">lista de componentes para remoção</param>
    ''' <param name="totalUtilizado">total de itens utilizados</param>
    Private Shared Sub removeEstoqueDiverso(ByVal listaEstoqueED As List(Of CdvEstoqueSoapWS.estoqueVO), ByVal totalUtilizado As Integer)
        Try

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Shared Sub removeComponenteVazio(ByRef listaRelValidacaoED As List(Of RelAvaliacaoED))
        Try

            ' Only unstocked rows below the root that belong to a second or later repetition are
            ' removed; first copies and level-1 rows stay even when empty. For example, an empty
            ' "Wheel 3" at level 2 is dropped, while an empty "Wheel 1" stays.
            Dim listaItensRemover As List(Of RelAvaliacaoED) =
                (From itensRemover In listaRelValidacaoED
                 Where itensRemover.NivelHierarquico > 1 AndAlso
                 itensRemover.OrdemRepeticao > 1 AndAlso
                 Not itensRemover.possuiEstoque
                 Select itensRemover).ToList

            ' Matches are collected first and removed afterwards, because removing items from the
            ' list while a For Each runs over it would throw.
            For Each item As RelAvaliacaoED In listaItensRemover
                listaRelValidacaoED.Remove(item)
            Next
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Consulta estoque que já foram salvos na base de produção,
    ''' respeitando os critérios passados como parâmetro
    ''' </summary>
    ''' <param name="pesqED">objeto preenchido contendo os parâmetros para consulta</param>
    ''' <returns>Array de objetos estoqueVO</returns>
    Private Shared Function consultaEstoqueSalvo(ByVal pesqED As CdvEstoqueSoapWS.estoquePesqED) As CdvEstoqueSoapWS.estoqueVO()
        Try
            ' A fresh stock service client is created for each query.
            Dim mEstoqueWS As CdvEstoqueSoapWS.EstoqueSoapClient =
                CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))

            ' The credential code sent with every stock query is the logged-in client code, or
            ' else the CDV chosen in the application properties.
            If CCdvGen.CDVLogado Then
                pesqED.codCredenciado = FunServ.getMTM.Cliente
            Else
                pesqED.codCredenciado = CdvPropriedades.CdvSelecionado
            End If

            ' Whatever the service returns, including Nothing, is passed on unchanged, and callers
            ' convert it with ToList.
            Return mEstoqueWS.listaEstoqueNovo(pesqED)
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Consulta o estoque e marca, caso esse estoque já tenha validação
    ''' </summary>
    Private Shared Function validaEstoqueAvaliado(ByVal listaEstoqueED As List(Of CdvEstoqueSoapWS.estoqueVO), ByRef bExibiuMsg As Boolean) As Boolean
        ' "Evaluated" means the item has an approver registration number, and "not accepted" means
        ' its stock situation equals the not-accepted code.
        Try
            'Faz uma pesquisa dos estoques já avaliados pelo RT, para exibir no laudo.
            Dim listaEstoqueAvaliado As List(Of CdvEstoqueSoapWS.estoqueVO) = (From itensAvaliados In listaEstoqueED
                                                                               Where Not itensAvaliados.nroRgRT Is Nothing
                                                                                     Select itensAvaliados).ToList

            Dim listaEstoqueNaoAceito As List(Of CdvEstoqueSoapWS.estoqueVO) = (From itensNaoAceitos In listaEstoqueED
                                                                                Where itensNaoAceitos.codSitPecaEstoque = CInt(tpCodSitPecaEstoque.NaoAceito)
                                                                                      Select itensNaoAceitos).ToList

            ' A prompt appears when something is evaluated and the items that are neither
            ' evaluated nor not accepted remain. For example, 5 items with 1 not accepted and 3
            ' evaluated gives 4 > 3, so the user is asked; with 4 evaluated there is no prompt and
            ' the result is True.
            If listaEstoqueAvaliado.Count > 0 And (listaEstoqueED.Count - listaEstoqueNaoAceito.Count) > listaEstoqueAvaliado.Count Then
                'QC5273
                'Se o estoque tiver pelo menos um componente sem validação ( Excluindo aqueles com situação Não Aceita)
                'passa a avisar o usuário com a mensagem abaixo.
                bExibiuMsg = True

                ' Answering No returns False, and bExibiuMsg is already True, so the caller skips
                ' its own warning.
                If MsgBox(String.Format("Atenção: os dados selecionados contém pendências de validação! Confirma emissão do Relatório?"), CType(MsgBoxStyle.YesNo + MsgBoxStyle.Question, MsgBoxStyle), "Laudo de Avaliação de Estoque") = MsgBoxResult.No Then
                    Return False
                End If

                Return True
            ElseIf listaEstoqueAvaliado.Count > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' Any error counts as "not evaluated" and leaves bExibiuMsg unchanged, so the caller
            ' shows its warning.
            Return False
        End Try

    End Function

End Class
