' Records scrap-vehicle stock entries against a purchase invoice, using SOAP services for
' invoices, vehicles, components and stock. An invoice arrives through the constructor or the
' search control's NFChange event, and buscarPlacas fills the plate combo. OK or Enter then runs
' buscarSucata, which chains validaLista, verificaCertidaoBaixa, habilitaBotoesLaterais and
' buscaDadosVeiculo, and finally MontaAbas builds the single scrap tab. Saving goes through
' Salvar: ControlaAbas validates and then collects each CdvTVGSucata tab into m_listEstoqueEntrada
' before a confirmation dialog and the service call. m_notaFiscalED, m_veiVeiculoED and
' m_TipoSucataMoto are shared between these steps, so m_TipoSucataMoto must be set by
' consultaSucataNoEstoque before reinicializarComponentes reads it.
Imports SELTETOR.CdvEstoqueSoapWS
Imports SELTETOR
Imports NorteNix

Public Class FrmEstoqueEntradaPorSucata

#Region " Member Variables "
    ''' <summary>
    ''' Actions that ControlaAbas applies to every CdvTVGSucata control on the form. Inicializar
    ''' loads the template entry, ColetarEstoqueInformado gathers the selections,
    ''' CarregarEstoqueSalvo shows existing stock, ValidarRegras checks before saving,
    ''' MarcarErroJava flags the component named in a server error, and MarcarChassi gives the
    ''' default marking when no saved stock exists.
    ''' </summary>
    Private Enum tpAcaoAbas
        Inicializar = 1
        ColetarEstoqueInformado = 2
        CarregarEstoqueSalvo = 3
        ValidarRegras = 4
        MarcarErroJava = 5
        MarcarChassi = 6
    End Enum

    ''' <summary>
    ''' Stock service client, recreated before each use in consultaSucataNoEstoque, PreencheEDSalvo
    ''' and Salvar, so no earlier instance is relied on.
    ''' </summary>
    Private m_estoqueRN As EstoqueSoapClient
    Private m_veiVeiculoED As CdvVeiculoSoapWS.veiculoED
    Private m_notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' Entries to be saved. Salvar resets this to a one-slot array holding Nothing, and
    ''' AddListaEstoque treats a Nothing in slot 0 as meaning the list is empty.
    ''' </summary>
    Private m_listEstoqueEntrada As estoqueEntradaED()
    ''' <summary>
    ''' Sum of each tab's QtdRegSalvos during collection; Salvar tests it for zero, then overwrites
    ''' it with the count returned by the stock service.
    ''' </summary>
    Private m_iQtdRegSalvos As Integer = 0
    ''' <summary>
    ''' Reset at the start of every ControlaAbas call; ValidarRegras copies a tab's ErroExiste here
    ''' so Salvar can decide whether to show the generic error warning.
    ''' </summary>
    Private m_bErroExiste As Boolean = False
    ''' <summary>
    ''' Chooses which tab type reinicializarComponentes builds. It is True whenever the vehicle type
    ''' is not one of the automobile scrap types with or without engine, including when the type is
    ''' unknown.
    ''' </summary>
    Private m_TipoSucataMoto As Boolean = False
    ''' <summary>
    ''' Credentialed code used to filter saved stock, compare ownership of existing scrap and send
    ''' with the save. It may be replaced by the code picked in the dialog shown by inicializaTela.
    ''' </summary>
    Private m_CodCredenciado As String = Servidor.FunServ.getMTM.Cliente
    ''' <summary>
    ''' Raised only by btnSalvar after a successful save, just before the form closes.
    ''' </summary>
    Public Event notaFiscalAtualizada()
    ''' <summary>
    ''' Cleared only by buscarPlacas when the invoice has no scrap entries.
    ''' </summary>
    Private m_RetornoForm As Boolean = True

#End Region

#Region " Properties"

    ''' <summary>
    ''' CInt of a VB Boolean gives -1 for True and 0 for False, so callers see -1 by default and 0
    ''' once buscarPlacas found no scrap.
    ''' </summary>
    Public ReadOnly Property RetornoForm() As Integer
        Get
            Return CInt(m_RetornoForm)
        End Get
    End Property

#End Region


