' Wraps a late-bound table-maintenance object, created in the constructor, and forwards to it the
' work of updating system tables, describing domain items, filling combos and running
' transactions. The constructor decides which kind of object is created and how it is initialized.
' Every other member reaches that object through moTrataBD, so none of them works after Finaliza.
' AbrePRBanco opens one PRDataBase on first use and caches it; MontaComboAbreviatura reads through
' it, and Finaliza closes it.
Imports NorteNix.Shared.Database.DAO.ADORecordSet
Imports NorteNix.Banco.Visoes.Implementadores
Imports NorteNix.MDI.GDD
Imports NorteNix.Servidor

Namespace MDI.GDD
    Public Class ManutBD

        ''' <summary>
        ''' Coringa para acesso a todas as funcionalidades disponibilizadas pelo VB6
        ''' </summary>
        Private moTrataBD As Object

#Region "Construtor e destruidor"

        ''' <summary>
        ''' Module ID and version given to the constructor; AbrevDominio passes them again on each
        ''' lookup.
        ''' </summary>
        Private msModuloID As String
        Private miVersaoModulo As Integer
#End Region

        Public Sub New(ByVal moduloID As String, _
                       ByVal versaoModulo As Integer, _
                       ByVal newTrataBD As Boolean)

            msModuloID = moduloID
            miVersaoModulo = versaoModulo

            ' True creates a new object initialized as an auxiliary module; False creates one
            ' initialized as the system. Both receive the same module ID and version.
            If newTrataBD Then
                moTrataBD = NorteNix.Servidor.FunServ.getMTM.getSysComVB6.CreateGDD.CreateNewTrataBD()

                moTrataBD.InicializaInfoModuloAuxiliar(msModuloID, miVersaoModulo)

            Else
                moTrataBD = NorteNix.Servidor.FunServ.getMTM.getSysComVB6.CreateGDD.CreateTrataBD()
                moTrataBD.InicializaInfoSistema(msModuloID, miVersaoModulo)
            End If

        End Sub

        ''' <summary>
        ''' Para compatibilizar Ado e DAO durante a utilização deste applicationserver
        ''' </summary>
        Public Function pTrataBDvb6()
            ' Returns the wrapped object itself as Object, so callers can reach members this class
            ' does not forward.
            Return moTrataBD
        End Function


        Public Sub AtualizaTodasTabelas()
            moTrataBD.AtualizaTabelasSistema()
        End Sub

        Public Function AtualizaUmaTabela(ByVal sCodTabela As String) As Boolean
            ' Delegates with bForcaAtualizacaoTotal False, so no full update is forced.
            Return AtualizaUmaTabela(sCodTabela, False)
        End Function

        Public Function AtualizaUmaTabela(ByVal sCodTabela As String, ByVal bForcaAtualizacaoTotal As Boolean) As Boolean
            Return moTrataBD.AtualizaUmaTabela(sCodTabela, -1, bForcaAtualizacaoTotal)
        End Function

        ''' <summary>
        ''' Nothing until AbrePRBanco first runs, then shared by every later call until Finaliza
        ''' closes it.
        ''' </summary>
        Private moDataBase As PRDataBase = Nothing

        ''' <summary>
        ''' Para compatibilizar Ado e DAO durante a utilização deste applicationserver
        ''' </summary>
        Public Function AbrePRBanco() As PRDataBase

            ' Only the first call opens the database; later calls return the same PRDataBase, so
            ' closing it elsewhere affects every later user of this instance.
            If IsNothing(moDataBase) Then
                moDataBase = New PRDataBase(moTrataBD.AbrePRBanco(99))
            End If
            Return moDataBase
        End Function

        ''' <summary>
        ''' Retorna a Descrição de um Item do Domínio,
        ''' </summary>
        Public Function DescrDominio(ByVal sCodTabela As String, ByVal vDominio As Object) As String
            Return moTrataBD.DescrDominio(sCodTabela, vDominio)
        End Function

        ''' <summary>
        ''' Retorna a Abreviatura de um Item do Domínio, com a possibilidade
        ''' de acontecer um erro e não existir o banco de dados ou a tabela
        ''' </summary>
        Public Function AbrevDominio(ByVal sCodTabela As String, ByVal vDominio As Object) As String
            ' Reads through pGDD with the module ID and version kept since construction; CShort
            ' throws OverflowException if the version is above 32767.
            Return moTrataBD.pGDD.GetAbrevDominio(msModuloID, CShort(miVersaoModulo), sCodTabela, vDominio, "")
        End Function

        ''' <summary>
        ''' Descrição do tipo de banco!
        ''' </summary>
        Public Function DescrTipoBanco(ByVal TipoBanco As Integer) As String
            Return moTrataBD.DescrTipoBanco(TipoBanco)

        End Function

        ''' <summary>
        ''' Retorna a lista de Itens de um Domínio
        ''' </summary>
        Public Function RetornaListaDominio(ByVal sCodTabela As String) As List(Of ItemDominioED)

            Dim aDominios As List(Of ItemDominioED) = New List(Of ItemDominioED)
            Dim saRetorno(,) As String
            Dim iCont As Integer
            Dim oItem As ItemDominioED

            saRetorno = moTrataBD.RetornaArrayDominios(sCodTabela)
            ' The loop below skips entry 0 of the second dimension, so a length of 1 means no
            ' items: the table is then fully updated and read once more. If it is still empty, the
            ' loop does not run and an empty list is returned.
            If (saRetorno.GetLength(1) - 1) = 0 Then
                moTrataBD.AtualizaUmaTabela(sCodTabela, -1, True)
                'Tenta novamente
                saRetorno = moTrataBD.RetornaArrayDominios(sCodTabela)

            End If

            For iCont = 1 To saRetorno.GetLength(1) - 1
                oItem = New ItemDominioED()

                ' Row 0 holds the code, 1 the abbreviation, 2 the description and 3 the active
                ' flag. The code string is converted to Short on assignment, and only the exact
                ' string "1" marks an item active, so {"7","AB","Desc","0"} gives Codigo 7 and
                ' Ativo False.
                oItem.Codigo = saRetorno(0, iCont)
                oItem.Abreviatura = saRetorno(1, iCont)
                oItem.Descricao = saRetorno(2, iCont)
                oItem.Ativo = (saRetorno(3, iCont) = "1")

                aDominios.Add(oItem)
            Next

            Return aDominios

        End Function

        ''' <summary>
        ''' Carrega um combo com os itens disponíveis de um determinado Domínio
        ''' Com a possibilidade de poder definir a tabela que será carregada
        ''' </summary>
        Public Sub MontaComboDominio(ByRef oCombo As Object, _
                                     ByVal sCodTabela As String, _
                                     Optional ByVal bCodigoComDescricao As Boolean = True, _
                                     Optional ByVal bLinhaEmBranco As Boolean = True, _
                  Optional ByVal OrdenarPor As TiposDeOrdenacaoDosDominios = TiposDeOrdenacaoDosDominios.SemOrdenacao, _
                  Optional ByVal ClassificarPor As TiposDeClassificacaoDosDominios = TiposDeClassificacaoDosDominios.SemClassificacao)


            Try
                ' The hourglass is shown before filling and always hidden in Finally, even when
                ' the fill fails.
                NorteNix.Util.FunGen.LigaAmpulieta("Montando domínio " & sCodTabela, False)

                ' The enum arguments are passed as their Short values, e.g. PelaDescricao as 2 and
                ' Decrescente as 2.
                moTrataBD.MontaComboDominio2(oCombo, _
                             sCodTabela, _
                             bCodigoComDescricao, _
                             bLinhaEmBranco, _
                             CShort(OrdenarPor), _
                             CShort(ClassificarPor))

                ' Only prCombo gets ValueCol set to 1, so its value is taken from the second
                ' column.
                If TypeOf oCombo Is NorteNix.Controls.Gerais.prCombo Then
                    'Atribui o segundo valor (Código da tabela ) ao DataValue
                    CType(oCombo, NorteNix.Controls.Gerais.prCombo).ValueCol = 1
                End If
            Catch ex As Exception
                ' Rewraps with the same message and keeps the original exception as
                ' InnerException.
                Throw New Exception(ex.Message, ex)
            Finally
                NorteNix.Util.FunGen.DesligaAmpulieta(False)
            End Try
        End Sub

        Public Sub MontaComboTiposDeBanco(ByRef oCombo As Object, _
                                          Optional ByVal bCodigoComDescricao As Boolean = True, _
                                          Optional ByVal bLinhaEmBranco As Boolean = True)
            Try
                NorteNix.Util.FunGen.LigaAmpulieta("Montando conjunto de bancos-de-dados do GDD", False)
                moTrataBD.pGDD.MontaCboBancos(oCombo, _
                                                bCodigoComDescricao, _
                                                bLinhaEmBranco)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                NorteNix.Util.FunGen.DesligaAmpulieta(False)
            End Try
        End Sub

