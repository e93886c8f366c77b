''' -----------------------------------------------------------------------------
''' <summary>
''' Implementação do GeralPRP para o PRPCDV (GID Desmanches)
''' </summary>
''' <remarks>
''' O programa efetua o logon pelo módulo de comunicação (MTM) e não trabalha offline.
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class Geral
    Inherits NorteNix.MDI.GeralPRP

#Region "Propriedades"
    ''' <summary>
    ''' Every property of this class returns a constant, except ArquivoINI, which builds a path on
    ''' each read.
    ''' </summary>
    Public Overrides ReadOnly Property CodeName() As String
        Get
            Return "PRPCDV"
        End Get
    End Property

    Public Overrides ReadOnly Property AtivarProgressaoNosPrControls() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overrides ReadOnly Property UsarPRBarraStatus() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "CDV"
        End Get
    End Property

    Public Overrides ReadOnly Property GDDVersaoModulo() As Short
        Get
            Return 1
        End Get
    End Property

    Public Overrides ReadOnly Property UsarMTM() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Overrides ReadOnly Property SistemaCALMETEC() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Overrides ReadOnly Property IsOffline() As Boolean
        Get
            ' IsOffline and AmbienteOffLine are separate constants here: AmbienteOffLine still
            ' gives Producao although IsOffline is False.
            Return False
        End Get
    End Property

    Public Overrides ReadOnly Property AmbienteOffLine() As Byte
        Get
            ' The AmbienteLogado value is handed back as the Byte that GeralPRP declares.
            Return NorteNix.Servidor.AmbienteLogado.Producao
        End Get
    End Property

    Public Overrides ReadOnly Property ArquivoINI() As String
        Get
            ' Not cached: CaminhoD1 is called on every read, so the path follows whatever it
            ' resolves at that moment.
            Return NorteNix.Util.Paths.CaminhoD1("prCaminhos.ini")
        End Get
    End Property

    Public Overrides ReadOnly Property WindowPadraoMTM() As String
        Get
            Return "GID"
        End Get
    End Property

    Public Overrides ReadOnly Property ExibirMenuPreferencias() As Boolean
        Get
            Return True
        End Get
    End Property

    Public Overrides ReadOnly Property ExibirJanelaUltimasAlteracoesSistema() As Boolean
        Get
            Return False
        End Get
    End Property
#End Region

End Class
