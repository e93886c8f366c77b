Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Wizards

''' <summary>
''' Panel for entering or filtering a purchase invoice. Call Inicializar before use; the Exibe and
''' Alterar setters only adjust the current layout, and showing a field again never restores space
''' already removed.
''' </summary>
Public Class CdvNotaFiscalCompra

    ''' <summary>
    ''' Nome que sera apresentado no titulo.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property NomeTela() As String
        Set(ByVal value As String)
            gbNotaFiscalCompra.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Código da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Codigo() As String
        Get
            ' Getters trim but setters store the value as given, so a value read back can differ
            ' from the one set.
            Return txtCodigo.Text.Trim()
        End Get
        Set(ByVal Value As String)
            txtCodigo.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Numero da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Numero() As String
        Get
            Return txtNumero.Text.Trim()
        End Get
        Set(ByVal Value As String)
            txtNumero.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Serie da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Serie() As String
        Get
            Return txtSerie.Text.Trim()
        End Get
        Set(ByVal Value As String)
            txtSerie.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Indicador do tipo da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property Ind_Tipo() As String
        Get
            Return cbTipoNota.Value
        End Get
    End Property

    ''' <summary>
    ''' Nome do tipo da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property Nome_Tipo() As String
        Get
            Return cbTipoNota.Text.Trim()
        End Get
    End Property

    ''' <summary>
    ''' Indicador do tipo da operação da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property Ind_TipoOperacao() As String
        Get
            Return cbTipoOperacao.Value
        End Get
    End Property

    ''' <summary>
    ''' Nome do tipo de operação da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property Nome_TipoOperacao() As String
        Get
            Return cbTipoOperacao.Text.Trim()
        End Get
    End Property

    ''' <summary>
    ''' Data da emissão da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DataEmissao() As String
        Get
            ' Dates come from TextMask, not Text.
            Return dhDataEmissao.TextMask.Trim()
        End Get
        Set(ByVal Value As String)
            dhDataEmissao.TextMask = Value
        End Set
    End Property

    ''' <summary>
    ''' Data da emissão da nota fiscal - parte final do período.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DataEmissaoAte() As String
        Get
            Return dhDataEmissaoAte.TextMask.Trim()
        End Get
        Set(ByVal Value As String)
            dhDataEmissaoAte.TextMask = Value
        End Set
    End Property

    ''' <summary>
    ''' Data da digitação da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DataDigitacao() As String
        Get
            Return dhDataDigitacao.TextMask.Trim()
        End Get
        Set(ByVal Value As String)
            dhDataDigitacao.TextMask = Value
        End Set
    End Property

    ''' <summary>
    ''' Data da digitação da nota fiscal - parte final do período.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property DataDigitacaoAte() As String
        Get
            Return dhDataDigitacaoAte.TextMask.Trim()
        End Get
        Set(ByVal Value As String)
            dhDataDigitacaoAte.TextMask = Value
        End Set
    End Property

    ''' <summary>
    ''' Observação a respeito da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Observacoes() As String
        Get
            Return txtObservacoes.Text.Trim()
        End Get
        Set(ByVal Value As String)
            txtObservacoes.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Tipo de entrada de nota (C=Compra/Transferencia; R=Recusa/Devolucao/Retorno Conserto).   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property TipoEntrada() As String
        Get
            ' Always "C" or "R"; the designer starts with Compra checked.
            If rbCompra.Checked Then
                Return "C"
            Else
                Return "R"
            End If
        End Get
        Set(ByVal Value As String)
            ' Value must not be Nothing, since Equals is called on it. Any string other than the
            ' Compra description, including an empty one, selects Retorno.
            If Value.Equals(CCdvGen.EnumDescription(tpEntradaNotaFiscal.Compra)) Then
                rbCompra.Checked = True
            Else
                rbRetorno.Checked = True
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exibe/Retira o tipo da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property ExibeTipo() As Boolean
        Set(ByVal value As Boolean)
            ' Only disables the combo; True does not re-enable it and the combo stays visible.
            If Not value Then
                cbTipoNota.Enabled = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exibe/Retira a observação.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property ExibeObservacao() As Boolean
        Set(ByVal value As Boolean)
            txtObservacoes.Visible = value
            If Not value Then
                ' Each False removes another 22, and True gives nothing back, so set this once.
                pnlCamposNf.Height -= 22
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mover posição de exibição Observação.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property AlterarLinha_Observacao() As Integer
        Set(ByVal value As Integer)
            ' 1 moves the note onto the digitação row and removes 22 from the panel; 2 moves it
            ' onto the emissão row and removes 2 * 22 = 44. Any other value changes nothing.
            If value = 1 Then
                txtObservacoes.Location = New Point(dhDataDigitacao.Location.X, dhDataDigitacao.Location.Y)
                pnlCamposNf.Height -= (value * 22)
            ElseIf value = 2 Then
                txtObservacoes.Location = New Point(dhDataEmissao.Location.X, dhDataEmissao.Location.Y)
                pnlCamposNf.Height -= (value * 22)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Mover posição de exibição dos campos de Pesquisas por datas.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property AlterarLinhas_PesquisaDatas() As Integer
        Set(ByVal value As Integer)
            ' Order matters: digitação takes emissão's row (Y 57) before emissão moves up to the
            ' tipo nota row (Y 30). Reversing the steps would put both on row 30. Only 1 has an
            ' effect.
            If value = 1 Then
                dhDataDigitacao.Location = New Point(dhDataEmissao.Location.X, dhDataEmissao.Location.Y)
                ' The Até fields keep their X and follow their start field onto the new row.
                dhDataDigitacaoAte.Location = New Point(dhDataDigitacaoAte.Location.X, dhDataEmissao.Location.Y)
                dhDataEmissao.Location = New Point(cbTipoNota.Location.X, cbTipoNota.Location.Y)
                dhDataEmissaoAte.Location = New Point(dhDataEmissaoAte.Location.X, cbTipoNota.Location.Y)
                pnlCamposNf.Height -= (value * 22)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exibe/Retira a data de emissão.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property ExibeEmissao() As Boolean
        Set(ByVal value As Boolean)
            ' Hiding the start date also hides its Até field, but showing it does not bring the
            ' Até field back.
            dhDataEmissao.Visible = value
            If Not value Then
                dhDataEmissaoAte.Visible = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exibe/Retira a data de emissão do até.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property ExibeEmissaoAte() As Boolean
        Set(ByVal value As Boolean)
            dhDataEmissaoAte.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Exibe/Retira a data de digitação.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property ExibeDigitacao() As Boolean
        Set(ByVal value As Boolean)
            ' Hiding the start date also hides its Até field, but showing it does not bring the
            ' Até field back.
            dhDataDigitacao.Visible = value
            If Not value Then
                dhDataDigitacaoAte.Visible = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Exibe/Retira a data de digitação do até.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property ExibeDigitacaoAte() As Boolean
        Set(ByVal value As Boolean)
            dhDataDigitacaoAte.Visible = value
        End Set
    End Property

    ''' <summary>
    ''' Altura do GroupBox.   
    ''' </summary>
    ''' <remarks></remarks>
    Public ReadOnly Property AlturaGb() As Integer
        Get
            Return gbNotaFiscalCompra.Height
        End Get
    End Property

    ''' <summary>
    ''' Largura minima do GroupBox.   
    ''' </summary>
    ''' <remarks></remarks>
    Public WriteOnly Property MinLarguraGB() As Integer
        Set(ByVal value As Integer)
            ' Only the width is bound; a height of 0 leaves the height free.
            Me.gbNotaFiscalCompra.MinimumSize = New Size(value, 0)
        End Set
    End Property

    ''' <summary>
    ''' Exibe/Retira o tipo de entrada.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Property ExibeTipoEntrada() As Boolean
        Get
            Return pnlTipoEntrada.Visible
        End Get
        Set(ByVal value As Boolean)
            pnlTipoEntrada.Visible = value
            If Not value Then
                ' Hidden: the fields take the panel's place at Y 15 and the group loses 25. Shown:
                ' fields go to 15 + 25 + 5 = 45 and the group height is left as it is.
                pnlCamposNf.Location = New Point(pnlCamposNf.Location.X, pnlTipoEntrada.Location.Y)
                gbNotaFiscalCompra.Height -= pnlTipoEntrada.Height
            Else
                pnlCamposNf.Location = New Point(pnlCamposNf.Location.X, (pnlTipoEntrada.Location.Y + pnlTipoEntrada.Height + 5))
            End If
        End Set
    End Property

    ''' <summary>
    ''' Inicializa os campos da nota fiscal.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Inicializar()
        Try
            ' Each call takes another 20 off the group height, so call this once.
            CCdvGen.montaComboTipoNota(cbTipoNota, True)
            Call AtivarCampos()
            gbNotaFiscalCompra.Height -= 20
        Catch ex As Exception
            ' The original exception is kept as the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Executa critica para data de emissão e data de emissão até.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ValidarPeriodo_Emissao(ByRef prValida As PRErrorProvider)
        ' The start and Até fields are passed in that order.
        CCdvGen.validaDataPeriodo(dhDataEmissao, dhDataEmissaoAte, prValida, True)
    End Sub

    ''' <summary>
    ''' Executa critica para data de digitação e data de digitação até.   
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub ValidarPeriodo_Digitacao(ByRef prValida As PRErrorProvider)
        CCdvGen.validaDataPeriodo(dhDataDigitacao, dhDataDigitacaoAte, prValida, True)
    End Sub

#Region " Metodos Privados "

    ''' <summary>
    ''' Ativa todos os campos.   
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AtivarCampos()
        txtObservacoes.Visible = True
        dhDataEmissao.Visible = True
        dhDataEmissaoAte.Visible = True
        dhDataDigitacao.Visible = True
        dhDataDigitacaoAte.Visible = True
        cbTipoNota.Visible = True
        cbTipoOperacao.Visible = True
        Call MontaComboTipoOperacao()
    End Sub

    ''' <summary>
    ''' Realiza a montagem do combo tipo de operação em função do tipo de entrada   
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MontaComboTipoOperacao()
        ' With the entry-type panel hidden, the entry list is always used, whatever the radio
        ' buttons hold.
        If Not pnlTipoEntrada.Visible OrElse rbCompra.Checked Then
            CCdvGen.montaComboTpOperacaoEntrada(cbTipoOperacao, True)
        Else
            CCdvGen.montaComboTpOperacaoRetorno(cbTipoOperacao, True)
        End If
    End Sub

    ''' <summary>
    ''' Metodo utilizado para quando o rb tiver o seu status alterado.   
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub rb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCompra.CheckedChanged
        ' Only rbCompra is wired, which is enough because the two buttons share a panel and
        ' rbCompra changes state whenever either one is picked.
        Try
            Call MontaComboTipoOperacao()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region 'Metodos Privados

End Class
