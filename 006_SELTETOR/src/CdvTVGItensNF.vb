' Lists, validates, saves and deletes the items of one purchase invoice, which are scrap vehicles
' and components, through SOAP web services. Inicializar must run first: it stores the invoice
' that Salvar, MontaLista and RemoveCheckedRows all read, loads the invoice's active items as rows
' and may append a blank entry row. Salvar checks the rows and has MontaLista turn each unlocked
' row into an item record. It then asks for confirmation, creates foreign vehicles through
' SalvarVeiculosEstrangeiros, sends each item, and locks the rows matching what the service
' returns. RemoveCheckedRows deletes locked (stored) rows through the service, while unlocked rows
' are only dropped from the grid.
Imports SELTETOR.CdvNotaFiscalSoapWS.NotaFiscalSoapClient

Public Class CdvTVGItensNF
    Inherits CdvTVGBase

    '------------------------------------------------------------------------------------------------------
    '  Class: CdvTVGItensNF
    '    
    '                                                                       tTIPO DO OBJETO: (Classe) Janela
    '                                                                     
    '------------------------------------------------------------------------------------------------------

    '------------------------------------------------------------------------
    '  Variáveis
    '------------------------------------------------------------------------
    '  Variávels de Classe
    '------------------------------------------------------------------------
    Private m_NotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED
    ''' <summary>
    ''' Result of CCdvGen.BloqueioDataLegado for the invoice's emission date. In this class it only
    ''' decides whether Inicializar adds the blank row.
    ''' </summary>
    Private bDataBloqueio As Boolean

    '------------------------------------------------------------------------
    '  Variávels Publicas
    '------------------------------------------------------------------------
    Public mPlacasVinculadas As List(Of CdvVeiculoSoapWS.veiculoED)

