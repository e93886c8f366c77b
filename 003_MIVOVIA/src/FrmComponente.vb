' Shows one component fetched from a SOAP service and, when opened for update, lets the user edit
' four S/N indicators, the maximum quantity and the ordering number. The constructor stores the
' item and calls ConsultaDetalhes, which swaps it for the service's hierarchical result and fills
' the fields, the excludente list, the two-level derived list and the radio groups. The origin
' button, the excludente button and a double-click on a derived row each open another read-only
' instance through NewDetalhes. OK runs Salvar, which writes the controls back into the same
' record and sends it to altera. On success it raises componenteAtualizado and closes.
Option Explicit On

Imports SELTETOR
Imports NorteNix.Controls
Imports NorteNix.Util
Imports System.Windows.Forms

Public Class FrmComponente
    Inherits NorteNix.MDI.Forms.BaseDadosControle

    ''' <summary>
    ''' Raised only after Salvar succeeds, just before the form closes, so listeners can reload
    ''' their data.
    ''' </summary>
    Public Event componenteAtualizado()
    ''' <summary>
    ''' The record on screen. ConsultaDetalhes replaces it with the service's answer, Salvar changes
    ''' it in place, and the excludente form receives this same instance.
    ''' </summary>
    Private m_ComponenteED As CdvComponenteSoapWS.componenteED
    ''' <summary>
    ''' Id of the origin component, or 0 when there is none. The origin button does nothing unless
    ''' it is above 0.
    ''' </summary>
    Private miComponenteOrig As Long = 0
    ''' <summary>
    ''' Declared WithEvents so excludenteAtualizado runs. Each click on btnExcludenteNovo reassigns
    ''' it, so only the latest form's event is handled.
    ''' </summary>
    Private WithEvents mFrmComponenteExcludente As FrmComponenteExcludente
    ''' <summary>
    ''' Used for the queries. Salvar builds its own separate client for the update.
    ''' </summary>
    Private mComponenteRN As CdvComponenteSoapWS.ComponenteSoapClient = CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))
    Public Sub New(ByVal item As CdvComponenteSoapWS.componenteED, ByVal tpAcao As tpAcaoTela)
        MyBase.New()
        InitializeComponent()
        Try
            ' Only nroIntComponente needs to be filled in, as NewDetalhes shows. ConsultaDetalhes
            ' sends this object to the service and keeps whatever comes back.
            m_ComponenteED = item
            'Listas
            lstExcludentes.DisplayMember = "nomeReduzido"
            lstExcludentes.ValueMember = "nroIntComponente"
            'Botões Detalhes
            btnSoldarenExcludente.Enabled = False
            btnSoldarenOriginario.Enabled = False
            ConsultaDetalhes()
            ' Fields, the new-excludente button and OK are editable only in Atualizar mode. Any
            ' other mode gives a read-only view.
            HabilitaCampos(tpAcao = tpAcaoTela.Atualizar)
            prOk.ReadOnly = Not (tpAcao = tpAcaoTela.Atualizar)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub ConsultaDetalhes()
        Try
            ' If the service returns Nothing, the block below is skipped and every field stays
            ' blank.
            m_ComponenteED = mComponenteRN.consultaHierarquicaDesc(m_ComponenteED)
            'Exibe os detalhes
            If Not m_ComponenteED Is Nothing Then
                Me.Text = String.Format("Detalhes Componente [{0}]", m_ComponenteED.nroIntComponente)
                If Not m_ComponenteED.tipoVeiculoED Is Nothing Then
                    txtTipoVeiculo.Text = m_ComponenteED.tipoVeiculoED.txtDescricao
                End If
                If Not m_ComponenteED.pecaED Is Nothing Then
                    txtComponente.Text = m_ComponenteED.pecaED.nomeReduzido
                End If
                ' componenteED1 is the origin component. Its id is kept for the origin button even
                ' when it has no pecaED name to show.
                If Not m_ComponenteED.componenteED1 Is Nothing Then
                    miComponenteOrig = m_ComponenteED.componenteED1.nroIntComponente
                    If Not m_ComponenteED.componenteED1.pecaED Is Nothing Then
                        txtComponenteOrig.Text = m_ComponenteED.componenteED1.pecaED.nomeReduzido
                    End If
                    btnSoldarenOriginario.Enabled = True
                End If
                txtMonitorado.Text = CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.indMonitoria)
                txtPrincipal.Text = CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.indComponentePrincipal)
                prQtdMax.Text = m_ComponenteED.qtdMaxPermitida
                txtNumOrdenacao.Text = m_ComponenteED.nroOrdenacaoComponente.ToString()
                ' Excludentes come from a separate service call, while derivadas come from the
                ' listaFilhos already loaded above.
                MontaExcludentes()
                MontaDerivadas()
                PopulaIndicadores()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub
    ''' <summary>
    ''' Flattens two levels of listaFilhos into the ListView: children at indent 0 and grandchildren
    ''' at indent 1. Deeper levels are not shown. Each row holds the name plus four subitems
    ''' (monitored, principal, max quantity, component id). The double-click handler relies on that
    ''' column layout.
    ''' </summary>
    Private Sub MontaDerivadas()
        Try

            Dim nItemList As New ListViewItem
            Dim bImage As Integer = 0
            lsvDerivadas.View = View.Details
            lsvDerivadas.FullRowSelect = True

            If Not m_ComponenteED.listaFilhos Is Nothing Then
                For iFilho = 0 To m_ComponenteED.listaFilhos.Length - 1
                    nItemList = New ListViewItem(m_ComponenteED.listaFilhos(iFilho).pecaED.nomeReduzido)
                    nItemList.IndentCount = 0
                    nItemList.SubItems.Add(CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.listaFilhos(iFilho).indMonitoria))
                    nItemList.SubItems.Add(CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.listaFilhos(iFilho).indComponentePrincipal))
                    nItemList.SubItems.Add(m_ComponenteED.listaFilhos(iFilho).qtdMaxPermitida)
                    nItemList.SubItems.Add(m_ComponenteED.listaFilhos(iFilho).nroIntComponente)
                    lsvDerivadas.Items.Add(nItemList)

                    If Not m_ComponenteED.listaFilhos(iFilho).listaFilhos Is Nothing Then
                        For jFilho = 0 To m_ComponenteED.listaFilhos(iFilho).listaFilhos.Length - 1
                            ' The last grandchild of each child gets image index 0 and the others
                            ' get 1. Three grandchildren, for example, get 1, 1, 0.
                            bImage = IIf(jFilho = m_ComponenteED.listaFilhos(iFilho).listaFilhos.Length - 1, 0, 1)
                            nItemList = New ListViewItem(m_ComponenteED.listaFilhos(iFilho).listaFilhos(jFilho).pecaED.nomeReduzido, bImage)
                            nItemList.IndentCount = 1
                            nItemList.SubItems.Add(CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.listaFilhos(iFilho).listaFilhos(jFilho).indMonitoria))
                            nItemList.SubItems.Add(CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.listaFilhos(iFilho).listaFilhos(jFilho).indComponentePrincipal))
                            nItemList.SubItems.Add(m_ComponenteED.listaFilhos(iFilho).listaFilhos(jFilho).qtdMaxPermitida)
                            nItemList.SubItems.Add(m_ComponenteED.listaFilhos(iFilho).listaFilhos(jFilho).nroIntComponente)
                            lsvDerivadas.Items.Add(nItemList)
                        Next
                    End If
                Next
                ' Column sizing runs here only when there are children. SizeChanged also calls it.
                ResizeListDerivadas()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the excludente list from the service, using only the current component's id. It runs
    ''' on first load and again when the excludente form reports a change. Results without a pecaED
    ''' are skipped.
    ''' </summary>
    Private Sub MontaExcludentes()
        Try

            lstExcludentes.Items.Clear()
            Dim view As CdvComponenteSoapWS.componenteED() = mComponenteRN.listaExcludente(New CdvComponenteSoapWS.componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = m_ComponenteED.nroIntComponente})
            If Not view Is Nothing Then
                For Each item As SELTETOR.CdvComponenteSoapWS.componenteED In view
                    If Not item.pecaED Is Nothing Then
                        ' The piece's id is overwritten with the component id, so the excludente
                        ' button opens the related component rather than a piece.
                        item.pecaED.nroIntPeca = item.nroIntComponente
                        item.pecaED.nomeReduzido = item.pecaED.nomeReduzido.ToUpper
                        lstExcludentes.Items.Add(item.pecaED)
                    End If
                Next
                If lstExcludentes.Items.Count > 0 Then
                    btnSoldarenExcludente.Enabled = True
                    ' Selects the first entry so the excludente button has a target straight away.
                    lstExcludentes.SelectedIndex = 0
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub PopulaIndicadores()
        Try
            ' Only the exact, case-sensitive value "S" selects Sim. Nothing, an empty string, "s"
            ' or any other value selects Não. The same rule applies to all four groups.
            If Not String.IsNullOrEmpty(m_ComponenteED.indDesmonteObrigatorio) AndAlso m_ComponenteED.indDesmonteObrigatorio.Equals("S") Then
                rdoDesmonteObrigatorioSim.Checked = True
            Else
                rdoDesmonteObrigatorioNao.Checked = True
            End If
            If Not String.IsNullOrEmpty(m_ComponenteED.indRespeitaBloqueio) AndAlso m_ComponenteED.indRespeitaBloqueio.Equals("S") Then
                rdoBloqueioSim.Checked = True
            Else
                rdoBloqueioNao.Checked = True
            End If
            If Not String.IsNullOrEmpty(m_ComponenteED.indExigeRT) AndAlso m_ComponenteED.indExigeRT.Equals("S") Then
                rdoRTSim.Checked = True
            Else
                rdoRTNao.Checked = True
            End If
            If Not String.IsNullOrEmpty(m_ComponenteED.indPrazoInclusao) AndAlso m_ComponenteED.indPrazoInclusao.Equals("S") Then
                rbPrazoSim.Checked = True
            Else
                rbPrazoNao.Checked = True
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Turns every editable control on or off together. The constructor calls it once, based on the
    ''' screen mode.
    ''' </summary>
    Private Sub HabilitaCampos(bHabilita As Boolean)
        pnlDesmonteObrigatorio.Enabled = bHabilita
        pnlExigeRT.Enabled = bHabilita
        pnlPrazoInclusao.Enabled = bHabilita
        pnlRespeitaBloqueio.Enabled = bHabilita
        prQtdMax.ReadOnly = Not bHabilita
        prQtdMax.NoBorderReadOnly = Not bHabilita
        txtNumOrdenacao.ReadOnly = Not bHabilita
        txtNumOrdenacao.NoBorderReadOnly = Not bHabilita
        btnExcludenteNovo.Enabled = bHabilita
    End Sub
    Private Sub ResizeListDerivadas()
        Try
            ' The first column gets the list width minus 250 pixels, which leaves room for the
            ' four data columns. A 700-pixel list gives a 450-pixel first column.
            lsvDerivadas.Columns(0).Width = lsvDerivadas.Width - 250
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Opens a new read-only instance of this form for the given component id, passing only the id.
    ''' Ids of 0 or less are ignored.
    ''' </summary>
    Private Sub NewDetalhes(ByVal intComponente As Long)
        Try
            If intComponente > 0 Then
                Dim form As MIVOVIA.FrmComponente
                Dim peca As New CdvComponenteSoapWS.componenteED
                peca.nroIntComponente = intComponente
                peca.nroIntComponenteSpecified = True
                form = New MIVOVIA.FrmComponente(peca, SELTETOR.tpAcaoTela.Visualizar)
                FunGen.ShowForm(form, False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when altera completes. Any exception, including Integer.Parse on
    ''' non-numeric text, goes to TrataErro, and the function then returns the default False, so the
    ''' OK handler keeps the form open.
    ''' </summary>
    Private Function Salvar() As Boolean
        Try

            Dim loComponentern As CdvComponenteSoapWS.ComponenteSoapClient = CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))
            m_ComponenteED.indDesmonteObrigatorio = IIf(rdoDesmonteObrigatorioSim.Checked, "S", "N")
            m_ComponenteED.indRespeitaBloqueio = IIf(rdoBloqueioSim.Checked, "S", "N")
            m_ComponenteED.indExigeRT = IIf(rdoRTSim.Checked, "S", "N")
            m_ComponenteED.indPrazoInclusao = IIf(rbPrazoSim.Checked, "S", "N")
            ' With an empty ordering field it sends 0 and sets the Specified flag to False, so the
            ' value is left out of the SOAP request instead of being sent as 0.
            If Not String.IsNullOrEmpty(txtNumOrdenacao.Text) Then
                m_ComponenteED.nroOrdenacaoComponente = Integer.Parse(txtNumOrdenacao.Text)
                m_ComponenteED.nroOrdenacaoComponenteSpecified = True
            Else
                m_ComponenteED.nroOrdenacaoComponente = 0
                m_ComponenteED.nroOrdenacaoComponenteSpecified = False
            End If
            ' An empty quantity field leaves the value loaded from the service unchanged.
            If Not String.IsNullOrEmpty(prQtdMax.Text) Then
                m_ComponenteED.qtdMaxPermitida = Integer.Parse(prQtdMax.Text)
            End If
            loComponentern.altera(m_ComponenteED)
            Return True

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function
    '------------------------------------------------------------------------------------------------------------------------
    Private Sub lsvDerivadas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvDerivadas.DoubleClick
        Try
            ' Only rows with exactly five subitems, as built by MontaDerivadas, are accepted.
            ' Double-clicking with nothing selected throws, and TrataErro handles it.
            If Not lsvDerivadas.SelectedItems(0).SubItems Is Nothing AndAlso lsvDerivadas.SelectedItems(0).SubItems.Count = 5 Then
                ' Subitem 4 is the component id column added last in MontaDerivadas.
                Dim intComponente = CLng(lsvDerivadas.SelectedItems(0).SubItems(4).Text)
                If intComponente > 0 Then
                    NewDetalhes(intComponente)
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub FrmComponente_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        Try
            ResizeListDerivadas()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub btnSoldarenOriginario_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnSoldarenOriginario.Click
        Try
            If miComponenteOrig > 0 Then
                NewDetalhes(miComponenteOrig)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub btnSoldarenExcludente_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnSoldarenExcludente.Click
        Try
            Dim ws As CdvComponenteSoapWS.pecaED
            ' The list holds the pecaED objects added in MontaExcludentes, whose nroIntPeca was
            ' set to the component id. No selection yields Nothing, which is ignored.
            ws = CType(lstExcludentes.SelectedItem, CdvComponenteSoapWS.pecaED)
            If Not ws Is Nothing AndAlso ws.nroIntPeca > 0 Then
                NewDetalhes(ws.nroIntPeca)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    Private Sub btnExcludenteNovo_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnExcludenteNovo.Click
        Try
            ' The child form receives this form's own record instance. Its excludenteAtualizado
            ' event triggers a list refresh here.
            mFrmComponenteExcludente = New FrmComponenteExcludente(m_ComponenteED)
            NorteNix.Util.FunGen.ShowForm(mFrmComponenteExcludente, False)
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub
    '------------------------------------------------------------------------------------------------------------------------
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        ' The message, the event and the close happen only when Salvar returns True.
        If Salvar() Then
            CCdvGen.Aviso("Alteração realizada com sucesso.", "Editar Componente", MsgBoxStyle.OkOnly)
            RaiseEvent componenteAtualizado()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Runs when the excludente form raises its event, and refetches the list from the service.
    ''' </summary>
    Public Sub excludenteAtualizado() Handles mFrmComponenteExcludente.excludenteAtualizado
        Try
            MontaExcludentes()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

End Class