#Region " Construtor "
    ''' <summary>
    ''' Opens empty. The search stays locked and OK stays disabled until an invoice is chosen
    ''' through the search control.
    ''' </summary>
    Public Sub New()

        Me.InitializeComponent()

        Try
            '   Estabelece configuração e estado inicial do formulário
            Me.inicializaTela()
            Me.CdvNotaFiscalPesquisa.LockSearch(True)
            Me.PrOkCancelarAjuda.OKEnabled = False
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Opens pre-loaded with the given invoice, reloaded by its internal number so the search
    ''' control holds its own copy. A plate count of 2 means a single real entry, because a count of
    ''' 1 is treated as having none. In that case the entry is selected and the search runs at once,
    ''' without waiting for OK.
    ''' </summary>
    Public Sub New(ByVal notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED)

        Me.InitializeComponent()

        Try
            '   Estabelece configuração e estado inicial do formulário
            Me.inicializaTela()
            Me.CdvNotaFiscalPesquisa.LockSearch(False)
            If Not notaFiscalED Is Nothing Then
                Me.CdvNotaFiscalPesquisa.CarregaNF(CInt(notaFiscalED.nroIntNotaFiscal))
                If Me.CdvNotaFiscalPesquisa.NotaFiscalLocalizada Then
                    Me.m_notaFiscalED = Me.CdvNotaFiscalPesquisa.NotaFiscalED
                    Me.buscarPlacas(Me.m_notaFiscalED)
                    If Me.cboPlacas.ListCount = 2 Then
                        Me.cboPlacas.SelectedIndex = 1
                        Me.buscarSucata()
                    End If
                End If
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region " Inicializações e Pesquisas"

    ''' <summary>
    ''' Hides the vehicle description fields, then runs limpaTela without its flag, so the tabs are
    ''' rebuilt but the search control is left as it is.
    ''' </summary>
    Private Sub inicializaTela()
        Try
            '   Configurações de estado inicial do formulário e seus componentes
            Me.txtMarcaModeloAno.ReadOnly = True
            Me.txtMarcaModeloAno.Visible = False
            Me.txtTPVeiculo.ReadOnly = True
            Me.txtTPVeiculo.Visible = False
            Me.CdvNotaFiscalPesquisa.LockSearch(True)
            Me.limpaTela()

            ' For this one client identifier, a modal dialog lets the user pick the credentialed
            ' code, and the default is kept unless the dialog reports a choice.
            If Servidor.FunServ.getMTM.Cliente.Equals("TELTALIX") Then
                Dim frmCodCredenciado As New FrmCodCredenciado()
                If Not frmCodCredenciado.IsDisposed Then
                    Util.FunGen.ShowForm(frmCodCredenciado, True)
                End If
                If frmCodCredenciado.bCodCredenciado Then
                    m_CodCredenciado = frmCodCredenciado.CodCredenciado
                End If
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Does nothing for a null invoice. montaComboPlaca fills the combo, and a list with only one
    ''' entry is treated as having no scrap, which flags RetornoForm and warns the user. Otherwise
    ''' OK is enabled so a search can start.
    ''' </summary>
    Private Sub buscarPlacas(ByVal notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED)
        '   Busca placas do veículo para seleção
        If Not notaFiscalED Is Nothing Then
            Me.cboPlacas.ReadOnly = False
            Me.prValidacoes.Clear()
            CCdvGen.montaComboPlaca(Me.cboPlacas, notaFiscalED, True)
            If Me.cboPlacas.ListCount = 1 Then
                m_RetornoForm = False
                CCdvGen.Aviso("Não há sucatas cadastradas para esta nota!", "Entrada por Sucata", MsgBoxStyle.OkOnly)
            Else
                Me.PrOkCancelarAjuda.OKEnabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' A non-empty linked NFe access key means the invoice is bound to another document. The user
    ''' is warned and the search control is cleared so the invoice cannot be used here.
    ''' </summary>
    Private Sub validaNotaVinculada(ByVal notaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED)
        '   valida quando a NF esta vinculada e não permite edição.
        Try
            If Not notaFiscalED Is Nothing Then
                If Not String.IsNullOrEmpty(notaFiscalED.nroChaveAcessoNFeVinculada) Then
                    CCdvGen.Aviso("Não é permitido editar notas vinculadas!", "Entrada por Sucata", MsgBoxStyle.OkOnly)
                    Me.CdvNotaFiscalPesquisa.LimpaDados()
                End If
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Order matters: validaLista loads m_notaFiscalED and m_veiVeiculoED, and
    ''' verificaCertidaoBaixa reads the vehicle. Only when both pass are the save buttons enabled
    ''' and the tabs built. On failure, focus goes to the first control flagged by prValidacoes.
    ''' </summary>
    Private Sub buscarSucata()
        '   Executa busca do componente sucata
        Try
            Me.Cursor = Cursors.WaitCursor
            If Me.validaLista() Then
                If Not m_notaFiscalED Is Nothing Then
                    If verificaCertidaoBaixa() Then
                        habilitaBotoesLaterais(True)
                        Me.CdvNotaFiscalPesquisa.LockSearch(False)
                        Me.buscaDadosVeiculo()
                    End If
                End If
            Else
                Me.prValidacoes.Focus(Me.prValidacoes.ControlName(0))
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The certificate is required when the acquisition date is on or after the configured
    ''' threshold. If the acquisition date is not specified, the emission date is compared instead.
    ''' If neither is specified, it is not required.
    ''' </summary>
    Private Function verificaCertidaoBaixa() As Boolean
        Dim isCertidaoBaixaExigida As Boolean = False

        If m_notaFiscalED.dthAquisicaoSpecified And CDate(m_notaFiscalED.dthAquisicao.ToString) >= CDate(CdvPropriedades.CdvDataExigeCertidao) Then
            isCertidaoBaixaExigida = True
        ElseIf Not m_notaFiscalED.dthAquisicaoSpecified And m_notaFiscalED.dthEmissaoSpecified And CDate(m_notaFiscalED.dthEmissao.ToString) >= CDate(CdvPropriedades.CdvDataExigeCertidao) Then
            isCertidaoBaixaExigida = True
        End If

        ' Vehicles already authorised by CALMETEC ("S") skip the check. Among the rest, only
        ' situation 3 without a certificate number asks for one; every other situation proceeds.
        If (isCertidaoBaixaExigida And Not (m_veiVeiculoED.indAutorizadoCalmetec).Equals("S")) Then
            If m_veiVeiculoED.codSituacao = tpSituacaoVeiculo.Baixado Then
                If String.IsNullOrEmpty(m_veiVeiculoED.txtCertidaoBaixa) Then
                    Return cadastrarCertidaoBaixa(CInt(m_veiVeiculoED.nroIntVeiculo))
                Else
                    Return True
                End If
            Else
                Return True
            End If
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Shows the modal certificate form. If the user gave no certificate and the vehicle origin
    ''' equals "RS", the combo is flagged and False blocks the search. If a certificate was given,
    ''' the updated vehicle is sent to the vehicle service. In every non-blocking case the form's
    ''' veiculoED replaces m_veiVeiculoED. After an exception the function returns Boolean's
    ''' default, False.
    ''' </summary>
    Private Function cadastrarCertidaoBaixa(ByVal nroIntVeiculo As Integer) As Boolean
        Try

            Dim frmCertBaixa As New FrmCertidaoBaixa(nroIntVeiculo)
            If Not frmCertBaixa.IsDisposed Then
                Util.FunGen.ShowForm(frmCertBaixa, True)
                If Not frmCertBaixa.temCertidao Then
                    If CCdvGen.consultaOrigemVei(m_veiVeiculoED).Equals("RS") Then
                        prValidacoes.SetError(cboPlacas, "Informar o número da Certidão de Baixa")
                        Return False
                    End If
                Else
                    CCdvGen.CreateWS(GetType(CdvVeiculoSoapWS.VeiculoSoapClient)).altera(frmCertBaixa.veiculoED)
                End If
                m_veiVeiculoED = frmCertBaixa.veiculoED
                Return True
            Else
                Return False
            End If
            'Se Certidão não foi cadastrada retorna falso e não permite seguir adiante com o cadastro
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Errors accumulate in prValidacoes, and the result is true only when none were set. Each
    ''' check runs only if the previous ones passed: invoice found, invoice not inactive ("I"),
    ''' plate chosen, vehicle registered. The stock consultation runs last, only when everything
    ''' else passed. It also loads m_notaFiscalED and m_veiVeiculoED for later steps. After an
    ''' exception the function returns False.
    ''' </summary>
    Private Function validaLista() As Boolean
        '   Valida busca de componente Sucata
        Try
            Me.prValidacoes.Clear()

            '   Nota Fiscal
            If Not Me.CdvNotaFiscalPesquisa.NotaFiscalLocalizada Then
                Me.prValidacoes.SetError(Me.cboPlacas, "Obrigatório informar uma Nota Fiscal.")
            ElseIf Me.CdvNotaFiscalPesquisa.NotaFiscalED.tpSituacao = "I" Then
                Me.prValidacoes.SetError(Me.cboPlacas, "A Nota Fiscal selecionada está inativa.")
            Else
                Me.m_notaFiscalED = Me.CdvNotaFiscalPesquisa.NotaFiscalED

                '   Placa
                If String.IsNullOrEmpty(Me.cboPlacas.Text.Trim) Then
                    Me.prValidacoes.SetError(Me.cboPlacas, "Obrigatório Informar a Placa do Veículo.")
                Else
                    Dim veiculoPesquisa As CdvVeiculoSoapWS.veiculoED = Nothing
                    ' An item carrying a plate is looked up by plate; otherwise it is looked up by
                    ' chassis, so vehicles without plates can still be found.
                    If TryCast(Me.cboPlacas.SelectedItem, PlacaChassiED).contemPlaca Then
                        veiculoPesquisa = New CdvVeiculoSoapWS.veiculoED
                        veiculoPesquisa.txtPlaca = TryCast(Me.cboPlacas.SelectedItem, PlacaChassiED).Placa.Trim
                    Else
                        veiculoPesquisa = New CdvVeiculoSoapWS.veiculoED
                        veiculoPesquisa.txtChassi = TryCast(Me.cboPlacas.SelectedItem, PlacaChassiED).Chassi.Trim
                    End If
                    m_veiVeiculoED = CCdvGen.registraVeiculo(veiculoPesquisa)

                    If m_veiVeiculoED Is Nothing Then
                        Me.prValidacoes.SetError(Me.cboPlacas, "Veículo não localizado.")
                    End If
                End If
            End If


            '   Se completou todas as validações com sucesso...
            If Me.prValidacoes.Count() = 0 And Not m_notaFiscalED Is Nothing Then
                Dim sMensagemRetorno As String = String.Empty
                ' ...consulta se a sucata já foi informada
                If Not Me.consultaSucataNoEstoque(sMensagemRetorno) Then
                    prValidacoes.SetError(Me.cboPlacas, sMensagemRetorno)
                End If
            End If

            Return Me.prValidacoes.Count() = 0

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Returns False with a message in three cases: there is no vehicle, no scrap component exists
    ''' for its type, or an open entry for the vehicle belongs to another credentialed code or
    ''' another invoice. As a side effect it sets m_TipoSucataMoto, which decides the tab type built
    ''' later.
    ''' </summary>
    Private Function consultaSucataNoEstoque(ByRef sMensagemRetorno As String) As Boolean
        '   Redefinição da consulta de sucatas para utilização de métodos que trazem somente as sucatas cadastradas.

        Try
            If Not m_veiVeiculoED Is Nothing Then
                Dim componenteED As New CdvComponenteSoapWS.componenteED
                Dim propLista As New CdvEstoqueSoapWS.propLista
                Dim estoqueEntradaED As New CdvEstoqueSoapWS.estoqueEntradaED
                Dim lsEstoqueVO As estoqueEntradaVO()

                sMensagemRetorno = String.Empty
                ' Unlike PreencheEDSalvo, no credentialed code is set here, so the query is not
                ' narrowed to the current one. The credenciado comparison in the loop below relies
                ' on this.
                estoqueEntradaED.codCredenciado = Nothing
                CCdvGen.PreencheVeiculoED(m_veiVeiculoED, estoqueEntradaED.veiculo)
                If Not m_veiVeiculoED.modelo Is Nothing Then
                    If Not m_veiVeiculoED.modelo.tipoVeiculoED Is Nothing Then
                        componenteED.tipoVeiculoED = New CdvComponenteSoapWS.tipoVeiculoED
                        componenteED.tipoVeiculoED.codTipoVeiculoSpecified = True
                        componenteED.tipoVeiculoED.codTipoVeiculo = m_veiVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo
                    End If
                End If

                Dim cdvComponente As CdvComponenteSoapWS.ComponenteSoapClient = CType(CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient)), CdvComponenteSoapWS.ComponenteSoapClient)

                componenteED.pecaED = New CdvComponenteSoapWS.pecaED
                ' Automobile scrap types, with or without engine, look up the chassis/monocoque
                ' set. Every other type, or a missing type, looks up the chassis set and marks the
                ' scrap as the other kind.
                If Not componenteED.tipoVeiculoED Is Nothing AndAlso (Constantes.TiposVeiculoSucata.IsSucataAutosComMotor(CInt(componenteED.tipoVeiculoED.codTipoVeiculo)) Or _
                    Constantes.TiposVeiculoSucata.IsSucataAutosSemMotor(CInt(componenteED.tipoVeiculoED.codTipoVeiculo))) Then
                    componenteED.pecaED.nomeReduzido = "Conj. Chassi/Monobloco"
                    m_TipoSucataMoto = False
                Else
                    componenteED.pecaED.nomeReduzido = "Conj. Chassi"
                    m_TipoSucataMoto = True
                End If

                ' The hierarchical lookup returns one root component for the vehicle type; Nothing
                ' means no scrap component is registered for that type.
                Dim componente(0) As CdvComponenteSoapWS.componenteHierarquicoVO
                componente(0) = cdvComponente.listaHierarquicaSucataVeicular(componenteED)

                estoqueEntradaED.componente = New CdvEstoqueSoapWS.componenteED
                If Not componente(0) Is Nothing Then
                    estoqueEntradaED.componente.nroIntComponente = componente(0).nroIntComponente
                    estoqueEntradaED.componente.nroIntComponenteSpecified = True
                Else
                    sMensagemRetorno = "Sucata não pode ser cadastrada para o tipo de veículo informado."
                    CCdvGen.Aviso(sMensagemRetorno, "Entrada por Sucata", MsgBoxStyle.OkOnly)
                    Me.txtTPVeiculo.Focus()
                    Return False
                End If

                ' Componente para ser pesquisado no estoque
                Me.m_estoqueRN = CType(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)

                estoqueEntradaED.propLista = propLista
                lsEstoqueVO = m_estoqueRN.listaEstoqueEntradaReduzida(estoqueEntradaED)

                ' Only entries with no output quantity on an active ("A") invoice are checked. The
                ' message is not reset between checks, so when both apply the invoice message
                ' wins. For example, an entry from another code on another invoice reports "já
                ' cadastrada para outra Nota Fiscal". An entry with nroIntNFEntrada 0 skips the
                ' invoice check. The first offending entry stops the loop.
                If Not lsEstoqueVO Is Nothing Then
                    Dim estoqueVO As CdvEstoqueSoapWS.estoqueEntradaVO

                    For Each estoqueVO In lsEstoqueVO
                        If estoqueVO.qtdSaida = 0 And estoqueVO.tpSituacaoNF = "A" Then
                            If Not estoqueVO.codCredenciado = m_CodCredenciado Then
                                sMensagemRetorno = "Sucata não pode ser cadastrada para a placa informada."
                            End If

                            If estoqueVO.nroIntNFEntrada > 0 AndAlso Not estoqueVO.nroIntNFEntrada = m_notaFiscalED.nroIntNotaFiscal Then
                                sMensagemRetorno = "Sucata já cadastrada para outra Nota Fiscal."
                            End If

                            If Not sMensagemRetorno = String.Empty Then
                                CCdvGen.Aviso(sMensagemRetorno, "Entrada por Sucata", MsgBoxStyle.OkOnly)
                                Me.cboPlacas.Focus()
                                Return False
                            End If
                        End If
                    Next
                End If
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds "brand/model/year" from the parts present. For example, brand M, model N and year Y
    ''' give "M/N/Y". The model name is added only when a brand exists, and the year gets a
    ''' separator only if text precedes it. A non-empty result builds the tabs, locks the plate
    ''' combo and enables the tab control.
    ''' </summary>
    Private Sub buscaDadosVeiculo()
        Try
            If Not Me.m_veiVeiculoED Is Nothing Then

                If Not m_veiVeiculoED.modelo Is Nothing Then
                    Me.txtMarcaModeloAno.Text = If(m_veiVeiculoED.modelo.marcaED Is Nothing, "", m_veiVeiculoED.modelo.marcaED.nomeMarca)
                    If Not m_veiVeiculoED.modelo.marcaED Is Nothing Then
                        Me.txtMarcaModeloAno.Text += IIf(String.IsNullOrEmpty(Me.txtMarcaModeloAno.Text.Trim), "", "/") & m_veiVeiculoED.modelo.nomeModelo
                    End If
                    If Not m_veiVeiculoED.modelo.tipoVeiculoED Is Nothing Then
                        Me.txtTPVeiculo.Text = m_veiVeiculoED.modelo.tipoVeiculoED.txtDescricao
                        Me.txtTPVeiculo.Visible = True
                    End If
                End If

                Me.txtMarcaModeloAno.Text += IIf(String.IsNullOrEmpty(Me.txtMarcaModeloAno.Text.Trim), "", "/") & m_veiVeiculoED.anoModelo
                Me.txtMarcaModeloAno.Visible = Not String.IsNullOrEmpty(Me.txtMarcaModeloAno.Text.Trim)
                If Not String.IsNullOrEmpty(Me.txtMarcaModeloAno.Text.Trim) Then
                    Me.MontaAbas()
                    Me.cboPlacas.ReadOnly = True
                    Me.tabEstoqueEntrada.Enabled = True
                    Me.tabEstoqueEntrada.Focus()
                End If
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Implementação/Validação dos controles das Abas "

    ''' <summary>
    ''' Rebuilds the tab from scratch, then hands every tab the template entry. Saved stock for the
    ''' vehicle and credentialed code is then loaded, and MarcarChassi applies only when none is
    ''' found or the lookup failed.
    ''' </summary>
    Private Sub MontaAbas()
        Try
            '   Reinicializa os componentes de Abas.
            Me.reinicializarComponentes()

            '   Monta ED modelo, responsável pelos dados de retorno
            Dim MainED As estoqueEntradaED = PreencheEDModelo()
            '   Preenche os EDs modelos para controle das Abas
            Me.ControlaAbas(tpAcaoAbas.Inicializar, MainED)

            '   Verifica se existem dados salvos para o veículo 
            '   e carrega a tela com estes dados.
            Dim estoqueSalvo As estoqueEntradaVO() = PreencheEDSalvo(MainED)
            If Not estoqueSalvo Is Nothing AndAlso estoqueSalvo.Length > 0 Then
                Me.ControlaAbas(tpAcaoAbas.CarregarEstoqueSalvo, Nothing, estoqueSalvo)
            Else
                Me.ControlaAbas(tpAcaoAbas.MarcarChassi, MainED)
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Walks every control in tab order with GetNextControl, starting from the form, until it
    ''' returns Nothing, and applies the action to each CdvTVGSucata. SalvarEmAndamento stays True
    ''' while a tab is being worked on and is cleared in Finally, even on an early Return. Returns
    ''' False on a failed stock recheck, a failed validation, a marked error or an exception.
    ''' </summary>
    Private Function ControlaAbas(ByVal tpAcao As tpAcaoAbas, Optional ByVal MainED As estoqueEntradaED = Nothing, Optional ByVal estoqueSalvo As estoqueEntradaVO() = Nothing, Optional ByVal sMsgErroMarcar As String = "") As Boolean
        Try
            Dim lIntNroIntComponente As Long = 0
            m_bErroExiste = False

            ' Splits a server message such as "Peça inválida (42)". Cutting at the last ")" leaves
            ' "Peça inválida (42", the digits after the first "(" parse to 42, and cutting at the
            ' last "(" and trimming leaves "Peça inválida" as the text to show.
            If tpAcao = tpAcaoAbas.MarcarErroJava Then
                sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf(")"))
                Long.TryParse(sMsgErroMarcar.Substring(sMsgErroMarcar.IndexOf("(") + 1), lIntNroIntComponente)
                sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf("(")).Trim
            ElseIf tpAcao = tpAcaoAbas.ValidarRegras Then
                Dim sMsg As String = String.Empty
                ' The stock consultation is repeated before saving, so scrap registered elsewhere
                ' since the search is caught before any tab is visited.
                If Not Me.consultaSucataNoEstoque(sMsg) Then
                    Me.prValidacoes.SetError(Me.cboPlacas, sMsg)
                    Return False
                End If
            End If

            '   Percorre cada aba (Controle de Sucatas) 
            Dim ctrl As Control = Me
            While Not ctrl Is Nothing
                ctrl = Me.GetNextControl(ctrl, True)
                If Not ctrl Is Nothing AndAlso TypeOf ctrl Is CdvTVGSucata Then
                    Dim controleSucata As CdvTVGSucata = CType(ctrl, CdvTVGSucata)
                    Try
                        '   Realiza a operação informada para 
                        '   cada uma das tabs (Controle de Sucata)
                        controleSucata.SalvarEmAndamento = True
                        If tpAcao = tpAcaoAbas.Inicializar Then
                            If Not controleSucata.Inicializar(MainED) Then
                                ' A tab that refuses the template entry is removed, using its
                                ' TipoAbaSucata as the page index.
                                Me.tabEstoqueEntrada.Controls.Remove(Me.tabEstoqueEntrada.TabPages(CInt(controleSucata.TipoAbaSucata)))
                            End If

                        ElseIf tpAcao = tpAcaoAbas.ValidarRegras Then
                            ' ErroExiste short-circuits the tab's own save rules. The failing tab
                            ' is selected so the user sees where to fix the problem.
                            If controleSucata.ErroExiste OrElse Not controleSucata.ValidarRegrasSalvar() Then
                                m_bErroExiste = controleSucata.ErroExiste
                                Me.tabEstoqueEntrada.TabPages(controleSucata.IndiceAba).BringToFront()
                                Me.tabEstoqueEntrada.SelectedTab = Me.tabEstoqueEntrada.TabPages(controleSucata.IndiceAba)
                                Return False
                            End If

                        ElseIf tpAcao = tpAcaoAbas.ColetarEstoqueInformado Then
                            ' Every tab adds its saved-record count, even when it returns no
                            ' selections.
                            Dim listaEstoqueEntrada() As estoqueEntradaED = controleSucata.LerEstoqueSelecionado()
                            m_iQtdRegSalvos += controleSucata.QtdRegSalvos()
                            If Not listaEstoqueEntrada Is Nothing AndAlso listaEstoqueEntrada.Length > 0 Then
                                Me.AddListaEstoque(listaEstoqueEntrada)
                            End If
                        ElseIf tpAcao = tpAcaoAbas.MarcarErroJava Then
                            ' Only the first tab that recognises the component shows the message,
                            ' and the walk stops there.
                            If controleSucata.MarcaErroComponente(lIntNroIntComponente, sMsgErroMarcar) Then
                                Me.tabEstoqueEntrada.TabPages(controleSucata.IndiceAba).BringToFront()
                                Me.tabEstoqueEntrada.SelectedTab = Me.tabEstoqueEntrada.TabPages(controleSucata.IndiceAba)
                                CCdvGen.Aviso(sMsgErroMarcar, "Entrada por Sucata", MsgBoxStyle.OkOnly)
                                Return False
                            End If
                        ElseIf tpAcao = tpAcaoAbas.CarregarEstoqueSalvo AndAlso Not estoqueSalvo Is Nothing Then
                            controleSucata.EstoqueSalvoCarregar(estoqueSalvo)
                        ElseIf tpAcao = tpAcaoAbas.MarcarChassi AndAlso estoqueSalvo Is Nothing Then
                            controleSucata.MarcarChassi()
                        End If
                    Finally
                        controleSucata.SalvarEmAndamento = False
                    End Try
                End If
            End While

            Return True
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' If slot 0 is Nothing the list is empty and writing starts at 0; otherwise it starts after
    ''' the current upper bound. For example, adding 3 to an empty list resizes to indices 0..2, and
    ''' adding 2 more starts at 3 and resizes to 0..4. Nothing entries are skipped, which leaves
    ''' trailing empty slots. Salvar must have allocated the array first.
    ''' </summary>
    Private Sub AddListaEstoque(ByVal listaEstoqueEntrada() As estoqueEntradaED)
        Dim i As Long = m_listEstoqueEntrada.GetUpperBound(0)
        i = If(Not m_listEstoqueEntrada(0) Is Nothing, i + 1, 0)
        ReDim Preserve m_listEstoqueEntrada(i + (listaEstoqueEntrada.Length - 1))

        For Each estoque As estoqueEntradaED In listaEstoqueEntrada
            If Not estoque Is Nothing Then
                m_listEstoqueEntrada(i) = estoque
                i += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Looks up existing stock by the template's vehicle plus the current credentialed code. It
    ''' returns Nothing on failure, which MontaAbas treats the same as no saved stock.
    ''' </summary>
    Private Function PreencheEDSalvo(ByVal MainED As estoqueEntradaED) As estoqueEntradaVO()
        Try
            'Busca estoque que possa ser já existente para o CPF/CNPJ informado,
            'independente da nota, para listá-lo
            Me.m_estoqueRN = CType(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)
            Dim estoqueED As New estoqueEntradaED

            With estoqueED
                Util.FunGen.ClonarObjeto(.veiculo, MainED.veiculo)
            End With

            estoqueED.codCredenciado = m_CodCredenciado
            Return m_estoqueRN.listaEstoqueEntradaReduzida(estoqueED)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Template entry copied into each tab. It carries the invoice and vehicle identifiers, model
    ''' and year, an inclusion time of now and situation "A". Each value is paired with its
    ''' Specified flag set to True so the SOAP serializer sends it. Returns Nothing if anything
    ''' fails, for example when the vehicle has no model.
    ''' </summary>
    Private Function PreencheEDModelo() As estoqueEntradaED
        Try
            '   Pré-configura dados necessários a serem informados como fixos em todos os componentes/veículos.
            Dim estoqueED As CdvEstoqueSoapWS.estoqueEntradaED = New CdvEstoqueSoapWS.estoqueEntradaED
            estoqueED.notaFiscalEntrada = New CdvEstoqueSoapWS.notaFiscalED
            estoqueED.notaFiscalEntrada.codCredenciado = Me.m_notaFiscalED.codCredenciado
            estoqueED.notaFiscalEntrada.nroIntNotaFiscalSpecified = True
            estoqueED.notaFiscalEntrada.nroIntNotaFiscal = m_notaFiscalED.nroIntNotaFiscal
            estoqueED.notaFiscalEntrada.dthEmissaoSpecified = True
            estoqueED.notaFiscalEntrada.dthEmissao = m_notaFiscalED.dthEmissao
            estoqueED.notaFiscalEntrada.pessoa = New CdvEstoqueSoapWS.pessoaED
            estoqueED.notaFiscalEntrada.pessoa.nroIntPessoaSpecified = True
            estoqueED.notaFiscalEntrada.pessoa.nroIntPessoa = m_notaFiscalED.pessoa.nroIntPessoa
            estoqueED.veiculo = New CdvEstoqueSoapWS.veiculoED
            CCdvGen.PreencheVeiculoED(m_veiVeiculoED, estoqueED.veiculo)
            estoqueED.modeloAno = New CdvEstoqueSoapWS.modeloAnoED
            estoqueED.modeloAno.anoSpecified = True
            estoqueED.modeloAno.ano = m_veiVeiculoED.anoModelo
            estoqueED.modeloAno.modelo = New CdvEstoqueSoapWS.modeloED
            estoqueED.modeloAno.modelo.nroIntModeloSpecified = True
            estoqueED.modeloAno.modelo.nroIntModelo = m_veiVeiculoED.modelo.nroIntModelo
            estoqueED.modeloAno.modelo.tipoVeiculoED = New CdvEstoqueSoapWS.tipoVeiculoED
            estoqueED.modeloAno.modelo.tipoVeiculoED.codTipoVeiculoSpecified = True
            estoqueED.modeloAno.modelo.tipoVeiculoED.codTipoVeiculo = m_veiVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo
            If Not m_veiVeiculoED.modelo.marcaED Is Nothing Then
                estoqueED.modeloAno.modelo.marcaED = New CdvEstoqueSoapWS.marcaED
                estoqueED.modeloAno.modelo.marcaED.nroIntMarcaSpecified = True
                estoqueED.modeloAno.modelo.marcaED.nroIntMarca = m_veiVeiculoED.modelo.marcaED.nroIntMarca
            End If
            estoqueED.modelo = New CdvEstoqueSoapWS.modeloED
            estoqueED.modelo.nroIntModeloSpecified = True
            estoqueED.modelo.nroIntModelo = m_veiVeiculoED.modelo.nroIntModelo
            estoqueED.dthInclusaoSpecified = True
            estoqueED.dthInclusao = DateTime.Now()
            estoqueED.tpSituacao = "A"

            Return estoqueED
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

