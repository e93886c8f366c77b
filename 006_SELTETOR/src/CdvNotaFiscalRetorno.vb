''' <summary>
''' Filter panel for return invoices that exposes its text boxes, combo boxes and date-range pickers
''' as properties, with the text-based getters trimming and the setters writing straight through to
''' the controls. The host calls Inicializar after construction to fill the two combos through
''' CCdvGen, make all four date pickers visible and shrink the group box by 20 pixels. Because
''' Inicializar resets visibility, the Exibe* and layout properties only hold when they are set
''' after it. Period checks hand each start/end picker pair and the caller's error provider to
''' CCdvGen.validaDataPeriodo.
''' </summary>
Public Class CdvNotaFiscalRetorno


    Public Property Codigo() As String
        Get
            Return txtCodigo.Text.Trim()
        End Get

        Set(ByVal value As String)
            txtCodigo.Text = value
        End Set
    End Property

    Public Property Numero() As String
        Get
            Return txtNumero.Text.Trim()
        End Get

        Set(ByVal value As String)
            txtNumero.Text = value
        End Set
    End Property

    Public Property Serie() As String
        Get
            Return txtSerie.Text.Trim()
        End Get

        Set(ByVal value As String)
            txtSerie.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the combo's selected Value converted with CStr, not its display text and without
    ''' trimming. Nome_Tipo gives the display text instead.
    ''' </summary>
    Public ReadOnly Property Ind_Tipo() As String
        Get
            Return CStr(cbTipoNota.Value)
        End Get
    End Property

    Public ReadOnly Property Nome_Tipo() As String
        Get
            Return cbTipoNota.Text.Trim()
        End Get
    End Property

    Public ReadOnly Property Ind_TipoOperacao() As String
        Get
            Return CStr(cbTipoOperacao.Value)
        End Get
    End Property

    Public ReadOnly Property Nome_TipoOperacao() As String
        Get
            Return cbTipoOperacao.Text.Trim()
        End Get
    End Property

    Public Property DataEmissao() As String
        Get
            Return dhDataEmissao.TextMask.Trim()
        End Get
        Set(ByVal value As String)
            dhDataEmissao.TextMask = value
        End Set
    End Property

    Public Property DataEmissaoAte() As String
        Get
            Return dhDataEmissaoAte.TextMask.Trim()
        End Get
        Set(ByVal value As String)
            dhDataEmissaoAte.TextMask = value
        End Set
    End Property

    Public Property DataDigitacao() As String
        Get
            Return dhDataDigitacao.TextMask.Trim()
        End Get
        Set(ByVal value As String)
            dhDataDigitacao.TextMask = value
        End Set
    End Property

    Public Property DataDigitacaoAte() As String
        Get
            Return dhDataDigitacaoAte.TextMask.Trim()
        End Get
        Set(ByVal value As String)
            dhDataDigitacaoAte.TextMask = value
        End Set
    End Property

    ''' <summary>
    ''' Only false has an effect, disabling the type combo. True leaves the combo as it is and does
    ''' not re-enable it.
    ''' </summary>
    Public WriteOnly Property ExibeTipo() As Boolean
        Set(ByVal value As Boolean)
            If (value = False) Then
                cbTipoNota.Enabled = False
            End If
        End Set
    End Property

    Public WriteOnly Property AlterarLinhas_PesquisaDatas() As Integer
        Set(ByVal value As Integer)
            ' A value of 1 shifts both date rows up one row: digitação takes emissão's old row and
            ' emissão takes the type combo's row, while the 'até' pickers keep their own X. The
            ' digitação moves must run first because they read emissão's position before it is
            ' overwritten. Any other value leaves the layout unchanged.
            If value = 1 Then
                dhDataDigitacao.Location = New System.Drawing.Point(dhDataEmissao.Location.X, dhDataEmissao.Location.Y)
                dhDataDigitacaoAte.Location = New System.Drawing.Point(dhDataDigitacaoAte.Location.X, dhDataEmissao.Location.Y)
                dhDataEmissao.Location = New System.Drawing.Point(cbTipoNota.Location.X, cbTipoNota.Location.Y)
                dhDataEmissaoAte.Location = New System.Drawing.Point(dhDataEmissaoAte.Location.X, cbTipoNota.Location.Y)
            End If
        End Set
    End Property

    Public WriteOnly Property ExibeEmissao() As Boolean
        Set(ByVal value As Boolean)
            dhDataEmissao.Visible = value
            ' Hiding the start picker also hides its 'até' pair, but showing it does not reveal
            ' the pair. ExibeEmissaoAte controls that separately.
            If value = False Then
                dhDataEmissaoAte.Visible = value
            End If
        End Set
    End Property

    Public WriteOnly Property ExibeEmissaoAte() As Boolean
        Set(ByVal value As Boolean)
            dhDataEmissaoAte.Visible = value
        End Set
    End Property

    Public WriteOnly Property ExibeDigitacao() As Boolean
        Set(ByVal value As Boolean)
            Me.dhDataDigitacao.Visible = value
            ' Same rule as ExibeEmissao: false hides both pickers, while true shows only the start
            ' one.
            If value = False Then
                Me.dhDataDigitacaoAte.Visible = value
            End If
        End Set
    End Property

    Public WriteOnly Property ExibeDigitacaoAte() As Boolean
        Set(ByVal value As Boolean)
            dhDataDigitacaoAte.Visible = value
        End Set
    End Property

    Public ReadOnly Property AlturaGb() As Int32
        Get
            Return gbNotaFiscalCompra.Height
        End Get
    End Property

    Public WriteOnly Property MinLarguraGB() As Integer
        Set(ByVal value As Integer)
            ' Minimum height is 0, so only the width is constrained.
            Me.gbNotaFiscalCompra.MinimumSize = New System.Drawing.Size(value, 0)
        End Set
    End Property

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Visibility set before this call is overwritten by AtivarCampos, and every call takes another
    ''' 20 pixels off the group box height.
    ''' </summary>
    Public Sub Inicializar()
        Try
            CCdvGen.montaComboTipoNota(cbTipoNota, True)
            CCdvGen.montaComboTpOperacaoRetorno(cbTipoOperacao, True)
            AtivarCampos()
            gbNotaFiscalCompra.Height = gbNotaFiscalCompra.Height - 20
        Catch ex As Exception
            ' Rewraps any failure with the same message and keeps the original as the inner
            ' exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    ''' <summary>
    ''' prValida is passed on to CCdvGen.validaDataPeriodo together with the emissão start and end
    ''' pickers. ValidarPeriodo_Digitacao does the same with the digitação pair.
    ''' </summary>
    Public Sub ValidarPeriodo_Emissao(ByRef prValida As NorteNix.Controls.Wizards.PRErrorProvider)
        CCdvGen.validaDataPeriodo(dhDataEmissao, dhDataEmissaoAte, prValida, True)
    End Sub

    Public Sub ValidarPeriodo_Digitacao(ByRef prValida As NorteNix.Controls.Wizards.PRErrorProvider)
        CCdvGen.validaDataPeriodo(dhDataDigitacao, dhDataDigitacaoAte, prValida, True)
    End Sub

    Private Sub AtivarCampos()

        dhDataEmissao.Visible = True
        dhDataEmissaoAte.Visible = True
        dhDataDigitacao.Visible = True
        dhDataDigitacaoAte.Visible = True
    End Sub

End Class
