' Wraps the prlLograd grid as a street search list: Localizar/Localizar2 store the search criteria
' in moCriterio, clear the grid and call LocalizarLogradouros, which fetches records through
' FunEnd.ListaLogradouros, builds an 11-column string matrix and loads it into the grid. When the
' fetch reports a continuation area, the footer button is enabled, and clicking it repeats the
' fetch with the same moCriterio and that stored area. The read-only properties expose columns of
' the selected row, and the exposed events forward grid selection, double clicks and clears.
' NovoLogradouro and AddItem write rows directly, using the same column layout as the search.
Imports NorteNix.Util.Enderecos
Imports NorteNix.Util.Enderecos.ED

Namespace Controls.Enderecos

   Partial Friend Class prLogradouros
      Inherits NorteNix.Controls.prBaseControl

#Region "Eventos"

      ''' <summary>
      ''' Raised for grid selection changes, except those made while LocalizarLogradouros fills the
      ''' grid, and raised manually by NovoLogradouro for the new row 1.
      ''' </summary>
      Public Event lvwClick(ByVal Sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventArgs)
      ''' <summary>
      ''' Raised at the end of every Clear, so it also fires at the start of each new search and
      ''' after a street is included.
      ''' </summary>
      Public Event ListClear(ByVal Sender As Object, ByVal e As System.EventArgs)
      Public Event DblClick(ByVal Sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "Declarações de variáveis e objetos privados"

      Public Enum OpcoesDeUso
         [SemCriterio]
         [ComCriterio]
      End Enum

      ''' <summary>
      ''' Decides which columns Uso shows: the trecho columns 4 and 6 only appear with ComCriterio.
      ''' </summary>
      Private mUso As OpcoesDeUso
      Private mvarErroLocalizar As Boolean
      Private mvarApenasComBairro As Boolean
      Private mvarUltMsgErro As String
      Private mvarLogradouroIncluido As Boolean
      Private mvarMunicipio As String

      ''' <summary>
      ''' True only while LocalizarLogradouros loads the matrix and sets the first selection;
      ''' prlLograd_ItemClick checks it to stay silent during that time.
      ''' </summary>
      Private mbAdicionando As Boolean

      ''' <summary>
      ''' Continuation area returned by the last fetch; non-empty only when that text contained
      ''' "CONT". It is handed back on the next fetch and cleared by Clear.
      ''' </summary>
      Private mvarAreaCont As String

      ''' <summary>
      ''' Criteria shared between a new search and the continuation triggered by the footer button,
      ''' so the button repeats the last search.
      ''' </summary>
      Private moCriterio As LogradouroPesqED

#End Region

      Public Sub New()
         ' Chamada necessária para o designer.
         InitializeComponent()
         ' Add qualquer inicialização depois da chamada InitializeComponent().

         mbAdicionando = False
         mvarMunicipio = ""
         mvarErroLocalizar = False
         mvarApenasComBairro = False
         mvarUltMsgErro = ""
         mvarLogradouroIncluido = False

         prlLograd.BotaoRodapeEnabled = False

         prlLograd.InfoStatus = ""

         moCriterio = New LogradouroPesqED

         ' Goes through the Uso setter so the SemCriterio column layout is applied from the start.
         Uso = OpcoesDeUso.SemCriterio

      End Sub

      Public Property Uso() As OpcoesDeUso
         Get
            Return mUso
         End Get
         Set(ByVal Value As OpcoesDeUso)
            On Error GoTo Trata_Erro

            mUso = Value
            ' SemCriterio hides the start and end columns and titles column 5 "Bairro";
            ' ComCriterio shows both, sets their widths and titles column 5 "Bairro Inicial".
            If mUso = OpcoesDeUso.SemCriterio Then

               prlLograd.Colunas(4).Visible = False
               prlLograd.ColunaAltera(5, "NAO_ALTERAR", "Bairro", -1, "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR")
               prlLograd.Colunas(6).Visible = False

            Else

               prlLograd.Colunas(4).Visible = True
               prlLograd.ColunaAltera(4, "NAO_ALTERAR", "NAO_ALTERAR", 2500, "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR")
               prlLograd.ColunaAltera(5, "NAO_ALTERAR", "Bairro Inicial", -1, "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR")
               prlLograd.Colunas(6).Visible = True
               prlLograd.ColunaAltera(6, "NAO_ALTERAR", "NAO_ALTERAR", 1600, "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR")

            End If
            Exit Property

Trata_Erro:
            ' Re-raises the same error, appending this member to Source so the call chain can be
            ' read in the final message.
            Err.Raise(Err.Number, Err.Source & " < ucLogradouros.Uso(Let)", Err.Description)

         End Set
      End Property


      ''' <summary>
      ''' Every selected-row property returns an empty string or 0 when the grid has no rows,
      ''' instead of reading SelectedItem.
      ''' </summary>
      Public ReadOnly Property TipoLOGRAD() As String
         Get
            If lvwCount > 0 Then
               Return Me.prlLograd.SelectedItem(2)
            Else
               Return ""
            End If
         End Get
      End Property

      Public ReadOnly Property NomeLograd() As String
         Get
            If lvwCount > 0 Then
               Return Me.prlLograd.SelectedItem(1)
            Else
               Return ""
            End If
         End Get
      End Property

      Public ReadOnly Property CEP() As String
         Get
            If lvwCount > 0 Then
               ' The raw column 3 text and the characters ".,-" are passed to
               ' Util.FunGen.TiraMascara, and its result is returned as the CEP.
               Return Util.FunGen.TiraMascara(Me.prlLograd.SelectedItem(3), False, ".,-")
            Else
               Return ""
            End If
         End Get
      End Property

      Public ReadOnly Property Criterio() As String
         Get
            If lvwCount > 0 Then
               Return Me.prlLograd.SelectedItem(4)
            Else
               Return ""
            End If
         End Get
      End Property

      Public ReadOnly Property Bairro() As String
         Get
            If lvwCount > 0 Then
               Return Me.prlLograd.SelectedItem(5)
            Else
               Return ""
            End If
         End Get
      End Property

      ''' <summary>
      ''' Reads the same column 5 as Bairro; under ComCriterio that column is titled "Bairro
      ''' Inicial".
      ''' </summary>
      Public ReadOnly Property BairroInicial() As String
         Get
            If lvwCount > 0 Then
               Return Me.prlLograd.SelectedItem(5)
            Else
               Return ""
            End If
         End Get
      End Property

      Public ReadOnly Property BairroFinal() As String
         Get
            If lvwCount > 0 Then
               Return Me.prlLograd.SelectedItem(6)
            Else
               Return ""
            End If
         End Get
      End Property


      Public ReadOnly Property CodLograd() As Integer
         Get
            If lvwCount > 0 Then
               ' Val returns 0 for text without a leading number, so a blank or non-numeric cell
               ' gives 0 rather than an error.
               Return CInt(Val(Me.prlLograd.SelectedItem(7)))
            Else
               Return 0
            End If
         End Get
      End Property

      Public ReadOnly Property CodCorreio() As Integer
         Get
            If lvwCount > 0 Then
               Return CInt(Val(Me.prlLograd.SelectedItem(8)))
            Else
               Return 0
            End If
         End Get
      End Property

      Public ReadOnly Property IndTrecho() As Byte
         Get
            If lvwCount > 0 Then
               ' CByte raises an error if the stored trecho value is outside 0 to 255.
               Return CByte(Val(Me.prlLograd.SelectedItem(9)))
            Else
               Return 0
            End If
         End Get
      End Property

      Public ReadOnly Property CodMunic() As Integer
         Get
            If lvwCount > 0 Then
               Return CInt(Val(Me.prlLograd.SelectedItem(10)))
            Else
               Return 0
            End If
         End Get
      End Property

      Public ReadOnly Property lvwCount() As Integer
         Get
            Return prlLograd.ContaItens()
         End Get
      End Property

      ''' <summary>
      ''' MontaStatusBar enables the footer button only for a partial result, so a disabled button
      ''' means the last search finished, failed or has not run.
      ''' </summary>
      Public ReadOnly Property LocalizacaoConcluida() As Boolean
         Get
            Return Not prlLograd.BotaoRodapeEnabled
         End Get
      End Property

      Public ReadOnly Property LogradouroIncluido() As Boolean

         Get
            Return mvarLogradouroIncluido
         End Get

      End Property

      Public ReadOnly Property ErroLocalizar() As Boolean
         Get
            Return mvarErroLocalizar
         End Get
      End Property

      Public ReadOnly Property UltimaMsgErro() As String
         Get
            Return mvarUltMsgErro
         End Get
      End Property


      Private Sub prlLograd_BotaoClick(ByVal Sender As Object, ByVal e As System.EventArgs) Handles prlLograd.BotaoMaisClick
         Try
            ' Continuation fetch: the -1 search type and bContinua = True are passed with the
            ' stored moCriterio and mvarAreaCont, and Clear is not called first.
            Call LocalizarLogradouros(CType(-1, NorteNix.Util.Enderecos.TiposPesquisaLogradouro), True)
         Catch ex As Exception
            Call Util.FunGen.TrataErro(ex)
         End Try
      End Sub

      Private Sub prlLograd_DblClick(ByVal Sender As Object, ByVal e As System.EventArgs) Handles prlLograd.DoubleClick
         Try
            RaiseEvent DblClick(Me, e)
         Catch ex As Exception
            Call Util.FunGen.TrataErro(ex)
         End Try
      End Sub

      Private Sub prlLograd_ItemClick(ByVal Sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventArgs) Handles prlLograd.SelectionChanged
         Try
            ' Suppresses the notifications raised while LocalizarLogradouros fills the grid.
            If mbAdicionando Then Exit Sub
            RaiseEvent lvwClick(Me, e)
         Catch ex As Exception
            Call Util.FunGen.TrataErro(ex)
         End Try
      End Sub

      Public Sub Clear()
         prlLograd.ListClear()
         prlLograd.InfoStatus = ""
         prlLograd.BotaoRodapeEnabled = False
         mvarAreaCont = ""
         mvarUltMsgErro = ""
         RaiseEvent ListClear(Me, New System.EventArgs)
      End Sub

      Public Sub SetaInfoStatus(ByVal sMensagem As String)
         prlLograd.InfoStatus = sMensagem
      End Sub

      Public Sub Localizar(ByVal pCodMunic As Integer, ByVal pNomeLograd As String, ByVal tpPesq As NorteNix.Util.Enderecos.TiposPesquisaLogradouro, Optional ByVal pNomeMunic As String = "", Optional ByVal bSomenteAtivos As Boolean = False)
         ' Same search as Localizar2 with the "only with neighbourhood" filter turned off.
         Call Localizar2(pCodMunic, pNomeLograd, tpPesq, pNomeMunic, bSomenteAtivos, False)
      End Sub

      Public Sub Localizar2(ByVal pCodMunic As Integer, ByVal pNomeLograd As String, ByVal tpPesq As NorteNix.Util.Enderecos.TiposPesquisaLogradouro, Optional ByVal pNomeMunic As String = "", Optional ByVal bSomenteAtivos As Boolean = False, Optional ByVal bSomenteComBairro As Boolean = False)
         Try
            mvarErroLocalizar = False
            mvarApenasComBairro = bSomenteComBairro

            ' Clear also empties mvarAreaCont, so the new search starts without the previous
            ' continuation area.
            Call Clear()

            'Atualiza os dados do critério...
            moCriterio.codMunic = pCodMunic
            moCriterio.nomeLograd = pNomeLograd
            ' Zeroes the code fields so values left from an earlier search are not sent with the
            ' new name.
            moCriterio.codLogr = 0
            moCriterio.codRenavam = 0

            Call LocalizarLogradouros(tpPesq, False)

         Catch ex As Exception
            ' Makes sure a failure cannot leave selection notifications suppressed.
            mbAdicionando = False
            Throw New Exception(ex.Message, ex)
         End Try
      End Sub

      Private Sub LocalizarLogradouros(ByVal tpPesq As NorteNix.Util.Enderecos.TiposPesquisaLogradouro, ByVal bContinua As Boolean)

         Dim oLogFun As Util.Enderecos.ED.LogradouroED
         Dim sMatrizLograd(,) As String
         Dim oLista As List(Of Util.Enderecos.ED.LogradouroED)
         Dim sAuxVar As String

         Util.FunGen.getMDI.MsgEnviaRecebe("Aguarde! Localizando informações...")

         mvarErroLocalizar = False

         Try

            ' sAuxVar carries the stored continuation area into the fetch; its text after the call
            ' decides between continuation and error message.
            sAuxVar = mvarAreaCont

            oLista = Util.Enderecos.FunEnd.ListaLogradouros(tpPesq, moCriterio, bContinua, sAuxVar)

            ' Binary compare, so only upper-case "CONT" counts as a continuation. Any other text,
            ' including an empty one, clears the area and becomes UltimaMsgErro.
            If InStr(sAuxVar, "CONT", CompareMethod.Binary) > 0 Then
               mvarAreaCont = sAuxVar
               mvarUltMsgErro = ""
            Else
               mvarAreaCont = ""
               mvarUltMsgErro = sAuxVar
            End If

            ' Index 0 of both dimensions stays unused: rows 1 to 11 are grid columns and each
            ' accepted record adds one column to the second dimension. With 3 records accepted the
            ' matrix ends as (11, 3), so UBound above 0 means at least one record.
            ReDim sMatrizLograd(11, 0)

            If Not oLista Is Nothing Then
               For Each oLogFun In oLista

                  ' With the neighbourhood filter on, records whose Bairro is blank or only spaces
                  ' are skipped.
                  If mvarApenasComBairro = False Or (mvarApenasComBairro And Trim(oLogFun.Bairro) <> "") Then
                     ReDim Preserve sMatrizLograd(11, UBound(sMatrizLograd, 2) + 1)
                     With oLogFun
                        sMatrizLograd(1, UBound(sMatrizLograd, 2)) = CStr(.NomeLogradouro)
                        sMatrizLograd(2, UBound(sMatrizLograd, 2)) = CStr(.TipoLogradouro)
                        ' Only trecho value 1 fills the start column (the trecho) and the end
                        ' column (NroFim); other records leave both blank.
                        If .Trecho = 1 Then
                           sMatrizLograd(3, UBound(sMatrizLograd, 2)) = CStr(.CEP)
                           sMatrizLograd(4, UBound(sMatrizLograd, 2)) = CStr(.Trecho)
                           sMatrizLograd(5, UBound(sMatrizLograd, 2)) = CStr(.Bairro)
                           sMatrizLograd(6, UBound(sMatrizLograd, 2)) = CStr(.NroFim)
                        Else
                           sMatrizLograd(3, UBound(sMatrizLograd, 2)) = CStr(.CEP)
                           sMatrizLograd(4, UBound(sMatrizLograd, 2)) = ""
                           sMatrizLograd(5, UBound(sMatrizLograd, 2)) = CStr(.Bairro)
                           sMatrizLograd(6, UBound(sMatrizLograd, 2)) = ""
                        End If
                        sMatrizLograd(7, UBound(sMatrizLograd, 2)) = CStr(.CodigoLogradouro)
                        sMatrizLograd(8, UBound(sMatrizLograd, 2)) = CStr(.CodigoLogradouroCorreio)
                        sMatrizLograd(9, UBound(sMatrizLograd, 2)) = CStr(.Trecho)
                        sMatrizLograd(10, UBound(sMatrizLograd, 2)) = CStr(.Municipio.CodigoMunicipio)
                        ' Rows from a search are always marked "Sim", whatever the record's
                        ' status.
                        sMatrizLograd(11, UBound(sMatrizLograd, 2)) = "Sim"
                     End With

                  End If
               Next
            End If

            If UBound(sMatrizLograd, 2) > 0 Then
               ' Flag is raised around both the load and the selection of the first row so neither
               ' reaches lvwClick listeners.
               mbAdicionando = True
               prlLograd.AdicionaItens(sMatrizLograd)
               Me.prlLograd.LinhaSelecionada = 0
               mbAdicionando = False
            End If

            ' A stored continuation area means more records can be fetched, giving a partial
            ' status with the footer button enabled.
            If mvarAreaCont <> "" Then
               Call MontaStatusBar(1)
            Else
               Call MontaStatusBar(0)
            End If

         Catch ex As Exception
            mvarErroLocalizar = True
            mbAdicionando = False
            Throw New Exception(ex.Message, ex)
         Finally
            ' Runs on success and failure, so the wait message opened above is always closed.
            Util.FunGen.getMDI.FecharEnviaRecebe(False)
         End Try

      End Sub

      Private Sub MontaStatusBar(ByRef pRslt As Short)

         On Error GoTo Trata_Erro

         ' The error state takes precedence over pRslt; otherwise 0 means finished and any other
         ' value means partial.
         If mvarErroLocalizar = True Then
            prlLograd.BotaoRodapeEnabled = False
            prlLograd.InfoStatus = "Localização com erro"
         Else
            If pRslt = 0 Then
               prlLograd.BotaoRodapeEnabled = False
               prlLograd.InfoStatus = "Localização concluída"
            Else
               ' Enabling the button is what makes prlLograd_BotaoClick reachable for the
               ' continuation fetch.
               prlLograd.BotaoRodapeEnabled = True
               prlLograd.InfoStatus = "Localização parcial"
            End If
         End If
         Exit Sub

Trata_Erro:
         Err.Raise(Err.Number, Err.Source & " < ucLogradouros.MontaStatusBar", Err.Description)

      End Sub

      Public Sub NovoLogradouro(ByVal pCodMunicipio As Integer, ByVal pNomeMunic As String, ByVal pUF As String)
         Dim oLogradouro As Util.Enderecos.ED.LogradouroED

         Dim l As NorteNix.Util.Forms.NovoLogradouro

         Dim mArg As NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventArgs

         Try

            l = New Util.Forms.NovoLogradouro

            ' Reset first so the flag stays False when the capture form returns Nothing.
            mvarLogradouroIncluido = False

            ' The selected row's CEP is passed to the form; with an empty grid it is an empty
            ' string.
            oLogradouro = l.CapturaNovoLogradouro(pCodMunicipio, pNomeMunic, pUF, Me.CEP)

            If Not oLogradouro Is Nothing Then
               ' The grid is cleared so the new street becomes the only row, row 1, which
               ' ListClear listeners also hear about.
               Call Clear()
               With l
                  prlLograd.ItemValue(1, 1) = oLogradouro.NomeLogradouro
                  prlLograd.ItemValue(1, 2) = oLogradouro.TipoLogradouro
                  prlLograd.ItemValue(1, 3) = oLogradouro.CEP
                  prlLograd.ItemValue(1, 4) = ""
                  prlLograd.ItemValue(1, 5) = oLogradouro.Bairro
                  prlLograd.ItemValue(1, 6) = ""
                  prlLograd.ItemValue(1, 7) = CStr(oLogradouro.CodigoLogradouro)
                  prlLograd.ItemValue(1, 8) = CStr(oLogradouro.CodigoLogradouroCorreio)
                  prlLograd.ItemValue(1, 9) = CStr(oLogradouro.Trecho)
                  prlLograd.ItemValue(1, 10) = CStr(oLogradouro.Municipio.CodigoMunicipio)
                  ' Inativo = 0 shows "Sim", any other value "Não".
                  prlLograd.ItemValue(1, 11) = CStr(IIf(oLogradouro.Inativo = 0, "Sim", "Não"))

               End With

               prlLograd.LinhaSelecionada = 1
               prlLograd.Focus()

               mvarLogradouroIncluido = True
               prlLograd.InfoStatus = "Logradouro incluído"

               'Sincroniza com os dados do servidor...
               mArg = New NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventArgs(1)

               ' Raised by hand with row 1 so listeners load the new street just as they would
               ' after a user click.
               RaiseEvent lvwClick(Me, mArg)

            End If

         Catch ex As Exception
            Throw New Exception(ex.Message, ex)
         End Try

      End Sub

      Public Sub AddItem(ByVal pNomeLograd As String, Optional ByVal pTipoLograd As String = " ", Optional ByVal pCEP As Integer = 0, Optional ByVal pBairro As String = " ", Optional ByVal pCodMunic As Integer = 0, Optional ByVal pCodLograd As Integer = 0, Optional ByVal pCodCorreio As Integer = 0, Optional ByVal pIndTrecho As Integer = 0, Optional ByVal pInativo As Short = 0)

         Dim iCont As Short

         On Error GoTo Trata_Erro

         ' Always writes to the row after the last one, then selects it. Unlike
         ' LocalizarLogradouros, mbAdicionando is not set here, so any selection notification the
         ' grid raises reaches lvwClick.
         iCont = prlLograd.ContaItens + 1

         ' Appending "" to the Trim result keeps each written cell a String.
         prlLograd.ItemValue(iCont, 1) = Trim(pNomeLograd) & ""
         prlLograd.ItemValue(iCont, 2) = Trim(pTipoLograd) & ""
         prlLograd.ItemValue(iCont, 3) = CStr(pCEP)
         prlLograd.ItemValue(iCont, 4) = ""
         prlLograd.ItemValue(iCont, 5) = Trim(pBairro) & ""
         prlLograd.ItemValue(iCont, 6) = ""
         prlLograd.ItemValue(iCont, 7) = CStr(pCodLograd)
         prlLograd.ItemValue(iCont, 8) = CStr(pCodCorreio)
         prlLograd.ItemValue(iCont, 9) = CStr(pIndTrecho)
         prlLograd.ItemValue(iCont, 10) = CStr(pCodMunic)
         ' Same active/inactive rule as NovoLogradouro: pInativo = 0 shows "Sim".
         prlLograd.ItemValue(iCont, 11) = CStr(IIf(pInativo = 0, "Sim", "Não"))

         prlLograd.LinhaSelecionada = iCont

         Exit Sub

Trata_Erro:
         Err.Raise(Err.Number, Err.Source & " < ucLogradouros.AddItem", Err.Description)
      End Sub

      Public Sub SetaInfoColuna(ByVal sColuna As String)
         ' An empty title restores the default header "Nome" for column 1.
         If sColuna <> "" Then
            prlLograd.ColunaAltera(1, "NAO_ALTERAR", sColuna, -1, "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR")
         Else
            prlLograd.ColunaAltera(1, "NAO_ALTERAR", "Nome", -1, "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR", "NAO_ALTERAR")
         End If
      End Sub

      Public Sub SelecionaLogradouroNaLista(ByVal iCodLograd As Integer)
         Dim iCont As Short
         ' Linear scan of column 7 in row order: the first row whose code matches is selected, and
         ' with no match the selection is left as it was.
         For iCont = 1 To prlLograd.ContaItens
            If Val(prlLograd.ItemValue(iCont, 7)) = iCodLograd Then
               'seleciona...
               prlLograd.LinhaSelecionada = iCont
               'sai do loop...
               Exit For
            End If
         Next iCont
      End Sub


   End Class
End Namespace
