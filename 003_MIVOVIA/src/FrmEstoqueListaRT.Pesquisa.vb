' Builds a stock search from the form's filter controls, sends it to the stock service one page at
' a time, and fills the stock grid with the results. Localizar reads every filter in turn, copies
' it into an estoquePesqED request, and appends a readable line for it to a criteria text shown
' above the grid. Paging state lives in mPropLista and carries over between calls: a new search
' resets the start offset, and a "more" call continues from where the last page ended. The grid's
' footer button is enabled only after a full page comes back, which is what lets the user ask for
' the next page.
Imports SELTETOR.CdvEstoqueSoapWS
Imports SELTETOR
Imports NorteNix.Util.FunGen
Imports System.Text
Imports NorteNix.Servidor.FunServ

Partial Public Class FrmEstoqueListaRT
    Inherits System.Windows.Forms.Form

#Region " Métodos Privados "

    ''' <summary>
    ''' bMais False starts a new search by clearing the grid and resetting the offset; True fetches
    ''' the next page and appends it to the rows already shown. Example with tamanho 50: the first
    ''' call returns 50 rows, so inicio becomes 50 and the footer button is enabled. A later call
    ''' with bMais True returns 20 rows, so inicio becomes 70 and the button is disabled.
    ''' </summary>
    Public Sub Localizar(ByVal bMais As Boolean)
        Try
            ' Resets the footer counter text on every call. If the search returns nothing, this
            ' text stays as it is, because the total count is written only when rows are found.
            dtgEstoque.ContadorPlural = "itens listados"
            If Not bMais Then

                If dtgEstoque.ContaItens > 0 Then
                    dtgEstoque.ListClear()
                End If

                ' Only a new search rewinds the paging offset. A "more" call keeps the inicio
                ' advanced by the previous page.
                mPropLista.inicio = 0
                chkMarcarTodos.Checked = False

            End If

            ' The footer button is disabled before the query and re-enabled only when a full page
            ' arrives. An empty or failed call therefore leaves it off, which ends paging.
            dtgEstoque.BotaoRodapeEnabled = False
            dtgEstoque.InfoStatus = ""

            ' ------------------------------------------------------------
            'Objeto Estoque que vai ser utilizado na filtragem.
            Dim objEstoqueED As New estoquePesqED
            ' objEstoqueED collects the filters sent to the service. strCriterios collects one
            ' text line per applied filter for the grid's criteria bar.
            Dim objEstoqueList() As estoqueVO
            Dim strCriterios As New StringBuilder

            ' When CDVLogado is true, results are restricted to the current client and to the
            ' active situation, whatever the other filters say.
            If CCdvGen.CDVLogado Then
                objEstoqueED.codCredenciado = getMTM.Cliente
                objEstoqueED.tpSituacao = CCdvGen.EnumDescription(tpSituacao.ATIVO)
            End If

            If Not String.IsNullOrEmpty(cbValidadoRT.Text) Then
                If cbValidadoRT.Text.Equals("Sim") Then
                    objEstoqueED.indResponsavelTecnico = "S"
                ElseIf cbValidadoRT.Text.Equals("Não") Then
                    objEstoqueED.indResponsavelTecnico = "N"
                Else
                    objEstoqueED.tpValidacaoRT = CType(cbValidadoRT.Value, String)
                    strCriterios.Append("Validado RT: ")
                    strCriterios.Append(cbValidadoRT.Text.Trim())
                    strCriterios.AppendLine()
                End If
            Else
                strCriterios.Append("Validado RT: Todos")
                strCriterios.AppendLine()
            End If

            ' The RG is trimmed, so a value made only of spaces counts as empty and is skipped.
            If Not String.IsNullOrEmpty(txtRgRT.Text.Trim()) Then
                objEstoqueED.nroRgRT = txtRgRT.Text.Trim()
                strCriterios.Append("RG RT: ")
                strCriterios.Append(txtRgRT.Text.Trim())
                strCriterios.AppendLine()
            End If

            ' A date range is applied only when both ends are filled. If only one date is typed,
            ' neither date is sent and the range is not listed. In the generated service classes,
            ' a value field is sent only when its matching Specified flag is set True, so each
            ' value here is paired with its flag.
            If Not String.IsNullOrEmpty(dhValidadoInicio.Text) And Not String.IsNullOrEmpty(dhValidadoAte.Text) Then
                objEstoqueED.dtValidacaoRTIni = dhValidadoInicio.TextMask
                objEstoqueED.dtValidacaoRTIniSpecified = True
                objEstoqueED.dtValidacaoRTFim = dhValidadoAte.TextMask
                objEstoqueED.dtValidacaoRTFimSpecified = True
                strCriterios.Append("Data Validação: ")
                strCriterios.Append(dhValidadoInicio.Text.Trim())
                strCriterios.Append(" Até ")
                strCriterios.Append(dhValidadoAte.Text.Trim())
                strCriterios.AppendLine()
            End If

            ' Filters by this stock item's own sequential code. The origin code below is written
            ' into a nested estoqueOrigem object instead.
            If Not String.IsNullOrEmpty(cbEstoqueSequencial.Text.Trim()) Then
                objEstoqueED.nroSequencialCdv = cbEstoqueSequencial.Text.Trim()
                objEstoqueED.nroSequencialCdvSpecified = True
                strCriterios.Append("Código Estoque: ")
                strCriterios.Append(cbEstoqueSequencial.Text.Trim())
                strCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbOriginarioSequencial.Text.Trim()) Then
                ' Sends the origin code as a separate nested stock object, so the service can
                ' match items by the code of the item they came from.
                objEstoqueED.estoqueOrigem = New estoqueED
                objEstoqueED.estoqueOrigem.nroSequencialCdv = cbOriginarioSequencial.Text.Trim()
                objEstoqueED.estoqueOrigem.nroSequencialCdvSpecified = True
                strCriterios.Append("Código Originário: ")
                strCriterios.Append(cbOriginarioSequencial.Text.Trim())
                strCriterios.AppendLine()
            End If

            ' Same rule as the validation range: both ends must be filled. Unlike the other
            ' ranges, the criteria line here shows the TextMask values.
            If Not String.IsNullOrEmpty(dhEstoquePeriodoEntrada.Text) And Not String.IsNullOrEmpty(dhEstoqueAte.Text) Then
                objEstoqueED.dtEntradaIni = dhEstoquePeriodoEntrada.TextMask
                objEstoqueED.dtEntradaIniSpecified = True
                objEstoqueED.dtEntradaFim = dhEstoqueAte.TextMask
                objEstoqueED.dtEntradaFimSpecified = True
                strCriterios.Append("Período de Entrada: ")
                strCriterios.Append(dhEstoquePeriodoEntrada.TextMask)
                strCriterios.Append(" Até ")
                strCriterios.Append(dhEstoqueAte.TextMask)
                strCriterios.AppendLine()
            End If

            ' The situation code is taken from the combo's Value, and the displayed Text is used
            ' only for the criteria line.
            If Not String.IsNullOrEmpty(cbEstoqueSituacao.Text) Then
                objEstoqueED.codSitPecaEstoque = cbEstoqueSituacao.Value
                objEstoqueED.codSitPecaEstoqueSpecified = True
                strCriterios.Append("Situação do Estoque: ")
                strCriterios.Append(cbEstoqueSituacao.Text.Trim())
                strCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbAcoplado.Text) Then
                objEstoqueED.indAcoplado = cbAcoplado.Value.ToString()
                strCriterios.Append("Acoplado: ")
                strCriterios.Append(cbAcoplado.Text.Trim())
                strCriterios.AppendLine()
            Else
                objEstoqueED.indAcoplado = CCdvGen.EnumDescription(tpIndAcoplada.TODOS)
                strCriterios.Append("Acoplado: Todos")
                strCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbDesmontado.Text) Then
                objEstoqueED.indDesmontado = cbDesmontado.Value.ToString()
                strCriterios.Append("Desmontado totalmente: ")
                strCriterios.Append(cbDesmontado.Text.Trim())
                strCriterios.AppendLine()
            Else
                strCriterios.Append("Desmontado totalmente: Todos")
                strCriterios.AppendLine()
            End If

            ' Atributos específicos para a pesquisa de Estoque no CDV06
            ' ---------------------------------------------------------
            objEstoqueED.componenteED = New componenteED

            ' A component object is always attached before this point, so later steps can set its
            ' fields without a null check. A peca object is created here only when a component
            ' name is typed.
            If Not txtEstoqueComponente.Text.Trim.Equals(String.Empty) Then
                objEstoqueED.componenteED.pecaED = New pecaED
                objEstoqueED.componenteED.pecaED.nomeReduzido = txtEstoqueComponente.Text.Trim()
                strCriterios.Append("Nome Componente: ")
                strCriterios.Append(txtEstoqueComponente.Text.Trim())
                strCriterios.AppendLine()
            End If

            ' The component combo is read only when a vehicle type has been chosen. Index 0 is not
            ' treated as a selection, so only index 1 and above sets the internal component
            ' number.
            If Not String.IsNullOrEmpty(CdvVeiculo.Nome_TipoVeiculo) Then

                If cbEstoqueComponente.SelectedIndex > 0 Then

                    If Not cbEstoqueComponente.SelectedItem Is Nothing Then
                        objEstoqueED.componenteED.nroIntComponente = TryCast(cbEstoqueComponente.SelectedItem, CdvComponenteSoapWS.componenteVO).nroIntComponente
                        objEstoqueED.componenteED.nroIntComponenteSpecified = True
                        ' Makes sure a peca object exists under the component even when no name
                        ' was typed. The Inaptas step later relies on the same null check.
                        If objEstoqueED.componenteED.pecaED Is Nothing Then objEstoqueED.componenteED.pecaED = New pecaED
                        strCriterios.Append("Nome Componente: ")
                        strCriterios.Append(TryCast(cbEstoqueComponente.SelectedItem, CdvComponenteSoapWS.componenteVO).nomeReduzido)
                        strCriterios.AppendLine()
                    End If
                End If

                ' The vehicle type code travels inside the component object, not inside the
                ' vehicle object.
                objEstoqueED.componenteED.tipoVeiculoED = New tipoVeiculoED With _
                {.codTipoVeiculoSpecified = True, _
                .codTipoVeiculo = CdvVeiculo.Cod_TipoVeiculo}
                strCriterios.Append("Tipo Veículo: ")
                strCriterios.Append(CdvVeiculo.Nome_TipoVeiculo)
                strCriterios.AppendLine()
            End If

            ' Vehicle filters follow a precedence: plate first, then chassis. Make, model and year
            ' are used only when both plate and chassis are empty. For example, a plate plus a
            ' make sends only the plate.
            If Not String.IsNullOrEmpty(CdvVeiculo.Txt_Placa.Trim) Then
                objEstoqueED.veiculoED = New veiculoED
                objEstoqueED.veiculoED.txtPlaca = CdvVeiculo.Txt_Placa.Trim()
                strCriterios.Append("Placa: ")
                strCriterios.Append(CdvVeiculo.Txt_Placa.Trim())
                strCriterios.AppendLine()
            ElseIf Not String.IsNullOrEmpty(CdvVeiculo.Txt_Chassi.Trim) Then
                objEstoqueED.veiculoED = New veiculoED
                objEstoqueED.veiculoED.txtChassi = CdvVeiculo.Txt_Chassi.Trim()
                strCriterios.Append("Chassi: ")
                strCriterios.Append(CdvVeiculo.Txt_Chassi.Trim())
                strCriterios.AppendLine()
            Else
                'Marca
                If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Marca) Then

                    objEstoqueED.modeloED = New modeloED
                    objEstoqueED.modeloED.marcaED = New marcaED
                    ' When a numeric make id is known (above 0), the id is sent. Otherwise the
                    ' typed name is sent for matching.
                    If CdvVeiculo.Cod_Marca > 0 Then
                        objEstoqueED.modeloED.marcaED.nroIntMarca = CdvVeiculo.Cod_Marca
                        objEstoqueED.modeloED.marcaED.nroIntMarcaSpecified = True
                    Else
                        objEstoqueED.modeloED.marcaED.nomeMarca = CdvVeiculo.Nome_Marca.Trim
                    End If
                    strCriterios.Append("Marca: ")
                    strCriterios.Append(CdvVeiculo.Nome_Marca)
                    strCriterios.AppendLine()
                End If

                'Modelo
                If Not String.IsNullOrEmpty(CdvVeiculo.Nome_Modelo) Then
                    ' The model filter shares the modeloED object with the make. It is created
                    ' here only if no make was given.
                    If objEstoqueED.modeloED Is Nothing Then objEstoqueED.modeloED = New modeloED
                    ' Same choice as for the make: a positive numeric model id takes priority over
                    ' the model name.
                    If CdvVeiculo.Nro_Int_Modelo > 0 Then
                        objEstoqueED.modeloED.nroIntModelo = CdvVeiculo.Nro_Int_Modelo
                        objEstoqueED.modeloED.nroIntModeloSpecified = True
                    Else
                        objEstoqueED.modeloED.nomeModelo = CdvVeiculo.Nome_Modelo
                    End If

                    strCriterios.Append("Modelo: ")
                    strCriterios.Append(CdvVeiculo.Nome_Modelo)
                    strCriterios.AppendLine()

                End If

                'Ano Modelo
                If Not String.IsNullOrEmpty(CdvVeiculo.Ano_Modelo) Then
                    ' The model year sits in its own modeloAno object, beside modeloED.
                    objEstoqueED.modeloAno = New modeloAnoED
                    objEstoqueED.modeloAno.ano = CdvVeiculo.Ano_Modelo
                    objEstoqueED.modeloAno.anoSpecified = True
                    strCriterios.Append("Ano: ")
                    strCriterios.Append(CdvVeiculo.Ano_Modelo)
                    strCriterios.AppendLine()
                End If
            End If


            ' The entry type decides which invoice object carries the purchase-side filters. Only
            ' one of the two is created, and each later invoice step writes into that same object.
            ' Every branch below must therefore repeat the same TipoEntrada test, or it would
            ' write into an object that is Nothing.
            If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                objEstoqueED.notaFiscalEntradaED = New notaFiscalED
            Else
                objEstoqueED.notaFiscalRetornoED = New notaFiscalED
            End If

            ' The code typed by the user is sent as the informed number, separately from the
            ' numeric invoice number handled further down.
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Codigo) Then
                If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                    objEstoqueED.notaFiscalEntradaED.nroNumeroInformadoCdv = CdvNotaFiscalCompra.Codigo.Trim
                Else
                    objEstoqueED.notaFiscalRetornoED.nroNumeroInformadoCdv = CdvNotaFiscalCompra.Codigo.Trim
                End If

                strCriterios.Append("Código Nota Fiscal: ")
                strCriterios.Append(CdvNotaFiscalCompra.Codigo.Trim)
                strCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Serie) Then
                If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                    objEstoqueED.notaFiscalEntradaED.nroSerie = CdvNotaFiscalCompra.Serie.Trim
                Else
                    objEstoqueED.notaFiscalRetornoED.nroSerie = CdvNotaFiscalCompra.Serie.Trim
                End If
                strCriterios.Append("Série Nota Fiscal: ")
                strCriterios.Append(CdvNotaFiscalCompra.Serie.Trim)
                strCriterios.AppendLine()
            End If

            ' The numeric invoice number is the only field in this group that needs a Specified
            ' flag.
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Numero) Then
                If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                    objEstoqueED.notaFiscalEntradaED.nroNumero = CdvNotaFiscalCompra.Numero.Trim
                    objEstoqueED.notaFiscalEntradaED.nroNumeroSpecified = True
                Else
                    objEstoqueED.notaFiscalRetornoED.nroNumero = CdvNotaFiscalCompra.Numero.Trim
                    objEstoqueED.notaFiscalRetornoED.nroNumeroSpecified = True
                End If
                strCriterios.Append("N° Nota Fiscal: ")
                strCriterios.Append(CdvNotaFiscalCompra.Numero.Trim)
                strCriterios.AppendLine()
            End If

            ' Nome_Tipo decides whether the filter applies, but the value sent is Ind_Tipo. The
            ' operation type below follows the same pattern.
            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Nome_Tipo) Then
                If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                    objEstoqueED.notaFiscalEntradaED.tpNotaFiscal = CdvNotaFiscalCompra.Ind_Tipo
                Else
                    objEstoqueED.notaFiscalRetornoED.tpNotaFiscal = CdvNotaFiscalCompra.Ind_Tipo
                End If
                strCriterios.Append("Tipo Nota Fiscal: ")
                strCriterios.Append(CdvNotaFiscalCompra.Nome_Tipo)
                strCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(CdvNotaFiscalCompra.Nome_TipoOperacao) Then
                If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                    objEstoqueED.notaFiscalEntradaED.tpOperacao = CdvNotaFiscalCompra.Ind_TipoOperacao
                Else
                    objEstoqueED.notaFiscalRetornoED.tpOperacao = CdvNotaFiscalCompra.Ind_TipoOperacao
                End If
                strCriterios.Append("Tipo Operação Nota Fiscal: ")
                strCriterios.Append(CdvNotaFiscalCompra.Nome_TipoOperacao)
                strCriterios.AppendLine()
            End If

            'Tag Fornecedor de Entrada da Nota Fiscal
            If Not String.IsNullOrEmpty(CdvFornecedor.Numero_Documento.Trim) Then
                If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                    objEstoqueED.notaFiscalEntradaED.nroCnpjcpf = CdvFornecedor.Numero_Documento.Trim
                Else
                    objEstoqueED.notaFiscalRetornoED.nroCnpjcpf = CdvFornecedor.Numero_Documento.Trim
                End If
                strCriterios.Append("CNPJ/CPF: ")
                strCriterios.Append(CdvFornecedor.Numero_Documento.Trim)
                strCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(CdvFornecedor.Nome_Fornecedor.Trim) Then
                If CdvNotaFiscalCompra.TipoEntrada = CCdvGen.EnumDescription(tpEntradaNotaFiscal.NOTAFISCALCOMPRA) Then
                    objEstoqueED.notaFiscalEntradaED.nomePessoa = CdvFornecedor.Nome_Fornecedor.Trim
                Else
                    objEstoqueED.notaFiscalRetornoED.nomePessoa = CdvFornecedor.Nome_Fornecedor.Trim
                End If
                strCriterios.Append("Nome / Razão Social: ")
                strCriterios.Append(CdvFornecedor.Nome_Fornecedor.Trim)
                strCriterios.AppendLine()
            End If
            'Fim Tag Fornecedor de Entrada da Nota Fiscal

            'Tag Período de emissão da Nota Fiscal de Entrada
            If IsDate(CdvNotaFiscalCompra.DataEmissao) And IsDate(CdvNotaFiscalCompra.DataEmissaoAte) Then
                objEstoqueED.dtNotaEmissaoIni = CdvNotaFiscalCompra.DataEmissao
                objEstoqueED.dtNotaEmissaoIniSpecified = True
                objEstoqueED.dtNotaEmissaoFim = CdvNotaFiscalCompra.DataEmissaoAte
                objEstoqueED.dtNotaEmissaoFimSpecified = True
                strCriterios.Append("Nota Fiscal 'Período de Emissão': ")
                strCriterios.Append(CdvNotaFiscalCompra.DataEmissao)
                strCriterios.Append(" Até ")
                strCriterios.Append(CdvNotaFiscalCompra.DataEmissaoAte)
                strCriterios.AppendLine()
            End If


            'Tag Período de digitação da Nota Fiscal de Entrada
            If IsDate(CdvNotaFiscalCompra.DataDigitacao) And IsDate(CdvNotaFiscalCompra.DataDigitacaoAte) Then
                objEstoqueED.dtDigitacaoIni = CdvNotaFiscalCompra.DataDigitacao
                objEstoqueED.dtDigitacaoIniSpecified = True
                objEstoqueED.dtDigitacaoFim = CdvNotaFiscalCompra.DataDigitacaoAte
                objEstoqueED.dtDigitacaoFimSpecified = True
                strCriterios.Append("Nota Fiscal 'Período de Digitação': ")
                strCriterios.Append(CdvNotaFiscalCompra.DataDigitacao)
                strCriterios.Append(" Até ")
                strCriterios.Append(CdvNotaFiscalCompra.DataDigitacaoAte)
                strCriterios.AppendLine()
            End If


            'situação de etiquetas emitidas
            If cbSituacaoEtiqueta.Value = tpCodSitEtiqueta.TODOS Then
                objEstoqueED.indImpressaoEtiqueta = CCdvGen.EnumDescription(tpIndSimNao.TODOS)
                strCriterios.Append("Situação de Etiquetas: Todos")
                strCriterios.AppendLine()
            ElseIf cbSituacaoEtiqueta.Value = tpCodSitEtiqueta.EMITIDA Then
                objEstoqueED.indImpressaoEtiqueta = CCdvGen.EnumDescription(tpIndSimNao.SIM)
                strCriterios.Append("Situação de Etiquetas: Emitidas")
                strCriterios.AppendLine()
            ElseIf cbSituacaoEtiqueta.Value = tpCodSitEtiqueta.NAOEMITIDA Then
                objEstoqueED.indImpressaoEtiqueta = CCdvGen.EnumDescription(tpIndSimNao.NAO)
                strCriterios.Append("Situação de Etiquetas: Não emitidas")
                strCriterios.AppendLine()
            End If

            'NotaFiscalVenda
            If Not String.IsNullOrEmpty(cbNFVBaixado.Text) Then
                objEstoqueED.indBuscaBaixados = cbNFVBaixado.Value.ToString()
                strCriterios.Append("Baixado: " & cbNFVBaixado.Text.ToString())
                strCriterios.AppendLine()
            Else
                ' With Baixado blank, an empty sale invoice object is attached and the flag is
                ' cleared to an empty string before the number and series are read.
                objEstoqueED.notaFiscalSaidaED = New notaFiscalED
                objEstoqueED.indBuscaBaixados = ""
                If Not String.IsNullOrEmpty(CdvNotaFiscalVenda.Numero) Then
                    objEstoqueED.notaFiscalSaidaED.nroNumero = CdvNotaFiscalVenda.Numero.Trim
                    objEstoqueED.notaFiscalSaidaED.nroNumeroSpecified = True
                    strCriterios.Append("Número Nota Fiscal Venda: ")
                    strCriterios.Append(CdvNotaFiscalVenda.Numero.Trim)
                    strCriterios.AppendLine()
                End If

                If Not String.IsNullOrEmpty(CdvNotaFiscalVenda.Serie) Then
                    objEstoqueED.notaFiscalSaidaED.nroSerie = CdvNotaFiscalVenda.Serie.Trim
                    strCriterios.Append("Série Nota Fiscal Venda: ")
                    strCriterios.Append(CdvNotaFiscalVenda.Serie.Trim)
                    strCriterios.AppendLine()
                End If
            End If

            ' The sale operation type applies in both Baixado cases. It creates the sale invoice
            ' object only if the step above did not.
            If Not String.IsNullOrEmpty(CdvNotaFiscalVenda.TipoOperacaoSaida_text) Then
                If objEstoqueED.notaFiscalSaidaED Is Nothing Then objEstoqueED.notaFiscalSaidaED = New notaFiscalED
                objEstoqueED.notaFiscalSaidaED.tpOperacao = CdvNotaFiscalVenda.TipoOperacaoSaida_value.Trim
                strCriterios.Append("Tipo Operação Nota Fiscal Venda: ")
                strCriterios.Append(CdvNotaFiscalVenda.TipoOperacaoSaida_text.Trim)
                strCriterios.AppendLine()
            End If


            ' An unchecked box sends no reservation filter; it does not filter for unreserved
            ' items.
            If chkReservado.Checked Then
                objEstoqueED.indReservado = "S"
                strCriterios.Append("Reservado: Sim")
                strCriterios.AppendLine()
            End If

            If Not String.IsNullOrEmpty(cbRecond.Text) Then
                objEstoqueED.indRecond = cbRecond.Value.ToString()
                strCriterios.Append("Recondicionada: ")
                strCriterios.Append(cbRecond.Text.Trim)
                strCriterios.AppendLine()
            End If

            ' The Inaptas choice is inverted into the replacement flag: "Sim" (unfit items) sends
            ' N, and any other text sends S.
            If Not String.IsNullOrEmpty(cbInaptas.Text) Then
                If objEstoqueED.componenteED.pecaED Is Nothing Then objEstoqueED.componenteED.pecaED = New pecaED
                'Se selecionado inaptas, então indAptaReposicao = N, e vice-versa.
                If cbInaptas.Text.Equals("Sim") Then
                    objEstoqueED.componenteED.pecaED.indAptaReposicao = "N"
                Else
                    objEstoqueED.componenteED.pecaED.indAptaReposicao = "S"
                End If
                strCriterios.Append("Inaptas: ")
                strCriterios.Append(cbInaptas.Text.Trim)
                strCriterios.AppendLine()

            End If

            ' The criteria text gets a trailing blank line and is shown in the grid's bar before
            ' the query runs. It therefore appears even when the search fails or returns nothing.
            strCriterios.AppendLine()
            dtgEstoque.BarraCriteriosInfoMsg = strCriterios.ToString()

            ' When a dismantling stock id is set, a new estoqueOrigem replaces any object built
            ' earlier from the origin code field.
            If m_nroIntEstoqueDesmonte > 0 Then
                objEstoqueED.estoqueOrigem = New estoqueED With {.nroIntEstoque = m_nroIntEstoqueDesmonte, .nroIntEstoqueSpecified = True}
            End If
            ' When a montagem id is set, a sub-component filter is added, and the vehicle type is
            ' replaced with m_codVeiculo, overriding the one taken from the vehicle control.
            If m_nroIntEstoqueMontagem > 0 Then
                objEstoqueED.componenteED.componenteED1 = New componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = m_nroIntEstoqueMontagem}
                objEstoqueED.componenteED.tipoVeiculoED = New tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = m_codVeiculo}
            End If

            'Define a quantidade de itens por página.
            objEstoqueED.propLista = mPropLista
            ' propLista carries the start offset and page size, so the service returns only one
            ' page, starting at inicio.
            objEstoqueList = mEstoqueRN.listaEstoqueNovo(objEstoqueED)

            ' A Nothing result and an empty array are handled the same way: nothing is added to
            ' the grid.
            If Not objEstoqueList Is Nothing AndAlso objEstoqueList.Length > 0 Then


                ' New rows are added after any rows already in the grid. During a "more" call this
                ' extends the list; during a new search the grid was cleared above.
                dtgEstoque.AddElemento(objEstoqueList)

                'Carrega valor total de registros para utilizar no contador de registros do rodapé.
                dtgEstoque.ContadorPlural = "de" & mEstoqueRN.contaEstoque(objEstoqueED)

                dtgEstoque.AjustaTamanhoColunas()

                'Guarda o número do início da próxima consulta
                mPropLista.inicio += mPropLista.tamanho

                ' A page shorter than tamanho means the last page has been reached. For example,
                ' tamanho 50 with 50 rows keeps paging on, while 37 rows turns it off.
                dtgEstoque.BotaoRodapeEnabled = (mPropLista.tamanho = objEstoqueList.Length)
            Else
                ' The empty-result message appears only on a new search. A "more" call that finds
                ' nothing ends quietly with the footer button left disabled.
                If Not bMais Then
                    dtgEstoque.InfoStatus = "Nenhum item de estoque encontrado."
                    CCdvGen.Aviso("Nenhum item de estoque encontrado.", "Pesquisar Estoque", MsgBoxStyle.OkOnly)
                End If
            End If

        Catch ex As Exception
            ' Any exception from reading the controls or calling the service is handed to
            ' TrataErro. Grid changes already made, such as the clear or the criteria text, are
            ' not undone.
            TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
