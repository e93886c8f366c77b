''' <summary>
''' Carries five string values and one integer count as a plain data holder. Every property reads
''' and writes only its own backing field with no validation or trimming, so an unset string stays
''' Nothing.
''' </summary>
Public Class EstoqueConfereED

#Region "Propriedades"

    Private m_codNotaFiscal As String
    Public Property CodNotaFiscal() As String
        Get
            Return Me.m_codNotaFiscal
        End Get
        Set(ByVal value As String)
            Me.m_codNotaFiscal = value
        End Set
    End Property

    Private m_placaVeiculo As String
    Public Property PlacaVeiculo() As String
        Get
            Return Me.m_placaVeiculo
        End Get
        Set(ByVal value As String)
            Me.m_placaVeiculo = value
        End Set
    End Property

    Private m_nomeEstoque As String
    Public Property NomeEstoque() As String
        Get
            Return Me.m_nomeEstoque
        End Get
        Set(ByVal value As String)
            Me.m_nomeEstoque = value
        End Set
    End Property

    Private m_situacaoEstoque As String
    Public Property SituacaoEstoque() As String
        Get
            Return Me.m_situacaoEstoque
        End Get
        Set(ByVal value As String)
            Me.m_situacaoEstoque = value
        End Set
    End Property

    Private m_descVeiculo As String
    Public Property DescVeiculo() As String
        Get
            Return Me.m_descVeiculo
        End Get
        Set(ByVal value As String)
            Me.m_descVeiculo = value
        End Set
    End Property

    ''' <summary>
    ''' Qtd is an Integer, so an instance that was never given a count reports 0 rather than
    ''' Nothing, unlike the string properties above.
    ''' </summary>
    Private m_qtd As Integer
    Public Property Qtd() As Integer
        Get
            Return Me.m_qtd
        End Get
        Set(ByVal value As Integer)
            Me.m_qtd = value
        End Set
    End Property

#End Region

End Class
