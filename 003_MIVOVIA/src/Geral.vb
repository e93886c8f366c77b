' Customizes the base GeralPRA for this module. It reports a fixed module ID and version, and it
' decides for each menu name which permission gates that menu item. When an item is clicked, it
' creates the matching form or runs an action. PermissaoItemMenu and MenuClicado are keyed by the
' same mnu* strings, so a new menu entry needs a case in both to be both gated and opened. The
' other public methods open selection forms and return the objects those forms were given. Each
' constructed instance is published in the shared goGeral field so it can be reached without
' passing a reference.
Imports SELTETOR
Imports SELTETOR.CdvCredenciadoSoapWS
Imports SELTETOR.CdvModeloSoapWS
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports NorteNix.Servidor
Imports NorteNix.Servidor.Permissoes

''' -----------------------------------------------------------------------------
''' <summary>
''' Implementação do GeralPRA para o MIVOVIA
''' </summary>
''' <remarks>
''' </remarks>
''' -----------------------------------------------------------------------------
Public Class Geral
    Inherits NorteNix.MDI.Automodulos.GeralPRA

    ''' <summary>
    ''' Every constructor call assigns this field, so it holds the most recently created instance
    ''' and stays Nothing until the first one is created.
    ''' </summary>
    Friend Shared goGeral As Geral

#Region "Propriedades"
    ''' <summary>
    ''' Constant value that does not depend on the client or the login state.
    ''' </summary>
    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "CDC"
        End Get
    End Property

    'Mudou o GDDVersaoModulo, para 1
    Public Overrides ReadOnly Property GDDVersaoModulo() As Short
        Get
            Return 1
        End Get
    End Property
