' Drives a step-by-step vehicle lookup dialog. The user enters plate, chassis and UF, a CTVeiSel
' transaction is sent through FunServ.EnviaTransacaoH90, and the result is shown either as a pick
' list or as a detailed record. The path taken is kept in msSequencia, one digit per step (0
' entry, 1 list, 2 record that can be queried further, 3 final record), and miIndice points at the
' current digit. Localizar fills moVeiculos, MontaTela appends the next step digit, and
' MostraFrame shows the frame and button states for the current digit. Callers open the dialog
' through CarregaSelecao, CarregaRegistro or LocalizarAutomaticamente and get moVeiculos back only
' on success or when OK closed the form.
Option Strict Off
Option Explicit On
Imports NorteNix.Util.Veiculos.ED
Imports NorteNix.Servidor
Imports NorteNix.Util.Veiculos.DAO

Imports Teltalix.Infra.Servico.Cliente.ConsultaHisSeg
Namespace Util.Forms
Partial Friend Class VeiculoSelecao
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Becomes True only at the end of the constructor, after InitializeComponent and the runtime
    ''' setup below have run.
    ''' </summary>
    Private mbComponentesInicializados As Boolean = False

    ''' <summary>
    ''' Indexes of the cmdNav buttons, as set in the designer.
    ''' </summary>
    Private Enum Botoes
        Ajuda = 0
        Cancelar = 1
        Voltar = 2
        Avancar = 3
        Reinicia = 4
        OK = 5
    End Enum

#Region "Código gerado pelo Windows Form Designer "
#End Region

    Public Sub New(ByVal tituloJanela As String, ByVal tituloBotao As String, ByVal semUF As Boolean, ByVal aceitaNaoExistente As Boolean, ByVal placasEspeciais As Boolean, ByVal somenteEmCirculacao As Boolean)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Runtime setup is skipped while FunGen.DesignMode reports design mode, so the designer
        ' shows the form as laid out.
        If Not FunGen.DesignMode Then
            Me.Text = "Seleção de Veículo"
            ' A blank or whitespace-only title leaves the fixed caption alone; otherwise the
            ' trimmed title is appended after " - ".
            If Trim(tituloJanela) <> "" Then
                Me.Text = Me.Text & " - " & Trim(tituloJanela)
            End If


            If Trim(tituloBotao) <> "" Then
                cmdNav(Botoes.OK).Text = Trim(tituloBotao)
            Else
                cmdNav(Botoes.OK).Text = "OK"
            End If

            ' Hiding prUF1 does not clear it; the entry search and the not-found copy in
            ' AvancaFrame still read prUF1.Text.
            prUF1.Visible = Not semUF

            mbAceitaNaoExistente = aceitaNaoExistente
            mbLocalizarPlacasEspeciais = placasEspeciais
            mbLocalizarSoEmCirculacao = somenteEmCirculacao

            ' Every info frame after the first is moved onto the first frame's position (size
            ' untouched because only BoundsSpecified.Location is given), so MostraFrame can switch
            ' steps by visibility alone.
            For indice As Int32 = 1 To fmInfo.Count - 1
                fmInfo(indice).SetBounds(fmInfo(0).Left, fmInfo(0).Top, 0, 0, BoundsSpecified.Location)
            Next

            ' Height reaches the bottom of the first nav button plus 550 twips converted to
            ' pixels; width adds four times the first frame's left offset to the frame width.
            Me.Height = cmdNav(0).Top + cmdNav(0).Height + Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(550)
            Me.Width = fmInfo(0).Left * 4 + fmInfo(0).Width

            lblToolTip(0).Text = "Esta função permite selecionar um veículo nos cadastros estaduais através da BIN (RENAVAM)." & vbNewLine & vbNewLine & "A pesquisa pode ser feita pela Placa ou pelo Chassi. Sempre que a UF for conhecida, informe-a. Desta forma a consulta será mais rápida." & vbNewLine & vbNewLine & "Para iniciar a pesquisa, clique em 'Avançar'. Caso exista mais de um veículo com os critérios informados, aparecerá uma lista para seleção. O botão 'Avançar' irá pesquisar o veículo selecionado." & vbNewLine & vbNewLine & "Utilize os botões'Voltar' e 'Avançar' para navegar entre os detalhes de um registro e a lista com os veículos.Utilize o botão 'Início' para começar uma nova pesquisa." & vbNewLine & vbNewLine & "Assim que um veículo for encontrado na pesquisa, o botão 'OK' ficará disponível para confirmar a seleção. Utilize o botão 'Cancelar' para fechar a janela de Seleção de Veículo a qualquer momento."
        End If
        mbComponentesInicializados = True
    End Sub

    ''' <summary>
    ''' Starts a fresh search with navigation enabled and shows the form; once FunGen.ShowForm
    ''' returns, the list is handed back only if BotaoOK set mbOK, otherwise Nothing.
    ''' </summary>
    Public Function CarregaSelecao() As ListaVeiculoED
        Try
            Reinicia()

            mbOK = False

            FunGen.ShowForm(Me, True)
            If mbOK Then
                Return moVeiculos
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Runs the query without showing the form: Nothing is returned when Localizar fails, including
    ''' after it reported an error through FunGen.TrataErro. MontaTela is not called, so msSequencia
    ''' and the labels are left as they were.
    ''' </summary>
    Public Function LocalizarAutomaticamente(ByVal ufPlaca As String, ByVal placa As String, ByVal chassi As String, ByVal renavam As Long) As ListaVeiculoED
        Try
            If Localizar(ufPlaca, placa, chassi, "", "", renavam) Then
                Return moVeiculos
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Shows an already loaded list with mbComNavegacao False, which disables Reinicia and hides
    ''' Cancelar. MontaTela appends the step for the list ("01" for several vehicles, "02" or "03"
    ''' for one) and the index is moved onto that digit before MostraFrame.
    ''' </summary>
    Public Function CarregaRegistro(ByVal lista As ListaVeiculoED) As ListaVeiculoED
        Try
            moVeiculos = lista

            miIndice = 0
            msSequencia = "0"

            mbComNavegacao = False

            mbOK = False

            MontaTela()
            miIndice += 1
            MostraFrame()

            FunGen.ShowForm(Me, True)
            If mbOK Then
                Return moVeiculos
            Else
                Return Nothing
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    Private Sub cmdNav_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNav.Click
        Dim Index As Int32 = cmdNav.GetIndex(eventSender)
        On Error GoTo TrataErro

        ' mbExecEvento blocks re-entry while a click is still being handled, such as a second
        ' click during a server query; it is cleared at SaiBotao, also after an error through
        ' Resume SaiBotao.
        If mbExecEvento Then Exit Sub
        mbExecEvento = True

        Select Case Index
            ' OK and Cancel leave straight away because both close the form.
            Case Botoes.OK
                BotaoOK()
                Exit Sub
            Case Botoes.Cancelar
                Me.Close()
                Exit Sub
            Case Botoes.Voltar
                VoltaFrame()
            Case Botoes.Avancar
                AvancaFrame()
            Case Botoes.Reinicia
                Reinicia()
                ' A failure to focus the plate box after restarting is ignored instead of going to
                ' TrataErro.
                On Error Resume Next
                prVeiPlaca1.Focus()
        End Select

SaiBotao:
        ' When the search can go no further but OK is available, focus moves to OK so the user
        ' lands on the confirming button.
        If cmdNav(Botoes.Avancar).Enabled = False And cmdNav(Botoes.OK).Enabled Then
            cmdNav(Botoes.OK).Focus()
        End If
        mbExecEvento = False
        Exit Sub

TrataErro:
        Call FunGen.TrataErro("cmdNav_Click", Nothing)
        Resume SaiBotao
    End Sub

    Private Sub MostraFrame()

        ' Mid is 1-based, so miIndice 0 reads the first digit; with Option Strict Off the
        ' one-character string is converted to Int16 for the Select Case. For example, msSequencia
        ' "012" with miIndice 2 gives step 2.
        Dim lsEtapa As Int16 = Mid(msSequencia, miIndice + 1, 1)

        cmdNav(Botoes.Reinicia).Enabled = mbComNavegacao

        ' Without navigation Cancelar is removed and OK takes its horizontal position.
        If Not mbComNavegacao Then
            cmdNav(Botoes.Cancelar).Enabled = False
            cmdNav(Botoes.Cancelar).Visible = False
            cmdNav(Botoes.OK).Left = cmdNav(Botoes.Cancelar).Left
        End If

        Select Case lsEtapa
            ' Entry step: Avançar runs the search only in navigation mode, and OK stays off until
            ' a record is shown or AvancaFrame enables it for a vehicle that was not found.
            Case 0 'Entrada
                fmInfo(0).Visible = True
                fmInfo(1).Visible = False
                fmInfo(2).Visible = False

                cmdNav(Botoes.Voltar).Enabled = False
                cmdNav(Botoes.Avancar).Enabled = mbComNavegacao
                cmdNav(Botoes.OK).Enabled = False

            Case 1 'Entrada com lista
                fmInfo(0).Visible = False
                fmInfo(1).Visible = True
                fmInfo(2).Visible = False

                cmdNav(Botoes.Voltar).Enabled = mbComNavegacao
                cmdNav(Botoes.Avancar).Enabled = True
                cmdNav(Botoes.OK).Enabled = False

            Case 2 'Registro
                fmInfo(0).Visible = False
                fmInfo(1).Visible = False
                fmInfo(2).Visible = True

                cmdNav(Botoes.Voltar).Enabled = mbComNavegacao
                ' Avançar is blocked when there is no selected vehicle; for a vehicle with
                ' IndFurtado set it is allowed only to privileged users, and otherwise always.
                If moVeiculos.getSelecionado Is Nothing Then
                    cmdNav(Botoes.Avancar).Enabled = False
                Else
                    cmdNav(Botoes.Avancar).Enabled = IIf(moVeiculos.getSelecionado.IndFurtado, Veiculos.VeiSel.IndUsuarioComPrivilegio, True)
                End If
                cmdNav(Botoes.OK).Enabled = True

            Case 3 'Registro encontrado
                fmInfo(0).Visible = False
                fmInfo(1).Visible = False
                fmInfo(2).Visible = True

                ' Final record: Voltar still works without navigation when the pick list has rows,
                ' so the user can return to the list.
                cmdNav(Botoes.Voltar).Enabled = mbComNavegacao Or prlVeiculos.ContaItens > 0
                cmdNav(Botoes.Avancar).Enabled = False
                cmdNav(Botoes.OK).Enabled = True

        End Select

    End Sub

    Private Sub Reinicia()
        ' Resets to the single entry step "0" with navigation enabled and an emptied list, reusing
        ' the existing ListaVeiculoED instance when there is one.
        mbComNavegacao = True

        miIndice = 0
        msSequencia = "0"

        If moVeiculos Is Nothing Then
            moVeiculos = New ListaVeiculoED
        Else
            moVeiculos.Clear()
        End If

        MostraFrame()
    End Sub

    Private Sub AvancaFrame()
        Dim lbLocVei As Boolean = False

        Dim lbContinua As Boolean

        ' Only a forward move from the last recorded step queries the server. From an earlier step
        ' the next digit already exists and the move just replays it, so Voltar from "013" at
        ' index 2 followed by Avançar returns to index 2. Step 3 at the end leaves lbContinua
        ' False and nothing happens.
        If miIndice + 1 = Len(msSequencia) Then
            Dim lsEtapa As Double = Val(Mid(msSequencia, miIndice + 1, 1))
            If lsEtapa = 0 Then 'Frame de entrada
                lbLocVei = True
                lbContinua = LocalizaVeiculo()
            ElseIf lsEtapa = 1 Then 'Frame de lista
                lbContinua = LocalizaSelecao()
            ElseIf lsEtapa = 2 Then 'Frame de registro na mesma UF
                lbContinua = LocalizaOutraUF()
            End If
        Else
            lbContinua = True
        End If
        ' On success the Localiza function has appended a digit through MontaTela, so the
        ' increment lands on the new step.
        If lbContinua Then
            miIndice += 1
            MostraFrame()
        Else
            ' A failed entry-step search, whether from a validation warning or no vehicle found,
            ' writes the typed plate, chassis and UF onto the list's selected entry. When
            ' not-found vehicles are accepted, OK can then return them to the caller.
            If lbLocVei Then
                moVeiculos.getSelecionado.Placa = prVeiPlaca1.Text
                moVeiculos.getSelecionado.Chassi = prVeiChassi1.Text
                moVeiculos.getSelecionado.UFplaca = prUF1.Text

                If mbAceitaNaoExistente Then
                    cmdNav(Botoes.OK).Enabled = True
                    lblToolTip(1).Text = "Clique OK para preencher as informações do veículo na janela anterior."
                    lblToolTip(1).Visible = True
                Else
                    cmdNav(Botoes.OK).Enabled = False
                    lblToolTip(1).Visible = False
                End If
            End If
        End If
    End Sub

    Private Sub VoltaFrame()
        ' There is no lower bound check; Voltar is disabled on the entry step, which keeps
        ' miIndice at 0 or above.
        miIndice -= 1
        MostraFrame()
    End Sub

    Private Sub BotaoOK()
        ' CarregaSelecao and CarregaRegistro check mbOK after the form closes; Cancel and closing
        ' the window leave it False.
        mbOK = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Checks the entry fields in order (invalid plate, invalid chassis, both blank) and warns
    ''' about the first problem, returning False. Otherwise it searches with blank brand, year and
    ''' RENAVAM and builds the next screen.
    ''' </summary>
    Private Function LocalizaVeiculo() As Boolean
        Try
            LocalizaVeiculo = False
            If prVeiPlaca1.Text <> "" And Not prVeiPlaca1.IsValid Then
                FunGen.Aviso("Informe placa válida!", prVeiPlaca1)
            ElseIf prVeiChassi1.Text <> "" And Not prVeiChassi1.IsValid Then
                FunGen.Aviso("Informe chassi válido!", prVeiChassi1)
            ElseIf prVeiPlaca1.Text = "" And prVeiChassi1.Text = "" Then
                FunGen.Aviso("Informe placa ou chassi!", prVeiPlaca1)
            Else
                If Localizar(prUF1.Text, prVeiPlaca1.Text, prVeiChassi1.Text, "", "", "") Then
                    MontaTela()

                    LocalizaVeiculo = True
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

    Private Function LocalizaSelecao() As Boolean
        Try
            LocalizaSelecao = False
            If prlVeiculos.LinhaSelecionada > 0 Then
                ' MontaTela filled the columns as 1 UF, 2 plate, 3 chassis, 4 year, 5 brand as
                ' "code-description" and 6 RENAVAM. Val keeps the leading number of the brand
                ' column, so "12-XYZ" gives 12.
                If Not Localizar(prlVeiculos.SelectedItem(1), prlVeiculos.SelectedItem(2), prlVeiculos.SelectedItem(3), _
                        Val(prlVeiculos.SelectedItem(5)), prlVeiculos.SelectedItem(4), prlVeiculos.SelectedItem(6)) Then Exit Function
                MontaTela()

                LocalizaSelecao = True
            Else
                FunGen.Aviso("Selecione um item na lista!", prlVeiculos)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

    ''' <summary>
    ''' Queries again with the values shown on the record frame, taking numbers from combined
    ''' labels: Val("12-XYZ") gives 12 and Val("2010 / 2011") gives 2010. MontaTela then replaces
    ''' the trailing "2" step instead of adding one, and an exception leaves the result False.
    ''' </summary>
    Private Function LocalizaOutraUF() As Boolean
        Try
            If Localizar(lblUFPlaca.Text, lblPlaca.Text, lblChassi.Text, Val(lblMarca.Text), Val(lblAnoFabMod.Text), lblRENAVAM.Text) Then
                MontaTela()

                LocalizaOutraUF = True
            Else
                LocalizaOutraUF = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

    Private Function Localizar(ByVal vUFplaca As Object, ByVal vPlaca As Object, ByVal vChassi As Object, ByVal vCodMarca As Object, _
        ByVal vAnoFabr As Object, ByVal vRENAVAM As Object) As Boolean
        Try
            Localizar = False
            Dim totran As New CTVeiSel

            ' Privileged users send function "K" and others send "J"; the two search flags travel
            ' as 1 or 0.
            totran.Cout("HDR-FUNCAO").Valor = IIf(Veiculos.VeiSel.IndUsuarioComPrivilegio, "K", "J")
            totran.Cout("UF-PLACA").Valor = vUFplaca
            totran.Cout("PLACA").Valor = vPlaca
            totran.Cout("CHASSI").Valor = vChassi
            totran.Cout("COD-MARCA").Valor = vCodMarca
            totran.Cout("ANO-FABR").Valor = vAnoFabr
            totran.Cout("RENAVAM").Valor = vRENAVAM
            totran.Cout("PLACA-ESP").Valor = IIf(mbLocalizarPlacasEspeciais, 1, 0)
            totran.Cout("SO-CIRCULACAO").Valor = IIf(mbLocalizarSoEmCirculacao, 1, 0)

            ' The list is emptied before sending, so a failed query leaves it with no vehicles.
            If moVeiculos Is Nothing Then
                moVeiculos = New ListaVeiculoED
            Else
                moVeiculos.Clear()
            End If

            ' Reply fields are parsed and passed to MontaRegistro only after EnviaTransacaoH90
            ' returns True. ListaParcial is then forced to False, which also turns off the list
            ' footer button in MontaTela. Any exception is reported by FunGen.TrataErro and the
            ' result stays False.
            If FunServ.EnviaTransacaoH90(Me, totran, True) Then
                totran.MontaCampos()
                MontaRegistro(totran)
                Localizar = True
                moVeiculos.ListaParcial = False
            End If
            totran = Nothing
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Function

    Private Sub MontaTela()
        Try
            ' More than one vehicle fills the pick list, one row per vehicle with its list
            ' position in column 7, and adds step "1"; otherwise the selected vehicle's details
            ' fill the record frame.
            If moVeiculos.Count > 1 Then
                prlVeiculos.ListClear()
                Dim i As Int16
                Dim veic As VeiculoED


                For i = 0 To moVeiculos.Count - 1
                    veic = moVeiculos.Item(i)
                    prlVeiculos.ItemValue(i, 1) = veic.UFplaca
                    prlVeiculos.ItemValue(i, 2) = veic.Placa
                    prlVeiculos.ItemValue(i, 3) = veic.Chassi
                    prlVeiculos.ItemValue(i, 4) = veic.AnoFabricacao
                    prlVeiculos.ItemValue(i, 5) = veic.CodMarca & "-" & veic.DescrMarca
                    prlVeiculos.ItemValue(i, 6) = veic.RENAVAM
                    prlVeiculos.ItemValue(i, 7) = i.ToString
                Next
                prlVeiculos.BotaoRodapeEnabled = moVeiculos.ListaParcial
                msSequencia = msSequencia & "1"
            Else
                lblPlaca.Text = moVeiculos.getSelecionado().Placa
                lblUFPlaca.Text = moVeiculos.getSelecionado.UFplaca
                lblChassi.Text = moVeiculos.getSelecionado.Chassi
                lblRENAVAM.Text = moVeiculos.getSelecionado.RENAVAM


                lblMarca.Text = moVeiculos.getSelecionado().CodMarca & "-" & moVeiculos.getSelecionado().DescrMarca
                lblAnoFabMod.Text = moVeiculos.getSelecionado.AnoFabricacao & " / " & moVeiculos.getSelecionado.AnoModelo
                lblPlacaNumeros.Text = moVeiculos.getSelecionado.PlacaEmNumeros
                lblProcedencia.Text = moVeiculos.getSelecionado.DescrProcedencia
                lblEspecie.Text = moVeiculos.getSelecionado.DescrEspecie
                lblTipo.Text = moVeiculos.getSelecionado.DescrTipo
                lblCarroceria.Text = moVeiculos.getSelecionado.DescrCarroceria
                lblCor.Text = moVeiculos.getSelecionado.DescrCor
                lblCombustivel.Text = moVeiculos.getSelecionado.DescrCombustivel
                lblCV.Text = moVeiculos.getSelecionado.Potencia
                lblCapCarga.Text = moVeiculos.getSelecionado.CapCarga
                lblCapPass.Text = moVeiculos.getSelecionado.Lotacao
                lblCMT.Text = moVeiculos.getSelecionado.CMT
                lblPBT.Text = moVeiculos.getSelecionado.PBT
                lblSitVeic.Text = moVeiculos.getSelecionado.DescrSitVeiculo
                lblMunicEmplac.Text = moVeiculos.getSelecionado.DescrMunicEmplac
                lblUltimaAtualizacao.Text = FunGen.ForData(moVeiculos.getSelecionado.SAMDultAtualizacao, False)
                lblPlacaQuente.Text = Trim(moVeiculos.getSelecionado.PlacaQuente)

                ' With an original plate, that label takes the RENAVAM row and Procedência moves
                ' to the Categoria row; without one the two swap back, so no position is kept from
                ' an earlier vehicle.
                If lblPlacaQuente.Text <> "" Then
                    lblPlacaQuente.Top = lblRENAVAM.Top
                    lblLPlacaQuente.Top = lblRENAVAM.Top
                    lblLPlacaQuente.Text = "Placa Original:"
                    lblProcedencia.Top = lblCategoria.Top
                    lblLProcedencia.Top = lblCategoria.Top
                Else
                    lblPlacaQuente.Top = lblCategoria.Top
                    lblLPlacaQuente.Top = lblCategoria.Top
                    lblLPlacaQuente.Text = ""
                    lblProcedencia.Top = lblRENAVAM.Top
                    lblLProcedencia.Top = lblRENAVAM.Top
                End If

                lblLUltimaAtualizacao.Visible = True
                lblUltimaAtualizacao.Visible = True
                lblLPlacaNumeros.Visible = True
                lblPlacaNumeros.Visible = True
                fmInfoVei(1).Visible = True

                ' Positions are computed in twips and converted back to pixels: frame 0 sits 90
                ' twips below frame 1, and frame 2 sits 90 twips below frame 0.
                fmInfoVei(0).Top = Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(fmInfoVei(1).Top) + Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(fmInfoVei(1).Height) + 90)
                fmInfoVei(2).Top = Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(fmInfoVei(0).Top) + Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(fmInfoVei(0).Height) + 90)
                ' Special plates without an original plate hide frame 1 along with the update date
                ' and numeric plate, and frame 0 moves up to 80 twips below where frame 1 starts.
                If moVeiculos.getSelecionado.IndPlacaEspecial AndAlso lblPlacaQuente.Text = "" Then
                    fmInfoVei(1).Visible = False
                    fmInfoVei(0).Top = Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(fmInfoVei(1).Top) + 80)
                    fmInfoVei(2).Top = Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsY(Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(fmInfoVei(0).Top) + Microsoft.VisualBasic.Compatibility.VB6.PixelsToTwipsY(fmInfoVei(0).Height) + 90)
                    lblLUltimaAtualizacao.Visible = False
                    lblUltimaAtualizacao.Visible = False
                    lblLPlacaNumeros.Visible = False
                    lblPlacaNumeros.Visible = False
                End If

                lblMotor.Text = moVeiculos.getSelecionado.Motor
                lblCilindradas.Text = moVeiculos.getSelecionado.Cilindradas.ToString
                lblAviso.Text = moVeiculos.getSelecionado.Aviso


                ' When the last step is already a record, as in a re-query from step 2, it is
                ' dropped and the index stepped back so the new digit replaces it, and
                ' AvancaFrame's increment then lands on that digit. For example, "012" at index 2
                ' becomes "01" at index 1, then "013", then index 2.
                If FunGen.strRight(msSequencia, 1) = "2" Or FunGen.strRight(msSequencia, 1) = "3" Then
                    msSequencia = msSequencia.Substring(0, msSequencia.Length - 1)
                    miIndice -= 1
                End If

                ' With IndConsBIN the owner details are blanked. A known UF adds step "2" so
                ' Avançar can query further, with the prompt shown only to privileged users, and a
                ' blank UF ends at step "3". Otherwise the owner and category are shown and the
                ' record is final.
                If moVeiculos.getSelecionado.IndConsBIN Then
                    lbllblProprietario.Text = ""
                    lblProprietario.Text = ""
                    If Trim(moVeiculos.getSelecionado.UFplaca) <> "" Then
                        If Veiculos.VeiSel.IndUsuarioComPrivilegio Then
                            lbllblProprietario.Text = "Proprietário:"
                            lblProprietario.Text = "[ clique em 'Avançar >' para obter informações do proprietário e categoria ]"
                        End If
                        msSequencia = msSequencia & "2"
                    Else
                        msSequencia = msSequencia & "3"
                    End If
                    lblPropCpfCnpj.Text = ""
                    lbllblPropEnd.Text = ""
                    lblPropEnd1.Text = ""
                    lblPropEnd2.Text = ""
                    lblCategoria.Text = ""
                Else
                    lbllblProprietario.Text = "Proprietário:"
                    lblProprietario.Text = moVeiculos.getSelecionado.PropNome
                    lblPropCpfCnpj.Text = FisJur.FormataCPFCNPJ(moVeiculos.getSelecionado.PropFisJur, moVeiculos.getSelecionado.PropCPFCNPJ, True, True)
                    lbllblPropEnd.Text = "Endereço:"
                    lblPropEnd1.Text = moVeiculos.getSelecionado.PropEndereco
                    lblPropEnd2.Text = moVeiculos.getSelecionado.PropCEP & "  " & moVeiculos.getSelecionado.PropMunicipio & " / " & moVeiculos.getSelecionado.PropUF
                    lblCategoria.Text = moVeiculos.getSelecionado.DescrCategoria
                    msSequencia = msSequencia & "3"
                End If
            End If
        Catch ex As Exception
            ' Errors are rethrown wrapped, so callers handle them: the Localiza functions report
            ' them through FunGen.TrataErro and return False.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
End Class
End Namespace