#End Region

#Region " Métodos de Limpeza "

    ''' <summary>
    ''' Disposes the previous scrap control and creates a new one on the same page. Its kind is
    ''' Sucata when m_TipoSucataMoto is set, otherwise Chassi. The tab control is disabled until
    ''' buscaDadosVeiculo enables it, and during form startup m_TipoSucataMoto is still False, so a
    ''' Chassi control is built.
    ''' </summary>
    Private Sub reinicializarComponentes()

        Try
            ' Reinicia as abas quando desabilita a tela (Veículo sem chassi, sem placa...)
            Me.tabConjChassiMonobloco.Controls.Clear()
            Me.tabEstoqueEntrada.TabPages.Clear()
            Me.CdvTVGChassi.Clear()
            Me.CdvTVGChassi.Dispose()
            Me.CdvTVGChassi = Nothing
            GC.Collect()

            Dim size As New System.Drawing.Size(Me.tabConjChassiMonobloco.Size.Width, Me.tabConjChassiMonobloco.Size.Height)

            If m_TipoSucataMoto Then
                Me.CdvTVGChassi = New SELTETOR.CdvTVGSucata(tpAbaEstoqueEntradaPorSucata.Sucata, 0, size)
                Me.tabEstoqueEntrada.TabPages.Add(Me.tabConjChassiMonobloco)
                Me.tabEstoqueEntrada.TabPages(0).Text = "Sucata Veicular"
                Me.tabConjChassiMonobloco.Controls.Add(Me.CdvTVGChassi)
            Else
                Me.CdvTVGChassi = New SELTETOR.CdvTVGSucata(tpAbaEstoqueEntradaPorSucata.Chassi, 0, size)

                Me.tabEstoqueEntrada.TabPages.Add(Me.tabConjChassiMonobloco)
                Me.tabEstoqueEntrada.TabPages(0).Text = "Sucata Veicular"

                Me.tabConjChassiMonobloco.Controls.Add(Me.CdvTVGChassi)
            End If
            Me.tabEstoqueEntrada.TabPages(0).BringToFront()
            Me.tabEstoqueEntrada.SelectedTab = Me.tabEstoqueEntrada.TabPages(0)
            Me.tabEstoqueEntrada.Enabled = False
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Dropping both entries means anything that needs them, such as PreencheEDModelo, must wait
    ''' for a new search.
    ''' </summary>
    Private Sub limparEDs()
        Me.m_notaFiscalED = Nothing
        Me.m_veiVeiculoED = Nothing
    End Sub

    ''' <summary>
    ''' Without the flag only the button state, entries and tabs are reset. With it, the invoice
    ''' search, plate combo and vehicle fields are reset as well, as the Clear button does.
    ''' </summary>
    Private Sub limpaTela(Optional ByVal limpaDadosVeiculo As Boolean = False)
        Try
            '   Prepara a tela para receber dados novos

            '   Desabilita alteração/salvamento
            Me.habilitaBotoesLaterais(False)

            '   Limpa dados e controles da tela
            Me.limparEDs()
            Me.reinicializarComponentes()
            If limpaDadosVeiculo Then
                Me.CdvNotaFiscalPesquisa.LimpaDados()
                Me.CdvNotaFiscalPesquisa.LockSearch(True)
                Me.cboPlacas.Clear()
                Me.cboPlacas.ReadOnly = False
                Me.txtMarcaModeloAno.Text = ""
                Me.txtMarcaModeloAno.Visible = False
                Me.txtTPVeiculo.Text = ""
                Me.txtTPVeiculo.Visible = False
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the current invoice but drops the vehicle and reloads its plate list, so another scrap
    ''' on the same invoice can be entered after "Salvar e Novo".
    ''' </summary>
    Private Sub limpaVeiculo()
        Try
            '   Limpa dados e controles referentes ao veículo
            Me.habilitaBotoesLaterais(False)
            Me.prValidacoes.Clear()
            Me.cboPlacas.Clear()
            Me.cboPlacas.ReadOnly = False
            If Me.CdvNotaFiscalPesquisa.NotaFiscalLocalizada Then
                Me.buscarPlacas(Me.CdvNotaFiscalPesquisa.NotaFiscalED)
            End If
            Me.m_veiVeiculoED = Nothing
            Me.reinicializarComponentes()
            Me.txtMarcaModeloAno.Text = ""
            Me.txtMarcaModeloAno.Visible = False
            Me.txtTPVeiculo.Text = ""
            Me.txtTPVeiculo.Visible = False
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Métodos Auxiliares"
    ''' <summary>
    ''' Save buttons and OK are mutually exclusive. With bState True and no lock, saving is on and
    ''' OK is off; with bState False and no lock, OK is on. A lock turns all three off. The lock
    ''' comes first from the legacy date limit on the emission date and, if that passes, from the
    ''' invoice service's evaluation check for the selected chassis.
    ''' </summary>
    Private Sub habilitaBotoesLaterais(ByVal bState As Boolean)

        Try

            Dim bloquearAlteracao As Boolean = False

            If Not (CdvNotaFiscalPesquisa.NotaFiscalED Is Nothing) Then

                ' Invoices past the legacy date limit are locked. When they are not, the selected
                ' chassis may still be locked pending CALMETEC evaluation.
                bloquearAlteracao = CCdvGen.BloqueioDataLegado(CdvNotaFiscalPesquisa.NotaFiscalED.dthEmissao.ToShortDateString(), CType(0, String))

                If bloquearAlteracao Then
                    prValidacoes.SetError(cboPlacas, "A Nota Fiscal selecionada não pode ser alterada (Prazo expirado).")
                Else
                    If Me.cboPlacas.SelectedIndex >= 0 Then
                        Dim veiculo As PlacaChassiED = CType(cboPlacas.SelectedItem, PlacaChassiED)
                        Dim NotaFiscalService As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CType(CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient)), CdvNotaFiscalSoapWS.NotaFiscalSoapClient)


                        bloquearAlteracao = NotaFiscalService.bloqueioAvaliacao(CdvNotaFiscalPesquisa.NotaFiscalED.nroIntNotaFiscal, veiculo.Chassi)
                    End If

                    If bloquearAlteracao Then
                        prValidacoes.SetError(cboPlacas, "A Sucata selecionada não pode ser alterada (Necessita Avaliação CALMETEC).")
                    End If
                End If
            End If

            Me.btnSalvar.Enabled = bState AndAlso Not bloquearAlteracao
            Me.btnSalvarNovo.Enabled = bState AndAlso Not bloquearAlteracao
            Me.PrOkCancelarAjuda.OKEnabled = Not bState AndAlso Not bloquearAlteracao
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

