' Creates, shows or edits a part record through the PecaSoapClient web service, with the mode
' chosen by the constructor. The second constructor loads the record by its number before
' MontaTela fills fields and picks visible panels for that mode. On OK, inclusion builds a record
' from the inputs and sends it only after ConfirmaInclusao checks for similar short names, while
' edit mode sends only changed notes or the replacement flag and raises pecaAtualizada. The form
' closes after either path unless the user declines inclusion or an error is caught.
Imports NorteNix.Util
Imports SELTETOR
Imports SELTETOR.CdvPecaSoapWS

Public Class FrmPeca

    ''' <summary>
    ''' One service client per form, shared by the consulta, inclui, altera and lista calls.
    ''' </summary>
    Private mPecaRN As PecaSoapClient = CType(CCdvGen.CreateWS(GetType(PecaSoapClient)), PecaSoapClient)
    ''' <summary>
    ''' Holds the loaded record in view and edit modes, or the record built on inclusion; it stays
    ''' Nothing with the first constructor, so MontaTela's non-inclusion branch needs the second
    ''' one.
    ''' </summary>
    Private mPecaED As pecaED

    ''' <summary>
    ''' Raised only after a successful altera call, never on inclusion.
    ''' </summary>
    Public Event pecaAtualizada()

    Private mTpTela As tpAcaoTela

    Public Sub New(ByVal tpTela As tpAcaoTela)
        InitializeComponent()

        Try
            mTpTela = tpTela
            MontaTela()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Only the number is set, with its Specified flag True so the service receives it. A Nothing
    ''' result is turned into an exception, so MontaTela is skipped and the form stays unfilled.
    ''' </summary>
    Public Sub New(ByVal tpTela As tpAcaoTela, ByVal nroIntPeca As Long)
        InitializeComponent()

        Try
            mPecaED = New pecaED
            mPecaED.nroIntPeca = nroIntPeca
            mPecaED.nroIntPecaSpecified = True
            mPecaED = mPecaRN.consulta(mPecaED)

            mTpTela = tpTela
            If mPecaED Is Nothing Then
                Throw New Exception("Peça não encontrada.")
            End If

            MontaTela()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub MontaTela()
        Try

            ' Inclusion shows fixed defaults and leaves the code box disabled, so the user never
            ' types the record number.
            If mTpTela = tpAcaoTela.Inclui Then

                txtCodigo.Enabled = False

                txtNomeCompleto.ReadOnly = False
                txtNomeReduzido.ReadOnly = False
                txtIndDiversa.Text = "Sim"
                txtSituacao.Text = "Ativo"
                lblAptaReposicao.Text = "Sim"
                pnlDiverso.Visible = True
                pnlApta.Visible = True
                pnlAptaLabel.Visible = False
                Me.Text = "Inclusão de Peça"

            Else

                Me.Text = String.Format("Detalhes Peça [{0}]", mPecaED.nroIntPeca)

                txtCodigo.Text = mPecaED.nroIntPeca.ToString()
                txtNomeReduzido.Text = mPecaED.nomeReduzido.Trim
                txtNomeCompleto.Text = mPecaED.nomeCompleto.Trim
                txtSituacao.Text = CCdvGen.BuscaDescricaoSituacao(mPecaED.tpSituacao)
                txtIndDiversa.Text = CCdvGen.BuscaDescricaoSimNao(mPecaED.indDiversa)
                txtObs.Text = mPecaED.txtObs

                ' Any stored value other than the Sim description, including Nothing, selects Não.
                If mPecaED.indAptaReposicao = CCdvGen.EnumDescription(tpIndSimNao.Sim) Then
                    rbAptaSim.Checked = True
                    lblAptaReposicao.Text = "Sim"
                Else
                    rbAptaNao.Checked = True
                    lblAptaReposicao.Text = "Não"

                End If
                ' Consulta locks the form and hides an empty notes box; Altera keeps the radio
                ' panel so notes and the flag stay editable.
                If mTpTela = tpAcaoTela.Consulta Then
                    CCdvGen.SetaFormDetalhes(Me, False)

                    If Not String.IsNullOrEmpty(mPecaED.txtObs) Then
                        txtObs.ReadOnly = True
                    Else
                        txtObs.Visible = False
                    End If
                    pnlApta.Visible = False
                    pnlAptaLabel.Visible = True
                Else
                    pnlApta.Visible = True
                    pnlAptaLabel.Visible = False
                End If

            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)

        End Try
    End Sub

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try

            If mTpTela = tpAcaoTela.Inclui Then
                mPecaED = New pecaED

                mPecaED.nomeCompleto = txtNomeCompleto.Text.Trim
                mPecaED.nomeReduzido = txtNomeReduzido.Text.Trim
                mPecaED.indDiversa = IIf(rbDiversaSim.Checked = True, "S", "N")
                ' Situation is always sent as "A" on inclusion, whatever txtSituacao shows.
                mPecaED.tpSituacao = "A"
                mPecaED.indAptaReposicao = IIf(rbAptaSim.Checked = True, "S", "N")
                mPecaED.txtObs = txtObs.Text.Trim

                If ConfirmaInclusao() Then
                    mPecaED = mPecaRN.inclui(mPecaED)

                    CCdvGen.Aviso("Peça incluída com sucesso!", Me.Text, MsgBoxStyle.OkOnly)
                Else
                    Exit Sub
                End If
            Else

                ' Original values are compared with the controls so altera runs only on a real
                ' change; stored notes of Nothing count as "", so an empty box is unchanged.
                Dim str As String = mPecaED.indAptaReposicao
                Dim sObs As String
                Dim bAteraPeca As Boolean = False

                If mPecaED.txtObs Is Nothing Then
                    sObs = ""
                Else
                    sObs = mPecaED.txtObs
                End If

                If mTpTela = tpAcaoTela.Altera Then
                    If (sObs <> txtObs.Text) Then
                        mPecaED.txtObs = txtObs.Text
                        bAteraPeca = True
                    End If

                    ' Example: stored "S" with rbAptaNao checked gives "N", which differs, so the
                    ' flag is updated and a save follows.
                    If (str <> IIf(rbAptaNao.Checked = True, "N", "S")) Then
                        mPecaED.indAptaReposicao = IIf(rbAptaNao.Checked = True, "N", "S")
                        bAteraPeca = True
                    End If

                    If (bAteraPeca = True) Then
                        mPecaRN.altera(mPecaED)

                        CCdvGen.Aviso("Peça alterada com sucesso!", Me.Text, MsgBoxStyle.OkOnly)

                        RaiseEvent pecaAtualizada()
                    End If
                End If

            End If

            ' Also reached in Consulta mode and in Altera with nothing changed, closing without
            ' any service call.
            Me.Close()
        Catch ex As Exception
            ' A failure whose message carries the full-name marker gets a duplicate-name warning
            ' instead of the generic handler; the form stays open.
            If ex.Message.Contains("??CS_NOMECOMPLETO??") Then
                CCdvGen.Aviso("O nome informado já foi utilizado!" & vbCrLf & "Antes de inserir uma peça nova verifique se ela já não existe no sistema." _
                              , Me.Text, MsgBoxStyle.OkOnly)
            Else
                FunGen.TrataErro(ex)
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Returns True when no similar short name exists or the user answers Yes; returns False after
    ''' warning about an empty short name, or when the user declines, with No as the default button.
    ''' </summary>
    Private Function ConfirmaInclusao() As Boolean
        Dim Ped As New pecaED
        Dim pLista() As pecaED

        If Not String.IsNullOrEmpty(txtNomeReduzido.Text.Trim) Then
            Ped.nomeReduzido = txtNomeReduzido.Text.Trim
            Ped.propLista = New propLista()

            pLista = mPecaRN.lista(Ped)
            ' Nothing or an empty array counts as no similar part; three matches would ask
            ' "Existem 3 peça(s)…".
            If pLista IsNot Nothing AndAlso pLista.Length > 0 Then

                If MsgBox("Existem " & pLista.Length & " peça(s) com nome semelhante no sistema. Tem certeza que deseja incluir?" _
                    , MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
                    Return True 'optou por incluir
                End If
            Else
                Return True 'nao existe similar
            End If
        Else
            CCdvGen.Aviso("Informe o nome reduzido.", Me.Text, MsgBoxStyle.OkOnly)
        End If

        Return False
    End Function

End Class
