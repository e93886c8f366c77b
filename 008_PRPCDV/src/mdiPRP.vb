Imports NorteNix.Util

Public Class mdiPRP
    Inherits NorteNix.MDI.Forms.BaseMDI

    ' Variável com o objeto da Geral.PRP associado 
    ' Geral: o PRP com todos os membros globais necessários para a aplicação
    Private moPRP As Geral

    ' Retorna o objeto da Geral.PRP associado
    ' Inicializa o objeto se ele ainda não estiver instanciado 
    ' Utiliza o tipo que está definido em NorteNix.MDI.PRP.objPRP
    Protected Overrides Function objPRP() As NorteNix.MDI.GeralPRP
        ' Created once on first use; every later call returns the same Geral instance.
        If moPRP Is Nothing Then
            moPRP = New Geral
        End If
        Return moPRP
    End Function

    ' Retorna boolean que indica se o argumento informado está presente entre os argumentos de linha de comando
    Private Function argumentoInformado(ByVal argumento As String) As Boolean
        ' The comparison is case-insensitive and matches whole arguments only, so "-LOCAL" matches
        ' "-local" but "-local2" does not.
        For Each arg As String In My.Application.CommandLineArgs
            If arg.ToLowerInvariant = argumento.ToLowerInvariant Then
                Return True
            End If
        Next
        Return False
    End Function

    ' Se o usuário for validado no controle de acesso, 
    ' então registra os módulos de controle de acesso,
    ' faz o LogOn no sistema de produção e configura o menu de acordo com
    ' as permissões do usuário
    Public Overrides Function EfetuaLogon() As Boolean
        ' The four module names registered below are the same ones HabilitarItensMenu queries. A
        ' module that is not registered here leaves its menu items governed only by the base
        ' class.
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Registra AMs para todos módulos exceto Segurança
            Call NorteNix.Util.FunGen.getManutAM.RegistraAM("MIVOVIA")
            Call NorteNix.Util.FunGen.getManutAM.RegistraAM("PRACDVRPT")
            Call NorteNix.Util.FunGen.getManutAM.RegistraAM("PRACDVDEBUG")
            Call NorteNix.Util.FunGen.getManutAM.RegistraAM("PRASCA")

            '-------------------------------------------------------------------------------------
            ' Para essa aplicacao ainda não está padronizado o uso de TpMeio, assim o CDV
            ' pode efetuar o RegistraAM para mais de um tipo de meio. Tem sido definido o
            ' META (0) para testes e o ATR (2) para operação. Porém, as preferências do
            ' usuário centralizadas no seu próprio micro continuam, como sempre foram, sendo
            ' registradas no TpMeio PRI. Isso porque não existe no Estado uma rede de dados ao
            ' dispor do usuário do CDV. Imagino que daqui um ano, 17 meses depois de iniciar o
            ' uso efetivo, os CDVs terão conexão de dados através de rede local e (talvez)
            ' possa ser possível guardar as preferências no meio ATR.
            '-------------------------------------------------------------------------------------

            ' Cria pasta para Copia de Seguranca de Arquivos de Bases de Dados locais
            ' ... Pasta D:\Backups
            ' ... elimina Arquivos Temporarios (criados em execucoes das aplicacoes anteriores)
            Dim diretorio As String
            Dim arquivo As String

            diretorio = Paths.CaminhoD1("Backups")
            If Not System.IO.Directory.Exists(diretorio) Then
                System.IO.Directory.CreateDirectory(diretorio)
            End If

            ' GetFiles is not recursive, so subfolders of the temporary path are left alone. A
            ' missing temporary folder or a denied delete throws past the inner Catch and aborts
            ' the whole logon through the outer handler.
            For Each arquivo In System.IO.Directory.GetFiles(Paths.CaminhoTemporarios())
                Try
                    ' Only IOException is swallowed, for example a file still held open by another
                    ' process.
                    IO.File.Delete(arquivo)
                Catch ex As System.IO.IOException
                    ' Ignore the exception.
                    ' ... We just try to delete, not guarantee success.
                End Try
            Next arquivo

            '---------------------------------------------------------------
            ' Ajustas o ambiente (Serviço inteiro) de acordo com a linha
            ' de comando: se não informado algum ambiente, o default é META
            '---------------------------------------------------------------
            If Not argumentoInformado("-s") Then objPRP.TrataBD().pGDD.pSysCom.DefaultLogonSoeAuth = True
            ' Any command-line argument equal to "99" picks environment 99 for the Soe logon;
            ' every other case, including no arguments, picks 0. This must be set before
            ' MyBase.EfetuaLogon, which reads pSysCom.
            If argumentoInformado("99") Then
                objPRP.TrataBD().pGDD.pSysCom.DefaultAmbienteParaLogonSoeAuth = 99
            Else
                objPRP.TrataBD().pGDD.pSysCom.DefaultAmbienteParaLogonSoeAuth = 0
            End If

            ' Configura Ambiente MDI para o CCdvGen: o ambiente pSysCom de CCdvGen assume
            ' o ambiente de acordo com a linha de comando ao fazer Logon no Soe.
            SELTETOR.CCdvGen.pSysCom = objPRP.TrataBD().pGDD.pSysCom

            ' Agora sim, efetua o Logon no Soe
            EfetuaLogon = MyBase.EfetuaLogon()

            ' Se deu certo o logon no Soe, então continue
            If EfetuaLogon Then
                ' The "-local" flag is only read in environment 1. In any other environment
                ' bServicoLocal is not assigned here, and mnuTeste keeps its designer visibility.
                If SELTETOR.CCdvGen.pSysCom.Ambiente = NorteNix.Servidor.AmbienteLogado.Desenvolvimento Then
                    SELTETOR.CCdvGen.bServicoLocal = argumentoInformado("-local")
                    mnuTeste.Visible = SELTETOR.CCdvGen.bServicoLocal
                    ' The OR keeps Suporte visible if it was already shown. It never hides it
                    ' here.
                    mnuSuporte.Visible = mnuSuporte.Visible Or SELTETOR.CCdvGen.bServicoLocal
                End If

                ' Verifica se o cdv está ATIVO ou INATIVO
                If SELTETOR.CCdvGen.CDVLogado Then
                    ' Inactive status is checked before the integration block, so an inactive
                    ' dealer gets only the inactive notice. Both refusals apply only when a CDV is
                    ' logged in.
                    If SELTETOR.CCdvGen.goCDVTpSituacao() = False Then
                        SELTETOR.CCdvGen.Aviso("Credenciado Inativo.", "GID Desmanches", MsgBoxStyle.OkOnly)
                        Return False
                    Else
                        If SELTETOR.CCdvGen.goCDVTpIntegrado() = False Then
                            SELTETOR.CCdvGen.Aviso("Credenciado bloqueado pela Divisão de Desmanches do Calmetec/RS.", "GID Desmanches", MsgBoxStyle.OkOnly)
                            Return False
                        End If
                    End If
                End If

                '--------------------------------------------------------
                ' Cliente aguarda correrem as mensagens já nessa tela,
                ' sem o MessageBox que interrompe a execucao da thread,
                ' portanto não esperando o cliente fazer um Show, para
                ' carregar as mensagens.
                '--------------------------------------------------------
                If mnuEstoque.Enabled Then
                    ' mnuEstoque.Enabled is changed in this class only through HabilitaItensMenu,
                    ' so system messages load only for a user whose MIVOVIA permissions enabled
                    ' the stock item by this point.
                    SELTETOR.CCdvGen.VerificaMensagensDeSistema(Me)
                End If

                ' Prepara CDV para uso Integrado quando em ambiente ATR
                ' e tipo de sistema do CRVA for Integrado
                SELTETOR.CCdvGen.CdvIntegrado()

                '----------------------------------------------------------
                ' Configura as permissões do microcomputador para essa
                ' execução em função do tipo de usuário CDV, de modo que
                ' as permissões padrão são as de um CDV cadastrado.
                '----------------------------------------------------------
                SELTETOR.CCdvGen.goPermObjAcao("CDV")

            End If

        Catch ex As Exception
            ' The rethrow keeps the message and the original as InnerException, but callers always
            ' see the base Exception type.
            Throw New Exception(ex.Message, ex)
        Finally
            ' The cursor returns to the arrow on every exit, also after an early return or an error.
            Me.Cursor = Cursors.Arrow
        End Try
    End Function

    ' Efetua o Logoff no sistema e libera as permissões do CDV
    Public Overrides Sub EfetuaLogoff()
        ' The base logoff runs before the CDV permissions are released.
        MyBase.EfetuaLogoff()
        SELTETOR.CCdvGen.goPermLogoff()
    End Sub

    ' Se o acesso ao GID Desmanches for autorizado pelos produtos 
    ' do Controle de Acesso, então configura o menu de acordo com
    ' as permissões do usuário
    Protected Overrides Sub HabilitarItensMenu()
        ' The base class sets up its own items first; everything below then overrides visibility
        ' per permission.
        MyBase.HabilitarItensMenu()
        Try
            '--------------------------------------------------------------------
            ' Seção ADMINISTRAÇÃO
            '--------------------------------------------------------------------

            ' MIVOVIA é o módulo administração do GID Desmanches. 
            ' Permissões: UTILIZA
            FunGen.getManutAM.HabilitaItensMenu("MIVOVIA", New ToolStripItem() {mnuCadVeiculo,
                                                                                 mnuPeca,
                                                                                 mnuMarca,
                                                                                 mnuMarcaModeloRenavam,
                                                                                 mnuComponente,
                                                                                 mnuComponenteAdicional,
                                                                                 mnuAdministracao,
                                                                                 mnuCredenciado,
                                                                                 mnuModeloGenerico,
                                                                                 mnuSeparadorPecaComponente,
                                                                                 mnuSeparadorMarcaModelo,
                                                                                 mnuSeparadorVeiculo,
                                                                                 mnuJanela,
                                                                                 mnuExtratoST})

            ' Separadores no menu Administração
            mnuSeparadorPecaComponente.Visible = mnuPeca.Enabled Or mnuComponente.Enabled Or mnuComponenteAdicional.Enabled
            mnuSeparadorMarcaModelo.Visible = mnuMarcaModeloRenavam.Enabled Or mnuModeloGenerico.Enabled
            mnuSeparadorVeiculo.Visible = mnuCadVeiculo.Enabled

            ' Cadastro
            FunGen.getManutAM.HabilitaItensMenu("MIVOVIA", New ToolStripItem() {mnuFavoritoMarca,
                                                                                 mnuFavoritoTpVeiculo,
                                                                                 mnuFavoritos,
                                                                                 mnuFornecedor,
                                                                                 mnuComponentesAdicionais,
                                                                                 mnuGrupo,
                                                                                 mnuSubGrupo,
                                                                                 mnuCadastro,
                                                                                 mnuVeiculo,
                                                                                 mnuInfoModelo,
                                                                                 mnuInfoVeiculo,
                                                                                 mnuTabelasLocais})

            ' Separadores no menu cadastro
            mnuSeparadorTabelasLocais.Visible = mnuTabelasLocais.Enabled

            ' Entrada de peças  no estoque
            FunGen.getManutAM.HabilitaItensMenu("MIVOVIA", New ToolStripItem() {mnuNotaFiscalEntrada,
                                                                                 mnuEstoqueEntradaPorSucata,
                                                                                 mnuEstoqueEntradaPorComponente,
                                                                                 mnuEstoquePorComponente,
                                                                                 mnuEntrada})

            ' Must run before mnuEntrada is computed, because the Entrada menu depends on this
            ' item's Visible value.
            mnuEntradaPecas.Visible = mnuEstoqueEntradaPorSucata.Enabled Or mnuEstoquePorComponente.Enabled
            mnuCadastroEstoqueInicialSep1.Visible = mnuEstoqueEntradaPorSucata.Enabled Or mnuEstoquePorComponente.Enabled
            ' Replaces the visibility HabilitaItensMenu gave Entrada. It shows if the parts
            ' submenu is visible or the entry invoice is enabled, for example when only "Por
            ' Sucata" is enabled.
            mnuEntrada.Visible = mnuEntradaPecas.Visible Or mnuNotaFiscalEntrada.Enabled

            ' Relação de apoio por sucata ou componente
            FunGen.getManutAM.HabilitaItensMenu("PRACDVRPT", New ToolStripItem() {mnuRelatoriosDeApoioSucata,
                                                                                 mnuRelatoriosDeApoioComponente,
                                                                                 mnuRelatorioDesmonteComponente,
                                                                                 mnuRelatorioDesmonteEstoque,
                                                                                 mnuRelatorioDeOrdenacao,
                                                                                 mnuValidacaoMarcaModelo,
                                                                                 mnuIntegracaoNotasFiscais,
                                                                                 mnuRelSucatasEstrangeiras,
                                                                                 mnuRelatorio})

            ' Pending-invoice items use the MIVOVIA module, not PRACDVRPT like the rest of this
            ' menu.
            FunGen.getManutAM.HabilitaItensMenu("MIVOVIA", New ToolStripItem() {mnuRelatorioItensNfPendentes})

            ' Separadores no menu relatórios
            mnuSeparadorRelatorio.Visible = (mnuRelatoriosDeApoioSucata.Enabled Or mnuRelatoriosDeApoioComponente.Enabled) And _
                                            (mnuRelatorioDesmonteComponente.Enabled Or mnuRelatorioDesmonteEstoque.Enabled)
            ' Separators depend on the Enabled state of neighbouring items, so each must be
            ' computed after the HabilitaItensMenu calls that set those items.
            mnuSeparadorRelatorioValidacao.Visible = mnuValidacaoMarcaModelo.Enabled
            mnuSeparadorValidacaoIntegracaoNFe.Visible = mnuValidacaoMarcaModelo.Enabled And mnuIntegracaoNotasFiscais.Enabled
            mnuSeparadorIntegracaoNFeSucatasEstr.Visible = (mnuIntegracaoNotasFiscais.Enabled And mnuRelSucatasEstrangeiras.Enabled) Or (mnuValidacaoMarcaModelo.Enabled And mnuRelSucatasEstrangeiras.Enabled)

            ' Replaces the visibility HabilitaItensMenu gave the Relatório menu. It shows when at
            ' least one of its items is enabled.
            mnuRelatorio.Visible = mnuRelatoriosDeApoioSucata.Enabled Or _
                                   mnuRelatoriosDeApoioComponente.Enabled Or _
                                   mnuRelatorioDesmonteComponente.Enabled Or _
                                   mnuRelatorioDesmonteEstoque.Enabled Or _
                                   mnuRelatorioDeOrdenacao.Enabled Or _
                                   mnuRelatorioItensNfPendentes.Enabled Or _
                                   mnuValidacaoMarcaModelo.Enabled Or _
                                   mnuIntegracaoNotasFiscais.Enabled Or _
                                   mnuRelSucatasEstrangeiras.Enabled

            FunGen.getManutAM.HabilitaItensMenu("MIVOVIA", New ToolStripItem() {mnuEstoqueMenu,
                                                                                 mnuEstoque,
                                                                                 mnuAvaliacaoEstoque,
                                                                                 mnuExportarEstoque,
                                                                                 mnuInventarioEstoque,
                                                                                 mnuTransferenciaDeEstoque})

            FunGen.getManutAM.HabilitaItensMenu("PRACDVRPT", New ToolStripItem() {mnuLaudoAvalicao})

            ' Módulo
            FunGen.getManutAM.HabilitaItensMenu("PRASCA", New ToolStripItem() {mnuModSCAUsuario})
            ' The Módulos menu and its access-control submenu show only when the user-management
            ' item is enabled.
            mnuModulos.Visible = mnuModSCAUsuario.Enabled
            mnuModSCA.Visible = mnuModSCAUsuario.Enabled

            '--------------------------------------------------------------------
            ' Seção VENDA
            '--------------------------------------------------------------------
            ' MIVOVIA é o módulo administração do GID Desmanches. 
            ' Permissões: adm : UTILIZA
            FunGen.getManutAM.HabilitaItensMenu("MIVOVIA", New ToolStripItem() {mnuNotaFiscalSaida, _
                                                                                 mnuVenda})

            '--------------------------------------------------------------------
            ' Seção Consultas
            '--------------------------------------------------------------------

            FunGen.getManutAM.HabilitaItensMenu("PRACDVRPT", New ToolStripItem() {mnuCertificadoCredenciamento})
            ' The certificate and its separator need both the permission and a logged-in CDV.
            mnuConsultasSep1.Visible = mnuCertificadoCredenciamento.Enabled And SELTETOR.CCdvGen.CDVLogado
            mnuCertificadoCredenciamento.Visible = mnuCertificadoCredenciamento.Enabled And SELTETOR.CCdvGen.CDVLogado
            ' The NFe query shows only when no CDV is logged in, the opposite condition to the
            ' certificate above.
            mnuConsultaNfe.Visible = Not SELTETOR.CCdvGen.CDVLogado

            '--------------------------------------------------------------------
            ' Seção Suporte
            '--------------------------------------------------------------------

            ' PRACDVDEBUG é o módulo com itens de menu para desenvolvimento e testes de sistema de versão. 
            ' Permissões: CDV = utiliza
            FunGen.getManutAM.HabilitaItensMenu("PRACDVDEBUG", New ToolStripItem() {mnuPerformance, _
                                                                                    mnuRestricoes})

            ' This assignment replaces any earlier visibility of Suporte, including the one set
            ' from the local-service flag during logon.
            mnuSuporte.Visible = mnuPerformance.Enabled Or mnuRestricoes.Enabled

            '--------------------------------------------------------------------
            ' Seção Versão
            '--------------------------------------------------------------------
            ' Sempre Visível
            mnuVersao.Visible = True
            ' Versão is forced visible and enabled regardless of permissions.
            mnuVersao.Enabled = True
        Catch ex As Exception
            ' Same wrapping as in EfetuaLogon: the message is kept and the original exception is
            ' attached as the inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub New()
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()
        ' Adicione qualquer inicialização após a chamada InitializeComponent().
    End Sub

    Private Sub Versão1000407ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Versão1000407ToolStripMenuItem.Click
    End Sub

    Private Sub mnuTeste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTeste.Click
        ' Using disposes the modal test form after it closes. The menu item is shown only for the
        ' local service in environment 1.
        Using oFrmTeste As New MIVOVIA.FrmTeste()
            oFrmTeste.ShowDialog()
        End Using
    End Sub
End Class
