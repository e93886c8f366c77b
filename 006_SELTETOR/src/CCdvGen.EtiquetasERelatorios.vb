' Shared CCdvGen helpers for stock labels, supporting reports and date-based blocking checks.
' Label generation filters the selected stock items. It then either fills an EtiquetaEstoqueDS for
' the report helper's preview or writes an XML or semicolon-separated file, and after each
' accepted item it calls MudaIndImpressaoEtiqueta to flag that item on the stock service. The
' component ordering report first resets the shared m_ComponentesOrdenacao table and
' m_novoComponenteOrdem row, then fills them through the recursive AddComponenteOrdenado, so those
' steps must stay in that order. The two Bloqueio functions query the person service for the
' logged-in client and compare its limit or integration dates with a supplied date.
Imports NorteNix.Util
Imports libCdv4
Imports System.IO
Imports Procergs.Infra.Log.Cliente
Imports System.Data.OleDb
Imports System.Xml
Imports System.Text


Imports NorteNix.Controls.Gerais
Imports NorteNix
Imports NorteNix.Servidor
Imports Procergs.Infra.Servico.Cliente

Partial Public Class CCdvGen

    ''' <summary>
    ''' Looks up the typed text among the combo's items; on a match it also moves SelectedIndex to
    ''' that item, then returns the item's Value as Long. Empty text, no match, a non-numeric Value
    ''' or any exception all yield 0, so a result of 0 cannot be told apart from no selection.
    ''' </summary>
    Public Shared Function obtemValorComboDigitado(ByRef objCombo As prCombo) As Long

        Try
            If Not String.IsNullOrEmpty(objCombo.Text) Then
                If objCombo.IndexOfText(objCombo.Text) > -1 Then
                    objCombo.SelectedIndex = objCombo.IndexOfText(objCombo.Text)
                    If IsNumeric(objCombo.Value) Then
                        Return CType(objCombo.Value, Long)
                    End If
                End If
            End If
            Return 0

        Catch ex As Exception
            Return 0
        End Try

    End Function

    ''' <summary>
    ''' Builds a fixed-layout code from the enum's numeric value, the note item number zero-padded
    ''' to 15 digits and the component number zero-padded to 4. For example, type 2, item 123 and
    ''' component 7 give "2" &amp; "000000000000123" &amp; "0007", 20 characters in all, which
    ''' RelApoioLeCodBarras reads back from the end.
    ''' </summary>
    Public Shared Function RelApoioGeraCodBarras(ByVal tipoRelatorioApoio As tpRelatorioApoio, ByVal nroIntNotaFiscalItem As Int32, ByVal nroIntComponente As Int32) As String

        Try
            Dim retorno As New StringBuilder()
            retorno.Append(Convert.ToString(CInt(tipoRelatorioApoio)))
            retorno.Append(nroIntNotaFiscalItem.ToString().PadLeft(15, "0"))
            retorno.Append(nroIntComponente.ToString().PadLeft(4, "0"))

            Return retorno.ToString()

        Catch ex As Exception
            TrataErro(ex)
            Return String.Empty
        End Try

    End Function

    ''' <summary>
    ''' Inverse of RelApoioGeraCodBarras that reads only the last 20 characters, so any leading
    ''' prefix is ignored. The character at Length-20 is the type, the next 15 are the note item and
    ''' the last 4 are the component. "20000000000001230007" gives type 2, item 123 and component 7.
    ''' Null input, or a code of 19 characters or fewer, returns False without touching the ByRef
    ''' outputs.
    ''' </summary>
    Public Shared Function RelApoioLeCodBarras(ByVal codigo As String, ByRef tipoRelatorioApoio As tpRelatorioApoio, ByRef nroIntNotaFiscalItem As Int32, ByRef nroIntComponente As Int32) As Boolean

        Try
            If Not String.IsNullOrEmpty(codigo) AndAlso codigo.Length > 19 Then
                tipoRelatorioApoio = CType(Int32.Parse(codigo.Substring(codigo.Length - 20, 1)), tpRelatorioApoio)
                ' The 15- and 4-character slices are converted to Int32 implicitly. Non-digits or
                ' a value beyond Int32 throw, and the Catch then returns False.
                nroIntNotaFiscalItem = codigo.Substring(codigo.Length - 19, 15)
                nroIntComponente = codigo.Substring(codigo.Length - 4, 4)
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            TrataErro(ex)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Acts only for a logged-in CDV session whose static lists are incomplete. It shows
    ''' FrmAvisoCarga modally, so the caller waits until that dialog closes.
    ''' </summary>
    Public Shared Sub CarregarTabelasLocais()

        Try
            If CDVLogado Then
                If Not ListasEstaticas.CarregamentoCompleto Then
                    Dim avisoCarga = New FrmAvisoCarga()
                    avisoCarga.ShowDialog()
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Produces identification labels for the selected stock items. The report helper is loaded
    ''' late-bound, so every member used on ResultHelper is resolved at run time, and a missing
    ''' member throws into the Catch. The helper's dialog decides the mode: a starting label above
    ''' zero builds a dataset for preview, otherwise a non-empty file path exports to XML or CSV,
    ''' and with neither nothing is produced.
    ''' </summary>
    Public Shared Sub GerarEtiquetaIdentificacao(ByVal ListaItemEDSelecionados As CdvEstoqueSoapWS.estoqueVO())

        Try
            Dim ResultHelper As Object
            ResultHelper = getManutAM.PegaAutoModulo("PRACDVRPT")
            Dim objCdvPer As Permissoes.Permissao
            ' The permission is read once here and reused by the item filter in all three output
            ' branches.
            objCdvPer = goPermObjAcao("CDV").getPermissao("ESTOQUE", "GERARIDENTIFICACAOAC")

            If Not ResultHelper Is Nothing Then

                'Inicialização do Objeto Helper
                ResultHelper.FrmEtiquetaInicial()
                'Etiqueta inicial para a impressão
                Dim pnumEtiquetaInicial As Int32 = ResultHelper.EtiquetaInicial
                Dim pformatoEtiqueta As String = ResultHelper.FormatoEtiqueta
                Dim pLocalArquivo As String = ResultHelper.LocalArquivo
                Dim pExtensaoArquivo As String = ResultHelper.ExtensaoArquivo

                If pnumEtiquetaInicial > 0 Then

                    ' In the preview branch an empty or null selection shows no message at all,
                    ' unlike in the file branch.
                    If Not ListaItemEDSelecionados Is Nothing AndAlso ListaItemEDSelecionados.Length > 0 Then

                        Dim odsEtiquetaEstoque As New EtiquetaEstoqueDS()
                        Dim drEtiquetaEstoque As DataRow

                        ' With a starting label N, N - 1 empty rows are queued first, so a
                        ' start of 4 adds 3 blank rows. The check after the loop leaves
                        ' those blanks out of the row total.
                        If pnumEtiquetaInicial > 1 Then
                            For IdRegEtiqueta As Integer = 1 To (pnumEtiquetaInicial - 1)
                                'Adiciona os registro necessários para poder pular as etiqueta que já foram impressos
                                drEtiquetaEstoque = odsEtiquetaEstoque.EtiquetaDS.NewRow
                                odsEtiquetaEstoque.EtiquetaDS.Rows.Add(drEtiquetaEstoque)
                            Next
                        End If

                        Dim numItem As Integer
                        For numItem = 0 To ListaItemEDSelecionados.Length - 1

                            Dim objItem As CdvEstoqueSoapWS.estoqueVO = ListaItemEDSelecionados(numItem)

                            ' And binds tighter than Or. An item therefore passes when the user is
                            ' authorized and the item is not Inservivel, or when it is neither
                            ' coupled (indAcoplado equal to the Sim description, case-insensitive)
                            ' nor Inservivel. The same test is repeated in the XML and CSV loops
                            ' and must be changed in all three places together.
                            If objCdvPer.Autorizado And objItem.codSitPecaEstoque <> tpCodSitPecaEstoque.Inservivel Or Not (String.Equals(objItem.indAcoplado, EnumDescription(tpIndSimNao.Sim), StringComparison.OrdinalIgnoreCase) Or objItem.codSitPecaEstoque = tpCodSitPecaEstoque.Inservivel) Then

                                Dim codigoBarraSalvarDB As String = Nothing
                                drEtiquetaEstoque = odsEtiquetaEstoque.EtiquetaDS.NewRow

                                ' Column indexes must match the EtiquetaDS layout. The sequence
                                ' number goes through a string to Integer, so a value beyond
                                ' Integer range throws and ends the whole run in the outer Catch,
                                ' after earlier items were already flagged.
                                drEtiquetaEstoque(0) = Integer.Parse(CStr(objItem.nroSequencialCdv))
                                drEtiquetaEstoque(1) = objItem.nomeComponente
                                drEtiquetaEstoque(2) = objItem.nroNumeroEntrada
                                drEtiquetaEstoque(3) = objItem.nroSerieEntrada
                                drEtiquetaEstoque(4) = objItem.nroIntPessoaEntrada
                                ' The plate is used whenever it is not Nothing, even if empty; the
                                ' chassis fills the column only when the plate is absent.
                                If Not objItem.txtPlaca Is Nothing Then
                                    drEtiquetaEstoque(5) = objItem.txtPlaca
                                Else
                                    drEtiquetaEstoque(5) = objItem.txtChassi
                                End If
                                drEtiquetaEstoque(6) = objItem.nomeMarca
                                drEtiquetaEstoque(7) = objItem.nomeModelo
                                drEtiquetaEstoque(8) = objItem.ano
                                drEtiquetaEstoque(10) = objItem.nroNumeroInformadoCdvEntrada
                                drEtiquetaEstoque(11) = objItem.observacao
                                ' Outside production the code is "000", then the last two
                                ' characters of the client, then the last 11 digits of the
                                ' sequence padded to 16. For example, client "12345" and sequence
                                ' 987 give "0004500000000987". In production the prefix is the
                                ' last five characters of the logged client, or of the item's
                                ' codCredenciado when no CDV session is active.
                                If getMTM.Ambiente <> AmbienteLogado.Producao Then
                                    '"00"  para Separar de produção
                                    '"59" Codigo do Cliente
                                    '11 Número que vem do estoque
                                    codigoBarraSalvarDB = "000" + Right(getMTM.Cliente, 2).ToString() + Right(objItem.nroSequencialCdv.ToString().PadLeft(16, "0"), 11)
                                Else
                                    If CDVLogado Then
                                        codigoBarraSalvarDB = Right(getMTM.Cliente, 5).ToString() + Right(objItem.nroSequencialCdv.ToString().PadLeft(16, "0"), 11)
                                    Else
                                        codigoBarraSalvarDB = Right(objItem.codCredenciado, 5).ToString() + Right(objItem.nroSequencialCdv.ToString().PadLeft(16, "0"), 11)
                                    End If
                                End If
                                ' The raw code is passed through the helper's CodigoBarras with
                                ' the argument 20, and only that result is stored in column 9.
                                drEtiquetaEstoque(9) = ResultHelper.CodigoBarras(codigoBarraSalvarDB, 20)
                                drEtiquetaEstoque(12) = objItem.codCredenciado
                                ' The row is queued and the item is flagged on the stock service
                                ' right away, before any preview is shown. A failure in that call
                                ' is handled inside MudaIndImpressaoEtiqueta, so the loop
                                ' continues.
                                odsEtiquetaEstoque.EtiquetaDS.Rows.Add(drEtiquetaEstoque)

                                'Marco no estoque que o item teve a etiqueta impressa
                                MudaIndImpressaoEtiqueta(ListaItemEDSelecionados(numItem))
                            End If

                            objItem = Nothing

                        Next

                        ' A start of 4 with no accepted items leaves exactly 3 rows, so the
                        ' warning is shown instead of an empty preview.
                        If odsEtiquetaEstoque.EtiquetaDS.Rows.Count > pnumEtiquetaInicial - 1 Then
                            ' Format "A" goes to PreviewEtiquetas; any other value, empty
                            ' included, goes to PreviewEtiquetasContinuas.
                            If pformatoEtiqueta = "A" Then
                                ResultHelper.PreviewEtiquetas(odsEtiquetaEstoque)
                            Else
                                ResultHelper.PreviewEtiquetasContinuas(odsEtiquetaEstoque)
                            End If
                        Else
                            Aviso("Nenhuma etiqueta obrigatória selecionada.", "Emissão de Etiquetas", MsgBoxStyle.OkOnly)
                        End If

                    End If

                ElseIf pLocalArquivo <> String.Empty Then
                    If Not ListaItemEDSelecionados Is Nothing AndAlso ListaItemEDSelecionados.Length > 0 Then
                        ' The extension is compared case-sensitively with "XML"; anything else
                        ' writes the semicolon text format.
                        If pExtensaoArquivo = "XML" Then
                            ' The XML has a UTF-8 declaration and one Etiqueta root, with an Item
                            ' element per accepted item whose child elements follow a fixed order.
                            Dim xmlDoc As XmlDocument = New XmlDocument()
                            Dim xmlNode As XmlNode = xmlDoc.CreateXmlDeclaration("1.0", "UTF-8", Nothing)
                            xmlDoc.AppendChild(xmlNode)

                            Dim xmlEtiqueta As XmlNode = xmlDoc.CreateElement("Etiqueta")
                            xmlDoc.AppendChild(xmlEtiqueta)

                            For numItem As Integer = 0 To ListaItemEDSelecionados.Length - 1
                                Dim objItem As CdvEstoqueSoapWS.estoqueVO = ListaItemEDSelecionados(numItem)
                                If objCdvPer.Autorizado And objItem.codSitPecaEstoque <> tpCodSitPecaEstoque.Inservivel Or Not (String.Equals(objItem.indAcoplado, EnumDescription(tpIndSimNao.Sim), StringComparison.OrdinalIgnoreCase) Or objItem.codSitPecaEstoque = tpCodSitPecaEstoque.Inservivel) Then
                                    Dim xmlItem As XmlNode = xmlDoc.CreateElement("Item")
                                    xmlEtiqueta.AppendChild(xmlItem)

                                    Dim xmlCodigoBarra As XmlNode = xmlDoc.CreateElement("CodigoBarra")
                                    ' Both file formats use the bare sequence number padded to 16
                                    ' digits, without the client prefix used for the preview
                                    ' barcode.
                                    xmlCodigoBarra.InnerText = objItem.nroSequencialCdv.ToString().PadLeft(16, "0")
                                    xmlItem.AppendChild(xmlCodigoBarra)

                                    Dim xmlNomeComponente As XmlNode = xmlDoc.CreateElement("NomeComponente")
                                    xmlNomeComponente.InnerText = objItem.nomeComponente
                                    xmlItem.AppendChild(xmlNomeComponente)

                                    Dim xmlNomeMarca As XmlNode = xmlDoc.CreateElement("NomeMarca")
                                    xmlNomeMarca.InnerText = objItem.nomeMarca
                                    xmlItem.AppendChild(xmlNomeMarca)

                                    Dim xmlModelo As XmlNode = xmlDoc.CreateElement("NomeModelo")
                                    xmlModelo.InnerText = objItem.nomeModelo
                                    xmlItem.AppendChild(xmlModelo)


                                    Dim xmlAno As XmlNode = xmlDoc.CreateElement("Ano")
                                    xmlAno.InnerText = objItem.ano
                                    xmlItem.AppendChild(xmlAno)

                                    Dim xmlPlaca As XmlNode = xmlDoc.CreateElement("Placa")
                                    ' Plate and chassis are both written here, with no fallback
                                    ' between them as in the preview.
                                    xmlPlaca.InnerText = objItem.txtPlaca
                                    xmlItem.AppendChild(xmlPlaca)

                                    Dim xmlChassi As XmlNode = xmlDoc.CreateElement("Chassi")
                                    xmlChassi.InnerText = objItem.txtChassi
                                    xmlItem.AppendChild(xmlChassi)

                                    Dim xmlNotaFiscal As XmlNode = xmlDoc.CreateElement("CodigoNotaFiscal")
                                    xmlNotaFiscal.InnerText = objItem.nroNumeroInformadoCdvEntrada
                                    xmlItem.AppendChild(xmlNotaFiscal)

                                    Dim xmlObservacao As XmlNode = xmlDoc.CreateElement("Observacao")
                                    xmlObservacao.InnerText = objItem.observacao
                                    xmlItem.AppendChild(xmlObservacao)

                                    MudaIndImpressaoEtiqueta(ListaItemEDSelecionados(numItem))
                                End If

                                objItem = Nothing
                            Next

                            ' Save replaces any existing file at the path.
                            xmlDoc.Save(pLocalArquivo)
                        Else
                            ' The header line and each data line use ";" separators with no
                            ' quoting, so a field containing a semicolon or line break shifts the
                            ' columns.
                            Dim writerArquivo = New System.Text.StringBuilder()
                            writerArquivo.Append("[CODIGO_BARRA (2 DE 5)];")
                            writerArquivo.Append("[NOME_COMPONENTE];")
                            writerArquivo.Append("[NOME_MARCA];")
                            writerArquivo.Append("[NOME_MODELO];")
                            writerArquivo.Append("[ANO];")
                            writerArquivo.Append("[PLACA];")
                            writerArquivo.Append("[CHASSI];")
                            writerArquivo.Append("[CODIGO_NOTAFISCAL];")
                            writerArquivo.Append("[OBSERVACAO]")
                            writerArquivo.AppendLine()

                            For numItem As Integer = 0 To ListaItemEDSelecionados.Length - 1
                                Dim objItem As CdvEstoqueSoapWS.estoqueVO = ListaItemEDSelecionados(numItem)
                                If objCdvPer.Autorizado And objItem.codSitPecaEstoque <> tpCodSitPecaEstoque.Inservivel Or Not (String.Equals(objItem.indAcoplado, EnumDescription(tpIndSimNao.Sim), StringComparison.OrdinalIgnoreCase) Or objItem.codSitPecaEstoque = tpCodSitPecaEstoque.Inservivel) Then
                                    writerArquivo.Append(objItem.nroSequencialCdv.ToString().PadLeft(16, "0") + ";")
                                    writerArquivo.Append(objItem.nomeComponente + ";")
                                    writerArquivo.Append(objItem.nomeMarca + ";")
                                    writerArquivo.Append(objItem.nomeModelo + ";")
                                    ' ano is joined with &, so a non-string year is converted to
                                    ' text.
                                    writerArquivo.Append(objItem.ano & ";")
                                    writerArquivo.Append(objItem.txtPlaca + ";")
                                    writerArquivo.Append(objItem.txtChassi + ";")
                                    writerArquivo.Append(objItem.nroNumeroInformadoCdvEntrada + ";")
                                    writerArquivo.Append(objItem.observacao)
                                    writerArquivo.AppendLine()

                                    MudaIndImpressaoEtiqueta(ListaItemEDSelecionados(numItem))
                                End If
                                objItem = Nothing
                            Next

                            ' False means overwrite rather than append, and Encoding.Default is
                            ' the machine's default code page. If Write throws, Close is skipped
                            ' and the exception reaches the outer Catch.
                            Dim fileEtiquetasCSV As New StreamWriter(pLocalArquivo, False, System.Text.Encoding.Default)
                            fileEtiquetasCSV.Write(writerArquivo.ToString())
                            fileEtiquetasCSV.Close()
                        End If

                        ' Shown after either file format, even when the filter accepted no item
                        ' and the file holds only the root element or the header.
                        Aviso("Arquivo gerado com sucesso.", "Emissão de Etiquetas", MsgBoxStyle.OkOnly)
                    Else
                        Aviso("Nenhuma etiqueta obrigatória selecionada.", "Emissão de Etiquetas", MsgBoxStyle.OkOnly)
                    End If
                End If
            Else
                Aviso("Erro carregando módulo de emissão de etiquetas", "Emissão de Etiquetas", MsgBoxStyle.OkOnly)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Performs a read-modify-write on the stock service. It fetches the full record by
    ''' nroIntEstoque, sets indImpressaoEtiqueta to the Sim description and sends the record back,
    ''' so the other fields keep their current server values. Each call creates a new client and
    ''' makes two service round trips, and failures only go to TrataErro, so the label loops keep
    ''' running.
    ''' </summary>
    Public Shared Sub MudaIndImpressaoEtiqueta(ByVal estoqueReduzEd As CdvEstoqueSoapWS.estoqueVO)

        Try
            Dim wsEstoque As CdvEstoqueSoapWS.EstoqueSoapClient = CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
            Dim estoqueED As New CdvEstoqueSoapWS.estoqueED() With {.nroIntEstoqueSpecified = True, .nroIntEstoque = estoqueReduzEd.nroIntEstoque}
            estoqueED = wsEstoque.consulta(estoqueED)

            estoqueED.indImpressaoEtiqueta = EnumDescription(tpIndSimNao.Sim)

            estoqueED = wsEstoque.altera(estoqueED)

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the ordering report for one vehicle type. The shared table and row are reset first
    ''' because AddComponenteOrdenado appends to them; without the reset, rows from an earlier run
    ''' would remain.
    ''' </summary>
    Public Shared Sub GerarRelOrdenacaoComponente(ByVal icodTipoVeiculo As Integer, ByVal sTipoVeiculo As String)

        Try

            Dim ResultHelper As Object
            ResultHelper = getManutAM.PegaAutoModulo("PRACDVRPT")

            m_ComponentesOrdenacao = New OrdenacaoComponenteDS()
            m_novoComponenteOrdem = Nothing

            If Not ResultHelper Is Nothing Then

                Dim wsComponente As CdvComponenteSoapWS.ComponenteSoapClient = CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))

                Dim componenteED As New CdvComponenteSoapWS.componenteED
                Dim componenteHierarquicoVO As New CdvComponenteSoapWS.componenteHierarquicoVO
                With componenteED
                    .tipoVeiculoED = New CdvComponenteSoapWS.tipoVeiculoED() With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = icodTipoVeiculo}

                    .pecaED = New CdvComponenteSoapWS.pecaED()
                    ' Scrap auto types, with or without engine, set the reduced name "Conj.
                    ' Chassi/Monobloco"; all other types use "Conj. Chassi". Apart from the
                    ' vehicle type, this name is the only field the request to
                    ' listaHierarquicaSucataVeicular carries.
                    If Constantes.TiposVeiculoSucata.IsSucataAutosComMotor(componenteED.tipoVeiculoED.codTipoVeiculo) Or Constantes.TiposVeiculoSucata.IsSucataAutosSemMotor(componenteED.tipoVeiculoED.codTipoVeiculo) Then
                        .pecaED.nomeReduzido = "Conj. Chassi/Monobloco"
                    Else
                        .pecaED.nomeReduzido = "Conj. Chassi"
                    End If

                    componenteHierarquicoVO = wsComponente.listaHierarquicaSucataVeicular(componenteED)

                    ' A null response throws here and ends in the Catch without a preview.
                    If Not componenteHierarquicoVO.listaFilhos Is Nothing Then
                        AddComponenteOrdenado(componenteHierarquicoVO, 1)
                    Else
                        Aviso("Não existem componentes para ordenar.", "Relatório de Ordenação por Componente", MsgBoxStyle.OkOnly)
                    End If
                End With

                ' Runs even after the "nothing to order" warning, so in that case the preview
                ' opens with an empty table.
                ResultHelper.PreviewRelOrdenacaoComponente(m_ComponentesOrdenacao, sTipoVeiculo)
            Else
                Aviso("Erro carregando módulo de relatórios", "Relatório de Ordenação por Componente", MsgBoxStyle.OkOnly)
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Walks the tree depth-first in pre-order, adding each node before its children, so a parent's
    ''' row is followed by its whole subtree. The level starts at the value the caller passes (1 for
    ''' the root here) and grows by one per generation: root 1, children 2, grandchildren 3. Rows go
    ''' into the shared m_ComponentesOrdenacao, which must exist before the first call. Each call
    ''' has its own Try, so an exception inside one child is caught there and its siblings are still
    ''' added.
    ''' </summary>
    Public Shared Sub AddComponenteOrdenado(ByVal iComponenteED As CdvComponenteSoapWS.componenteHierarquicoVO, ByVal iNivelHierarquico As Integer)
        Try

            If iComponenteED Is Nothing Then Exit Sub

            With iComponenteED
                m_novoComponenteOrdem = m_ComponentesOrdenacao.OrdenacaoComponente.NewRow()
                m_novoComponenteOrdem(0) = .nroIntComponente
                m_novoComponenteOrdem(1) = .nomeComponente
                m_novoComponenteOrdem(2) = .nroOrdenacaoComponente
                m_novoComponenteOrdem(3) = iNivelHierarquico
                m_ComponentesOrdenacao.OrdenacaoComponente.Rows.Add(m_novoComponenteOrdem)
            End With

            If Not iComponenteED.listaFilhos Is Nothing AndAlso iComponenteED.listaFilhos.Length > 0 Then
                For Each ComponenteHierarquicoVO As CdvComponenteSoapWS.componenteHierarquicoVO In iComponenteED.listaFilhos
                    AddComponenteOrdenado(ComponenteHierarquicoVO, iNivelHierarquico + 1)
                Next
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' A thin MsgBox wrapper with title and button style; the button the user clicks is not
    ''' returned.
    ''' </summary>
    Public Shared Sub Aviso(ByVal sMensagem As String, ByVal sTitulo As String, Optional ByVal btnTipo As MsgBoxStyle = MsgBoxStyle.OkOnly)

        Try
            MsgBox(sMensagem, btnTipo, sTitulo)
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the same message as the other overload, then moves focus to the given object when it
    ''' is a visible, enabled Control; other objects are ignored. The ByRef argument is never
    ''' written back.
    ''' </summary>
    Public Shared Sub Aviso(ByVal sMensagem As String, ByVal sTitulo As String, ByRef oControl As Object)

        Try
            Aviso(sMensagem, sTitulo, MsgBoxStyle.OkOnly)
            If Not oControl Is Nothing Then
                If TypeOf oControl Is Control Then
                    Dim myControl As Control = oControl
                    If myControl.Visible And myControl.Enabled Then myControl.Select()
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Returns True to block, based on the first pessoaED returned for the logged client and its
    ''' legacy limit date. sTipo is converted to Double, so "1", "0" and "2" select the modes, and
    ''' any other number returns False. Dates go through ToShortDateString and CDate, which drops
    ''' the time of day but relies on the current culture to parse dtData.
    ''' </summary>
    Public Shared Function BloqueioDataLegado(ByVal dtData As String, ByVal sTipo As String) As Boolean

        Try

            If Not CDVLogado Then
                Return False
            End If

            Dim wsPessoa As CdvPessoaSoapWS.PessoaSoapClient = CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            ' An empty array makes arrPessoa(0) throw, and the Catch then ends with the default
            ' False.
            Dim arrPessoa As CdvPessoaSoapWS.pessoaED() = wsPessoa.lista(New CdvPessoaSoapWS.pessoaED() With {.codCredenciado = getMTM.Cliente})

            If Not arrPessoa Is Nothing AndAlso Not arrPessoa(0) Is Nothing Then

                If CType(sTipo, Double) = 1 Then 'Usado para o relatório de lançamentos de nota fiscal

                    ' Mode 1 blocks when a limit exists and falls before dtData. And does not
                    ' short-circuit, so the limit value is read even when it is not specified.
                    If arrPessoa(0).dthLimiteLegadoSpecified And CDate(arrPessoa(0).dthLimiteLegado.ToShortDateString) < CDate(dtData) Then

                        Return True
                    Else
                        Return False

                    End If


                ElseIf CType(sTipo, Double) = 0 Then 'Usado para verificar se pode lançar nota fiscal

                    ' Mode 0 blocks only when the limit is specified, lies after dtData and is
                    ' already before today. With a limit on day 10 and an entry on day 5, today
                    ' being day 12 blocks, while today being day 9 does not.
                    If (arrPessoa(0).dthLimiteLegadoSpecified AndAlso CDate(arrPessoa(0).dthLimiteLegado.ToShortDateString) > CDate(dtData)) AndAlso CDate(arrPessoa(0).dthLimiteLegado.ToShortDateString) < CDate(DateTime.Now.ToShortDateString) Then

                        Return True
                    Else
                        Return False

                    End If


                ElseIf CType(sTipo, Double) = 2 Then  'Usado para verificar se pode lançar a quitação de nota fiscal
                    Dim dtLimite = "17/03/2018"
                    ' Mode 2 converts the dtData string to Date and compares it with the fixed
                    ' cutoff. Before the cutoff, the entry is allowed only while a specified limit
                    ' is today or later; on or after the cutoff it is never blocked.
                    If dtData < CDate(dtLimite) Then
                        If arrPessoa(0).dthLimiteLegadoSpecified And CDate(arrPessoa(0).dthLimiteLegado.ToShortDateString) >= CDate(DateTime.Now.ToShortDateString) Then
                            Return False
                        Else
                            Return True
                        End If
                    Else

                        Return False

                    End If
                End If

            End If

            ' Also reached when the list is null or its first entry is Nothing, and when a numeric
            ' sTipo matches no mode.
            Return False

        Catch ex As Exception
            ' After TrataErro the function falls off the end, which returns False for a Boolean
            ' function.
            TrataErro(ex)
        End Try

    End Function

    ''' <summary>
    ''' Checks the logged client's first pessoaED. Only an integrated client (tpIntegrado "S") in
    ''' mode 0 can be blocked; every other case returns False.
    ''' </summary>
    Public Shared Function BloqueioDataIntegrado(ByVal dtData As String, ByVal sTipo As String) As Boolean

        Try

            If Not CDVLogado Then
                Return False
            End If

            Dim wsPessoa As CdvPessoaSoapWS.PessoaSoapClient = CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))
            Dim arrPessoa As CdvPessoaSoapWS.pessoaED() = wsPessoa.lista(New CdvPessoaSoapWS.pessoaED() With {.codCredenciado = getMTM.Cliente})

            If Not arrPessoa Is Nothing AndAlso Not arrPessoa(0) Is Nothing Then

                ' A null tpIntegrado throws here and ends as False through the Catch.
                If arrPessoa(0).tpIntegrado.Equals("S") Then 'A integração entrou dia 01/02/2014 não faz sentido os valores trazidos serem com outra data

                    If CType(sTipo, Double) = 0 Then 'Usado para verificar se pode lançar nota fiscal
                        ' Blocks when the integration date is specified, its year is after 2013
                        ' and it falls on or before dtData; AndAlso stops at the first test that
                        ' fails. For example, integration on day 5 with an entry on day 7 of the
                        ' same month blocks.
                        If (arrPessoa(0).dthIntegracaoSpecified AndAlso arrPessoa(0).dthIntegracao.Year > 2013 AndAlso CDate(arrPessoa(0).dthIntegracao.ToShortDateString) <= CDate(dtData)) Then

                            Return True
                        Else
                            Return False

                        End If

                    End If
                End If

            End If

            Return False

        Catch ex As Exception
            ' Falls through to False in the same way as BloqueioDataLegado.
            TrataErro(ex)
        End Try

    End Function

End Class
