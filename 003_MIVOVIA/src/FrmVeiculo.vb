' A vehicle registration form that runs in one of three modes chosen at construction: read-only
' viewing, editing of the observation and authorization flag, or creation of a new vehicle. In
' create mode, a complete plate typed into cbPlaca first checks for an existing record. If none is
' found, a plate query service supplies chassis, registration number, years, brand, model and
' colour. Choosing a brand reloads the model combo. On OK, validaDados copies the entered fields
' into the shared m_VeiculoED and the vehicle service inserts it, while edit mode sends only the
' observation and flag; AtualizarLista is raised whenever OK closes the form.
Imports NorteNix
Imports NorteNix.Util
Imports System.Math
Imports NorteNix.Controls
Imports SELTETOR

Public Class FrmVeiculo

#Region "VARIÁVEIS"

    ''' <summary>
    ''' Vehicle service client, built once per form through CCdvGen.CreateWS; prOk_OKClick uses it
    ''' for both inclui and altera.
    ''' </summary>
    Dim mVeiculoRN As CdvVeiculoSoapWS.VeiculoSoapClient = CCdvGen.CreateWS(GetType(CdvVeiculoSoapWS.VeiculoSoapClient))
    ''' <summary>
    ''' The record shown or built by the form. In view and edit modes the constructor replaces it
    ''' with the caller's object; in create mode it starts empty and validaDados fills it field by
    ''' field.
    ''' </summary>
    Dim m_VeiculoED As New CdvVeiculoSoapWS.veiculoED
    ''' <summary>
    ''' Screen mode from the constructor; prOk_OKClick branches on it to decide between insert,
    ''' update or plain close.
    ''' </summary>
    Dim m_tpTela As SELTETOR.tpAcaoTela
    Dim m_bMsgErro As Boolean = False
    ''' <summary>
    ''' Status code taken from the plate query and written to codSituacaoVeiculo by validaDados; it
    ''' stays 0 if no query answer was received.
    ''' </summary>
    Dim m_SituacaoVeiculo As Integer

    ''' <summary>
    ''' Raised when OK closes the form, so the owner can reload its vehicle list.
    ''' </summary>
    Event AtualizarLista()

#End Region

