Public Class CdvNotaFiscalVenda

    ''' <summary>
    ''' Bloqueia o acesso aos controles de edição
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property DesabilitaCampos() As Boolean

        Set(ByVal value As Boolean)
            ' The value is inverted on the way through: True disables the fields and False enables
            ' them.
            Call DesabilitarCampos(Not (value))
        End Set

    End Property

    ''' <summary>
    ''' Nota fiscal - CFOP
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ExibeCFOP() As Boolean
        Get
            Return Me.txtNotaCFOP.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.txtNotaCFOP.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Nota fiscal - Tipo de Operação
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ExibeTpOperacao() As Boolean
        Get
            Return Me.cbTipoOperacao.Visible
        End Get
        Set(ByVal value As Boolean)
            Me.cbTipoOperacao.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Nota fiscal - Data de emissão
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ExibeDataEmissao() As Boolean
        Get
            ' When the two date fields differ in visibility, neither Return runs, so the getter
            ' yields the default False.
            If Me.dhDataEmissao.Visible = Me.dhDataEmissaoAte.Visible Then
                Return Me.dhDataEmissao.Visible
            End If
        End Get
        Set(ByVal value As Boolean)
            Me.dhDataEmissao.Visible = value
            Me.dhDataEmissaoAte.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Largura
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Largura() As Integer
        Get
            Return MyBase.Width
        End Get
        Set(ByVal value As Integer)
            ' The group box stays 10 narrower than the control, so 626 gives 616. A minimum size
            ' set through MinLarguraGB can stop it shrinking further.
            Me.gbNotaFiscalVenda.Width = value - 10
            MyBase.Width = value
        End Set
    End Property

    ''' <summary>
    ''' Altura
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Altura() As Integer
        Get
            Return MyBase.Height
        End Get
        Set(ByVal value As Integer)
            ' The group box stays 5 shorter than the control, so 78 gives 73.
            Me.gbNotaFiscalVenda.Height = value - 5
            MyBase.Height = value
        End Set
    End Property

    ''' <summary>
    ''' Define a largura minima do groupbox que contém os controles
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property MinLarguraGB() As Integer
        Set(ByVal value As Integer)
            ' The minimum height set through MinAlturaGB is kept; when none is set yet, 60 is used.
            Dim auxMinAltura As Integer = Me.gbNotaFiscalVenda.MinimumSize.Height
            If auxMinAltura = 0 Then auxMinAltura = 60
            Me.gbNotaFiscalVenda.MinimumSize = New Size(value, auxMinAltura)
        End Set
    End Property

    ''' <summary>
    ''' Define a altura mínima do groupbox que contém os controles
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public WriteOnly Property MinAlturaGB() As Integer
        Set(ByVal value As Integer)
            Me.gbNotaFiscalVenda.MinimumSize = New Size(Me.gbNotaFiscalVenda.MinimumSize.Width, value)
        End Set
    End Property

    ''' <summary>
    ''' Alinha os campos Data Emissão e Até no mesmo ponto do Campo Serie 
    ''' caso os campos ExibeCFOP e ExibeTpOperacao estejam ocultos.
    ''' </summary>
    ''' <remarks></remarks>
    Public Property AlinharDataEmissao() As Boolean
        Get
            ' True only when both date fields share Série's row and CFOP is hidden; X positions
            ' are not checked.
            If Me.txtSerie.Location.Y = Me.dhDataEmissao.Location.Y AndAlso Me.txtSerie.Location.Y = Me.dhDataEmissaoAte.Location.Y _
            AndAlso Me.txtNotaCFOP.Visible = False Then
                Return True
            End If
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Nothing moves unless CFOP is hidden, and setting False never restores the original
            ' positions.
            If value AndAlso Me.txtNotaCFOP.Visible = False Then
                ' With the designer layout, Série sits at (207, 19) and is 103 wide, so Data
                ' Emissão moves to X = 207 + 103 + 15 = 325, and Até moves to 325 + 189 + 15 =
                ' 529, all on row Y = 19.
                Dim auxXDataEmissao As Integer = Me.txtSerie.Location.X + Me.txtSerie.Width + 15
                Dim auxYDataEmissao As Integer = Me.txtSerie.Location.Y

                Dim auxXDataEmissaoAte As Integer = auxXDataEmissao + Me.dhDataEmissao.Width + 15
                Dim auxYDataEmissaoAte As Integer = Me.txtSerie.Location.Y

                Me.dhDataEmissao.Location = New Point(auxXDataEmissao, auxYDataEmissao)
                Me.dhDataEmissaoAte.Location = New Point(auxXDataEmissaoAte, auxYDataEmissaoAte)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Numero
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property Numero() As String
        Get
            Return Me.txtNumero.Text.Trim
        End Get
        Set(ByVal Value As String)
            Me.txtNumero.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Serie
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property Serie() As String
        Get
            Return Me.txtSerie.Text.Trim
        End Get
        Set(ByVal Value As String)
            Me.txtSerie.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' CFOP
    ''' </summary>
    ''' <value></value>
    ''' <remarks></remarks>
    Public Property Cfop() As String
        Get
            ' Unlike Numero and Serie, the CFOP text is returned without trimming.
            Return Me.txtNotaCFOP.Text
        End Get
        Set(ByVal Value As String)
            Me.txtNotaCFOP.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Data Emissao
    ''' </summary>
    ''' <value></value>
    ''' <remarks>Formato DD/MM/YYYY</remarks>
    Public Property DataEmissao() As String
        Get
            Return Me.dhDataEmissao.TextMask.Trim
        End Get
        Set(ByVal Value As String)
            Me.dhDataEmissao.TextMask = Value
        End Set
    End Property

    ''' <summary>
    ''' Data Emissao
    ''' </summary>
    ''' <value></value>
    ''' <remarks>Formato DD/MM/YYYY</remarks>
    Public Property DataEmissaoAte() As String
        Get
            Return Me.dhDataEmissaoAte.TextMask.Trim
        End Get
        Set(ByVal Value As String)
            Me.dhDataEmissaoAte.TextMask = Value
        End Set
    End Property


    ''' <summary>
    ''' Tipo Operação
    ''' </summary>
    ''' <value></value>
    ''' <remarks>S - Para saída, E - Entrada</remarks>
    Public Property TipoOperacaoSaida_value() As String
        Get
            Return Me.cbTipoOperacao.Value
        End Get
        Set(ByVal Value As String)
            Me.cbTipoOperacao.Value = Value
        End Set
    End Property

    ''' <summary>
    ''' Tipo Operação
    ''' </summary>
    ''' <value></value>
    ''' <remarks>S - Para saída, E - Entrada</remarks>
    Public ReadOnly Property TipoOperacaoSaida_text() As String
        Get
            Return Me.cbTipoOperacao.Text
        End Get
    End Property


    ''' <summary>
    ''' Construtor
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        InitializeComponent()

        ' This must run after InitializeComponent, because cbTipoOperacao does not exist before
        ' that call.
        Call CCdvGen.montaComboTpOperacaoSaida(Me.cbTipoOperacao, True)
    End Sub

    ''' <summary>
    ''' Validação
    ''' </summary>
    ''' <param name="prValida"></param>
    ''' <remarks></remarks>
    Public Sub ValidarPeriodo_Emissao(ByRef prValida As NorteNix.Controls.Wizards.PRErrorProvider)
        Call CCdvGen.validaDataPeriodo(Me.dhDataEmissao, Me.dhDataEmissaoAte, prValida, True)
    End Sub

    ''' <summary>
    ''' Define o estado inicial dos campos
    ''' </summary>
    ''' <param name="bEnabled"></param>
    ''' <remarks></remarks>
    Private Sub DesabilitarCampos(ByVal bEnabled As Boolean)
        Try
            For i As Integer = 0 To Me.gbNotaFiscalVenda.Controls.Count - 1
                ' Every field is switched, including those hidden at this moment, so a field shown
                ' later keeps the same state as the rest of the panel.
                Me.gbNotaFiscalVenda.Controls(i).Enabled = bEnabled
            Next

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


End Class
