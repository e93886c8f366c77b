' Caches the model, component and vehicle type lists fetched through CCdvGen, together with the
' flags the load forms set. Each list is Nothing until its load sub runs, and each load replaces
' the whole array. The read-only properties hand out the cached array itself, and callers filter
' it. The forms call the three loads in sequence and then set CarregamentoCompleto.
Imports NorteNix.DataAccess

Public Module ListasEstaticas

    Private mListaModelos As CdvModeloSoapWS.modeloVO()
    Private mListaComponentes As CdvComponenteSoapWS.componenteVO()
    Private mListaTiposVeiculo As CdvTipoVeiculoSoapWS.tipoVeiculoED()

    Private mCarregamentoCompleto As Boolean
    Private mLembrarDecisao As Boolean

    Public ReadOnly Property sUrlSistema() As String
        Get
            ' A fixed constant that cannot be changed while the program runs.
            Return "http://servidor-sistema.example:8080/"
        End Get
    End Property

    Public Property CarregamentoCompleto() As Boolean
        Get
            Return mCarregamentoCompleto
        End Get
        Set(ByVal value As Boolean)
            mCarregamentoCompleto = value
        End Set

    End Property

    Public Property LembrarDecisao() As Boolean
        Get
            Return mLembrarDecisao
        End Get
        Set(ByVal value As Boolean)
            mLembrarDecisao = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the cached array itself, so changes a caller makes to its elements are seen by every
    ''' other reader.
    ''' </summary>
    Public ReadOnly Property ListaModelos() As CdvModeloSoapWS.modeloVO()
        Get
            Return mListaModelos
        End Get
    End Property

    Public ReadOnly Property ListaComponentes() As CdvComponenteSoapWS.componenteVO()
        Get
            Return mListaComponentes
        End Get
    End Property

    Public ReadOnly Property ListaTiposVeiculo() As CdvTipoVeiculoSoapWS.tipoVeiculoED()
        Get
            Return mListaTiposVeiculo
        End Get
    End Property

    Public Sub CarregarListaModelos()
        'Cache com todos os modelos de todas as marcas. Cada método precisa filtrar aqueles que quer utilizar
        Dim marca As New CdvMarcaSoapWS.marcaED
        marca.nroIntMarca = 0
        mListaModelos = CCdvGen.montaListaModelo(marca, tpSituacao.Todos)
    End Sub

    Public Sub CarregarListaComponentes()
        'Carga da lista de componentes
        Dim tpVeiculo As New CdvComponenteSoapWS.tipoVeiculoED
        tpVeiculo.codTipoVeiculo = 0
        ' The whole component array is replaced on success; if montaListaComponente throws, the
        ' earlier cache is kept.
        mListaComponentes = CCdvGen.montaListaComponente(tpVeiculo, tpSituacao.Ativos, True, False, False, False, False)
    End Sub

    Public Sub CarregaListaTiposVeiculo()
        'Carga da lista de tipos de veículo
        mListaTiposVeiculo = CCdvGen.listaTipoVeiculo(tpSituacao.Ativos)
    End Sub

End Module
