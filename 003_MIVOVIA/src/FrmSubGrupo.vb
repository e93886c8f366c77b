Imports NorteNix.Util
Imports SELTETOR

''' <summary>
''' Subgroup form: Incluir (from FrmSubGrupoLista, or from FrmGrupoLista with the group fixed),
''' Alterar, or details for any other action. A save raises AtualizarLista.
''' </summary>
Public Class FrmSubGrupo

    ''' <summary>
    ''' A web service client is created for each form instance.
    ''' </summary>
    Private mSubGrupoRN As CdvSubgrupoSoapWS.SubgrupoSoapClient = CCdvGen.CreateWS(GetType(CdvSubgrupoSoapWS.SubgrupoSoapClient))
    ''' <summary>
    ''' For a new subgroup this empty record is filled with the credenciado code here and the form
    ''' data on save. Otherwise it is replaced by the stored record.
    ''' </summary>
    Private mSubGrupoED As New CdvSubgrupoSoapWS.subgrupoED
    Private mTpTela As tpAcaoTela

    Public Event AtualizarLista()

    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal subgrupoED As CdvSubgrupoSoapWS.subgrupoED, ByVal grupoED As CdvGrupoSoapWS.grupoED)
        InitializeComponent()
        Try
            mTpTela = tpTela
            ' Only active groups are offered. A stored inactive group is not added, so setting the
            ' value below may not select it.
            CCdvGen.montaComboGrupo(cboGrupo, True, tpSituacao.Ativos)

            If subgrupoED IsNot Nothing Then
                ' Only the key of the passed subgroup is used. The full record is fetched again,
                ' so edits start from the stored data.
                mSubGrupoED = mSubGrupoRN.consultaSubgrupo(New CdvSubgrupoSoapWS.subgrupoED With {.nroIntSubgrupo = subgrupoED.nroIntSubgrupo, .nroIntSubgrupoSpecified = True})
                ' The code field shows the sequential number, not the internal key.
                txtCodigo.Text = mSubGrupoED.nroSequencialSubgrupo.ToString
                txtNomeSubgrupo.Text = mSubGrupoED.txtNomeSubgrupo
                If mSubGrupoED.grupoED IsNot Nothing Then cboGrupo.Value = mSubGrupoED.grupoED.nroIntGrupo
            Else
                ' A new subgroup belongs to the logged-in CDV, or to the credenciado chosen in the list.
                mSubGrupoED.codCredenciado = IIf(CCdvGen.CDVLogado, NorteNix.Servidor.FunServ.getMTM.Cliente, CdvPropriedades.CdvSelecionado)
            End If

            ' A fixed group wins over what was loaded above. It also sets the owning credenciado
            ' from that group, even when a subgroup was passed.
            If grupoED IsNot Nothing Then
                cboGrupo.Value = grupoED.nroIntGrupo
                cboGrupo.ReadOnly = True
                mSubGrupoED.codCredenciado = grupoED.codCredenciado
            End If

            ' Any action other than Incluir or Alterar opens a read-only details form.
            If mTpTela = tpAcaoTela.Incluir Then
                Me.Text = "Novo Subgrupo"
            ElseIf mTpTela = tpAcaoTela.Alterar Then
                Me.Text = "Edição do Subgrupo"
            Else
                Me.Text = "Detalhes do Subgrupo"
                txtNomeSubgrupo.ReadOnly = True
                cboGrupo.ReadOnly = True
                PrOkCancelarAjuda.ReadOnly = True
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            prValidacao.Clear()
            ' Both rules are checked before leaving, so both errors can show at once.
            If cboGrupo.Value <= 0 Then
                prValidacao.SetError(cboGrupo, "Informe o Grupo.")
            End If
            ' The name is trimmed first. For example, "  AB " has 2 characters and is rejected.
            If txtNomeSubgrupo.Text.Trim.Length < 3 Then
                prValidacao.SetError(txtNomeSubgrupo, "Defina o nome do subgrupo com pelo menos 3 caracteres.")
            End If
            If prValidacao.Count > 0 Then Exit Sub

            mSubGrupoED.txtNomeSubgrupo = txtNomeSubgrupo.Text.Trim
            ' A new group reference is built from the combo value, with its Specified flag set so
            ' the key is serialized.
            mSubGrupoED.grupoED = New CdvSubgrupoSoapWS.grupoED With {.nroIntGrupo = cboGrupo.Value, .nroIntGrupoSpecified = True}

            If mTpTela = tpAcaoTela.Incluir Then
                mSubGrupoED.tpSituacao = "A"
                ' The service's result replaces the local record.
                mSubGrupoED = mSubGrupoRN.incluiSubgrupo(mSubGrupoED)
            Else
                mSubGrupoED = mSubGrupoRN.alteraSubgrupo(mSubGrupoED)
            End If

            CCdvGen.Aviso("Registro(s) atualizado(s) com sucesso.", "Salvar Subgrupo", MsgBoxStyle.Information)
            ' Raised only after a successful save. An exception skips the event and the close.
            RaiseEvent AtualizarLista()
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