#Region " Métodos de Salvar"

    ''' <summary>
    ''' Full reset, including the invoice search, so a different invoice can be chosen.
    ''' </summary>
    Private Sub btnLimpar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            Me.limpaTela(True)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Validation runs over all tabs before any collection, so a save never gets a partial list.
    ''' The entries are saved only when at least one record was counted and the user confirms in the
    ''' conference dialog. Every other path returns False. Server errors are sorted by their text. A
    ''' "#" is turned into line breaks. A digit right after "(" marks the named component in the
    ''' tabs, so "Item (42)" flags component 42. Text containing "expirado" shows a warning.
    ''' Anything else goes to the generic handler.
    ''' </summary>
    Private Function Salvar() As Boolean
        Try
            Me.Cursor = Cursors.WaitCursor
            Me.m_iQtdRegSalvos = 0
            ReDim Me.m_listEstoqueEntrada(0)

            If Me.ControlaAbas(tpAcaoAbas.ValidarRegras) Then
                If Me.ControlaAbas(tpAcaoAbas.ColetarEstoqueInformado) Then
                    If Me.m_iQtdRegSalvos > 0 Then
                        '   Abre a tela para confirmação.
                        Dim FrmConferencia As FrmEstoqueEntradaConferencia = New FrmEstoqueEntradaConferencia(Me.m_listEstoqueEntrada)
                        FrmConferencia.ShowDialog(Me)

                        If FrmConferencia.Prosseguir Then
                            '   Salvando a Placa/Chassi informada pelo Usuário
                            Me.m_estoqueRN = CType(CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient)), CdvEstoqueSoapWS.EstoqueSoapClient)
                            Me.m_iQtdRegSalvos = Me.m_estoqueRN.salvar(Me.m_listEstoqueEntrada, m_CodCredenciado)
                            CCdvGen.Aviso("Componente(s) incluído(s) com sucesso.", "Entrada por Sucata", MsgBoxStyle.OkOnly)
                            Return True
                        End If
                        Return False
                    Else
                        CCdvGen.Aviso("Nenhum Componente foi informado.", "Entrada por Sucata", MsgBoxStyle.OkOnly)
                        Return False
                    End If
                End If
            Else
                If Me.m_bErroExiste Then
                    CCdvGen.Aviso("Há erros na seleção de componentes que devem ser corrigidos antes de salvar.", "Entrada por Sucata", MsgBoxStyle.OkOnly)
                End If
                Return False
            End If
        Catch ex As Exception
            If ex.Message.Contains("#") Then
                CCdvGen.Aviso(ex.Message.Replace("#", vbNewLine), "Entrada por Sucata", MsgBoxStyle.OkOnly)
            ElseIf ex.Message.IndexOf("(") > 1 AndAlso IsNumeric(ex.Message.Substring(ex.Message.IndexOf("(") + 1, 1)) Then
                ControlaAbas(tpAcaoAbas.MarcarErroJava, , , ex.Message)
            ElseIf ex.Message.Contains("expirado") Then
                CCdvGen.Aviso(ex.Message.Replace("Erro:", vbNewLine), "Salvar Estoque por Componente", MsgBoxStyle.Exclamation)
            Else
                Util.FunGen.TrataErro(ex)
            End If
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Builds a summary separated by "#": invoice number, brand/model with the plate in
    ''' parentheses, colour and model year.
    ''' </summary>
    Private Function DadosSucata() As String
        Dim Sucata As String
        Sucata = "Nota Fiscal: " + m_notaFiscalED.nroNumeroInformadoCdv
        Sucata += "#Veiculo: " + If(m_veiVeiculoED.modelo.marcaED Is Nothing, "", m_veiVeiculoED.modelo.marcaED.nomeMarca) + "/" + m_veiVeiculoED.modelo.nomeModelo + " (" + m_veiVeiculoED.txtPlaca + ")"
        Sucata += "#Cor: " + m_veiVeiculoED.txtCor
        Sucata += "#Ano: " + CStr(m_veiVeiculoED.anoModelo)

        Return Sucata
    End Function

    ''' <summary>
    ''' Notifies listeners that the invoice changed and closes, but only after a successful save.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try
            If Me.Salvar() Then
                RaiseEvent notaFiscalAtualizada()
                Me.Close()
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' After a successful save, stays on the same invoice and returns to plate selection.
    ''' </summary>
    Private Sub btnSalvarNovo_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSalvarNovo.Click
        Try
            If Me.Salvar() Then
                Me.limpaVeiculo()
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Eventos de Controles"

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            Me.buscarSucata()
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any invoice change discards the previous invoice, vehicle and plates. A found invoice is
    ''' checked for a linked document before its plates are loaded.
    ''' </summary>
    Private Sub CdvNotaFiscalPesquisa_NFChange() Handles CdvNotaFiscalPesquisa.NFChange
        '   Para Conteúdo de notas existentes deve-se limpar os dados anteriores e buscar placas
        Try
            Me.prValidacoes.Clear()
            Me.limparEDs()
            Me.cboPlacas.Clear()

            If Me.CdvNotaFiscalPesquisa.NotaFiscalLocalizada Then
                Me.validaNotaVinculada(Me.CdvNotaFiscalPesquisa.NotaFiscalED)
                Me.buscarPlacas(Me.CdvNotaFiscalPesquisa.NotaFiscalED)
            Else

            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Wheel events on the form are forwarded to the scrap control when the tab is enabled and its
    ''' page is present.
    ''' </summary>
    Private Sub FrmEstoqueEntradaPorSucata_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        Try
            If Me.tabEstoqueEntrada.Enabled Then
                '   Seleciona a sucata
                If Me.CdvTVGChassi.Visible And tabEstoqueEntrada.TabPages.Contains(tabConjChassiMonobloco) Then
                    Me.CdvTVGChassi.MouseWheelHandler(sender, e)
                End If
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter runs the same search as OK, but only while OK is enabled. SuppressKeyPress stops the
    ''' key from also reaching the focused control.
    ''' </summary>
    Private Sub FrmEstoqueEntradaPorSucata_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '   Dispara clique no botão OK caso o foco esteja no controle de busca da Sucata
        If (e.KeyCode = Keys.Enter AndAlso Me.PrOkCancelarAjuda.OKEnabled) Then
            PrOkCancelarAjuda_OKClick(sender, e)
            e.SuppressKeyPress = True
            e.Handled = True
        End If

    End Sub
    ''' <summary>
    ''' Picking another plate invalidates the previous search. Disabling the save buttons re-enables
    ''' OK, unless the new selection is locked, so a fresh search is needed.
    ''' </summary>
    Private Sub cboPlacas_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPlacas.SelectedIndexChanged
        Me.prValidacoes.Clear()
        Me.habilitaBotoesLaterais(False)
    End Sub

#End Region

End Class