#Region "Parâmetros Salvar"
    Private m_bSalvarEmAndamento As Boolean
    ''' <summary>
    ''' Stored and returned as is; nothing in this class reads or sets it.
    ''' </summary>
    Property SalvarEmAndamento() As Boolean
        Get
            Return m_bSalvarEmAndamento
        End Get
        Set(ByVal Value As Boolean)
            m_bSalvarEmAndamento = Value
        End Set
    End Property

    ''' <summary>
    ''' Salvar resets this counter to zero at the start of each call.
    ''' </summary>
    Private m_iQtdRegSalvos As Integer = 0
    ReadOnly Property QtdRegSalvos() As Integer
        Get
            Return m_iQtdRegSalvos
        End Get
    End Property

    ''' <summary>
    ''' Also reset to zero at the start of each Salvar call.
    ''' </summary>
    Private m_iQtdRegSalvosJava As Integer = 0
    ReadOnly Property QtdRegSalvosJava() As Integer
        Get
            Return m_iQtdRegSalvosJava
        End Get
    End Property
#End Region

    '------------------------------------------------------------------------
    '  Construtores
    '------------------------------------------------------------------------
    Sub New()

        ' Esta chamada é exigida pelo designer.
        InitializeComponent()

        ' Adicione as inicializações após a chamada InitializeComponent().
        Try
            ' Builds the grid columns only after the designer controls exist. A failure is
            ' rewrapped with the same message and the original as inner exception.
            Me.AdicionarColunas()
        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub


#Region "Métodos"
    Sub Inicializar(ByVal NotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED)
        Try
            ' The same object is also assigned to the NotaFiscalED property; the field is what
            ' this class's save and delete code reads.
            m_NotaFiscalED = NotaFiscalED
            Me.NotaFiscalED = NotaFiscalED
            ' The emission date goes in as a short date string together with "0". The result only
            ' gates the blank row below.
            bDataBloqueio = CCdvGen.BloqueioDataLegado(NotaFiscalED.dthEmissao.ToShortDateString, CStr(0))

            ' AdicionarColunas returns True unless it throws, so on every successful call this
            ' block runs and rebuilds columns and rows from scratch.
            If Me.AdicionarColunas Then
                'Apaga toda a lista
                Me.ClearRows()

                Dim ws As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
                Dim listaNotaFiscalItem() As CdvNotaFiscalSoapWS.notaFiscalItemED

                ' Query by example: the filter item carries only an invoice with the internal
                ' invoice number and the active-situation description, so only active items of
                ' this invoice come back.
                listaNotaFiscalItem = ws.listaNotaFiscalItem(New CdvNotaFiscalSoapWS.notaFiscalItemED() With {.notaFiscalCompra = New CdvNotaFiscalSoapWS.notaFiscalED() With {.nroIntNotaFiscalSpecified = True, .nroIntNotaFiscal = m_NotaFiscalED.nroIntNotaFiscal, .tpSituacao = CCdvGen.EnumDescription(tpSituacao.Ativos)}})

                ' A Nothing result leaves the grid with no item rows, apart from the optional
                ' blank row.
                If Not listaNotaFiscalItem Is Nothing Then
                    '....processa itens da nota fiscal
                    For Each item In listaNotaFiscalItem
                        ' Each returned item becomes one grid row, in the order the service
                        ' returns them.
                        Me.AddRows(item, Nothing, False)
                    Next
                End If

                'Ao entrar, sempre cria uma linha em branco
                If CCdvGen.CDVLogado And Not bDataBloqueio Then
                    ' The blank entry row is added only when a user is logged in and the emission
                    ' date is not blocked.
                    Me.AddRow(Nothing, Nothing, False)
                End If

                ' The layout is refreshed before focus moves to the first control, so the new rows
                ' are in place when focused.
                Me.RefreshControls(False)
                Me.ControleFocarPrimeiro()
            End If
        Catch Ex As Exception
            Throw New Exception(Ex.Message, Ex)
        End Try
    End Sub

    ''' <summary>
    ''' Chama o ws de inserção de VeículoClassico/Estrangeiro a partir do RowID(CDVTVGROW)
    ''' E insere os VeículoClassico/Estrangeiro de acoro com a especificação:
    ''' Inserção de Pré-Veículo Classico/Estrangeiro inserido na nota fiscal de sucata somente se o VeículoClassico for de fora (ou seja, se não existir).
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SalvarVeiculosEstrangeiros(ByVal lista() As CdvNotaFiscalSoapWS.notaFiscalItemED)
        Dim dadosVeiculo As CdvVeiculoSoapWS.veiculoED
        Dim wsVeiculo As CdvVeiculoSoapWS.VeiculoSoapClient = CCdvGen.CreateWS(GetType(CdvVeiculoSoapWS.VeiculoSoapClient))
        Dim anoMod As Long

        ' Only items whose modeloAno exists but has no ID qualify. MontaLista builds that shape
        ' for foreign rows (nroIntModeloAnoSpecified False), while other rows carry either a
        ' model-year ID or no modeloAno at all.
        For Each itemRow In lista
            If itemRow.modeloAno IsNot Nothing AndAlso Not itemRow.modeloAno.nroIntModeloAnoSpecified Then
                ' anoMod holds a model ID despite its name. An existing model's ID is reused;
                ' otherwise salvarModelo stores the typed marca/modelo and returns the new ID.
                If itemRow.modelo.nroIntModeloSpecified Then
                    anoMod = itemRow.modelo.nroIntModelo
                Else
                    anoMod = CCdvGen.salvarModelo(itemRow.modelo)
                End If
                ' A model-year record is created for that model ID and the item's year. Its ID is
                ' written back into the item at the end of this pass.
                Dim m_idAnoMod As Int64 = CCdvGen.salvarModeloAno(anoMod, itemRow.modeloAno.ano)

                'DADOS PARA SALVAR VEICULO CLASSICO ESTRANGEIRO
                dadosVeiculo = New CdvVeiculoSoapWS.veiculoED With {
                                    .anoModeloSpecified = True,
                                    .anoModelo = itemRow.modeloAno.ano,
                                    .txtChassi = itemRow.veiculo.txtChassi,
                                    .indAutorizadoCalmetec = "N",
                                    .indRestricaoMotor = "S",
                                    .codSituacaoVeiculoSpecified = True,
                                    .codSituacaoVeiculo = CInt(tpSituacaoVeiculo.EstrangeiroEmPesquisa),
                                    .modelo = New CdvVeiculoSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = anoMod},
                                    .txtCor = "N/D"
                                }
                ' The vehicle is created here, before Salvar calls salvarItemNotaFiscal. The
                ' returned record supplies the vehicle ID.
                Dim nroIntVeiculo = wsVeiculo.inclui(dadosVeiculo)

                'ATRIBUI NumERO DE VEÍCULO CLASSICO NOVO
                itemRow.veiculo.nroIntVeiculoSpecified = True
                ' From here on, the item refers to the new vehicle by ID and not only by its
                ' chassis text.
                itemRow.veiculo.nroIntVeiculo = nroIntVeiculo.nroIntVeiculo

                '*** REPASSANDO SALVAMENTO DO MODELO PARA VARIÁVEIS DE INSERÇÃO
                'ALIMENTA VARIAVEIS COM IDS DO MODELO
                itemRow.modelo = New CdvNotaFiscalSoapWS.modeloED() With {.nroIntModeloSpecified = True, .nroIntModelo = anoMod}
                ' Replacing modelo and modeloAno with ID-only records sets
                ' nroIntModeloAnoSpecified to True. A second pass over the same array therefore
                ' skips this item.
                itemRow.modeloAno = New CdvNotaFiscalSoapWS.modeloAnoED() With {.nroIntModeloAnoSpecified = True, .nroIntModeloAno = m_idAnoMod}
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True only after items were sent to the service. Every early exit returns False:
    ''' certificate text, nothing unlocked, validation errors, an empty list, the user declining, or
    ''' a handled service error. documentosAnexados maps a vehicle key to attachment IDs.
    ''' </summary>
    Function Salvar(Optional ByVal documentosAnexados As Dictionary(Of String, List(Of Int64)) = Nothing) As Boolean
        Dim qtdLinhasBloqueadas As Integer = 0
        Dim notaFiscalITD() As CdvNotaFiscalSoapWS.notaFiscalItemED

        'Variáveis de Parâmetros de Saída
        m_iQtdRegSalvos = 0
        m_iQtdRegSalvosJava = 0

        Try
            '------------------------------------------------------------------------------------------------
            ' Verificar se a linha está desbloqueada, e se tem alguma certidão de baixa preenchida
            '------------------------------------------------------------------------------------------------
            For Each Row As CdvTVGRow In Rows
                ' Locked rows are counted to learn whether anything new is left to save.
                If Row.Locked Then qtdLinhasBloqueadas += 1
                '....se estiver desbloqueada e tiver cdv da notazul
                If Row.Rows(2).ToUpper().Contains("CERTIDÃO") Then
                    ' Any row, locked or not, whose text at Rows(2) contains "CERTIDÃO" stops the
                    ' save before anything is sent. ToUpper makes the check case-insensitive.
                    CCdvGen.Aviso("Informar a certidão de baixa do veículo " & Row.PlacaVeiculo, "Salvar Itens da Nota", MsgBoxStyle.Exclamation)
                    Return False
                End If
            Next

            'Se número de linhas bloqueadas for igual ao número total de linhas, abandona
            If qtdLinhasBloqueadas = Me.RowCount(False) Then
                ' Example: with 3 rows counted by RowCount(False) and all 3 locked, there is
                ' nothing new and the save stops here.
                CCdvGen.Aviso("Não há registros para salvar.", "Salvar Itens da Nota", MsgBoxStyle.Exclamation)
                Return False
            End If

            ' Old markers are cleared so that only errors from this validation stay visible.
            Me.ClearAllErrors()

            ' When ValidaLinhas returns False, its row errors remain on screen and the code falls
            ' through to Return False.
            If Me.ValidaLinhas Then
                ' One item is built per unlocked row. MontaLista may already create model-year
                ' records through the service here, before the user answers the prompt below.
                notaFiscalITD = Me.MontaLista

                ' Nothing means no unlocked row produced an item, and the outer Return False
                ' applies.
                If Not notaFiscalITD Is Nothing Then
                    If notaFiscalITD.Length > 0 Then
                        Dim NF_Criada() As CdvNotaFiscalSoapWS.notaFiscalItemED = Nothing
                        ' Any answer other than Yes returns False without sending items. Foreign
                        ' vehicles are only created after a Yes.
                        If MsgBox("Confirme a inclusão da(s) sucata(s) abaixo relacionadas na NF " & m_NotaFiscalED.nroNumeroInformadoCdv & " ?" & Me.DadosSucata(notaFiscalITD).Replace("#", vbCrLf), MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Itens de Nota - NF " & m_NotaFiscalED.nroNumeroInformadoCdv) = MsgBoxResult.Yes Then
                            'SALVAR VEÍCULOS ESTRANGEIROS SEM O CELULARES
                            Me.SalvarVeiculosEstrangeiros(notaFiscalITD)

                            ' One service call is made per item, each carrying that item's
                            ' attachment IDs as an array.
                            Dim ws As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
                            For Each item In notaFiscalITD
                                Dim arquivos As New List(Of Int64)
                                ' Type 1 comes from the row's option value. MontaLista gives
                                ' foreign rows type 5, so they take the empty list.
                                If item.codTipoItem = 1 Then 'VEICULO DE SUCATA
                                    Dim idVeiculo As String = Utils.ObterPlacaChassi(item.veiculo.txtPlaca, item.veiculo.txtChassi)
                                    ' documentosAnexados must hold a key from ObterPlacaChassi for
                                    ' every type 1 item. A missing key throws
                                    ' KeyNotFoundException, and the catch rethrows it. Without
                                    ' the dictionary (004 saves without attachments) the list stays empty.
                                    If documentosAnexados IsNot Nothing Then arquivos = documentosAnexados.Item(idVeiculo)
                                Else
                                    'LISTA VAZIA PARA PEÇAS E VEÍCULO ESTRANGEIRO
                                    arquivos = New List(Of Long)
                                End If
                                ' NF_Criada is overwritten on every pass, so after the loop it
                                ' holds only the array returned for the last item.
                                NF_Criada = ws.salvarItemNotaFiscal(item, arquivos.ToArray)
                            Next
                        Else
                            Return False
                        End If

                        ' Returned items are matched to rows by nroIntOrdemLista, which MontaLista
                        ' set to Row.Index. Each match gets its stored item ID and is locked,
                        ' which keeps it out of the next ValidaLinhas and MontaLista.
                        If Not NF_Criada Is Nothing Then
                            For Each itemNG In NF_Criada
                                For Each Row In Me.Rows
                                    If Row.Index = itemNG.nroIntOrdemLista Then
                                        Row.nroIntNFItem = itemNG.nroIntNotaFiscalItem
                                        Row.LockLine(True)
                                    Else
                                        'nada
                                    End If
                                Next
                            Next
                        End If

                        ' This is also reached when the service returned Nothing, in which case no
                        ' row was locked.
                        Return True
                    Else
                        Return False
                    End If
                End If
            End If

            Return False
        Catch ex As Exception
            ' Service messages containing "#" are shown with each "#" turned into a line break.
            If ex.Message.Contains("#") Then
                CCdvGen.Aviso(ex.Message.Replace("#", vbCrLf), "Salvar Itens da Nota", MsgBoxStyle.Exclamation)
            ElseIf ex.Message.IndexOf("(") > 1 AndAlso IsNumeric(ex.Message.Substring(ex.Message.IndexOf("(") + 1, 1)) Then
                CCdvGen.Aviso(Me.MarcaErroComponente(ex.Message), "Salvar Itens da Nota", MsgBoxStyle.Exclamation)
            ElseIf ex.Message.Contains("Este veiculo já está salvo em outra Nota Fiscal") Then
                ' The duplicate-vehicle message from the service is shown unchanged.
                CCdvGen.Aviso(ex.Message, "Salvar Itens da Nota", MsgBoxStyle.Exclamation)
            Else
                ' Any other error propagates, wrapped with the same message.
                Throw New Exception(ex.Message, ex)
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds the confirmation text. For items with a model ID above zero, it queries the model
    ''' service once per item to get the marca and modelo names.
    ''' </summary>
    Private Function DadosSucata(ByVal listaItens As CdvNotaFiscalSoapWS.notaFiscalItemED()) As String
        Dim sDadosSucata As String = ""
        Dim ws As CdvModeloSoapWS.ModeloSoapClient = CCdvGen.CreateWS(GetType(CdvModeloSoapWS.ModeloSoapClient))

        For Each noteAfiscalitem In listaItens
            ' An item without a vehicle contributes only the "#" separator, so its line holds just
            ' the model part, if there is one.
            If noteAfiscalitem.veiculo Is Nothing Then
                sDadosSucata += "#"
            ElseIf noteAfiscalitem.veiculo.nroIntVeiculoSpecified Then
                ' Each item adds "#<placa or chassi> - <marca>/<modelo>", each part when known.
                ' Salvar turns each "#" into a line break.
                sDadosSucata += "#" & noteAfiscalitem.veiculo.txtPlaca
            Else
                ' Vehicles without an ID take this branch, as MontaLista builds for foreign rows
                ' with no looked-up vehicle.
                sDadosSucata += "#" & noteAfiscalitem.veiculo.txtChassi
            End If

            ' A model ID above zero is looked up through the service. Otherwise the names already
            ' carried in the item are used, as MontaLista fills them for foreign rows.
            If noteAfiscalitem.modelo IsNot Nothing AndAlso noteAfiscalitem.modelo.nroIntModelo > 0 Then
                Dim modeloED As New CdvModeloSoapWS.modeloED() With {.nroIntModelo = noteAfiscalitem.modelo.nroIntModelo, .nroIntModeloSpecified = True}
                modeloED = ws.consulta(modeloED)
                sDadosSucata += " - " & modeloED.marcaED.nomeMarca & "/" & modeloED.nomeModelo
            ElseIf noteAfiscalitem.modelo IsNot Nothing Then
                sDadosSucata += " - " & noteAfiscalitem.modelo.marcaED.nomeMarca & "/" & noteAfiscalitem.modelo.nomeModelo
            End If
        Next

        Return sDadosSucata
    End Function

    'PINTAR ERRO
    Public Function MarcaErroComponente(ByVal sMsgErroMarcar As String) As String
        ' Parses a message of the form "text (id)". For "Componente inválido (45)", the closing
        ' parenthesis is cut, "45" becomes the component ID, and "Componente inválido" is returned
        ' after removing from the last "(" and trimming.
        Dim nroIntComponente As Long

        Try
            ' A message without ")" makes Remove throw; the exception is rethrown below.
            sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf(")"))
            ' If the text inside the parentheses is not a number, TryParse leaves the ID at 0.
            Long.TryParse(sMsgErroMarcar.Substring(sMsgErroMarcar.IndexOf("(") + 1), nroIntComponente)
            sMsgErroMarcar = sMsgErroMarcar.Remove(sMsgErroMarcar.LastIndexOf("(")).Trim()

            ' Only a row with that component and a positive selected total gets the error. With no
            ' match, the cleaned message is still returned.
            Dim Row As CdvTVGRow = componenteBuscar(nroIntComponente, Rows)

            If Not Row Is Nothing Then
                Row.AddError(sMsgErroMarcar)
            End If

            Return sMsgErroMarcar

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the column set from nothing on each call and returns True or throws. The call order
    ''' fixes the positions: selection, option, Placa/Chassi, vehicle type, marca, modelo, year,
    ''' component, inclusion date, generic.
    ''' </summary>
    Private Function AdicionarColunas() As Boolean
        Try
            Me.ClearColumns()

            Me.AddColumn(String.Empty, TVGColumnStyle.LineSelection, 20, False)
            Me.AddColumn("Opção", TVGColumnStyle.SelRadio, 70, False)
            Me.AddColumn("Placa/Chassi", TVGColumnStyle.Placa, 150, False)
            Me.AddColumn("Tipo de Veículo", TVGColumnStyle.TipoVeiculo, 70, False)
            Me.AddColumn("Marca", TVGColumnStyle.Marca, 70, False)
            Me.AddColumn("Modelo", TVGColumnStyle.Modelo, 105, False)
            Me.AddColumn("Ano", TVGColumnStyle.Ano, 65, False)
            Me.AddColumn("Componente", TVGColumnStyle.Componente, 60, False)
            Me.AddColumn("Inclusão", TVGColumnStyle.DtInclusao, 45, False)
            ' The "Genérico" column reuses the LineSelection style of the first column.
            Me.AddColumn("Genérico", TVGColumnStyle.LineSelection, 70, False)

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Linear search that returns the first row with the given component ID and
    ''' ValorTotalSelecionado above zero, or Nothing.
    ''' </summary>
    Private Function componenteBuscar(ByVal nroIntComponente As Long, ByVal tRows As List(Of CdvTVGRow)) As CdvTVGRow
        For Each Row As CdvTVGRow In tRows
            If Row.ComponenteEDReduz.nroIntComponente = nroIntComponente AndAlso Row.ValorTotalSelecionado > 0 Then
                Return Row
            End If
        Next Row

        Return Nothing
    End Function

    ''' <summary>
    ''' Turns every unlocked row into one item record, in row order. Returns Nothing when there are
    ''' no rows or none is unlocked.
    ''' </summary>
    Private Function MontaLista() As CdvNotaFiscalSoapWS.notaFiscalItemED()
        Try
            Dim listaParaSalvar() As CdvNotaFiscalSoapWS.notaFiscalItemED = Nothing

            If Not Me.Rows Is Nothing AndAlso Me.Rows.Count > 0 Then
                For Each Row As CdvTVGRow In Me.Rows
                    'Retorna somente linhas desbloqueadas
                    If Not Row.Locked Then
                        ' The option value becomes codTipoItem. Elsewhere in this class, 1 means a
                        ' scrap vehicle and 2 a component.
                        Dim iSelValue As Integer = Row.SelValue

                        ' Foreign rows are sent as type 5 whatever option is chosen, so Salvar
                        ' gives them no attachments.
                        If Row.Estrangeiro Then iSelValue = 5

                        'INSTANCIAR PRIMEIRO PARA EVITAR SOBRECARGA DE CÓDIGO
                        Dim itemSalvarED As CdvNotaFiscalSoapWS.notaFiscalItemED = New CdvNotaFiscalSoapWS.notaFiscalItemED() With {.codTipoItemSpecified = True, .codTipoItem = iSelValue, .nroIntOrdemListaSpecified = True, .nroIntOrdemLista = Row.Index}
                        itemSalvarED.tipoVeiculoED = New CdvNotaFiscalSoapWS.tipoVeiculoED() With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = Row.CodTpVeiculo}

                        'ADICIONAR DADOS DO VEÍCULO SE TIVER
                        If Not Row.VeiculoEDPlaca Is Nothing Then
                            ' A looked-up vehicle is sent with its ID, chassis, plate and renavam,
                            ' plus only the ID of its model.
                            itemSalvarED.veiculo = New CdvNotaFiscalSoapWS.veiculoED() With {.nroIntVeiculoSpecified = True,
                                                                                .nroIntVeiculo = Row.VeiculoEDPlaca.nroIntVeiculo,
                                                                                .txtChassi = Row.VeiculoEDPlaca.txtChassi,
                                                                                .txtPlaca = Row.VeiculoEDPlaca.txtPlaca,
                                                                                .txtRenavam = Row.VeiculoEDPlaca.txtRenavam,
                                                                                .modelo = New CdvNotaFiscalSoapWS.modeloED() With {.nroIntModeloSpecified = True, .nroIntModelo = Row.VeiculoEDPlaca.modelo.nroIntModelo}
                                                                                }
                        ElseIf Row.Estrangeiro Then
                            ' A foreign row without a looked-up vehicle sends the typed m_sPlaca
                            ' as the chassis, with no ID. SalvarVeiculosEstrangeiros later creates
                            ' the vehicle and fills in the ID.
                            itemSalvarED.veiculo = New CdvNotaFiscalSoapWS.veiculoED() With {.txtChassi = Row.m_sPlaca}
                        End If

                        Dim ed As CdvNotaFiscalSoapWS.modeloED

                        If Row.Estrangeiro Then
                            ' The Specified flags and IDs of the row's marca and modelo are copied
                            ' as they are, so a typed new model stays without an ID and later goes
                            ' to salvarModelo.
                            Dim oMarcaEd As CdvMarcaSoapWS.marcaED = Row.ObterMarca
                            Dim oModeloED As CdvModeloSoapWS.modeloED = Row.ObterModelo

                            itemSalvarED.modelo = New CdvNotaFiscalSoapWS.modeloED() With {.nroIntModeloSpecified = oModeloED.nroIntModeloSpecified, _
                                                                                           .nroIntModelo = oModeloED.nroIntModelo, _
                                                                                           .nomeModelo = oModeloED.nomeModelo, _
                                                                                           .marcaED = New CdvNotaFiscalSoapWS.marcaED() With {.nroIntMarcaSpecified = oMarcaEd.nroIntMarcaSpecified, _
                                                                                                                                              .nroIntMarca = oMarcaEd.nroIntMarca, _
                                                                                                                                              .nomeMarca = oMarcaEd.nomeMarca}
                                                                                               }

                            ed = itemSalvarED.modelo
                            ' The vehicle type is attached to the model record here, in addition
                            ' to the item's own tipoVeiculoED.
                            ed.tipoVeiculoED = New CdvNotaFiscalSoapWS.tipoVeiculoED() With {.codTipoVeiculo = Row.CodTpVeiculo}

                            ' Leaving nroIntModeloAnoSpecified False is what marks the item for
                            ' SalvarVeiculosEstrangeiros, which creates the model-year and the
                            ' vehicle.
                            itemSalvarED.modeloAno = New CdvNotaFiscalSoapWS.modeloAnoED() With {.nroIntModeloAnoSpecified = False, _
                                                                                                    .codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente, _
                                                                                                    .modelo = itemSalvarED.modelo, _
                                                                                                    .anoSpecified = True}
                            ' The year is assigned after the initializer; anoSpecified was already
                            ' set to True.
                            itemSalvarED.modeloAno.ano = Row.TextAno
                        Else
                            'ADICIONAR DADOS DO MODELOANO - Somente se Modelo foi inserido manualmente (mas já existe no Modelo ANO)
                            If Not Row.ModeloAnoED Is Nothing Then
                                ' An existing model-year is referenced by its ID only.
                                itemSalvarED.modeloAno = New CdvNotaFiscalSoapWS.modeloAnoED() With {.nroIntModeloAnoSpecified = True, _
                                                                                                     .nroIntModeloAno = Row.ModeloAnoED.nroIntModeloAno}
                            ElseIf Row.TextAno > 0 AndAlso Row.nroIntModelo > 0 Then

                                ' A row with a year and a model but no model-year record gets one
                                ' created right away through the model service, during list
                                ' building.
                                Dim wsModeloAno As CdvModeloSoapWS.ModeloSoapClient = CCdvGen.CreateWS(GetType(CdvModeloSoapWS.ModeloSoapClient))
                                Dim incluiModelo As CdvModeloSoapWS.modeloAnoED
                                Dim res As CdvModeloSoapWS.modeloAnoED

                                incluiModelo = New CdvModeloSoapWS.modeloAnoED()
                                incluiModelo.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
                                incluiModelo.anoSpecified = True
                                incluiModelo.ano = Row.TextAno

                                incluiModelo.modelo = New CdvModeloSoapWS.modeloED()
                                incluiModelo.modelo.nroIntModeloSpecified = True
                                incluiModelo.modelo.nroIntModelo = Row.nroIntModelo

                                incluiModelo.modelo.marcaED = New CdvModeloSoapWS.marcaED()
                                incluiModelo.modelo.marcaED.nroIntMarcaSpecified = True
                                incluiModelo.modelo.marcaED.nroIntMarca = Row.nroIntMarca

                                ' The result is used only when it is not Nothing and has an ID
                                ' above zero. Otherwise the item goes without modeloAno.
                                res = wsModeloAno.incluiModeloAno(incluiModelo)

                                If Not res Is Nothing AndAlso res.nroIntModeloAno > 0 Then
                                    itemSalvarED.modeloAno = New CdvNotaFiscalSoapWS.modeloAnoED() With {.nroIntModeloAnoSpecified = True, _
                                                                                                         .nroIntModeloAno = res.nroIntModeloAno}
                                End If
                            End If

                            ' Non-foreign rows send the model by ID only, and only when one is
                            ' set.
                            If Row.nroIntModelo > 0 Then
                                itemSalvarED.modelo = New CdvNotaFiscalSoapWS.modeloED() With {.nroIntModeloSpecified = True, _
                                                                                               .nroIntModelo = Row.nroIntModelo}
                            End If
                        End If

                        'ADICIONAR DADOS DO COMPONENTE
                        If Row.nroIntComponente > 0 Then
                            ' The component ID is sent only when above zero. ValidaLinhas refuses
                            ' a component on scrap rows.
                            itemSalvarED.componente = New CdvNotaFiscalSoapWS.componenteED() With {.nroIntComponenteSpecified = True, .nroIntComponente = Row.nroIntComponente}
                        End If

                        'Adicionar dados necessários
                        itemSalvarED.indGenerico = IIf(Row.IsGenerico, "S", "N")

                        'Adicionar dados padrões e obrigatórios
                        itemSalvarED.notaFiscalCompra = New CdvNotaFiscalSoapWS.notaFiscalED() With {.nroIntNotaFiscalSpecified = True, .nroIntNotaFiscal = m_NotaFiscalED.nroIntNotaFiscal, .codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente}
                        ' Each row counts as one unit. Situation "A" and stock flag "N" are the
                        ' fixed starting values.
                        itemSalvarED.qtdInformada = 1
                        itemSalvarED.qtdInformadaSpecified = True
                        '....sucatas inclusas através do passo 3: situação A (Ativo)
                        itemSalvarED.tpSituacao = "A"
                        '....valor inicial antes da inclusão da unidade ficha
                        itemSalvarED.indEstoqueIncluido = "N"

                        ' The array grows by one slot per item and the new item goes into the last
                        ' slot. Example: after two rows UBound is 1, and the third item lands at
                        ' index 2.
                        If listaParaSalvar Is Nothing Then
                            ReDim listaParaSalvar(0)
                        Else
                            ReDim Preserve listaParaSalvar(UBound(listaParaSalvar) + 1)
                        End If
                        listaParaSalvar(listaParaSalvar.Length - 1) = itemSalvarED
                    End If
                Next
            End If

            Return listaParaSalvar

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Removes every checked row and then restacks and recolours the rows that remain. Stored
    ''' (locked) items are deleted through the service with sJustificativa as the observation;
    ''' unsaved rows are dropped locally.
    ''' </summary>
    Sub RemoveCheckedRows(ByVal sJustificativa As String)
        Try
            Dim fExcluiou As Boolean = False
            Dim linha_aux As CdvTVGRow = Nothing
            Dim iIni, iFim As Integer
            Dim Row As CdvTVGRow
            'TRAVADOS
            Dim ws As CdvNotaFiscalSoapWS.NotaFiscalSoapClient
            Dim QtdVeicComponente As Integer
            Dim itemExcluirED As CdvNotaFiscalSoapWS.notaFiscalItemED

            If Not Me.Rows Is Nothing AndAlso Me.RowCount(False) > 0 Then
                ' The loop walks backwards, so removing a row does not shift the indices still to
                ' be visited.
                iIni = Me.Rows.Count - 1
                For iFim = iIni To 0 Step -1
                    Row = Me.Rows.Item(iFim)
                    '....verifica se a linha esta selecionada para exclusão
                    If Row.Checked(0) Then
                        '....verifica se a linha já foi salvo no banco de dados
                        If Row.Locked Then
                            'ADICONADO PARA EVITAR OCORRÊNCIA DE VARIÁVEL NÃO INTANCIADA
                            ws = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
                            ' Each locked row gets a fresh client and a delete record with its
                            ' type, stored item ID and the invoice ID. Locked rows with an option
                            ' other than 1 or 2 are left untouched.
                            itemExcluirED = New CdvNotaFiscalSoapWS.notaFiscalItemED() With {.codTipoItemSpecified = True, .codTipoItem = Row.SelValue, .nroIntNotaFiscalItemSpecified = True, .nroIntNotaFiscalItem = Row.nroIntNFItem, .notaFiscalCompra = New CdvNotaFiscalSoapWS.notaFiscalED() With {.nroIntNotaFiscalSpecified = True, .nroIntNotaFiscal = m_NotaFiscalED.nroIntNotaFiscal}}


                            'ADICIONAR DADOS DO VEÍCULO
                            If Not Row.VeiculoEDPlaca Is Nothing AndAlso Row.VeiculoEDPlaca.nroIntVeiculo > 0 Then
                                itemExcluirED.veiculo = New CdvNotaFiscalSoapWS.veiculoED() With {.nroIntVeiculoSpecified = True, _
                                                                                        .nroIntVeiculo = Row.VeiculoEDPlaca.nroIntVeiculo}
                            End If

                            itemExcluirED.txtObs = sJustificativa

                            ' Counts stored component rows (option 2), including this one, to tell
                            ' whether it is the last stored component.
                            QtdVeicComponente = 0

                            'Verifica se há veículos para ver o componente que será excluido é o último da lista
                            For Each Row_ As CdvTVGRow In Me.Rows
                                If Row_.Locked = True And Row_.SelValue = 2 Then 'componente
                                    QtdVeicComponente += 1
                                End If
                            Next

                            '....tratamento para ver se é veiculos ou componentes
                            If Row.SelValue = 1 Then 'veiculos
                                '....remove item do ws e remove next chassi como erro
                                Try
                                    ' On a service failure the row stays in place and the message
                                    ' is shown, and the loop goes on with the next row.
                                    ws.excluiItemNF(itemExcluirED)

                                    Row.ClearError()
                                    'Remove da lista ou Panel
                                    Me.panTVGRows.Controls.Remove(Row)
                                    Me.Rows.Remove(Row)
                                    fExcluiou = True
                                Catch ex_ As Exception

                                    ' The "Não é possível remover os itens" refusal is shown as a
                                    ' warning; other errors go to the general handler.
                                    If ex_.Message.Contains("Não é possível remover os itens") Then
                                        CCdvGen.Aviso(ex_.Message, "Excluir Itens da Nota", MsgBoxStyle.Exclamation)
                                    Else
                                        NorteNix.Util.FunGen.TrataErro(ex_)
                                    End If

                                End Try

                            ElseIf Row.SelValue = 2 Then 'componentes
                                '....remove o componente do ws 
                                Try
                                    Dim WsEstoque As CdvEstoqueSoapWS.EstoqueSoapClient = CCdvGen.CreateWS(GetType(CdvEstoqueSoapWS.EstoqueSoapClient))
                                    Dim estoque As New CdvEstoqueSoapWS.notaFiscalED() With {.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente, .nroIntNotaFiscalSpecified = True, .nroIntNotaFiscal = m_NotaFiscalED.nroIntNotaFiscal}
                                    ' Counts the stock entries recorded for this invoice.
                                    Dim QtdEstoque As Integer = WsEstoque.contaEstoqueEntrada(New SELTETOR.CdvEstoqueSoapWS.estoqueEntradaED() With {.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente, .notaFiscalEntrada = estoque, .tpTelaCadastroSpecified = True, .tpTelaCadastro = tpTelaEstoque.NotaFiscalEntrada})

                                    ' Example: with one stored component and at least one stock
                                    ' entry, removal is refused. With two stored components, the
                                    ' checked one is deleted.
                                    If QtdVeicComponente = 1 And QtdEstoque >= 1 Then
                                        CCdvGen.Aviso("Não é possível remover o ultimo componente da lista quando há itens salvos no estoque.", "Nota Fiscal Entrada", MsgBoxStyle.OkOnly)
                                    Else
                                        ws.excluiItemNF(itemExcluirED)
                                        Row.ClearError()

                                        'Remove da lista ou Panel
                                        Me.panTVGRows.Controls.Remove(Row)
                                        Me.Rows.Remove(Row)
                                        fExcluiou = True
                                    End If
                                Catch ex_ As Exception
                                    NorteNix.Util.FunGen.TrataErro(ex_)
                                End Try
                            End If
                        Else
                            ' An unsaved row exists only on screen and is removed without a
                            ' service call.
                            Row.ClearError()
                            'Remove da lista ou Panel
                            Me.panTVGRows.Controls.Remove(Row)
                            Me.Rows.Remove(Row)
                            fExcluiou = True
                        End If
                    Else
                        ' Chooses the row to focus afterwards. Before the first removal, each
                        ' unchecked row overwrites it; after that, it is only filled if still
                        ' empty. Example: rows 0–3 with only 1 checked take row 3, then row 2; row
                        ' 1 is removed and row 0 is ignored, so row 2 gets focus.
                        If linha_aux Is Nothing Or Not fExcluiou Then
                            linha_aux = Row '....marca a ultima linha
                        End If
                    End If
                Next
            End If

            ' Rows are restacked only when at least one was removed.
            If fExcluiou Then
                ' Controla as cores dos Rows 
                Dim QuantidadeLinhas As Integer = Me.RowCount(True) - 1

                ' Each panel control is placed directly below the previous one, starting at Y = 0,
                ' which closes the gaps left by removed rows. Even positions get the window
                ' colour, odd ones the control colour.
                For iFim = 0 To QuantidadeLinhas
                    If iFim = 0 Then
                        Me.panTVGRows.Controls.Item(iFim).Location = New Point(Me.panTVGRows.Controls.Item(iFim).Location.X, 0)
                    Else
                        Me.panTVGRows.Controls.Item(iFim).Location = New Point(Me.panTVGRows.Controls.Item(iFim).Location.X, Me.panTVGRows.Controls.Item(iFim - 1).Location.Y + Me.panTVGRows.Controls.Item(iFim - 1).Size.Height)
                    End If
                    Me.panTVGRows.Controls.Item(iFim).BackColor = IIf((iFim Mod 2) = 0, SystemColors.Window, SystemColors.Control)
                Next

                ' Focus goes to the chosen row if there is one, otherwise to the first control
                ' when rows remain.
                Me.RefreshControls(False)
                If Not linha_aux Is Nothing Then
                    linha_aux.SetFocus(True, Me.vsbTVG, 2)
                Else
                    If Me.RowCount(True) > 0 Then
                        Me.ControleFocarPrimeiro()
                    End If
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the plate of the highest-indexed row that is both checked and locked. With no such
    ''' row, or on any exception (such as a locked row without a vehicle), the numeric 0 is returned
    ''' and converts to "0".
    ''' </summary>
    Function PlacaVeiculoSelecionado() As String
        Try
            If Not Me.Rows Is Nothing AndAlso Me.RowCount(False) > 0 Then
                For iFim As Integer = Me.Rows.Count - 1 To 0 Step -1
                    Dim Row As CdvTVGRow = Me.Rows.Item(iFim)
                    If Row.Checked(0) Then
                        If Row.Locked Then
                            Return Row.VeiculoEDPlaca.txtPlaca
                        End If
                    End If
                Next
            End If
            Return 0
        Catch ex As Exception
            Return 0
        End Try
    End Function

#Region "Validações"
    ''' <summary>
    ''' Clears and checks every unlocked row and returns False if any row ends with an error. All
    ''' rows are checked, so every problem is marked in one pass.
    ''' </summary>
    Private Function ValidaLinhas() As Boolean
        Try
            Dim bOK As Boolean = True

            If Not Me.Rows Is Nothing AndAlso Me.Rows.Count > 0 Then
                For Each Row In Me.Rows
                    '....verifica se a linha esta desbloqueada
                    If Not Row.Locked Then
                        '....limpa erros da linha
                        Row.ClearError()

                        ' Option 1 is a scrap vehicle; every other option value is checked as a
                        ' component. For scrap rows, the ElseIf chain marks at most one error, the
                        ' first failing check.
                        If Row.SelValue = 1 Then
                            'sucata somente
                            'Componente não pode ter dados

                            If Row.nroIntComponente > 0 Then
                                Row.AddError("Componente não pode ser selecionado.")
                            ElseIf Row.IsGenerico Then
                                Row.AddError("Sucata não pode ser genérica.")
                            ElseIf Not Row.Quantidade Is Nothing AndAlso Row.QuantidadeValue <> 1 Then
                                Row.AddError("Quantidade Inválida para Sucata.")
                            ElseIf Row.DataInclusaoValue = "" Then 'DATAS DEVEM ESTAR PREENCHIDAS
                                ' An empty inclusion date refuses the scrap row.
                                Row.AddError("Data Inclusão Inválida para Sucata.")
                            Else
                                If Row.Estrangeiro Then
                                    'SE FOR CLASSE ESTRANGEIRO
                                    If Row.m_sPlaca Is Nothing OrElse Not Row.m_sPlaca.Length = 17 Then
                                        ' A foreign chassis must be exactly 17 characters, so a
                                        ' 16-character text fails here. Marca, modelo and year
                                        ' text are then required in that order.
                                        Row.AddError("Informe o chassi de veículo estrangeiro.")
                                    ElseIf Row.Marca.ValueText Is Nothing OrElse Row.Marca.ValueText.Length = 0 Then
                                        Row.AddError("Informe a marca do veículo estrangeiro.")
                                    ElseIf Row.Modelo.ValueText Is Nothing OrElse Row.Modelo.ValueText.Length = 0 Then
                                        Row.AddError("Informe o modelo de veículo estrangeiro.")
                                    ElseIf Row.Ano.ValueText Is Nothing OrElse Row.Ano.ValueText.Length = 0 Then
                                        Row.AddError("Informe o ano do veículo estrangeiro.")
                                    End If
                                ElseIf Row.VeiculoEDPlaca Is Nothing Then
                                    ' Non-foreign scrap needs a looked-up vehicle, then a non-zero
                                    ' type, marca ID and modelo ID.
                                    Row.AddError("Informe a Placa.")
                                ElseIf Row.CodTpVeiculo = 0 Then
                                    Row.AddError("Tipo de Veículo Inválido.")
                                ElseIf Row.nroIntMarca = 0 Then
                                    Row.AddError("Marca Inválida.")
                                ElseIf Row.nroIntModelo = 0 Then
                                    Row.AddError("Modelo Inválido.")
                                End If
                            End If
                        Else
                            'se é componente
                            '....aqui não pode ser selecionada a placa
                            If Row.CodTpVeiculo = 0 Then
                                ' For components the vehicle type is required. A marca without a
                                ' modelo is refused, while no marca at all passes.
                                Row.AddError("Tipo de Veículo Inválido.")
                            ElseIf Not Row.nroIntMarca = 0 And Row.nroIntModelo = 0 Then
                                Row.AddError("É necessário informar o modelo do veículo.")
                            End If
                            '....tratamento para tipo componente
                            If Not Row.Estrangeiro Then
                                ' Foreign rows under a component option skip the component and
                                ' quantity checks. Other component rows can collect one error from
                                ' each block.
                                If Row.nroIntComponente = 0 Then
                                    Row.AddError("Informe o Componente.")
                                ElseIf Not Row.Quantidade Is Nothing AndAlso Row.QuantidadeValue = 0 Then
                                    Row.AddError("Quantidade Inválida.")
                                End If
                            End If
                        End If

                        ' Once any row has an error, bOK stays False for the rest of the loop.
                        If Row.HasError Then bOK = False
                    End If
                Next

            End If

            Return bOK
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

#End Region

End Class