#End Region

    ''' <summary>
    ''' MyBase.New runs before the shared reference is assigned, so goGeral never points at an
    ''' instance whose base part is uninitialized.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'atribui uma referência a si próprio
        'para ser usada como um singleton
        goGeral = Me

    End Sub

#Region "Métodos de customização do Geral"

    ''' <summary>
    ''' Maps a menu name to the permission that gates it. Most cases return the PESQUISAR permission
    ''' of one object from the "CDV" permission set. A few use CONSULTAR, VINCULAR, ALTERAR, INCLUIR
    ''' or EXPORTARPOSICAO. Several names share one permission; for example, mnuMarca and
    ''' mnuMarcaModeloRenavam both resolve to MARCAMODELO/PESQUISAR. Unknown names and gated-off
    ''' cases return Nothing.
    ''' </summary>
    Public Overrides Function PermissaoItemMenu(ByVal sNomeMenu As String) As NorteNix.Servidor.Permissoes.Permissao
        Try
            Select Case sNomeMenu
                Case "mnuPeca"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("PECA", "PESQUISAR")

                Case "mnuMarca"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("MARCAMODELO", "PESQUISAR")

                Case "mnuMarcaModeloRenavam"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("MARCAMODELO", "PESQUISAR")

                Case "mnuModeloGenerico"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("MODELOGENERICO", "PESQUISAR")

                Case "mnuComponente"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTE", "PESQUISAR")

                Case "mnuComponenteAdicional"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTE", "PESQUISAR")

                Case "mnuCadVeiculo"
                    ' Only the four listed client identifiers get this item, and any other client
                    ' gets Nothing. Or does not short-circuit, so getMTM and every Equals call run
                    ' even after a match. The same four-client test repeats for
                    ' mnuRelatorioItensNfPendentes and mnuConsultaNfe, so keep them in step.
                    If FunServ.getMTM.Cliente.Equals("CALMETEC") Or FunServ.getMTM.Cliente.Equals("DESDETRA") Or FunServ.getMTM.Cliente.Equals("HMLDETRA") _
                        Or FunServ.getMTM.Cliente.Equals("TELTALIX") Then
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "PESQUISAR")
                    Else
                        Return Nothing
                    End If

                Case "mnuCredenciado"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("CREDENCIADO", "PESQUISAR")

                Case "mnuFavoritoMarca"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("MARCAFAVORITO", "PESQUISAR")

                Case "mnuFavoritoTpVeiculo"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("TIPOVEICULOFAVORITO", "PESQUISAR")

                Case "mnuFornecedor"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("PESSOA", "PESQUISAR")

                Case "mnuEstoque"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "PESQUISAR")

                Case "mnuNotaFiscalSaida"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALSAIDA", "PESQUISAR")

                Case "mnuComponentesAdicionais"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("COMPONENTEADICIONAL", "PESQUISAR")

                Case "mnuGrupo"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("GRUPO", "PESQUISAR")

                Case "mnuSubGrupo"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("SUBGRUPO", "PESQUISAR")

                Case "mnuInfoModelo"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "PESQUISAR")

                Case "mnuInfoVeiculo"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULORESTRICAO", "PESQUISAR")

                Case "mnuAvaliacaoEstoque"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUEAVALIACAO", "PESQUISAR")

                Case "mnuNotaFiscalEntrada"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "CONSULTAR")

                Case "mnuNotaFiscalRetorno"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "CONSULTAR")

                Case "mnuEstoqueEntradaPorSucata"
                    ' When CDVLogado is True, CdvIntegrado runs before AtividadesGep is read, and
                    ' the item is hidden unless that list holds the entry checked next. When
                    ' CDVLogado is False, the VINCULAR permission alone decides.
                    If (CCdvGen.CDVLogado) Then
                        CCdvGen.CdvIntegrado()
                        ' CStr(1) yields the string "1", so Contains tests for that exact string
                        ' entry.
                        If (Not CdvPropriedades.AtividadesGep.Contains(CStr(1))) Then Return Nothing
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR")
                    Else
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR")
                    End If

                Case "mnuEstoqueEntradaInserviveis"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR")

                Case "mnuItensNFCompra"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "CONSULTAR")

                Case "mnuEstoquePorComponente"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR")

                Case "mnuExportarEstoque"
                    ' The logged-in CDV and the TELTALIX customer only need PESQUISAR on ESTOQUE;
                    ' everyone else needs EXPORTARPOSICAO. mnuInventarioEstoque repeats this rule,
                    ' so change both together.
                    If (CCdvGen.CDVLogado Or FunServ.getMTM.Cliente.Equals("TELTALIX")) Then
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "PESQUISAR")
                    Else
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "EXPORTARPOSICAO")
                    End If

                Case "mnuInventarioEstoque"
                    If (CCdvGen.CDVLogado Or FunServ.getMTM.Cliente.Equals("TELTALIX")) Then
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "PESQUISAR")
                    Else
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUE", "EXPORTARPOSICAO")
                    End If

                Case "mnuTabelasLocais"
                    ' IIf evaluates both arguments, so a Livre is constructed even when Nothing is
                    ' returned. mnuExtratoST uses the opposite condition, so for any login state
                    ' exactly one of the two items returns a Livre.
                    Return IIf(CCdvGen.CDVLogado, New Livre(), Nothing)

                Case "mnuJanela"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("JANELAINCIDENTE", "PESQUISAR")

                Case "mnuVeiculoCertidao"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("VEICULO", "ALTERAR")

                Case "mnuRelatorioItensNfPendentes"
                    If FunServ.getMTM.Cliente.Equals("CALMETEC") Or FunServ.getMTM.Cliente.Equals("DESDETRA") Or FunServ.getMTM.Cliente.Equals("HMLDETRA") _
                        Or FunServ.getMTM.Cliente.Equals("TELTALIX") Then
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "PESQUISAR")
                    Else
                        Return Nothing
                    End If

                Case "mnuTransferenciaDeEstoque"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("ESTOQUETRANSFERENCIA", "INCLUIR")

                Case "mnuExtratoST"
                    ' This is the inverse of mnuTabelasLocais: a Livre is returned only when
                    ' CDVLogado is False.
                    Return IIf(Not CCdvGen.CDVLogado, New Livre(), Nothing)

                Case "mnuConsultaNfe"
                    If FunServ.getMTM.Cliente.Equals("CALMETEC") Or FunServ.getMTM.Cliente.Equals("DESDETRA") Or FunServ.getMTM.Cliente.Equals("HMLDETRA") _
                        Or FunServ.getMTM.Cliente.Equals("TELTALIX") Then
                        Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "PESQUISAR")
                    Else
                        Return Nothing
                    End If

            End Select

            ' Reached for any menu name not matched above.
            Return Nothing
        Catch ex As Exception
            ' The new exception keeps the original message and carries the original as
            ' InnerException, so callers catch a plain Exception type.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Turns a clicked menu name into the object to open, normally a new list or query form that
    ''' the base class then handles. The case keys follow PermissaoItemMenu, so an item that passes
    ''' the permission check is looked up here by the same string.
    ''' </summary>
    Protected Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        Try
            Select Case sNomeMenu
                Case "mnuPeca"
                    Return New FrmPecaLista()
                Case "mnuMarca"
                    Return New FrmMarcaLista()
                Case "mnuMarcaModeloRenavam"
                    Return New FrmMarcaModeloRenavamLista()
                Case "mnuModeloGenerico"
                    Return New FrmModeloGenericoLista()
                Case "mnuComponente"
                    Return New FrmComponenteLista()
                Case "mnuComponenteAdicional"
                    Return New FrmComponenteAdicionalLista(True)
                Case "mnuCadVeiculo"
                    Return New FrmVeiculoLista()
                Case "mnuCredenciado"
                    Return New FrmCredenciadoLista()
                Case "mnuFavoritoMarca"
                    Return New FrmFavoritoMarcaLista()
                Case "mnuFavoritoTpVeiculo"
                    Return New FrmFavoritoTipoVeiculoLista()
                Case "mnuFornecedor"
                    Return New FrmFornecedorLista()
                Case "mnuEstoque"
                    Return New FrmEstoqueLista()
                Case "mnuNotaFiscalSaida"
                    Return New FrmNotaFiscalSaidaLista()
                Case "mnuComponentesAdicionais"
                    Return New FrmComponenteAdicionalCredenciadoLista()
                Case "mnuGrupo"
                    Return New FrmGrupoLista()
                Case "mnuSubGrupo"
                    Return New FrmSubGrupoLista()
                Case "mnuInfoModelo"
                    Return New FrmPesquisaMarcaModelo()
                Case "mnuInfoVeiculo"
                    Return New FrmConsultaVeiculo()
                Case "mnuAvaliacaoEstoque"
                    Return New FrmEstoqueListaRT()
                Case "mnuNotaFiscalEntrada"
                    Return New frmNotaFiscalEntradaLista()
                Case "mnuNotaFiscalRetorno"
                    Return New frmNotaFiscalRetornoLista()
                Case "mnuEstoqueEntradaPorSucata"
                    Return New FrmEstoqueEntradaPorSucata()
                Case "mnuItensNFCompra"
                    Return New FrmItensNotaFiscalCompra()
                Case "mnuEstoquePorComponente"
                    Return New FrmEstoqueEntradaPorComponente()
                Case "mnuExportarEstoque"
                    Return New FrmExportarEstoque()
                Case "mnuInventarioEstoque"
                    Return New FrmInventarioEstoque()
                Case "mnuTabelasLocais"
                    ' This case runs a load action instead of opening a form, which is why it
                    ' returns Nothing.
                    CCdvGen.CarregarTabelasLocais()

                    Return Nothing
                Case "mnuJanela"
                    Return New FrmJanelaIncidenteLista
                Case "mnuVeiculoCertidao"
                    Return New FrmVeiculoCertidaoLista()
                Case "mnuRelatorioItensNfPendentes"
                    Return New FrmExportarItensNFPendentes()
                Case "mnuTransferenciaDeEstoque"
                    Return New FrmTransferenciaEstoque()
                Case "mnuExtratoST"
                    Return New FrmExtratoSupervisaoTecnica
                Case "mnuConsultaNfe"
                    Return New FrmNotaFiscalConsulta()

            End Select

            ' Unmatched names also yield Nothing, the same result as the action-only case above.
            Return Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

#Region "Métodos"

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Implementação do método EstoqueLista
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Public Sub EstoqueLista(ByVal notaFiscalED As notaFiscalED)
        ' Hands the note unchanged to the module-level EstoqueLista, and any failure is rewrapped
        ' the same way as in the menu methods.
        Try
            MIVOVIA.Modulo.EstoqueLista(notaFiscalED)
        Catch ex As Exception
             Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' Implementação do método PesquisaMarcaModelo
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
    Dim mBuscaModeloED As CdvModeloSoapWS.modeloED
    ''' <summary>
    ''' Returns the modelo reference saved by the last PesquisaMarcaModelo call, and Nothing before
    ''' the first call.
    ''' </summary>
    Public ReadOnly Property BuscaModeloED() As CdvModeloSoapWS.modeloED
        Get
            Return mBuscaModeloED
        End Get
    End Property
    ''' <summary>
    ''' The form is constructed with the caller's modelo object and then dropped at once, so the
    ''' constructor's own work is the whole effect. The reference is then kept for BuscaModeloED.
    ''' </summary>
    Public Sub PesquisaMarcaModelo(ByRef ModeloED As CdvModeloSoapWS.modeloED)
        Try
            Dim lView As FrmPesquisaMarcaModelo = New FrmPesquisaMarcaModelo(ModeloED)
            lView = Nothing

            ' The assignment happens after the form constructor returns, so it stores ModeloED as
            ' it stands at that point.
            mBuscaModeloED = ModeloED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Creates an empty note and hands it to the entry-note list form filtered on tpSituacao.ativo.
    ''' It then returns that same object, so the result is whatever the form's constructor wrote
    ''' into it.
    ''' </summary>
    Public Function PesquisaNFCompra() As notaFiscalED
        Try
            Dim notaFiscalED As New notaFiscalED()
            Dim lView As frmNotaFiscalEntradaLista = New frmNotaFiscalEntradaLista(notaFiscalED, SELTETOR.tpSituacao.ativo)
            lView = Nothing
            Return notaFiscalED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Arrays are reference types, so the returned array is the one passed in. Element changes made
    ''' by the form are visible to the caller, and the array length stays the same.
    ''' </summary>
    Public Function SelecionaPlacasLiberacaoManual(ByVal listaPlaca() As String) As String()
        Try
            Dim lView As FrmLiberacaoSelecionaPlacas = New FrmLiberacaoSelecionaPlacas(listaPlaca)
            lView = Nothing

            Return listaPlaca
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region


End Class
