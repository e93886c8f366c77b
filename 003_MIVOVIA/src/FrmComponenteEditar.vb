''' <summary>
''' Loads one component record from a SOAP service, shows its fields for editing, and sends the
''' changes back. The constructor stores the record it is given and calls ConsultaDetalhes, which
''' replaces it with the service's fuller copy and fills the controls. OK calls Salvar, which copies
''' the control values back into that same object and sends it with altera. On success, listeners of
''' componenteAtualizado are notified and the form closes. Load and save errors are caught and
''' passed to TrataErro.
''' </summary>
Public Class FrmComponenteEditar

    ''' <summary>
    ''' Salvar changes this same object, so fields the form does not show go back to the service as
    ''' they were loaded.
    ''' </summary>
    Private m_ComponenteED As SELTETOR.CdvComponenteSoapWS.componenteED

    ''' <summary>
    ''' Raised only after a successful save, just before the form closes.
    ''' </summary>
    Public Event componenteAtualizado()


    Public Sub New(ByVal item As SELTETOR.CdvComponenteSoapWS.componenteED)
        InitializeComponent()
        Try
            m_ComponenteED = item

            ' ConsultaDetalhes has its own handler, so a failed load still opens the form, with
            ' empty controls.
            ConsultaDetalhes()
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ConsultaDetalhes()
        Dim lc_CliWS As SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient
        Try
            lc_CliWS = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient)), SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient)
            ' The service result replaces the field. If it is Nothing, no control is filled, and a
            ' later Salvar fails on its first assignment and reports through TrataErro.
            m_ComponenteED = lc_CliWS.consultaHierarquicaDesc(m_ComponenteED)

            If m_ComponenteED IsNot Nothing Then
                Me.Text = String.Format("Editar Componente [{0}]", m_ComponenteED.nroIntComponente)
                If (m_ComponenteED.tipoVeiculoED IsNot Nothing) Then
                    txtTipoVeiculo.Text = m_ComponenteED.tipoVeiculoED.txtDescricao
                End If
                If (m_ComponenteED.pecaED IsNot Nothing) Then
                    txtComponente.Text = m_ComponenteED.pecaED.nomeReduzido
                End If
                If (m_ComponenteED.componenteED1 IsNot Nothing AndAlso m_ComponenteED.componenteED1.pecaED IsNot Nothing) Then
                    txtComponenteOrig.Text = m_ComponenteED.componenteED1.pecaED.nomeReduzido
                End If
                ' When a Specified flag is false, the box stays empty instead of showing 0.
                If (m_ComponenteED.nroOrdenacaoComponenteSpecified) Then
                    txtNroOrdenacao.Text = CStr(m_ComponenteED.nroOrdenacaoComponente)
                End If
                If (m_ComponenteED.qtdMaxPermitidaSpecified) Then
                    txtQtdMaxima.Text = CStr(m_ComponenteED.qtdMaxPermitida)
                End If
                ' When indDiversa is "S", the maximum quantity box becomes read-only, but Salvar
                ' still parses and sends what it holds.
                If (m_ComponenteED.pecaED IsNot Nothing AndAlso "S".Equals(m_ComponenteED.pecaED.indDiversa)) Then
                    txtQtdMaxima.ReadOnly = True
                End If
                ' Only "S" selects the Sim button. Null, empty or any other value selects Não, so
                ' each radio pair ends with one choice.
                If (Not String.IsNullOrEmpty(m_ComponenteED.indDesmonteObrigatorio) AndAlso (m_ComponenteED.indDesmonteObrigatorio.Equals("S"))) Then
                    rdoDesmonteObrigatorioSim.Checked = True
                Else
                    rdoDesmonteObrigatorioNao.Checked = True
                End If

                If (Not String.IsNullOrEmpty(m_ComponenteED.indRespeitaBloqueio) AndAlso (m_ComponenteED.indRespeitaBloqueio.Equals("S"))) Then
                    rdoBloqueioSim.Checked = True
                Else
                    rdoBloqueioNao.Checked = True
                End If

                If (Not String.IsNullOrEmpty(m_ComponenteED.indExigeRT) AndAlso (m_ComponenteED.indExigeRT.Equals("S"))) Then
                    rdoRTSim.Checked = True
                Else
                    rdoRTNao.Checked = True
                End If

                If (Not String.IsNullOrEmpty(m_ComponenteED.indPrazoInclusao) AndAlso (m_ComponenteED.indPrazoInclusao.Equals("S"))) Then
                    rbPrazoSim.Checked = True
                Else
                    rbPrazoNao.Checked = True
                End If
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function Salvar() As Boolean
        Dim lc_CliWS As SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient

        Try
            lc_CliWS = CType(SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient)), SELTETOR.CdvComponenteSoapWS.ComponenteSoapClient)

            ' IIf returns Object, hence CStr. Each flag is saved as "S" or "N" from its Sim
            ' button.
            Me.m_ComponenteED.indDesmonteObrigatorio = CStr(IIf(rdoDesmonteObrigatorioSim.Checked, "S", "N"))
            Me.m_ComponenteED.indRespeitaBloqueio = CStr(IIf(rdoBloqueioSim.Checked, "S", "N"))
            Me.m_ComponenteED.indExigeRT = CStr(IIf(rdoRTSim.Checked, "S", "N"))
            Me.m_ComponenteED.indPrazoInclusao = CStr(IIf(rbPrazoSim.Checked, "S", "N"))

            ' An empty box unsets the order number, giving 0 with Specified False. Non-numeric
            ' text makes Integer.Parse throw, so nothing is sent.
            If (Not String.IsNullOrEmpty(txtNroOrdenacao.Text)) Then
                Me.m_ComponenteED.nroOrdenacaoComponente = Integer.Parse(txtNroOrdenacao.Text)
                Me.m_ComponenteED.nroOrdenacaoComponenteSpecified = True
            Else
                Me.m_ComponenteED.nroOrdenacaoComponente = 0
                Me.m_ComponenteED.nroOrdenacaoComponenteSpecified = False
            End If

            ' Unlike the order number, an empty maximum quantity keeps the previous value and
            ' flag.
            If (Not String.IsNullOrEmpty(txtQtdMaxima.Text)) Then
                Me.m_ComponenteED.qtdMaxPermitida = Integer.Parse(txtQtdMaxima.Text)
                Me.m_ComponenteED.qtdMaxPermitidaSpecified = True
            End If

            lc_CliWS.altera(Me.m_ComponenteED)

            ' After an exception, execution falls through to the end of the function, so it
            ' returns the default False.
            Return True
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Function


    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        ' When Salvar returns False, the form stays open without a notice.
        If Salvar() Then
            SELTETOR.CCdvGen.Aviso("Alteração realizada com sucesso.", "Editar Componente", MsgBoxStyle.OkOnly)
            RaiseEvent componenteAtualizado()
            Me.Close()
        End If
    End Sub

End Class