#Region "CONSTRUTORES"

    ''' <summary>
    ''' In Pesquisa and Alteracao modes veiculoED must be supplied with its modelo and marcaED set,
    ''' because CarregarTela reads them directly. In Inclusao mode it is ignored and m_VeiculoED
    ''' keeps its new empty instance.
    ''' </summary>
    Public Sub New(ByVal tpTela As SELTETOR.tpAcaoTela, Optional ByVal veiculoED As CdvVeiculoSoapWS.veiculoED = Nothing)

        Me.InitializeComponent()
        Me.m_tpTela = tpTela
        Select Case tpTela

            Case SELTETOR.tpAcaoTela.Pesquisa

                Me.m_VeiculoED = veiculoED
                CarregarTela()
                Me.Text = "Detalhes do Veículo"
                ' In view mode the authorization combo is locked as well, so nothing on the screen
                ' can be changed.
                Me.cbAutorizado.ReadOnly = True

            Case SELTETOR.tpAcaoTela.Alteracao

                Me.m_VeiculoED = veiculoED
                CarregarTela()
                ' This must run after CarregarTela, which locks txtObservacao together with every
                ' other text box.
                Me.txtObservacao.ReadOnly = False
                Me.Text = "Edição do Veículo"

            Case SELTETOR.tpAcaoTela.Inclusao

                MontarCombos()
                Me.cbAutorizado.Visible = False
                ' The hidden authorization combo leaves a gap, so the form is shortened by 30
                ' pixels.
                Me.Height = Me.Height - 30

        End Select

    End Sub

#End Region

#Region "FUNCOES"

    ''' <summary>
    ''' Copies the record into the text boxes, hides the entry combos used only for creation and
    ''' locks every text box. It throws if modelo or marcaED is Nothing, and the catch rethrows with
    ''' the same message, so the failure reaches the constructor's caller.
    ''' </summary>
    Public Sub CarregarTela()

        Try
            Me.txtPlaca.Text = m_VeiculoED.txtPlaca
            Me.txtChassi.Text = m_VeiculoED.txtChassi
            Me.txtRenavam.Text = m_VeiculoED.txtRenavam
            Me.txtMarca.Text = Me.m_VeiculoED.modelo.marcaED.nomeMarca
            Me.txtModelo.Text = Me.m_VeiculoED.modelo.nomeModelo
            Me.txtAnoFabricacao.Text = Me.m_VeiculoED.anoFabricacao
            Me.txtAnoModelo.Text = Me.m_VeiculoED.anoModelo
            Me.txtCor.Text = Me.m_VeiculoED.txtCor
            Me.txtObservacao.Text = Me.m_VeiculoED.txtObs
            Me.cbPlaca.Visible = False
            Me.cbChassi.Visible = False
            Me.cbMarca.Visible = False
            Me.cbModelo.Visible = False
            Me.CbCor.Visible = False
            Me.txtPlaca.ReadOnly = True
            Me.txtChassi.ReadOnly = True
            Me.txtRenavam.ReadOnly = True
            Me.txtMarca.ReadOnly = True
            Me.txtModelo.ReadOnly = True
            Me.txtAnoFabricacao.ReadOnly = True
            Me.txtAnoModelo.ReadOnly = True
            Me.txtCor.ReadOnly = True
            Me.txtObservacao.ReadOnly = True


            ' The authorization flag is fixed to the two codes N and S, matched against
            ' indAutorizadoCalmetec.
            Dim AutorizadoCalmetec(1) As AutorizadoED
            AutorizadoCalmetec(0) = New AutorizadoED With {.idAutorizado = "N", .descAutorizado = "NÃO"}
            AutorizadoCalmetec(1) = New AutorizadoED With {.idAutorizado = "S", .descAutorizado = "SIM"}


            Me.cbAutorizado.Clear()
            Me.cbAutorizado.AddItem(AutorizadoCalmetec)
            Me.cbAutorizado.ValueMember = "idAutorizado"
            Me.cbAutorizado.DisplayMember = "descAutorizado"
            ' Setting Value to the stored code selects the matching N or S entry.
            Me.cbAutorizado.Value = m_VeiculoED.indAutorizadoCalmetec


        Catch ex As Exception

            Throw New Exception(ex.Message, ex)

        End Try

    End Sub


    ''' <summary>
    ''' Create-mode setup: combos replace the text boxes, only active brands are listed, and the
    ''' model combo stays empty and locked until a brand selection triggers atualizaModelos.
    ''' </summary>
    Private Sub MontarCombos()

        SELTETOR.CCdvGen.montaComboMarca(Me.cbMarca, True, SELTETOR.tpSituacao.Ativos)

        Me.txtPlaca.Visible = False
        Me.txtChassi.Visible = False
        Me.txtMarca.Visible = False
        Me.txtModelo.Visible = False
        Me.txtCor.Visible = False

        Me.cbModelo.Clear()
        Me.cbModelo.ReadOnly = True

        SELTETOR.CCdvGen.montaComboCorVeiculo(Me.CbCor)
    End Sub

    ''' <summary>
    ''' Checks fields in screen order and stops at the first failure with a warning, returning
    ''' False. Fields that passed before the failure are already written into m_VeiculoED. An
    ''' exception, such as CInt on a non-numeric year, goes to TrataErro, and the function then
    ''' returns the Boolean default, False.
    ''' </summary>
    Private Function validaDados() As Boolean

        Try
            Dim validaCampo As Boolean = False

            ' The plate must be exactly 7 characters after trimming and accepted by the control.
            ' The duplicate lookup is done again here at save time, independently of the one run
            ' on text change.
            If Me.cbPlaca.Text.Trim.Length = 7 AndAlso Me.cbPlaca.IsValid Then
                'verificando se o veiculo já existe na base de dados
                Dim veiSearch As CdvVeiculoSoapWS.veiculoED = SELTETOR.CCdvGen.pesquisaVeiculo(New CdvVeiculoSoapWS.veiculoED With {.txtPlaca = Me.cbPlaca.Text.Trim})
                If Not IsNothing(veiSearch) Then
                    FunGen.Aviso("Veículo já consta na base.")
                    Return False
                Else
                    Me.m_VeiculoED.txtPlaca = Me.cbPlaca.Text.Trim
                    validaCampo = True
                End If
            Else
                FunGen.Aviso("A Placa informada não é válida.")
                Return False
            End If

            ' The chassis needs 1 to 21 characters after trimming, and the registration number 1
            ' to 15.
            If Me.cbChassi.Text.Trim.Length > 0 And Me.cbChassi.Text.Trim.Length <= 21 Then
                Me.m_VeiculoED.txtChassi = Me.cbChassi.Text.Trim
                validaCampo = True
            Else
                FunGen.Aviso("O CHASSI informado não é válido.")
                Return False
            End If

            If Me.txtRenavam.Text.Trim.Length > 0 And Me.txtRenavam.Text.Trim.Length <= 15 Then
                Me.m_VeiculoED.txtRenavam = Me.txtRenavam.Text.Trim
                validaCampo = True
            Else
                FunGen.Aviso("O RENAVAM informado não é válido.")
                Return False
            End If

            ' The brand is only checked and is not stored; the modelo object built below carries
            ' just the model number.
            If Me.cbMarca.Value > 0 Then
                validaCampo = True
            Else
                FunGen.Aviso("A MARCA informada não é válida.")
                Return False
            End If

            If Me.cbModelo.Value > 0 Then
                Me.m_VeiculoED.modelo = New CdvVeiculoSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = Me.cbModelo.Value}
                validaCampo = True
            Else
                FunGen.Aviso("O MODELO informado não é válido.")
                Return False
            End If

            ' The year must have 4 digits and lie between 1900 and the current year. The model
            ' year below also allows one year ahead: if the current year is Y, Y+1 passes and Y+2
            ' fails.
            If Me.txtAnoFabricacao.Text.Trim.Length = 4 Then
                If CInt(Me.txtAnoFabricacao.Text.Trim) >= 1900 And CInt(Me.txtAnoFabricacao.Text.Trim) <= Now.Year Then
                    Me.m_VeiculoED.anoFabricacaoSpecified = True
                    Me.m_VeiculoED.anoFabricacao = Me.txtAnoFabricacao.Text.Trim
                    validaCampo = True
                Else
                    FunGen.Aviso("O ANO DE FABRICAÇÃO informado não é válido.")
                    Return False
                End If
            Else
                FunGen.Aviso("O ANO DE FABRICAÇÃO informado não é válido.")
                Return False
            End If

            If Me.txtAnoModelo.Text.Trim.Length = 4 Then
                If CInt(Me.txtAnoModelo.Text.Trim) >= 1900 And CInt(Me.txtAnoModelo.Text.Trim) <= Now.Year + 1 Then
                    Me.m_VeiculoED.anoModeloSpecified = True
                    Me.m_VeiculoED.anoModelo = Me.txtAnoModelo.Text.Trim
                    validaCampo = True
                Else
                    FunGen.Aviso("O ANO DO MODELO informado não é válido.")
                    Return False
                End If
            Else
                FunGen.Aviso("O ANO DO MODELO informado não é válido.")
                Return False
            End If

            ' The check uses Value, but the stored colour is the displayed Text.
            If Me.CbCor.Value <> "" Then
                Me.m_VeiculoED.txtCor = Me.CbCor.Text
                validaCampo = True
            Else
                FunGen.Aviso("A COR informada não é válida.")
                Return False
            End If

            Me.m_VeiculoED.txtObs = Me.txtObservacao.Text
            Me.m_VeiculoED.codSituacaoVeiculoSpecified = True
            Me.m_VeiculoED.codSituacaoVeiculo = Me.m_SituacaoVeiculo

            ' New vehicles are always saved as authorised ("S"), because the authorization combo
            ' is hidden in create mode.
            Me.m_VeiculoED.indAutorizadoCalmetec = "S"

            ' When execution reaches this line, every check has set validaCampo to True.
            Return validaCampo

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Function

    Private Sub atualizaMarcas(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            If cbMarca.ListCount > 0 Then
                cbMarca.Clear()
            End If


            SELTETOR.CCdvGen.montaComboMarca(Me.cbMarca, True, SELTETOR.tpSituacao.Todos)

            Me.cbModelo.Clear()
            Me.cbModelo.ReadOnly = True


        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets every input except the plate, so the user can keep typing it. The colour combo is
    ''' rebuilt to drop its selection.
    ''' </summary>
    Private Sub limparCampos()

        Me.cbChassi.Text = ""
        Me.txtRenavam.Text = ""
        Me.cbMarca.SelectedIndex = -1
        Me.cbModelo.SelectedIndex = -1
        Me.txtAnoFabricacao.Text = ""
        Me.txtAnoModelo.Text = ""
        Me.txtObservacao.Text = ""
        SELTETOR.CCdvGen.montaComboCorVeiculo(Me.CbCor)
        Me.txtTipo.Text = ""
        Me.txtTipo.Visible = False


    End Sub

    ''' <summary>
    ''' Runs when a complete plate is typed. An existing vehicle clears the fields and sets the
    ''' error flag; otherwise the plate query fills the form, mapping its brand code to internal
    ''' brand and model numbers.
    ''' </summary>
    Private Sub CarregarDadosPlaca()

        Dim veiSearch As CdvVeiculoSoapWS.veiculoED = SELTETOR.CCdvGen.pesquisaVeiculo(New CdvVeiculoSoapWS.veiculoED With {.txtPlaca = Me.cbPlaca.Text.Trim})

        If Not IsNothing(veiSearch) Then

            limparCampos()

            MsgBox("Veículo já consta na base.", MsgBoxStyle.OkOnly, "Cadastro de Veículo")

            m_bMsgErro = True

        Else

            ' Brand/model mapping client, created on each call and used only when the answer
            ' carries a brand code.
            Dim mCdvMarcaModeloRenavamRn As CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient = CCdvGen.CreateWS(GetType(CdvMarcaModeloRenavamSoapWS.MarcaModeloRenavamSoapClient))
            Dim mCdvMarcaModeloRenavamED As New CdvMarcaModeloRenavamSoapWS.marcaModeloRenavamED
            Dim mVeiculoResposta As VeiVeiculoSoapWS.veiculoResposta = Nothing

            Try
                ' If the query fails, the fields are cleared and the message shown;
                ' mVeiculoResposta stays Nothing, so the filling below is skipped.
                mVeiculoResposta = SELTETOR.CCdvGen.consultaPlacaVei(Me.cbPlaca.Text.Trim, True)
            Catch ex As Exception
                limparCampos()
                MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Cadastro de Veículo")
            End Try

            'Carregar Classe Veiculo//////////////////////////////////////////////////////////////////////////////
            If Not IsNothing(mVeiculoResposta) Then

                ' Each field is emptied when the answer lacks it, so values from a previously
                ' typed plate do not remain.
                If Not (mVeiculoResposta.chassi Is Nothing) AndAlso mVeiculoResposta.chassi.Length > 0 Then
                    Me.cbChassi.Text = mVeiculoResposta.chassi
                Else
                    Me.cbChassi.Text = ""
                End If

                If mVeiculoResposta.renavamSpecified Then
                    Me.txtRenavam.Text = mVeiculoResposta.renavam
                Else
                    Me.txtRenavam.Text = ""
                End If

                If mVeiculoResposta.anoFabricacaoSpecified Then
                    Me.txtAnoFabricacao.Text = mVeiculoResposta.anoFabricacao
                Else
                    Me.txtAnoFabricacao.Text = ""
                End If

                If mVeiculoResposta.anoModeloSpecified Then
                    Me.txtAnoModelo.Text = mVeiculoResposta.anoModelo
                Else
                    Me.txtAnoModelo.Text = ""
                End If

                If mVeiculoResposta.codMarcaSpecified Then
                    mCdvMarcaModeloRenavamED.codMarcaRenavamSpecified = True
                    mCdvMarcaModeloRenavamED.codMarcaRenavam = mVeiculoResposta.codMarca

                    ' consulta returns the mapped record, which replaces the request object.
                    mCdvMarcaModeloRenavamED = mCdvMarcaModeloRenavamRn.consulta(mCdvMarcaModeloRenavamED)

                    If Not mCdvMarcaModeloRenavamED.modeloED Is Nothing AndAlso _
                       mCdvMarcaModeloRenavamED.modeloED.nroIntModeloSpecified Then

                        If Not mCdvMarcaModeloRenavamED.modeloED.marcaED Is Nothing AndAlso mCdvMarcaModeloRenavamED.modeloED.marcaED.nroIntMarcaSpecified Then
                            ' The brand is set before the model, so that if setting it raises
                            ' SelectedIndexChanged, atualizaModelos has already loaded that
                            ' brand's models when the model value is assigned.
                            Me.cbMarca.Value = mCdvMarcaModeloRenavamED.modeloED.marcaED.nroIntMarca
                        Else
                            Me.cbMarca.SelectedIndex = -1
                        End If

                        Me.cbModelo.Value = mCdvMarcaModeloRenavamED.modeloED.nroIntModelo
                    Else
                        Me.cbModelo.SelectedIndex = -1
                    End If

                End If


                If Not mVeiculoResposta.descCor Is Nothing Then
                    ' FindStringExact returns -1 on a miss, so no colour is selected, which
                    ' validaDados rejects.
                    Me.CbCor.SelectedIndex = Me.CbCor.FindStringExact(mVeiculoResposta.descCor)
                End If

                ' Kept for validaDados, which writes it into codSituacaoVeiculo.
                m_SituacaoVeiculo = mVeiculoResposta.codSituacao

                Me.Refresh()

            End If
        End If

    End Sub

    Private Sub atualizaModelos(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMarca.SelectedIndexChanged

        Dim veiMarcaED As CdvMarcaSoapWS.marcaED

        Try

            If cbModelo.ListCount > 0 Then
                cbModelo.Clear()
            End If

            If Me.cbMarca.Value > 0 Then
                veiMarcaED = New CdvMarcaSoapWS.marcaED
                veiMarcaED.nroIntMarcaSpecified = True
                veiMarcaED.nroIntMarca = IIf(Me.cbMarca.Value > 0, Me.cbMarca.Value, 0)
                SELTETOR.CCdvGen.montaComboModelo(Me.cbModelo, veiMarcaED, True, SELTETOR.tpSituacao.Todos)
            End If

            Me.cbModelo.ReadOnly = IIf(Me.cbMarca.Value = 0, True, False)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "EVENTOS"

    ''' <summary>
    ''' Create mode validates, asks for confirmation, inserts, notifies and closes; answering No
    ''' keeps the form open with its data. Edit mode sends only the observation and flag, without
    ''' validaDados. View mode just notifies and closes.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick

        Try

            If Me.m_tpTela = SELTETOR.tpAcaoTela.Inclusao Then

                If validaDados() AndAlso Not (Me.m_VeiculoED Is Nothing) Then
                    If MsgBox("Confirma a inclusão do Veículo?", MsgBoxStyle.Question + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        ' If inclui throws, the catch reports the error, the form stays open and
                        ' AtualizarLista is not raised.
                        Me.mVeiculoRN.inclui(Me.m_VeiculoED)

                        MsgBox("Veículo salvo com sucesso!", MsgBoxStyle.OkOnly, "Confirmação de operação")
                        RaiseEvent AtualizarLista()
                        Me.Close()
                    End If
                End If

            ElseIf Me.m_tpTela = SELTETOR.tpAcaoTela.Alteracao Then

                Me.m_VeiculoED.txtObs = Me.txtObservacao.Text
                Me.m_VeiculoED.indAutorizadoCalmetec = Me.cbAutorizado.Value
                Me.mVeiculoRN.altera(Me.m_VeiculoED)

                MsgBox("Veículo alterado com sucesso!", MsgBoxStyle.OkOnly, "Confirmação de operação")
                RaiseEvent AtualizarLista()
                Me.Close()

            Else
                RaiseEvent AtualizarLista()
                Me.Close()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Fires on every keystroke. The lookup runs only for a valid 7-character plate, an empty plate
    ''' clears the fields, and partial plates leave the fields unchanged.
    ''' </summary>
    Private Sub PlacaChanged() Handles cbPlaca.TextChanged

        Try
            If Me.cbPlaca.Text.Trim.Length = 7 AndAlso Me.cbPlaca.IsValid Then
                If Me.m_bMsgErro = False Then
                    CarregarDadosPlaca()
                End If
            ElseIf Me.cbPlaca.Text.Trim.Length = 0 Then
                limparCampos()
            End If

            Me.m_bMsgErro = False

        Catch ex As Exception
            limparCampos()
            FunGen.TrataErro(ex)
            ' Set after the error is reported, so the next valid plate change does not repeat the
            ' failing lookup straight away.
            Me.m_bMsgErro = True

        End Try
    End Sub

#End Region

End Class