#Region "Banco de Logradouros"
        ''' <summary>
        ''' Gera o BancoLogradouros (.mdb), a partir das tabelas do BancoLogradouros46 
        ''' (tebel.mdb) que estão no servidor
        ''' </summary>
        Public Property CriarBancoLogradouroAutomaticamente() As Boolean
            Get
                ' Passes straight through to the wrapped object; no state is kept here.
                Return moTrataBD.CriarBancoLogradouroAutomaticamente
            End Get
            Set(ByVal Value As Boolean)
                moTrataBD.CriarBancoLogradouroAutomaticamente = Value
            End Set
        End Property

        ''' <summary>
        ''' Members are 0, 1 and 2 in declaration order; ExecTrans forwards the chosen one unchanged
        ''' to the wrapped object.
        ''' </summary>
        Public Enum DAOTransaction
            BeginTrans
            CommitTrans
            RollBack
        End Enum
#End Region

        Public Sub ExecTrans(ByVal etapaTrans As DAOTransaction)
            moTrataBD.ExecTrans(etapaTrans)
        End Sub


#Region "Finalização "
        ''' <summary>
        ''' Releases the wrapped object and closes the cached database only if it is still open.
        ''' After this, any member that reaches moTrataBD fails, including AbrePRBanco, which would
        ''' try to reopen.
        ''' </summary>
        Friend Sub Finaliza()
            If Not moTrataBD Is Nothing Then
                moTrataBD = Nothing
            End If

            If Not moDataBase Is Nothing Then
                If (moDataBase.BancoAberto) Then _
                    moDataBase.CloseDB()
                moDataBase = Nothing
            End If

        End Sub
#End Region

        ''' <summary>
        ''' Passed as Short values 0, 1 and 2; in MontaComboAbreviatura only Decrescente changes the
        ''' sort direction.
        ''' </summary>
        Public Enum TiposDeClassificacaoDosDominios
            SemClassificacao
            Crescente
            Decrescente
        End Enum

        ''' <summary>
        ''' SemOrdenacao is 0; in MontaComboAbreviatura it leaves the query without ORDER BY.
        ''' </summary>
        Public Enum TiposDeOrdenacaoDosDominios
            SemOrdenacao
            PeloCodigo = 1
            PelaDescricao = 2
        End Enum

        ''' <summary>
        ''' Fills the combo straight from the domain table through the cached PRDataBase instead of
        ''' the wrapped object, listing only active rows by abbreviation.
        ''' </summary>
        Friend Sub MontaComboAbreviatura(ByRef oCombo As Object, _
                                           ByVal sModuloID As String, _
                                           ByVal iVersaoModulo As Integer, _
                                           ByVal sCodTab As String, _
                                           ByVal sCaminhoDefaultMDBs As String, _
                                           Optional ByVal bCodigoComAbreviatura As Boolean = True, _
                                           Optional ByVal bLinhaEmBranco As Boolean = True, _
                                           Optional ByVal OrdenarPor As TiposDeOrdenacaoDosDominios = TiposDeOrdenacaoDosDominios.PeloCodigo, _
                                           Optional ByVal ClassificarPor As TiposDeClassificacaoDosDominios = TiposDeClassificacaoDosDominios.SemClassificacao)
            ' Declared outside Try so Finally can close it; it stays Nothing if building the query
            ' or opening the database fails.
            Dim oRS = Nothing
            Try
                Dim oPRBanco As PRDataBase
                Dim sComando As String
                Dim sLinha As String
                ' Doubling each ] keeps the table name inside one bracketed identifier, e.g. "A]B"
                ' becomes [A]]B], so the name cannot end the brackets early.
                sComando = "SELECT Codigo, Abrev, Descricao, IndAtivo FROM [" & Replace(sCodTab, "]", "]]") & "]"
                ' Only PeloCodigo and PelaDescricao add ORDER BY, and PelaDescricao sorts by the
                ' Abrev column. Any ClassificarPor other than Decrescente, including
                ' SemClassificacao, sorts ascending.
                Select Case OrdenarPor
                    Case TiposDeOrdenacaoDosDominios.PeloCodigo
                        sComando = sComando & " ORDER BY Codigo" & IIf(ClassificarPor = TiposDeClassificacaoDosDominios.Decrescente, " DESC", " ASC")
                    Case TiposDeOrdenacaoDosDominios.PelaDescricao
                        sComando = sComando & " ORDER BY Abrev" & IIf(ClassificarPor = TiposDeClassificacaoDosDominios.Decrescente, " DESC", " ASC")
                End Select
                oPRBanco = AbrePRBanco()
                oRS = oPRBanco.OpenRecordSet(sComando, 4, 128, 3)
                ' The combo is cleared before the optional blank first line is added, so no
                ' earlier items remain.
                oCombo.Clear()
                If bLinhaEmBranco Then _
                    oCombo.AddItem("")
                ' MoveFirst is only called when RecordCount is positive.
                If oRS.RecordCount > 0 Then
                    oRS.MoveFirst()
                    While Not oRS.EOF
                        ' Rows whose IndAtivo is not 1 are not added, but MoveNext below still
                        ' steps past them.
                        If oRS.fields("IndAtivo").Value = 1 Then
                            sLinha = oRS.fields("Abrev").Value
                            ' With Codigo 5 and Abrev "SP" the text is "5-SP", or just "SP" when
                            ' bCodigoComAbreviatura is False.
                            If bCodigoComAbreviatura Then _
                                sLinha = oRS.fields("Codigo").Value & "-" & sLinha
                            ' Comparing the uppercased type name matches prCombo in any casing.
                            ' The code is appended after ColDelim as a second column, the same
                            ' column MontaComboDominio selects with ValueCol = 1.
                            If UCase(TypeName(oCombo)) = "PRCOMBO" Then
                                sLinha = sLinha & oCombo.ColDelim & oRS.fields("Codigo").Value
                            End If
                            oCombo.AddItem(sLinha)
                            ' NewIndex is the index of the item just added, so each entry's
                            ' ItemData holds its code even when the text shows only the
                            ' abbreviation.
                            oCombo.ItemData(oCombo.NewIndex) = oRS.fields("Codigo").Value
                        End If
                        oRS.MoveNext()
                    End While
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                ' Closes the recordset on success and on failure alike.
                If Not oRS Is Nothing Then oRS.CloseRSet()
            End Try
        End Sub

        ''' <summary>
        ''' Holds one domain item built by RetornaListaDominio; Codigo is a Short, so codes must fit
        ''' that range.
        ''' </summary>
        Public Class ItemDominioED
            Private miCodigo As Short
            Private msDescricao As String
            Private msAbreviatura As String
            Private mbIndAtivo As Boolean

            Public Property Codigo() As Short
                Get
                    Return miCodigo
                End Get
                Set(ByVal value As Short)
                    miCodigo = value
                End Set
            End Property

            Public Property Descricao() As String
                Get
                    Return msDescricao
                End Get
                Set(ByVal value As String)
                    msDescricao = value
                End Set
            End Property

            Public Property Abreviatura() As String
                Get
                    Return msAbreviatura
                End Get
                Set(ByVal value As String)
                    msAbreviatura = value
                End Set
            End Property

            Public Property Ativo() As Boolean
                Get
                    Return mbIndAtivo
                End Get
                Set(ByVal value As Boolean)
                    mbIndAtivo = value
                End Set
            End Property
        End Class
    End Class
End Namespace
