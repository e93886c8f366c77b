' Registers scrap stock entries for a vehicle that came in on an entry invoice. The user locates
' the invoice and a plate, the form checks both against web services, then builds one scrap grid
' tab where components are selected and saved. Control runs from OK or Enter through buscarSucata,
' validaLista and consultaSucataNoEstoque, then through buscaDadosVeiculo and MontaAbas, which
' rebuild the grid and drive it through ControlaAbas. The fields m_veiVeiculoED, m_notaFiscalED
' and m_TipoSucataMoto are filled during validation and must be set before the tabs are built,
' because PreencheEDModelo and reinicializarComponentes read them. Saving runs ControlaAbas twice,
' first to validate and then to collect selections into m_listEstoqueEntrada, before a single
' salvar call to the stock service.
Imports SELTETOR
Imports SELTETOR.CdvEstoqueWS
Imports SELTETOR.CCdvGen
Imports SELTETOR.Constantes
Imports SELTETOR.CdvComponenteWS
Imports SELTETOR.CdvNotaFiscalWS
Imports SELTETOR.CdvVeiculoWS
Imports SELTETOR.CdvMarcaModeloRenavamWS
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Wizards

Public Class FrmEstoqueEntradaPorSucata

    'Variáveis Referentes a parte funcional do formulário
    Private m_veiVeiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED
    ''' <summary>
    ''' Invoice returned by the service search in validaLista, where the search must match exactly
    ''' one record; its nroIntNotaFiscal is compared with existing stock entries and copied into the
    ''' model ED.
    ''' </summary>
    Private m_notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED
    Private m_marcaModeloRenavamED As SELTETOR.CdvMarcaModeloRenavamWS.marcaModeloRenavamED
    ''' <summary>
    ''' Entries collected from the grids during Salvar; Salvar resets it to one empty slot and
    ''' AddListaEstoque grows it, so it is never Nothing while entries are added.
    ''' </summary>
    Private m_listEstoqueEntrada() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
    ''' <summary>
    ''' Stock service client, created again with CreateWS before each use instead of being kept from
    ''' the constructor.
    ''' </summary>
    Private m_estoqueRN As SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient
    ''' <summary>
    ''' Sum of the grids' QtdRegSalvos during collection; zero means nothing was selected and Salvar
    ''' skips the service call. After a save it holds the value returned by salvar.
    ''' </summary>
    Private m_iQtdRegSalvos As Integer = 0
    ''' <summary>
    ''' Set by ValidarRegras only from a grid's ErroExiste, so Salvar shows its generic
    ''' selection-error warning only in that case and not for other rule failures.
    ''' </summary>
    Private m_bErroExiste As Boolean = False
    ''' <summary>
    ''' Chosen in consultaSucataNoEstoque from the vehicle type and read by reinicializarComponentes
    ''' to pick the motorcycle or the chassis/monobloc grid; it must be set before MontaAbas runs.
    ''' </summary>
    Private m_TipoSucataMoto As Boolean = False
    Private m_CodTpVeiculo As Integer = 0

    'VAriaveis referente a forma de operação do Formulário ou seja Paramentro de Entrada para o Formulário
    Private notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED
    ''' <summary>
    ''' Turned False when buscarPlacas finds no plates for the chosen invoice; exposed through
    ''' RetornoForm.
    ''' </summary>
    Private m_RetornoForm As Boolean = True

    ''' <summary>
    ''' Actions that ControlaAbas applies to each scrap grid; the members after Inicializar take the
    ''' values 2 to 6 in order.
    ''' </summary>
    Private Enum tpAcaoAbas
        Inicializar = 1
        ColetarEstoqueInformado
        CarregarEstoqueSalvo
        ValidarRegras
        MarcarErroJava
        MarcarChassi
    End Enum

    ''' <summary>
    ''' Converts the Boolean flag with CInt, so callers see -1 while the flag is True and 0 once
    ''' buscarPlacas has found no plates.
    ''' </summary>
    Public ReadOnly Property RetornoForm() As Integer
        Get
            Return CInt(m_RetornoForm)
        End Get
    End Property

    ''' <summary>
    ''' Opens the form empty, so the user must locate an invoice first. inicializaTela disables the
    ''' locate button, so it is enabled again here, and OK stays off until buscarPlacas turns it on.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

        'Código Adicionado após InitializeComponent()
        Try
            inicializaTela()
            btnLocalizarNF.Enabled = True
            Me.PrOkCancelarAjuda.OKEnabled = False
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the form for a given invoice by copying its number, series, internal code and document
    ''' into the fields; when the invoice has a single plate, the search runs at once.
    ''' </summary>
    Public Sub New(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED)
        MyBase.New()

        InitializeComponent()

        'Código Adicionado após InitializeComponent()
        Try
            inicializaTela()

            If Not (notaFiscalED Is Nothing) Then
                Me.txtNFNumero.Text = notaFiscalED.nroNumero
                Me.txtNFSerie.Text = notaFiscalED.nroSerie
                Me.txtNFCodigo.Text = notaFiscalED.nroNumeroInformadoCdv
                If Not (notaFiscalED.pessoa Is Nothing) Then
                    ' Type "J" selects the CNPJ radio button and any other value selects CPF; the
                    ' radio is set before the document text because its CheckedChanged handler
                    ' switches the control's document type.
                    If (notaFiscalED.pessoa.tpPessoa = "J") Then
                        Me.rbCNPJ.Checked = True
                    Else
                        Me.rbCPF.Checked = True
                    End If
                    Me.txtNFDocumento.Text = notaFiscalED.pessoa.nroCnpjcpf
                End If

                buscarPlacas(notaFiscalED)
                ' buscarPlacas treats a count of 1 as no plates, so a count of 2 means a single
                ' plate at index 1; it is selected and searched automatically.
                If Me.cboPlacas.ListCount() = 2 Then
                    Me.cboPlacas.SelectedIndex = 1
                    Me.buscarSucata()
                End If

            End If
            Me.btnLocalizarNF.Enabled = True
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the read-only vehicle fields until buscaDadosVeiculo fills them, then rebuilds the
    ''' grid without clearing the invoice fields, because limpaTela is called with its default
    ''' False.
    ''' </summary>
    Private Sub inicializaTela()
        Try
            Me.txtMarcaModeloAno.ReadOnly = True
            Me.txtMarcaModeloAno.Visible = False
            Me.txtTPVeiculo.ReadOnly = True
            Me.txtTPVeiculo.Visible = False
            btnLocalizarNF.Enabled = False

            limpaTela()
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the invoice and plate fields, loads the vehicle and the invoice from the services,
    ''' and finally checks existing stock. Each problem is attached to a control through
    ''' prValidacoes, so the result is True only when no error was set; after an exception it is
    ''' reported and the function returns the default False.
    ''' </summary>
    Private Function validaLista() As Boolean
        Try
            'Limpa erros anteriores, se houver
            Call prValidacoes.Clear()

            'Tratamento na Nota Fiscal
            If String.IsNullOrEmpty(txtNFNumero.Text.Trim()) Then
                Call prValidacoes.SetError(Me.txtNFNumero, "Obrigatório informar o Número da Nota Fiscal.")
            End If

            If String.IsNullOrEmpty(txtNFSerie.Text.Trim()) Then
                Call prValidacoes.SetError(Me.txtNFSerie, "Obrigatório Informar a Série da Nota Fiscal.")
            End If

            If String.IsNullOrEmpty(txtNFDocumento.Text.Trim()) Then
                Call prValidacoes.SetError(Me.txtNFDocumento, "Obrigatório Informar o Documento da Nota Fiscal.")
            ElseIf Not Me.txtNFDocumento.IsValid Then
                ' The document is non-empty at this point, so IsValid checks its format as CPF or
                ' CNPJ according to the selected radio button.
                Call prValidacoes.SetError(Me.txtNFDocumento, String.Format("{0} inválido.", IIf(Me.rbCPF.Checked, "CPF", "CNPJ social")))
            End If

            '*****coleta placa *******
            Dim strMensagemErro As String = String.Empty
            If String.IsNullOrEmpty(cboPlacas.Text.Trim) Then
                Call prValidacoes.SetError(Me.cboPlacas, "Obrigatório Informar a Placa do Veículo.")
            Else
                ' registraVeiculo replaces the stored vehicle on every validation; a Nothing
                ' result means the plate was not found.
                Me.m_veiVeiculoED = registraVeiculo(New CdvVeiculoSoapWS.veiculoED With {.txtPlaca = cboPlacas.Text.Trim})
                If (Me.m_veiVeiculoED Is Nothing) Then
                    Call prValidacoes.SetError(Me.cboPlacas, "Veículo Não Localizado.")
                End If
            End If


            'Coleta Nota Fiscal
            Dim dadosRN As SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImplClient
            dadosRN = CType(CreateObjWebService(GetType(SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImplClient)), SELTETOR.CdvNotaFiscalWS.CdvNotaFiscalRNImplClient)
            Dim notas() As SELTETOR.CdvNotaFiscalWS.notaFiscalED
            Dim notafiscalpesqED As New SELTETOR.CdvNotaFiscalWS.notaFiscalPesqED

            'Filtro por Nota Fiscal
            If IsNumeric(Me.txtNFNumero.Text) Then
                notafiscalpesqED.nroNumero = CType(Me.txtNFNumero.Text, Long)
                notafiscalpesqED.nroNumeroSpecified = True
            End If
            notafiscalpesqED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            notafiscalpesqED.nroSerie = Me.txtNFSerie.Text.Trim
            notafiscalpesqED.pessoa = New SELTETOR.CdvNotaFiscalWS.pessoaED
            notafiscalpesqED.pessoa.nroCnpjcpf = Me.txtNFDocumento.Text.Trim
            ' Restricts the search to active vehicle-entry invoices of the current client.
            notafiscalpesqED.tpOperacao = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpNotaFiscalOperacao.EntradaVeiculo)
            notafiscalpesqED.tpSituacao = SELTETOR.CCdvGen.EnumDescription(SELTETOR.tpSituacao.Ativo)
            notas = dadosRN.lista(notafiscalpesqED, New SELTETOR.CdvNotaFiscalWS.propriedadesLista)

            ' Anything other than exactly one match, including two or more invoices for the same
            ' filter, is reported as not found on all four invoice fields.
            If notas Is Nothing OrElse notas.Length = 0 OrElse notas.Length > 1 Then
                Call prValidacoes.SetError(Me.txtNFSerie, "Nota Fiscal Não Localizada.")
                Call prValidacoes.SetError(Me.txtNFNumero, "Nota Fiscal Não Localizada.")
                Call prValidacoes.SetError(Me.txtNFDocumento, "Nota Fiscal Não Localizada.")
                Call prValidacoes.SetError(Me.txtNFCodigo, "Nota Fiscal Não Localizada.")
            Else
                Me.m_notaFiscalED = notas(0)

                ' Situation "I" is treated as inactive; otherwise the internal code of the found
                ' invoice overwrites the typed code.
                If Me.m_notaFiscalED.tpSituacao = "I" Then
                    Call prValidacoes.SetError(Me.txtNFSerie, "Nota Fiscal Inativa.")
                    Call prValidacoes.SetError(Me.txtNFNumero, "Nota Fiscal Inativa.")
                    Call prValidacoes.SetError(Me.txtNFDocumento, "Nota Fiscal Inativa.")
                    Call prValidacoes.SetError(Me.txtNFCodigo, "Nota Fiscal Inativa.")
                Else
                    Me.txtNFCodigo.Text = Me.m_notaFiscalED.nroNumeroInformadoCdv
                End If

            End If

            ' The stock check needs both the vehicle and the invoice, so it runs only when every
            ' earlier check passed.
            If prValidacoes.Count = 0 And Not Me.m_notaFiscalED Is Nothing Then
                'ESTOQUE
                If Me.consultaSucataNoEstoque(strMensagemErro) = False Then
                    Call prValidacoes.SetError(cboPlacas, strMensagemErro)
                End If


            End If

            Return (prValidacoes.Count = 0)
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Decides whether scrap may be entered for this vehicle. It maps the vehicle type to the scrap
    ''' root component, then reads the vehicle's existing stock entries and rejects the plate if an
    ''' open entry belongs to another client or invoice. sMensagemRetorno receives the reason on
    ''' failure; when no vehicle is loaded, it returns False and leaves the message unchanged.
    ''' </summary>
    Private Function consultaSucataNoEstoque(ByRef sMensagemRetorno As String) As Boolean

        Try
            If Not (Me.m_veiVeiculoED Is Nothing) Then
                Dim componenteED As New SELTETOR.CdvComponenteWS.componenteED
                Dim propriedadeLista As New SELTETOR.CdvEstoqueWS.propriedadesLista
                Dim estoqueEntradaED As New SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED

                sMensagemRetorno = String.Empty
                ' The client is left as Nothing here, unlike PreencheEDSalvo, which sets the
                ' current client; the loop below compares each returned item's client itself.
                estoqueEntradaED.codCredenciado = Nothing

                PreencheVeiculoED(Me.m_veiVeiculoED, estoqueEntradaED.veiculo)

                If Not Me.m_veiVeiculoED.modelo Is Nothing Then
                    If Not Me.m_veiVeiculoED.modelo.tipoVeiculoED Is Nothing Then
                        componenteED.tipoVeiculoED = New SELTETOR.CdvComponenteWS.tipoVeiculoED
                        componenteED.tipoVeiculoED.codTipoVeiculoSpecified = True
                        componenteED.tipoVeiculoED.codTipoVeiculo = Me.m_veiVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo
                    End If
                End If

                Dim dadosRN As SELTETOR.CdvComponenteWS.CdvComponenteRNImplClient
                dadosRN = CType(CreateObjWebService(GetType(SELTETOR.CdvComponenteWS.CdvComponenteRNImplClient)), SELTETOR.CdvComponenteWS.CdvComponenteRNImplClient)
                componenteED.pecaED = New SELTETOR.CdvComponenteWS.pecaED

                ' Without a vehicle type no scrap component can be chosen, so the entry is refused
                ' with a warning.
                If componenteED.tipoVeiculoED Is Nothing Then
                    sMensagemRetorno = "Sucata não pode ser cadastrada para o tipo de veículo informado."
                    Call FunGen.Aviso(sMensagemRetorno)
                    Me.txtTPVeiculo.Focus()
                    Return False
                End If

                'CONJUNTO CHASSI/MONOBLOCO
                If Constantes.TiposVeiculoSucata.IsSucataAutosComMotor(componenteED.tipoVeiculoED.codTipoVeiculo) Or Constantes.TiposVeiculoSucata.IsSucataAutosSemMotor(componenteED.tipoVeiculoED.codTipoVeiculo) Then
                    componenteED.pecaED.nomeReduzido = "Conj. Chassi/Monobloco"
                    Me.m_TipoSucataMoto = False
                Else
                    componenteED.pecaED.nomeReduzido = "Conj. Chassi"
                    Me.m_TipoSucataMoto = True
                End If

                Dim componenteHierarquicoEd(0) As SELTETOR.CdvComponenteWS.componenteHierarquicoReduzED

                ' The service returns the root of the scrap component tree for this type and part
                ' name. Its internal number becomes the component filter of the stock query, and a
                ' missing root means the type cannot take scrap.
                componenteHierarquicoEd(0) = dadosRN.listaHierarquicaSucataVeicular(componenteED)
                estoqueEntradaED.componente = New SELTETOR.CdvEstoqueSoapWS.componenteED
                If Not (componenteHierarquicoEd(0) Is Nothing) Then
                    estoqueEntradaED.componente.nroIntComponente = componenteHierarquicoEd(0).nroIntComponente
                    estoqueEntradaED.componente.nroIntComponenteSpecified = True
                Else
                    sMensagemRetorno = "Sucata não pode ser cadastrada para o tipo de veículo informado."
                    Call FunGen.Aviso(sMensagemRetorno)
                    Me.txtTPVeiculo.Focus()
                    Return False
                End If

                Me.m_estoqueRN = CType(CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)), SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)
                Dim listaEstoqueReduzED() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO
                listaEstoqueReduzED = Me.m_estoqueRN.listaEstoqueEntradaReduzida(estoqueEntradaED)

                If Not listaEstoqueReduzED Is Nothing Then
                    For Each item As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO In listaEstoqueReduzED
                        ' Only entries with no issued quantity are checked. If an item fails both
                        ' tests, the invoice message replaces the client message, and the first
                        ' failing item ends the search.
                        If item.qtdSaida = 0 Then
                            If item.codCredenciado <> NorteNix.Servidor.FunServ.getMTM.Cliente Then
                                sMensagemRetorno = "Sucata não pode ser cadastrada para a placa informada."
                            End If

                            ' An entry tied to the current invoice, or to none (nroIntNFEntrada
                            ' 0), is accepted; for example, an open entry on invoice 10 blocks
                            ' scrap entry for invoice 12.
                            If item.nroIntNFEntrada > 0 AndAlso item.nroIntNFEntrada <> Me.m_notaFiscalED.nroIntNotaFiscal Then
                                sMensagemRetorno = "Sucata já cadastrada para outra Nota Fiscal."
                            End If

                            If sMensagemRetorno <> String.Empty Then
                                Call FunGen.Aviso(sMensagemRetorno)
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
            Call TrataErro(ex)
        End Try

    End Function


    ''' <summary>
    ''' Reloads the vehicle from the typed plate and accepts it only in the Baixado situation. An
    ''' unknown plate returns False without a message, while any other situation shows a warning and
    ''' focuses the plate.
    ''' </summary>
    Private Function consultaPlacaBaseNacionalEstadual() As Boolean
        Try

            Me.m_veiVeiculoED = SELTETOR.CCdvGen.registraVeiculo(New CdvVeiculoSoapWS.veiculoED With {.txtPlaca = Me.cboPlacas.Text})
            If Not (Me.m_veiVeiculoED Is Nothing) Then
                If (Me.m_veiVeiculoED.codSituacao = tpSituacaoVeiculo.Baixado) Then
                    Return True
                Else
                    Call FunGen.Aviso("Veículo em Situação Inválida.")
                    Me.cboPlacas.Focus()
                End If
            End If

            Return False
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Shows brand, model and year in one text box and the vehicle type in another, then builds the
    ''' tabs and locks the plate once there is something to show.
    ''' </summary>
    Private Sub buscaDadosVeiculo()

        Try
            If Not (Me.m_veiVeiculoED Is Nothing) Then
                If Not Me.m_veiVeiculoED.modelo Is Nothing Then
                    ' Parts are joined with "/": brand A, model B and year 2010 give "A/B/2010".
                    ' The model is appended only when a brand exists, so a vehicle without a brand
                    ' shows just the year.
                    Me.txtMarcaModeloAno.Text = If(Me.m_veiVeiculoED.modelo.marcaED Is Nothing, "", Me.m_veiVeiculoED.modelo.marcaED.nomeMarca)
                    If Not Me.m_veiVeiculoED.modelo.marcaED Is Nothing Then
                        Me.txtMarcaModeloAno.Text += IIf(String.IsNullOrEmpty(Me.txtMarcaModeloAno.Text.Trim), "", "/") & Me.m_veiVeiculoED.modelo.nomeModelo
                    End If

                    If Not Me.m_veiVeiculoED.modelo.tipoVeiculoED Is Nothing Then
                        Me.txtTPVeiculo.Text = Me.m_veiVeiculoED.modelo.tipoVeiculoED.txtDescricao
                        Me.txtTPVeiculo.Visible = True
                    End If

                End If

                Me.txtMarcaModeloAno.Text += IIf(String.IsNullOrEmpty(Me.txtMarcaModeloAno.Text.Trim), "", "/") & Me.m_veiVeiculoED.anoModelo

                ' The tabs are built and the plate locked only when the composed text is
                ' non-empty; the tab control is enabled here after reinicializarComponentes left
                ' it disabled.
                Me.txtMarcaModeloAno.Visible = Not String.IsNullOrEmpty(Me.txtMarcaModeloAno.Text.Trim)
                If Not String.IsNullOrEmpty(Me.txtMarcaModeloAno.Text.Trim) Then
                    'Chama a Montagem de Abas
                    Call MontaAbas()

                    Me.cboPlacas.ReadOnly = True
                    Me.tabEstoqueEntrada.Enabled = True
                    Me.tabEstoqueEntrada.Focus()
                End If
            End If

        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the scrap grid and fills it. The model ED built from the current invoice and
    ''' vehicle initializes the tabs, then entries already saved for this vehicle and client are
    ''' loaded; when there are none, the chassis item is marked.
    ''' </summary>
    Private Sub MontaAbas()
        Try
            'Reinicializa os Componentes de Grid (Zera os Itens Pois o Mecanismo de Carregamento é com Templates)
            Call reinicializarComponentes()

            'Cria a Versão Modelo (ED) para Enviar para Cada Tab Realizar o Processamento 
            Dim estoqueEntradaEDModelo As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED = Me.PreencheEDModelo()

            'Manda os ED para todas as Abas Controlar a Montagem das Arvores 
            Call ControlaAbas(tpAcaoAbas.Inicializar, estoqueEntradaEDModelo)

            'Retorna uma Coleção de Itens Salvos que Serão Carregados nas Abas de Estoque
            Dim estoqueEntradaReduzED() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO = Me.PreencheEDSalvo(estoqueEntradaEDModelo)

            If Not estoqueEntradaReduzED Is Nothing AndAlso estoqueEntradaReduzED.Length > 0 Then
                'Controla Aba Para Carregar o Salvo nas Abas 
                Call ControlaAbas(tpAcaoAbas.CarregarEstoqueSalvo, , estoqueEntradaReduzED)
            Else
                Call ControlaAbas(tpAcaoAbas.MarcarChassi, estoqueEntradaEDModelo)
            End If

        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Applies one action to every CdvTVGSucata found in the form's tab order. ValidarRegras and
    ''' MarcarErroJava stop at the first grid that fails or matches and return False, while the
    ''' other actions visit every grid and return True. SalvarEmAndamento is raised around each
    ''' grid's call and lowered in the Finally, which also runs on Return and Continue Do.
    ''' </summary>
    Private Function ControlaAbas(ByVal tpAcao As tpAcaoAbas, Optional ByVal MainED As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED = Nothing,
                                    Optional ByVal estoqueSalvo() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO = Nothing,
                                    Optional ByVal sMsgErroMarcar As String = "") As Boolean
        Try
            Dim lIDEstoque As Long = 0

            'Inicializa Variaveis de Controle de Processo
            Me.m_bErroExiste = False

            If tpAcao = tpAcaoAbas.MarcarErroJava Then
                ' Splits a server message such as "Invalid part (123)". Removing from the last ")"
                ' gives "Invalid part (123", the digits after "(" give lIDEstoque 123, and
                ' removing from the last "(" plus Trim leaves "Invalid part" as the text to show.
                sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf(")"))
                Long.TryParse(sMsgErroMarcar.Substring(sMsgErroMarcar.IndexOf("(") + 1), lIDEstoque)
                sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf("(")).Trim
            ElseIf tpAcao = tpAcaoAbas.ValidarRegras Then
                Dim strMensagemErro As String = String.Empty
                ' The plate is checked against current stock again at save time, before any grid
                ' validation.
                If Me.consultaSucataNoEstoque(strMensagemErro) = False Then
                    Call prValidacoes.SetError(cboPlacas, strMensagemErro)
                    Return False
                End If

            End If

            'Itera Pelos Controles para Identificar Tabs de Estoque 
            Dim controleFilho As Control = Me

            ' GetNextControl with forward True, starting from the form itself, walks all nested
            ' controls in tab order and returns Nothing after the last one, which ends the loop;
            ' Continue Do jumps to that test.
            Do
                controleFilho = Me.GetNextControl(controleFilho, True)

                If Not controleFilho Is Nothing AndAlso TypeOf controleFilho Is SELTETOR.CdvTVGSucata Then
                    Dim CdvTVG As SELTETOR.CdvTVGSucata = CType(controleFilho, SELTETOR.CdvTVGSucata)
                    Try
                        CdvTVG.SalvarEmAndamento = True

                        'Controla TAgt a Ser Executada Nas Abas 
                        If tpAcao = tpAcaoAbas.Inicializar Then

                            ' A grid that fails to initialize with the model ED has its tab page
                            ' removed from the tab control.
                            If Not CdvTVG.Inicializar(MainED) Then
                                tabEstoqueEntrada.Controls.Remove(tabEstoqueEntrada.TabPages.Item(CdvTVG.TipoAbaSucata))
                                Continue Do
                            End If

                        ElseIf tpAcao = tpAcaoAbas.ValidarRegras Then
                            ' Only ErroExiste feeds m_bErroExiste, so a failing
                            ' ValidarRegrasSalvar alone returns False without the generic warning
                            ' in Salvar. The failing tab is brought to the front so the user sees
                            ' it.
                            If CdvTVG.ErroExiste OrElse Not CdvTVG.ValidarRegrasSalvar Then
                                Me.m_bErroExiste = CdvTVG.ErroExiste
                                tabEstoqueEntrada.TabPages(CdvTVG.IndiceAba).BringToFront()
                                tabEstoqueEntrada.SelectedTab = tabEstoqueEntrada.TabPages(CdvTVG.IndiceAba)
                                Return False
                            End If

                        ElseIf tpAcao = tpAcaoAbas.ColetarEstoqueInformado Then
                            Dim estoqueSelecionado() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED = CdvTVG.LerEstoqueSelecionado
                            ' The count is summed even for grids with no selection, and Salvar
                            ' uses this sum, not the list length, to decide whether to call the
                            ' service.
                            m_iQtdRegSalvos += CdvTVG.QtdRegSalvos

                            If Not estoqueSelecionado Is Nothing AndAlso estoqueSelecionado.Length > 0 Then
                                Call AddListaEstoque(estoqueSelecionado)

                            Else
                                Continue Do
                            End If

                        ElseIf tpAcao = tpAcaoAbas.MarcarErroJava Then

                            ' Grids that do not own the failing entry are skipped, and the first
                            ' one that marks it is shown with the message. If no grid marks it,
                            ' the loop ends and True is returned without a warning.
                            If Not CdvTVG.MarcaErroComponente(lIDEstoque, sMsgErroMarcar) Then
                                Continue Do
                            End If
                            tabEstoqueEntrada.TabPages(CdvTVG.IndiceAba).BringToFront()
                            tabEstoqueEntrada.SelectedTab = tabEstoqueEntrada.TabPages(CdvTVG.IndiceAba)
                            Call FunGen.Aviso(sMsgErroMarcar)
                            Return False

                        ElseIf tpAcao = tpAcaoAbas.CarregarEstoqueSalvo AndAlso Not estoqueSalvo Is Nothing Then
                            CdvTVG.EstoqueSalvoCarregar(estoqueSalvo)

                        ElseIf tpAcao = tpAcaoAbas.MarcarChassi AndAlso estoqueSalvo Is Nothing Then
                            CdvTVG.MarcarChassi()
                        End If
                    Finally
                        CdvTVG.SalvarEmAndamento = False
                    End Try
                End If
            Loop While Not controleFilho Is Nothing

            Return True
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Appends non-null entries to m_listEstoqueEntrada, which Salvar sets to one empty slot before
    ''' collection. A first call with 3 entries finds slot 0 Nothing, starts writing at 0 and grows
    ''' the array to indices 0..2; a second call with 2 entries starts at 3 and grows it to 0..4.
    ''' Null entries are skipped, leaving that many trailing Nothing slots.
    ''' </summary>
    Private Sub AddListaEstoque(ByVal listaEstoqueEntrada() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED)


        Dim lUltPosicao As Long = m_listEstoqueEntrada.GetUpperBound(0)
        lUltPosicao = If(Not m_listEstoqueEntrada(0) Is Nothing, lUltPosicao + 1, 0)
        ReDim Preserve m_listEstoqueEntrada(lUltPosicao + listaEstoqueEntrada.Length - 1)

        For Each itemLista As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED In listaEstoqueEntrada
            If Not itemLista Is Nothing Then
                m_listEstoqueEntrada(lUltPosicao) = itemLista
                lUltPosicao += 1
            End If
        Next

    End Sub

    ''' <summary>
    ''' Appends entries to the child list of the first collected entry, using the same
    ''' start-position rule as AddListaEstoque.
    ''' </summary>
    Private Sub AddFilhoListaEstoque(ByVal listaEstoqueEntrada() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED)
        Dim lUltPosicao As Long = m_listEstoqueEntrada(0).listaFilhos.GetUpperBound(0)
        lUltPosicao = If(Not m_listEstoqueEntrada(0).listaFilhos Is Nothing, lUltPosicao + 1, 0)
        ReDim Preserve m_listEstoqueEntrada(0).listaFilhos(lUltPosicao + listaEstoqueEntrada.Length - 1)

        For Each itemLista As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED In listaEstoqueEntrada
            If Not itemLista Is Nothing Then
                m_listEstoqueEntrada(0).listaFilhos(lUltPosicao) = itemLista
                lUltPosicao += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Queries the stock entries already saved, filtered by the vehicle (passed through
    ''' ClonarObjeto on the two veiculo fields) and the current client. On error it returns Nothing,
    ''' so MontaAbas marks the chassis instead of loading saved items.
    ''' </summary>
    Private Function PreencheEDSalvo(ByVal MainED As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED) As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaVO()
        Try
            Me.m_estoqueRN = CType(CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)), SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)
            Dim estoqueEntradaED As New SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
            Dim propriedadeLista As New SELTETOR.CdvEstoqueWS.propriedadesLista

            NorteNix.Util.FunGen.ClonarObjeto(estoqueEntradaED.veiculo, MainED.veiculo)
            estoqueEntradaED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente

            Return Me.m_estoqueRN.listaEstoqueEntradaReduzida(estoqueEntradaED)
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Builds the template ED passed to every grid: invoice identity, emission date and supplier;
    ''' model year with model, type and optional brand; and the vehicle. The inclusion time is set
    ''' to Now and the situation to "A".
    ''' </summary>
    Private Function PreencheEDModelo() As SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
        Try
            Dim estoqueEntradaED As New SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED
            With estoqueEntradaED
                .notaFiscalEntrada = New SELTETOR.CdvEstoqueSoapWS.notaFiscalED
                With .notaFiscalEntrada
                    ' Needs m_notaFiscalED.pessoa and the vehicle model and its type; the brand is
                    ' sent when the model has one. If any is missing, the Catch returns Nothing.
                    .codCredenciado = Me.m_notaFiscalED.codCredenciado
                    .nroIntNotaFiscalSpecified = True
                    .nroIntNotaFiscal = Me.m_notaFiscalED.nroIntNotaFiscal
                    .dthEmissaoSpecified = True
                    .dthEmissao = Me.m_notaFiscalED.dthEmissao

                    .pessoa = New SELTETOR.CdvEstoqueSoapWS.pessoaED
                    With .pessoa
                        .nroIntPessoaSpecified = True
                        .nroIntPessoa = Me.m_notaFiscalED.pessoa.nroIntPessoa
                    End With
                End With

                .veiculo = New SELTETOR.CdvEstoqueSoapWS.veiculoED
                .modeloAno = New SELTETOR.CdvEstoqueSoapWS.modeloAnoED
                With .modeloAno
                    .anoSpecified = True
                    .ano = Me.m_veiVeiculoED.anoModelo

                    .modelo = New SELTETOR.CdvEstoqueSoapWS.modeloED
                    With .modelo
                        .nroIntModeloSpecified = True
                        .nroIntModelo = Me.m_veiVeiculoED.modelo.nroIntModelo

                        .tipoVeiculoED = New SELTETOR.CdvEstoqueSoapWS.tipoVeiculoED
                        .tipoVeiculoED.codTipoVeiculoSpecified = True
                        .tipoVeiculoED.codTipoVeiculo = Me.m_veiVeiculoED.modelo.tipoVeiculoED.codTipoVeiculo

                        If Not Me.m_veiVeiculoED.modelo.marcaED Is Nothing Then
                            .marcaED = New SELTETOR.CdvEstoqueSoapWS.marcaED
                            With .marcaED
                                .nroIntMarcaSpecified = True
                                .nroIntMarca = Me.m_veiVeiculoED.modelo.marcaED.nroIntMarca
                            End With
                        End If

                    End With

                End With

                ' The model is set both inside modeloAno and directly on the entry, and both carry
                ' the same nroIntModelo.
                .modelo = New SELTETOR.CdvEstoqueSoapWS.modeloED
                With .modelo
                    .nroIntModeloSpecified = True
                    .nroIntModelo = Me.m_veiVeiculoED.modelo.nroIntModelo
                End With

                .dthInclusaoSpecified = True
                .dthInclusao = Now
                .tpSituacao = "A"
            End With

            ' Vehicle data is copied last, into the veiculoED created above.
            PreencheVeiculoED(Me.m_veiVeiculoED, estoqueEntradaED.veiculo)
            Return estoqueEntradaED
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the single scrap grid from scratch, because it is loaded from templates. The old
    ''' CdvTVGChassi must exist, since it is cleared and disposed first, and each call leaves a new
    ''' one in its place. The tab control ends disabled until buscaDadosVeiculo enables it.
    ''' </summary>
    Private Sub reinicializarComponentes()
        Try
            '************************************************************************************
            'LIMPA CONTROLES QUE SERÃO CARREGADOS TEMPLATES
            '************************************************************************************
            tabConjChassiMonobloco.Controls.Clear()

            '************************************************************************************
            'LIMPA ITENS DE TABS JÁ EXISTENTES
            '************************************************************************************
            tabEstoqueEntrada.TabPages.Clear()

            '************************************************************************************
            'LIMPA COMPONENTES ANTIGOS
            '************************************************************************************
            CdvTVGChassi.Clear()
            CdvTVGChassi.Dispose()
            CdvTVGChassi = Nothing

            System.GC.Collect()

            Dim tabSize As New System.Drawing.Size(tabConjChassiMonobloco.Size.Width, tabConjChassiMonobloco.Size.Height)

            ' The motorcycle and chassis/monobloc grids differ only in the tab type passed to the
            ' constructor; the page title is the same, and the grid takes the page's current size.
            If Me.m_TipoSucataMoto Then
                CdvTVGChassi = New CdvTVGSucata(SELTETOR.tpAbaEstoqueEntradaPorSucata.Sucata_Veicular_Moto, 0, tabSize)
                tabEstoqueEntrada.TabPages.Add(tabConjChassiMonobloco)
                tabEstoqueEntrada.TabPages(0).Text = "Sucata Veicular"
                tabConjChassiMonobloco.Controls.Add(CdvTVGChassi)
            Else
                CdvTVGChassi = New CdvTVGSucata(SELTETOR.tpAbaEstoqueEntradaPorSucata.ChassiMonobloco, 0, tabSize)
                tabEstoqueEntrada.TabPages.Add(tabConjChassiMonobloco)
                tabEstoqueEntrada.TabPages(0).Text = "Sucata Veicular"
                tabConjChassiMonobloco.Controls.Add(CdvTVGChassi)
            End If
            tabEstoqueEntrada.TabPages(0).BringToFront()
            tabEstoqueEntrada.SelectedTab = tabEstoqueEntrada.TabPages(0)
            tabEstoqueEntrada.Enabled = False
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to search mode: save buttons off, OK on and a fresh grid. With
    ''' limpaDadosVeiculo True, it also clears the invoice fields, the plate list and the vehicle
    ''' text, and unlocks the plate and the locate button.
    ''' </summary>
    Private Sub limpaTela(Optional ByVal limpaDadosVeiculo As Boolean = False)

        Try
            habilitaBotoesLaterais(False)

            Call reinicializarComponentes()

            If limpaDadosVeiculo Then
                Me.notaFiscalED = Nothing
                Me.txtNFNumero.Text = ""
                Me.txtNFSerie.Text = ""
                Me.txtNFNumero.Text = ""
                Me.txtNFDocumento.Text = ""
                Me.txtNFCodigo.Text = ""
                Me.btnLocalizarNF.Enabled = True
                Me.cboPlacas.ReadOnly = False
                Me.cboPlacas.SelectedIndex = -1
                cboPlacas.Clear()
                Me.txtMarcaModeloAno.Text = ""
                Me.txtMarcaModeloAno.Visible = False
                Me.txtTPVeiculo.Text = ""
                Me.txtTPVeiculo.Visible = False
            End If

        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' The save buttons and OK are always opposite: False is search mode with OK active, and True
    ''' is edit mode after a successful search.
    ''' </summary>
    Private Sub habilitaBotoesLaterais(ByVal bState As Boolean)
        Try
            Me.btnSalvar.Enabled = bState
            Me.btnSalvarNovo.Enabled = bState
            Me.PrOkCancelarAjuda.OKEnabled = Not bState
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            Call limpaTela(True)
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Validates every grid, collects the selections and sends them in one salvar call for the
    ''' current client. It returns True only after a successful save; validation failures, an empty
    ''' selection and exceptions return False, the last by reaching the end of the function.
    ''' </summary>
    Private Function Salvar() As Boolean
        Try
            Me.Cursor = Cursors.WaitCursor
            'Inicializa Variaveis de Controle de Processo
            m_iQtdRegSalvos = 0
            ' Leaves one empty slot so that AddListaEstoque starts at index 0, discarding entries
            ' from a previous attempt.
            ReDim Me.m_listEstoqueEntrada(0)

            'Executa Validações Genéricas ou Genéricas por Aba (Componente, Fabricante)
            If Me.ControlaAbas(tpAcaoAbas.ValidarRegras) Then
                'Pode Salvar
                If Not Me.ControlaAbas(tpAcaoAbas.ColetarEstoqueInformado) Then
                    Exit Try
                End If

                If Me.m_iQtdRegSalvos > 0 Then
                    Me.m_estoqueRN = CType(CreateWS(GetType(SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)), SELTETOR.CdvEstoqueSoapWS.EstoqueSoapClient)

                    m_iQtdRegSalvos = Me.m_estoqueRN.salvar(Me.m_listEstoqueEntrada, NorteNix.Servidor.FunServ.getMTM.Cliente)

                    MsgBox("Componente(s) incluído(s) com sucesso.", MsgBoxStyle.Information)

                    Return True
                Else
                    Call FunGen.Aviso("Nenhum Componente foi informado.")
                    Return False
                End If
            Else
                If Me.m_bErroExiste Then
                    Call FunGen.Aviso("Há erros na seleção de componentes que devem ser corrigidos antes de salvar.")
                End If

                Return False
            End If

        Catch ex As Exception
            ' Server messages containing "#" are shown with each "#" turned into a line break.
            ' Messages with a digit right after an opening parenthesis past position 1 carry an
            ' entry id and go to the grids to mark that component; anything else goes to
            ' TrataErro.
            If ex.Message.Contains("#") Then
                Call FunGen.Aviso(ex.Message.Replace("#", vbCrLf))
            ElseIf ex.Message.IndexOf("(") > 1 AndAlso IsNumeric(ex.Message.Substring(ex.Message.IndexOf("(") + 1, 1)) Then
                Call Me.ControlaAbas(tpAcaoAbas.MarcarErroJava, , , ex.Message)
            Else
                Call FunGen.TrataErro(ex)
            End If
            Exit Try
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Closes the form only after a successful save; on failure the user stays to correct the
    ''' selection.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try
            If Me.Salvar Then
                Me.Close()
            End If
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' After a successful save, the form is cleared for another invoice instead of closing.
    ''' </summary>
    Private Sub btnSalvarNovo_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvarNovo.Click
        Try
            If Me.Salvar Then
                Me.limpaTela(True)
            End If
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the search from the OK button or Enter. On success it locks the invoice fields,
    ''' switches to edit mode and loads the vehicle data and tabs; on failure, focus goes to the
    ''' first control with an error.
    ''' </summary>
    Private Sub buscarSucata()

        Try
            Me.Cursor = Cursors.WaitCursor
            If Me.validaLista Then
                If Not (Me.m_notaFiscalED Is Nothing) Then
                    Me.txtNFCodigo.Text = Me.m_notaFiscalED.nroNumeroInformadoCdv
                End If

                habilitaBotoesLaterais(True)
                Me.txtNFNumero.ReadOnly = True
                Me.txtNFSerie.ReadOnly = True
                Me.txtNFDocumento.ReadOnly = True
                Me.txtNFCodigo.ReadOnly = True
                Me.rbCNPJ.Enabled = False
                Me.rbCPF.Enabled = False
                Me.btnLocalizarNF.Enabled = False
                Me.buscaDadosVeiculo()
            Else
                Me.prValidacoes.Focus(Me.prValidacoes.ControlName(0))
            End If
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            Me.buscarSucata()
        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick a purchase invoice. A filled but invalid document is reported first;
    ''' otherwise the search comes from the RALDALIN auto-module, called late-bound through Object,
    ''' and the chosen invoice fills the fields and the plate list.
    ''' </summary>
    Private Sub btnLocalizarNF_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizarNF.Click
        Try
            Me.PrOkCancelarAjuda.OKEnabled = False

            If Not String.IsNullOrEmpty(txtNFDocumento.Text) AndAlso Not Me.txtNFDocumento.IsValid Then
                Call prValidacoes.Clear()

                Call prValidacoes.SetError(Me.txtNFDocumento, String.Format("{0} inválido.", IIf(Me.rbCPF.Checked, "CPF", "CNPJ social")))
                Me.txtNFDocumento.Focus()
            Else

                Dim autoModulo As Object = FunGen.getManutAM.PegaAutoModulo("RALDALIN")

                If Not autoModulo Is Nothing Then
                    Me.notaFiscalED = autoModulo.PesquisaNFCompra
                    If Not (Me.notaFiscalED Is Nothing) Then
                        Me.txtNFNumero.Text = Me.notaFiscalED.nroNumero
                        Me.txtNFSerie.Text = Me.notaFiscalED.nroSerie
                        Me.txtNFCodigo.Text = Me.notaFiscalED.nroNumeroInformadoCdv
                        If Not (Me.notaFiscalED.pessoa Is Nothing) Then
                            If (Me.notaFiscalED.pessoa.tpPessoa = "J") Then
                                Me.rbCNPJ.Checked = True
                            Else
                                Me.rbCPF.Checked = True
                            End If

                            Me.txtNFDocumento.Text = Me.notaFiscalED.pessoa.nroCnpjcpf
                        End If
                        Me.buscarPlacas(Me.notaFiscalED)
                    End If
                Else
                    Call FunGen.Aviso("Erro carregando automódulo RaldaLin")
                End If
            End If

        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the invoice's plates into the combo by its internal number. A count of 1 is treated as
    ''' no scrap for the invoice and turns RetornoForm False, and OK is enabled only when there are
    ''' more entries.
    ''' </summary>
    Private Sub buscarPlacas(ByVal notaFiscalED As SELTETOR.CdvNotaFiscalWS.notaFiscalED)
        If Not (notaFiscalED Is Nothing) Then
            Me.cboPlacas.ReadOnly = False
            Call prValidacoes.Clear()
            SELTETOR.CCdvGen.montaComboPlaca(Me.cboPlacas, New CdvNotaFiscalSoapWS.notaFiscalED With {.nroIntNotaFiscal = notaFiscalED.nroIntNotaFiscal}, True)
            If Me.cboPlacas.ListCount = 1 Then
                m_RetornoForm = False
                MsgBox("Não há sucatas cadastradas para esta nota.", MsgBoxStyle.Information)
            Else
                Me.PrOkCancelarAjuda.OKEnabled = True
            End If
        End If


    End Sub

    ''' <summary>
    ''' Handles both radio buttons, so the document mask follows whichever one is checked; focus
    ''' moves only when the field can take it.
    ''' </summary>
    Private Sub rbCNPJ_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCNPJ.CheckedChanged, rbCPF.CheckedChanged
        Try
            If rbCNPJ.Checked Then
                txtNFDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
            Else
                txtNFDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
            End If

            If txtNFDocumento.CanFocus Then
                txtNFDocumento.Focus()
            End If

        Catch ex As Exception
            Call FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Forwards wheel events to the grid only while the tabs are enabled and the grid's page is in
    ''' the tab control, so scrolling before a search does nothing.
    ''' </summary>
    Private Sub FrmEstoqueEntradaPorSucata_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseWheel
        Try
            If tabEstoqueEntrada.Enabled AndAlso (Me.CdvTVGChassi.Visible And tabEstoqueEntrada.TabPages.Contains(tabConjChassiMonobloco)) Then

                Me.CdvTVGChassi.MouseWheelHandler(sender, e)

            End If
        Catch ex As Exception
            Call TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Enter acts as OK only while OK is enabled; the key press is suppressed so the focused
    ''' control does not also receive it.
    ''' </summary>
    Private Sub FrmEstoqueEntradaPorSucata_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Enter Then
            If PrOkCancelarAjuda.OKEnabled Then
                PrOkCancelarAjuda_OKClick(sender, e)
                e.SuppressKeyPress = True
                e.Handled = True
            End If
        End If
    End Sub

End Class
