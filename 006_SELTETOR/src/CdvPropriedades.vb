''' <summary>
''' Process-wide settings shared through module state: each property except one simply stores and
''' returns its own private field, so a value set anywhere is seen everywhere until it is set again.
''' Fields start as False or Nothing until a caller assigns them. CdvDataExigeCertidao alone has no
''' field and asks CCdvGen on every read.
''' </summary>
Public Module CdvPropriedades

    Private mPropriedadesCarregadas As Boolean
    Public Property PropriedadesCarregadas() As Boolean
        Get
            Return mPropriedadesCarregadas
        End Get
        Set(ByVal value As Boolean)
            mPropriedadesCarregadas = value
        End Set
    End Property

    Private mForcaTelaNFSaida As Boolean
    Public Property ForcaTelaNfSaida() As Boolean
        Get
            Return mForcaTelaNFSaida
        End Get
        Set(ByVal value As Boolean)
            mForcaTelaNFSaida = value
        End Set
    End Property

    Private mCdvIntegrado_Saida As Boolean
    Public Property CdvIntegrado_Saida() As Boolean
        Get
            Return mCdvIntegrado_Saida
        End Get
        Set(ByVal value As Boolean)
            mCdvIntegrado_Saida = value
        End Set
    End Property

    Private mCdvIntegrado_Entrada As Boolean
    Public Property CdvIntegrado_Entrada() As Boolean
        Get
            Return mCdvIntegrado_Entrada
        End Get
        Set(ByVal value As Boolean)
            mCdvIntegrado_Entrada = value
        End Set
    End Property

    Private mDataExigePlaca As String
    Public Property CdvDataExigePlaca() As String
        Get
            Return mDataExigePlaca
        End Get
        Set(ByVal value As String)
            mDataExigePlaca = value
        End Set
    End Property

    ''' <summary>
    ''' There is no backing field here, so the value is not cached: each read calls
    ''' CCdvGen.DataExigeCertidao again, and callers cannot assign it.
    ''' </summary>
    Public ReadOnly Property CdvDataExigeCertidao() As String
        Get
            Return CCdvGen.DataExigeCertidao()
        End Get
    End Property


    Private mCdvSelecionado As String
    Public Property CdvSelecionado() As String
        Get
            Return mCdvSelecionado
        End Get
        Set(ByVal value As String)
            mCdvSelecionado = value
        End Set
    End Property

    Private mAtividadesGep As List(Of String)
    ''' <summary>
    ''' The setter keeps the list reference it is given rather than a copy, so later changes to that
    ''' list by the caller show through this property; nothing here creates a list, so it stays
    ''' Nothing until assigned.
    ''' </summary>
    Public Property AtividadesGep() As List(Of String)
        Get
            Return mAtividadesGep
        End Get
        Set(ByVal value As List(Of String))
            mAtividadesGep = value
        End Set
    End Property


End Module
