' Registers stock entries by component against an existing purchase invoice. The user fills in the
' invoice, either by hand, through the RALDALIN locator or from the constructor, and picks a
' vehicle type. Confirming runs buscarTipoVeiculo, which calls validaNota (a service lookup that
' must return exactly one active invoice, kept in m_notaFiscalED) and then carregaComponente
' (which fills the component combo for that type). Once both pass, the invoice fields are locked
' and the component list is shown. Each Adicionar click adds rows to CdvTVGComponente; the first
' click initializes it with a model entry built from m_notaFiscalED. Salvar hands persistence to
' that grid, and prValidacoes collects errors across all steps.
Imports NorteNix.Controls
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports NorteNix.Controls.Wizards
Imports SELTETOR
Imports NorteNix.Controls.Gerais

Public Class FrmEstoqueEntradaPorComponente


    Private m_veiVeiculoED As SELTETOR.VeiVeiculoWS.veiculoArq3ED
    ''' <summary>
    ''' Set only by validaNota when exactly one invoice is found; PreencheEDModelo reads it, so
    ''' validation must succeed before the first row is added.
    ''' </summary>
    Private m_notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED
    Private m_marcaModeloRenavamED As SELTETOR.CdvMarcaModeloRenavamWS.marcaModeloRenavamED

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Try
            inicializaTela()
            ' inicializaTela disables the locator button, so it is turned back on here once the
            ' screen is reset.
            btnLocalizarNF.Enabled = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the invoice fields from the given record and at once runs the same validation the OK
    ''' button runs, so a passed-in invoice is checked against the service immediately.
    ''' </summary>
    Public Sub New(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Try
            inicializaTela()
            If Not notaFiscalED Is Nothing Then
                Me.txtNFNumero.Text = notaFiscalED.nroNumero
                Me.txtNFSerie.Text = notaFiscalED.nroSerie
                Me.txtNFCodigo.Text = notaFiscalED.nroNumeroInformadoCdv
                If Not notaFiscalED.pessoa Is Nothing Then
                    ' "J" checks the CNPJ radio and any other value checks CPF; the radio handler
                    ' switches the document control's type before the number is assigned below.
                    If notaFiscalED.pessoa.tpPessoa = "J" Then
                        rbCNPJ.Checked = True
                    Else
                        rbCPF.Checked = True
                    End If
                    Me.txtNFDocumento.Text = notaFiscalED.pessoa.nroCnpjcpf
                End If
                buscarTipoVeiculo()
            End If
            ' buscarTipoVeiculo may have disabled the locator through HabilitaBotoesNF(False);
            ' this turns it back on after that call.
            btnLocalizarNF.Enabled = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal Sender As Object, _
                                ByVal e As System.EventArgs) _
                              Handles btnLimpar.Click
        Try
            ' inicializaTela clears the component combo, the grid and the list area; the invoice
            ' text fields keep their contents.
            inicializaTela(True)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the grid reports no errors, its save succeeds and at least one record
    ''' was saved. Every other path returns False, including an exception, where the function ends
    ''' without an explicit return and so yields the default.
    ''' </summary>
    Private Function Salvar() As Boolean
        Try
            Cursor = Cursors.WaitCursor

            'Para evitar que o Componente dispare o evento estado alterado 
            'cedo demais - quando ainda estiver sendo salvo
            Me.CdvTVGComponente.SalvarEmAndamento = True

            If Not Me.CdvTVGComponente.ErroExiste Then
                If Me.CdvTVGComponente.Salvar Then
                    ' A successful save with zero records saved is treated as the user having
                    ' entered no components, not as success.
                    If Me.CdvTVGComponente.QtdRegSalvosJava > 0 Then
                        MsgBox("Componente(s) incluído(s) com sucesso.", _
                               MsgBoxStyle.Information)
                        Return True
                    Else
                        FunGen.Aviso("Nenhum Componente foi informado.")
                    End If
                End If
            Else
                FunGen.Aviso("Há erros na seleção de componentes que devem ser corrigidos antes de salvar.")
            End If
            Return False
        Catch ex As Exception
            TrataErro(ex)
        Finally
            ' Runs on every exit path, so the grid is never left believing a save is still in
            ' progress and the cursor is always restored.
            Me.CdvTVGComponente.SalvarEmAndamento = False
            Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' The form closes only after a successful save; on failure it stays open so the data can be
    ''' corrected.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try
            If Salvar() Then
                Me.Close()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub btnSalvarNovo_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnSalvarNovo.Click
        Try
            If Salvar() Then
                ' Resets the list after saving while leaving the invoice text fields untouched, so
                ' another batch can be entered for the same invoice.
                inicializaTela(True, True)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the vehicle type, reloads the component combo for it and switches which of the two
    ''' combos is editable. Returns True only when prValidacoes is empty, so it also reflects errors
    ''' left by validaNota; an exception yields False.
    ''' </summary>
    Private Function carregaComponente() As Boolean
        Try

            Dim nroIntTipoVeiculo As Long = obtemValorComboDigitado(prCboTpVeiculo)
            prCboComponente.Clear()

            ' Zero or less means no usable type, so the type combo is unlocked, the component
            ' combo is locked and an error is recorded.
            If nroIntTipoVeiculo > 0 Then

                prValidacoes.RemoveError(prCboTpVeiculo)

                Dim tipoVeiculoED As New CdvComponenteSoapWS.tipoVeiculoED

                ' Copies the selected combo item into the tipoVeiculoED type that the component
                ' lookup expects.
                ClonarObjeto(tipoVeiculoED, prCboTpVeiculo.SelectedItem)

                'Busca os componentes cadastrados para o tipo do veículo e popula o combo Componente
                montaComboComponente(prCboComponente, _
                                     tipoVeiculoED, _
                                     True, _
                                     tpSituacao.Ativo, True, False)

                'Remove dos combos o componente de tipo Conj. Chassi/Monobloco
                Dim listaComponenteED As CdvComponenteSoapWS.componenteVO

                ' The match ignores case because both sides are uppercased, and items with no name
                ' are skipped. Only the first match is removed, and Exit For ends the loop right
                ' after Remove so enumeration does not continue over the changed collection.
                For Each listaComponenteED In prCboComponente.Items
                    If Not listaComponenteED.nomeComponente Is Nothing Then
                        If listaComponenteED.nomeComponente.ToUpper = "Conj. Chassi/Monobloco".ToUpper Then
                            prCboComponente.Items.Remove(listaComponenteED)
                            Exit For
                        End If
                    End If
                Next

                ' Locking the type keeps the loaded components consistent with it; the component
                ' combo's Enter handler moves focus away while that combo is read-only.
                prCboTpVeiculo.ReadOnly = True
                prCboComponente.ReadOnly = False
            Else
                prCboTpVeiculo.ReadOnly = False
                prCboComponente.ReadOnly = True
                prValidacoes.SetError(prCboTpVeiculo, "Informe o Tipo de Veículo.")
            End If
            Return prValidacoes.Count = 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Runs the invoice check and then the component load, stopping at the first failure. On
    ''' success it locks the invoice area and shows the list; on failure it focuses the first
    ''' control that has an error recorded.
    ''' </summary>
    Private Sub buscarTipoVeiculo()
        Dim blnError As Boolean
        Try

            Me.Cursor = Cursors.WaitCursor

            'Valida Nota Fiscal
            blnError = Not validaNota()
            If Not blnError Then

                ' Carrega os componentes para o tipo de veículo informado
                blnError = Not carregaComponente()

                If Not blnError Then
                    HabilitaBotoesNF(False)
                    HabilitaBotoesELista(True)
                End If

            End If

            If blnError Then
                ' ControlName(0) is the first control registered in prValidacoes, so focus goes to
                ' the earliest reported problem.
                prValidacoes.Focus(prValidacoes.ControlName(0))
            End If

        Catch ex As Exception
            TrataErro(ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Also reached from the Enter key handler while the OK button is enabled.
    ''' </summary>
    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            buscarTipoVeiculo()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Clears earlier errors, checks the required fields and then queries the invoice service even
    ''' when those checks fail. The result is valid only with exactly one match: for example, two
    ''' invoices sharing number, series and document give Length 2 and are reported as not found.
    ''' </summary>
    Private Function validaNota() As Boolean
        Try

            Dim arrayNotaFiscal() As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Dim notaFiscalPesqED As CdvNotaFiscalWS.notaFiscalPesqED
            Dim objNotaFiscalWS As CdvNotaFiscalWS.CdvNotaFiscalRNImplClient

            prValidacoes.Clear()

            If String.IsNullOrEmpty(txtNFNumero.Text.Trim) Then
                prValidacoes.SetError(txtNFNumero, "Obrigatório informar o Número da Nota Fiscal.")
            End If

            If String.IsNullOrEmpty(txtNFSerie.Text.Trim) Then
                prValidacoes.SetError(txtNFSerie, "Obrigatório Informar a Série da Nota Fiscal.")
            End If

            If String.IsNullOrEmpty(txtNFDocumento.Text.Trim) Then
                prValidacoes.SetError(txtNFDocumento, "Obrigatório Informar o Documento da Nota Fiscal.")
            Else
                If Not txtNFDocumento.IsValid Then
                    prValidacoes.SetError(txtNFDocumento, _
                                          String.Format("{0} inválido.", IIf(rbCPF.Checked, "CPF", "CNPJ social")))
                End If
            End If

            objNotaFiscalWS = CreateObjWebService(GetType(CdvNotaFiscalWS.CdvNotaFiscalRNImplClient))

            notaFiscalPesqED = New CdvNotaFiscalWS.notaFiscalPesqED

            ' A non-numeric number leaves nroNumeroSpecified False, so the search is sent without
            ' a number filter.
            If IsNumeric(txtNFNumero.Text) Then
                notaFiscalPesqED.nroNumero = txtNFNumero.Text
                notaFiscalPesqED.nroNumeroSpecified = True
            End If
            notaFiscalPesqED.nroSerie = txtNFSerie.Text.Trim()
            notaFiscalPesqED.codCredenciado = getMTM.Cliente
            notaFiscalPesqED.pessoa = New CdvNotaFiscalWS.pessoaED
            notaFiscalPesqED.pessoa.nroCnpjcpf = txtNFDocumento.Text.Trim
            ' The search is limited to purchase operations in active situation; EnumDescription
            ' turns each enum into the text the service expects.
            notaFiscalPesqED.tpOperacao = EnumDescription(tpNotaFiscalOperacao.Compra)
            notaFiscalPesqED.tpSituacao = EnumDescription(tpSituacao.Ativo)

            arrayNotaFiscal = objNotaFiscalWS.lista(notaFiscalPesqED, New CdvNotaFiscalWS.propriedadesLista)

            ' No result, an empty result and more than one result all produce the same "not found"
            ' error on all four invoice fields.
            If arrayNotaFiscal Is Nothing OrElse _
                arrayNotaFiscal.Length = 0 OrElse _
                arrayNotaFiscal.Length > 1 Then

                prValidacoes.SetError(txtNFSerie, "Nota Fiscal Não Localizada.")
                prValidacoes.SetError(txtNFNumero, "Nota Fiscal Não Localizada.")
                prValidacoes.SetError(txtNFDocumento, "Nota Fiscal Não Localizada.")
                prValidacoes.SetError(Me.txtNFCodigo, "Nota Fiscal Não Localizada.")
            Else
                m_notaFiscalED = arrayNotaFiscal(0)

                ' Situation "I" is reported as an inactive invoice on all four fields.
                If m_notaFiscalED.tpSituacao = "I" Then
                    prValidacoes.SetError(txtNFSerie, "Nota Fiscal Inativa.")
                    prValidacoes.SetError(txtNFNumero, "Nota Fiscal Inativa.")
                    prValidacoes.SetError(txtNFDocumento, "Nota Fiscal Inativa.")
                    prValidacoes.SetError(Me.txtNFCodigo, "Nota Fiscal Inativa.")
                Else
                    ' Shows the code of the invoice that was found, replacing whatever was typed
                    ' or located.
                    Me.txtNFCodigo.Text = m_notaFiscalED.nroNumeroInformadoCdv
                End If
            End If

            Return prValidacoes.Count = 0
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Builds the model entry passed to the grid on the first add. It copies the provider, internal
    ''' invoice number, issue date and person id from m_notaFiscalED, marks each *Specified flag so
    ''' the values are sent, stamps the current time and sets situation "A". It needs m_notaFiscalED
    ''' and its pessoa to be set; an exception is reported and Nothing is returned.
    ''' </summary>
    Private Function PreencheEDModelo() As CdvEstoqueSoapWS.estoqueEntradaED
        Try
            Dim estoqueEntradaED As New CdvEstoqueSoapWS.estoqueEntradaED
            With estoqueEntradaED
                .notaFiscalEntrada = New CdvEstoqueSoapWS.notaFiscalED
                With .notaFiscalEntrada
                    .codCredenciado = m_notaFiscalED.codCredenciado
                    .nroIntNotaFiscalSpecified = True
                    .nroIntNotaFiscal = m_notaFiscalED.nroIntNotaFiscal
                    .dthEmissaoSpecified = True
                    .dthEmissao = m_notaFiscalED.dthEmissao
                    .pessoa = New CdvEstoqueSoapWS.pessoaED
                    .pessoa.nroIntPessoaSpecified = True
                    .pessoa.nroIntPessoa = m_notaFiscalED.pessoa.nroIntPessoa
                End With
                .dthInclusaoSpecified = True
                .dthInclusao = Date.Now
                .tpSituacao = "A"
            End With
            Return estoqueEntradaED
        Catch ex As Exception
            TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Shared by both constructors, Limpar and Salvar e Novo. It returns the screen to the vehicle
    ''' type stage and reloads the active vehicle types each time.
    ''' </summary>
    Private Sub inicializaTela(Optional ByVal limpaGrids As Boolean = False, _
                               Optional ByVal limpaDadosVeiculo As Boolean = False)
        Try

            ' The quantity of rows to add starts at 1.
            Me.prQtdLinhas.Text = 1
            Me.prQtdLinhas.ReadOnly = False
            ' Fixing data only matters once rows exist, so the checkbox stays disabled until the
            ' first add.
            Me.chkFixarDados.Enabled = False

            Me.prCboComponente.Clear()
            Me.prCboComponente.ReadOnly = True
            Me.prCboTpVeiculo.ReadOnly = False

            Me.prCboTpVeiculo.SelectedIndex = -1

            Me.CdvTVGComponente.Clear()

            ' Disabled here; both constructors turn it back on after this call.
            Me.btnLocalizarNF.Enabled = False

            HabilitaBotoesELista(False)

            montaComboTipoVeiculo(Me.prCboTpVeiculo, True, tpSituacao.Ativo)

            If Me.prCboTpVeiculo.CanFocus Then
                Me.prCboTpVeiculo.Focus()
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Switches between the invoice stage (False) and the list stage (True). OK is enabled only in
    ''' the invoice stage. Save, Salvar e Novo and Remover always end disabled here;
    ''' brtAdicionar_Click enables the save buttons and EstadoAlterado enables Remover.
    ''' </summary>
    Private Sub HabilitaBotoesELista(ByVal bState As Boolean)
        Try

            Me.btnSalvar.Enabled = bState
            Me.btnSalvarNovo.Enabled = bState
            Me.PrOkCancelarAjuda.OKEnabled = Not bState

            Me.btnSalvar.Enabled = False
            Me.btnSalvarNovo.Enabled = False
            Me.btnRemover.Enabled = False

            'Visualizar a Lista
            Me.gboxComponente.Visible = bState
            Me.pnlLista.Visible = bState

            'Dimensiona a Forma
            If bState Then
                ' The list stage uses a fixed height of 430; the invoice stage shrinks the form to
                ' 10 pixels below the top of the component group box, hiding it.
                Me.Height = 430
            Else
                Me.Height = Me.gboxComponente.Top + 10
            End If

            Me.brtAdicionar.Visible = bState

            ' With the list shown, Limpar sits 6 pixels below Remover; otherwise it takes the
            ' place of the hidden Adicionar button.
            If bState Then
                Me.btnLimpar.Location = New System.Drawing.Point(Me.btnLimpar.Location.X, _
                                                                 Me.btnRemover.Location.Y + Me.btnRemover.Size.Height + 6)
            Else
                Me.btnLimpar.Location = New System.Drawing.Point(Me.brtAdicionar.Location.X, _
                                                                 Me.brtAdicionar.Location.Y)
            End If

            Refresh()

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' One flag controls whether the invoice fields and radios can be edited, and also enables or
    ''' disables the locator button.
    ''' </summary>
    Private Sub HabilitaBotoesNF(ByVal State As Boolean)
        Try

            Me.txtNFNumero.ReadOnly = Not State
            Me.txtNFSerie.ReadOnly = Not State
            Me.txtNFDocumento.ReadOnly = Not State
            Me.txtNFCodigo.ReadOnly = Not State
            Me.rbCNPJ.Enabled = State
            Me.rbCPF.Enabled = State

            'Se alterar o estado dos botões tb o estado do botão de localizar
            Me.btnLocalizarNF.Enabled = State

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A non-empty, invalid document is rejected before opening the locator. The chosen invoice
    ''' only fills the fields; it is checked against the service later, when OK is pressed.
    ''' </summary>
    Private Sub btnLocalizarNF_Click(ByVal Sender As Object, ByVal e As System.EventArgs) _
                                    Handles btnLocalizarNF.Click
        Dim objLocalizacao As Object
        Dim notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED

        Try

            If Not String.IsNullOrEmpty(txtNFDocumento.Text) Then
                If Not txtNFDocumento.IsValid Then
                    prValidacoes.Clear()
                    prValidacoes.SetError(txtNFDocumento, _
                                          String.Format("{0} inválido.", IIf(rbCPF.Checked, "CPF", "CNPJ social")))
                    txtNFDocumento.Focus()
                    Exit Sub
                End If
            End If

            ' The auto-module is held as Object, so PesquisaNFCompra below is a late-bound call; a
            ' Nothing result shows a warning instead.
            objLocalizacao = getManutAM.PegaAutoModulo("RALDALIN")

            If Not objLocalizacao Is Nothing Then
                notaFiscalED = objLocalizacao.PesquisaNFCompra()

                ' When the search returns Nothing the fields are left as they were.
                If Not notaFiscalED Is Nothing Then
                    Me.txtNFNumero.Text = notaFiscalED.nroNumero
                    Me.txtNFSerie.Text = notaFiscalED.nroSerie
                    Me.txtNFCodigo.Text = notaFiscalED.nroNumeroInformadoCdv
                    If Not notaFiscalED.pessoa Is Nothing Then
                        If notaFiscalED.pessoa.tpPessoa = "J" Then
                            Me.rbCNPJ.Checked = True
                        Else
                            Me.rbCPF.Checked = True
                        End If
                        Me.txtNFDocumento.Text = notaFiscalED.pessoa.nroCnpjcpf
                    End If

                    ' Clears old errors and moves focus to the vehicle type, the remaining input
                    ' before OK.
                    prValidacoes.Clear()
                    Me.prCboTpVeiculo.Focus()
                End If

            Else
                FunGen.Aviso("Erro carregando automódulo RaldaLin")
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both radios. CNPJ selects the CNPJSocial document type and anything else selects
    ''' CPF, so IsValid checks the document by whichever radio is chosen.
    ''' </summary>
    Private Sub rbCNPJ_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                                        Handles rbCPF.CheckedChanged, rbCNPJ.CheckedChanged
        Try

            If Me.rbCNPJ.Checked Then
                Me.txtNFDocumento.Tipo = prCPFCNPJ.TipoDocumento.CNPJSocial
            Else
                Me.txtNFDocumento.Tipo = prCPFCNPJ.TipoDocumento.CPF
            End If

            If Me.txtNFDocumento.CanFocus = True Then
                Me.txtNFDocumento.Focus()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Asks the component service for the selected component and the hierarchy below it, then
    ''' clears its control fields with limpaCamposControles before returning it. The selected item
    ''' must be a componenteVO; any failure is reported and returns Nothing.
    ''' </summary>
    Private Function buscaComponenteComHierarquia() As CdvComponenteSoapWS.componenteHierarquicoVO
        Try

            'Busca o componente e sua hierarquia abaixo
            Dim listCompRedHier(0) As CdvComponenteSoapWS.componenteHierarquicoVO
            Dim componenteED As New CdvComponenteSoapWS.componenteED
            Dim objComponenteWS As CdvComponenteSoapWS.ComponenteSoapClient
            With componenteED
                .nroIntComponenteSpecified = True
                .nroIntComponente = CType(Me.prCboComponente.SelectedItem, _
                                          CdvComponenteSoapWS.componenteVO).nroIntComponente
            End With

            objComponenteWS = CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))
            listCompRedHier(0) = objComponenteWS.consultaHierarquicaComponenteReduzido(componenteED)
            'Limpa Campos Controles
            limpaCamposControles(listCompRedHier(0))
            Return listCompRedHier(0)

        Catch ex As Exception
            TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Checks the quantity and the component, asks for confirmation at 10 or more rows, then either
    ''' initializes the grid on the first add or appends rows to it afterwards.
    ''' </summary>
    Private Sub brtAdicionar_Click(ByVal Sender As Object, _
                                   ByVal e As System.EventArgs) Handles brtAdicionar.Click
        Try

            prValidacoes.Clear()

            If Me.prQtdLinhas.Valor = 0 Then
                prValidacoes.SetError(prQtdLinhas, "Informe a Quantidade de Linhas.")
                prQtdLinhas.Focus()
            Else

                If obtemValorComboDigitado(prCboComponente) = 0 Then
                    prValidacoes.SetError(prCboComponente, "Informe o Componente.")
                    ' For example, a quantity of 12 opens a Yes/No prompt with No as the default;
                    ' answering No returns focus to the quantity field and adds nothing.
                    prCboComponente.Focus()
                ElseIf (Me.prQtdLinhas.Valor >= 10) AndAlso _
                        MsgBox(String.Format("Confirma a adição de {0} linhas na lista de componentes?", prQtdLinhas.Valor), _
                               MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then
                    Me.prQtdLinhas.Focus()
                    Exit Sub
                End If

            End If

            If prValidacoes.Count = 0 Then

                ' The first add gives the grid the vehicle type, the invoice model entry, the
                ' component hierarchy and the row count; later adds send only the hierarchy, the
                ' count and the fix-data flag.
                If Not Me.CdvTVGComponente.Inicializado Then
                    Me.CdvTVGComponente.Inicializar(Me.prCboTpVeiculo.SelectedItem, _
                                        PreencheEDModelo(), _
                                        buscaComponenteComHierarquia(), _
                                        Me.prQtdLinhas.Valor)
                Else
                    Me.CdvTVGComponente.AddRow(Me.buscaComponenteComHierarquia, _
                                                    Me.prQtdLinhas.Valor, _
                                                    Me.chkFixarDados.Checked)
                End If

                ' Rows now exist, so fixing data and both save buttons become available.
                Me.chkFixarDados.Enabled = True
                Me.btnSalvar.Enabled = True
                Me.btnSalvarNovo.Enabled = True
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub btnRemover_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnRemover.Click
        Try
            ' Removes the checked rows and then rechecks the selection so EstadoAlterado updates
            ' the Remover button.
            Me.CdvTVGComponente.RemoveCheckedRows()
            Me.CdvTVGComponente.VerificaSelecao()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Raised by the grid whenever its selection changes; if updating fails, Remover is left
    ''' enabled.
    ''' </summary>
    Private Sub CdvTVGComponente_EstadoAlterado(ByVal bExisteSelecao As Boolean) Handles CdvTVGComponente.EstadoAlterado
        Try
            Me.btnRemover.Enabled = bExisteSelecao
        Catch ex As Exception
            Me.btnRemover.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Passes the form's wheel events to the grid so it scrolls even when it does not have focus.
    ''' </summary>
    Private Sub FrmEstoqueEntradaPorComponente_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseWheel
        Try
            If Me.CdvTVGComponente.Visible Then
                CdvTVGComponente.MouseWheelHandler(sender, e)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Any exception here is ignored, so a focus redirect never shows an error.
    ''' </summary>
    Private Sub prCboComponente_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles prCboComponente.Enter
        Try
            'Evita que o cursor se mantenha no combo durante alterações.
            'Caso o combo esteja ReadOnly, foca-se outro controle que permita edição.
            If CType(sender, prCombo).ReadOnly Then
                If prQtdLinhas.CanFocus Then
                    prQtdLinhas.Focus()
                Else
                    CdvTVGComponente.ControleFocarPrimeiro()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' While OK is enabled, Enter runs it; otherwise, with a component typed, Enter moves to the
    ''' quantity field. The key is marked handled and suppressed so the focused control does not
    ''' also process it.
    ''' </summary>
    Private Sub FrmEstoqueEntradaPorComponente_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'Tecla Return
        If e.KeyCode = Keys.Return Then

            If PrOkCancelarAjuda.OKEnabled Then
                PrOkCancelarAjuda_OKClick(sender, e)
            ElseIf Not String.IsNullOrEmpty(prCboComponente.Text) AndAlso prQtdLinhas.CanFocus Then
                prQtdLinhas.Focus()
            End If

            e.SuppressKeyPress = True
            e.Handled = True
        End If
    End Sub
End Class
