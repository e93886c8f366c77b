' Lets the user attach stock items as child components under an assembly stock record and then
' save the resulting structure. The constructor fills the read-only labels from the given record,
' fetches the component hierarchy for its component, flattens each node's maximum quantity into a
' limits dictionary and passes both to the tree control. Adding searches active stock that matches
' the record's model, brand, year and component, checks each result against the tree's
' componentization and duplicate rules, and appends the accepted ones. Add, Remove and Clear keep
' a count of new items, and OK is enabled only while that count is above zero; a successful save
' raises estoqueAtualizado and closes the form.
Imports SELTETOR
Public Class FrmEstoqueMontagem

    Private m_estoqueED As CdvEstoqueSoapWS.estoqueED
    ''' <summary>
    ''' Maps a component internal number to its maximum allowed quantity. It is filled once in the
    ''' constructor and handed to the tree control for its checks.
    ''' </summary>
    Private m_LimitesComponentizacao As New Dictionary(Of Integer, Integer)
    ''' <summary>
    ''' Counts items added since the form opened or was last cleared. It rises on each accepted add
    ''' and falls by the number removed.
    ''' </summary>
    Private m_novosComponentes As Integer = 0

    ''' <summary>
    ''' Stays 0 when the stock record has no component, and the hierarchy lookup then runs with 0.
    ''' </summary>
    Private m_nroIntComponente As Integer

    Event estoqueAtualizado()

    Friend Sub New(ByVal estoqueED As CdvEstoqueSoapWS.estoqueED)

        InitializeComponent()

        ' With Nothing, no labels, limits or tree data are loaded.
        If Not estoqueED Is Nothing Then
            m_estoqueED = estoqueED

            If Not estoqueED.modeloED Is Nothing Then
                prModelo.Text = estoqueED.modeloED.nomeModelo

                If Not estoqueED.modeloED.tipoVeiculoED Is Nothing Then
                    prTpVeiculo.Text = estoqueED.modeloED.tipoVeiculoED.txtDescricao
                    prSituacao.Text = CCdvGen.BuscaDescricaoSituacao(estoqueED.modeloED.tipoVeiculoED.tpSituacao)
                End If
                If Not estoqueED.modeloED.marcaED Is Nothing Then
                    prMarca.Text = estoqueED.modeloED.marcaED.nomeMarca
                End If

            End If

            prPlaca.Visible = False
            If Not estoqueED.veiculoED Is Nothing Then
                prPlaca.Visible = True
                ' The plate is shown when present; otherwise the chassis number fills the same
                ' label.
                If Not String.IsNullOrEmpty(estoqueED.veiculoED.txtPlaca) Then
                    prPlaca.Text = estoqueED.veiculoED.txtPlaca
                Else
                    prPlaca.Text = estoqueED.veiculoED.txtChassi
                End If
            End If

            If Not estoqueED.componenteED Is Nothing Then
                prComponente.Text = estoqueED.componenteED.nomeReduzido
                m_nroIntComponente = estoqueED.componenteED.nroIntComponente
            End If
            If Not estoqueED.modeloAno Is Nothing Then
                prAnoModelo.Text = estoqueED.modeloAno.ano.ToString
            End If

            Dim raiz As CdvComponenteSoapWS.componenteHierarquicoVO = buscaComponenteComHierarquia(m_nroIntComponente)

            ' Dictionary.Add throws if a component number appears twice in the hierarchy, so the
            ' walk relies on unique numbers.
            MontaLimites(raiz, True)

            CdvTVGMontagem.Inicializar(estoqueED, m_LimitesComponentizacao)
        End If

    End Sub

    Private Function buscaComponenteComHierarquia(ByVal nroIntComponente As Integer) As CdvComponenteSoapWS.componenteHierarquicoVO
        Dim resultado As CdvComponenteSoapWS.componenteHierarquicoVO() = New CdvComponenteSoapWS.componenteHierarquicoVO(0) {}

        ' The Specified flag must be set so the SOAP serializer sends the number. Only components
        ' with situation "A" are requested.
        Dim PesquisaED As CdvComponenteSoapWS.componenteED = New CdvComponenteSoapWS.componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = nroIntComponente, .tpSituacao = "A"}
        Dim ws As CdvComponenteSoapWS.ComponenteSoapClient = CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))
        resultado(0) = ws.consultaHierarquicaComponenteReduzido(PesquisaED)
        CCdvGen.limpaCamposControles(resultado(0))

        Return resultado(0)
    End Function

    Private Sub MontaLimites(ByVal pai As CdvComponenteSoapWS.componenteHierarquicoVO, ByVal percorrerFilhos As Boolean)
        ' Walks the tree pre-order and recurses with True, so every descendant is visited.
        ' Example: root 10 (max 1) with children 20 (max 2) and 30 (max 1) yields {10:1, 20:2,
        ' 30:1}.
        m_LimitesComponentizacao.Add(pai.nroIntComponente, pai.qtdMaxPermitida)
        If percorrerFilhos AndAlso Not pai.listaFilhos Is Nothing Then
            For Each filho As CdvComponenteSoapWS.componenteHierarquicoVO In pai.listaFilhos
                MontaLimites(filho, True)
            Next
        End If
    End Sub

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles prOk.OKClick
        Try
            ' When Salvar returns False, the form stays open and this handler shows no message.
            If CdvTVGMontagem.Salvar(m_nroIntComponente, m_estoqueED.indDesmontado) Then
                CCdvGen.Aviso("Montagem realizado com sucesso.", "Montagem", MsgBoxStyle.OkOnly)
                RaiseEvent estoqueAtualizado()
                Me.Close()
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub brtAdicionar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) _
            Handles brtAdicionar.Click
        Try
            Dim descartados As New Text.StringBuilder()
            Dim duplicados As New Text.StringBuilder()
            Dim mensagem As New Text.StringBuilder()

            Dim ws As CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))


            ' Restricts the search to active items with the stock coupling indicator.
            Dim PesquisaED As New CdvEstoqueSoapWS.estoquePesqED _
                         With {.indAcoplado = CCdvGen.EnumDescription(tpIndAcoplada.Estoque), .tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativo)}

            ' Model, brand and year filters are added only when the record has a model, so the
            ' year is skipped if the model is missing.
            If Not m_estoqueED.modeloED Is Nothing Then
                PesquisaED.modeloED = New CdvEstoqueSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = m_estoqueED.modeloED.nroIntModelo}
                If Not m_estoqueED.modeloED.marcaED Is Nothing Then
                    PesquisaED.modeloED.marcaED = New CdvEstoqueSoapWS.marcaED With {.nroIntMarcaSpecified = True, .nroIntMarca = m_estoqueED.modeloED.marcaED.nroIntMarca}
                End If
                If Not m_estoqueED.modeloAno Is Nothing Then
                    PesquisaED.modeloAno = New CdvEstoqueSoapWS.modeloAnoED With {.anoSpecified = True, .ano = m_estoqueED.modeloAno.ano}
                End If
            End If

            ' For a disassembled record ("S"), only items whose origin is this same stock record
            ' are offered.
            If m_estoqueED.indDesmontado = "S" Then
                Dim estoque As New CdvEstoqueSoapWS.estoqueED With {.nroIntEstoque = m_estoqueED.nroIntEstoque}
                PesquisaED.estoqueOrigem = estoque
            End If

            If Not m_estoqueED.componenteED Is Nothing Then
                PesquisaED.componenteED = New CdvEstoqueSoapWS.componenteED With {.nroIntComponente = m_estoqueED.componenteED.nroIntComponente}
                If Not m_estoqueED.componenteED.tipoVeiculoED Is Nothing Then
                    PesquisaED.componenteED.tipoVeiculoED =
                        New CdvEstoqueSoapWS.tipoVeiculoED With {.codTipoVeiculo = m_estoqueED.componenteED.tipoVeiculoED.codTipoVeiculo}
                End If
            End If

            Dim Estoques As List(Of CdvEstoqueSoapWS.estoqueED) = PesquisaEstoque(PesquisaED)
            ' An empty search leaves the tree, the counter and the OK state unchanged.
            If Estoques Is Nothing OrElse Estoques.Count = 0 Then Exit Sub

            For Each Estoque As CdvEstoqueSoapWS.estoqueED In Estoques
                ' The wait cursor is set inside the loop. It is restored after the loop or in the
                ' Catch block.
                Me.Cursor = Windows.Forms.Cursors.WaitCursor

                If CdvTVGMontagem.ValidarComponentizacao(Estoque) Then
                    If CdvTVGMontagem.ValidarDuplicado(Estoque) Then
                        ' The full hierarchy is fetched only for items that pass both checks, and
                        ' each accepted item adds one to the counter.
                        CdvTVGMontagem.AdicionarFilho(ws.consultaHierarquicaEstoque(Estoque, True))
                        m_novosComponentes += 1
                    Else
                        ' AppendLine comes first, so every rejected name starts on its own line
                        ' after the header.
                        duplicados.AppendLine.Append("- ").Append(Estoque.componenteED.nomeComponente)
                    End If
                Else
                    descartados.AppendLine.Append("- ").Append(Estoque.componenteED.nomeComponente)
                End If
            Next
            Me.Cursor = Windows.Forms.Cursors.Arrow

            If descartados.Length > 0 Then
                mensagem.AppendLine("Componente não pode ser adicionado na estrutura atual:")
                mensagem.AppendLine(descartados.ToString)
            End If

            If duplicados.Length > 0 Then
                mensagem.AppendLine("Componente já utilizado na estrutura atual:")
                mensagem.AppendLine(duplicados.ToString)
            End If

            ' Rejected and duplicate items are reported together in one box, after all accepted
            ' items have already been added.
            If mensagem.Length > 0 Then
                MessageBox.Show(mensagem.ToString, NorteNix.Util.FunGen.getAppTitle)
            End If

            prOk.OKEnabled = m_novosComponentes > 0

        Catch ex As Exception
            Me.Cursor = Windows.Forms.Cursors.Arrow
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnRemover_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnRemover.Click
        Try
            ' RemoverSelecionados returns how many items it removed. Example: with 3 added and 2
            ' removed, the counter becomes 1 and OK stays enabled.
            m_novosComponentes -= CdvTVGMontagem.RemoverSelecionados
            prOk.OKEnabled = m_novosComponentes > 0
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) _
            Handles btnLimpar.Click
        Try
            CdvTVGMontagem.Limpar()
            ' Clearing empties the tree, so the counter is reset rather than reduced.
            m_novosComponentes = 0
            prOk.OKEnabled = False
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
