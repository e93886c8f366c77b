' Shared lookups over the agency tables (OATs, OTRs, JARIs), Infracoes and Unidades, plus code and
' name searches that fill a two-dimensional array. Each query runs on the ManutBD object that
' getTrataBD creates lazily, and each closes its recordset in a Finally block. Single-agency
' lookups go through a SortedList cache keyed by table name plus code, which is filled only when a
' row is found. A server Logoff event, wired when getTrataBD or getParametros first create their
' objects, empties the cache and discards the database and parameter objects, so the next call
' builds them again.
Option Strict On
Option Explicit On

Imports NorteNix.MDI
Imports NorteNix.MDI.GDD
Imports NorteNix.Servidor
Imports NorteNix.Util

Namespace Util.Infracoes
    Public Class FunSit

        ''' <summary>
        ''' Declared WithEvents, so assigning it in getTrataBD or getParametros is what connects
        ''' moEventosServidor_Logoff.
        ''' </summary>
        Private Shared WithEvents moEventosServidor As FunServ.EventosServidor
        ''' <summary>
        ''' Cache of OrgaoED objects keyed by table name plus code, so OAT 12 is stored as "OATs12";
        ''' JARI entries use the "JARIs" prefix.
        ''' </summary>
        Private Shared goDados As New System.Collections.SortedList
        Private Shared moTrataBD As ManutBD = Nothing
        Private Shared moParametros As Parametros = Nothing

        ''' <summary>
        ''' Retorna o objeto da classe ManutBD. O objeto é criado se não estiver criado ainda.
        ''' </summary>
        ''' <remarks></remarks>
        Friend Shared Function getTrataBD() As ManutBD
            ' In design mode nothing is created and Nothing is returned. Otherwise the object is
            ' built once and reused until Logoff clears it, and AtualizaTodasTabelas runs only on
            ' that first creation.
            If moTrataBD Is Nothing AndAlso Not FunGen.DesignMode Then
                moTrataBD = New ManutBD("SGN", 1, True)
                moTrataBD.AtualizaTodasTabelas()

                'Conecta ao gerenciador de Eventos
                moEventosServidor = FunServ.getObjetoEventos
            End If
            Return moTrataBD
        End Function

        ''' <summary>
        ''' Created on first use and dropped at Logoff; creating it also hooks the Logoff event.
        ''' </summary>
        Public Shared Function getParametros() As Infracoes.Parametros
            If moParametros Is Nothing Then
                moParametros = New Parametros()
                moEventosServidor = FunServ.getObjetoEventos
            End If
            Return moParametros
        End Function

        ''' <summary>
        ''' Função interna para buscar dados do órgão já carregado em memória
        ''' </summary>
        ''' <param name="tipo"></param>
        ''' <param name="cod"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function buscaOrgaoInterno(ByVal tipo As TiposDeOrgao, ByVal cod As Integer) As ED.OrgaoED
            ' Any type other than OAT is looked up under the OTRs prefix.
            Dim tipoS As String = IIf(tipo = TiposDeOrgao.OAT, "OATs", "OTRs").ToString
            Return buscaOrgaoInternoStr(tipoS, cod)
        End Function

        ''' <summary>
        ''' Funçao interna para buscar dados de um JARI já carregado em memória.
        ''' Usa o tipo na forma de string (por enquanto os casos são JARI, OAT e OTR).
        ''' </summary>
        ''' <param name="tipoOrgao"></param>
        ''' <param name="cod"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Shared Function buscaOrgaoInternoStr(ByVal tipoOrgao As String, ByVal cod As Integer) As ED.OrgaoED
            Dim ret As ED.OrgaoED = Nothing
            ' Returns Nothing when the key is not cached.
            Dim key As String = tipoOrgao & CStr(cod)
            If goDados.Contains(key) Then
                ret = CType(goDados.Item(key), ED.OrgaoED)
            End If
            Return ret
        End Function

        ''' <summary>
        ''' Insere um objeto de dados de Órgãos em cache
        ''' </summary>
        ''' <param name="orgao"></param>
        ''' <remarks></remarks>
        Private Shared Sub addOrgaoInterno(ByVal orgao As ED.OrgaoED)
            Dim tipoS As String = IIf(orgao.TipoOrgao = TiposDeOrgao.OAT, "OATs", "OTRs").ToString
            addOrgaoInternoStr(tipoS, orgao.CodOrgao, orgao.NomeOrgao, orgao.UF, orgao.CodMunicCep)
        End Sub

        ''' <summary>
        ''' Insere um novo objeto de cache para informações de um órgão na lista existente.
        ''' Note que deixa esta função já usando o 'tipo' na forma de string (por enquanto JARI, OAT ou OTR).
        ''' </summary>
        ''' <param name="tipoOrgao"></param>
        ''' <param name="cod"></param>
        ''' <param name="nome"></param>
        ''' <param name="uf"></param>
        ''' <param name="cep"></param>
        ''' <remarks></remarks>
        Private Shared Sub addOrgaoInternoStr(ByVal tipoOrgao As String, ByVal cod As Integer, ByVal nome As String, ByVal uf As String, ByVal cep As Integer)
            Dim ret As New ED.OrgaoED
            ret.CodOrgao = cod
            ' The prefix decides TipoOrgao; "JARIs" falls to NaoDefinido.
            Select Case tipoOrgao.ToUpper
                Case "OATs".ToUpper
                    ret.TipoOrgao = TiposDeOrgao.OAT
                Case "OTRs".ToUpper
                    ret.TipoOrgao = TiposDeOrgao.OTR
                Case Else
                    ret.TipoOrgao = TiposDeOrgao.NaoDefinido
            End Select
            ret.NomeOrgao = nome
            ret.UF = uf
            ret.CodMunicCep = cep
            Dim key As String = tipoOrgao & CStr(ret.CodOrgao)
            ' SortedList.Add throws on an existing key, so callers add only after a cache miss.
            goDados.Add(key, ret)
        End Sub

        ''' <summary>
        ''' Returns the cached OrgaoED when present. Otherwise it queries OATs or OTRs, then caches
        ''' and returns a filled object when a row exists. When no row exists it returns a new
        ''' OrgaoED with default fields, which is not cached, so the next call queries again.
        ''' </summary>
        Public Shared Function BuscaDadosOrgao(ByVal iTpOrgao As NorteNix.Util.Infracoes.TiposDeOrgao, ByVal lCodOrgao As Integer) As Util.Infracoes.ED.OrgaoED
            Dim oRs As PRRecordSet = Nothing
            Dim retCache As ED.OrgaoED = Nothing
            Try
                retCache = buscaOrgaoInterno(iTpOrgao, lCodOrgao)
                If retCache IsNot Nothing Then
                    Return retCache
                Else
                    Dim sSQL As String
                    ' Both queries alias their columns to the same names, so one reading block
                    ' serves both tables.
                    If iTpOrgao = TiposDeOrgao.OAT Then
                        sSQL = "SELECT Nome_OAT AS NomeOrgao, UF, Compet_Infr AS Competencia, Cep_Munic, UF FROM OATs " & _
                            "WHERE Cod_OAT = " & lCodOrgao
                    Else
                        sSQL = "SELECT Nome AS NomeOrgao, UF, Compet_OTR AS Competencia, Cep_Munic, UF FROM OTRs " & _
                            "WHERE Codigo = " & lCodOrgao
                    End If

                    oRs = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, PRDatabase.dbOpenSnapshot, PRDatabase.dbFailOnError, PRDatabase.dbOptimistic)

                    retCache = New ED.OrgaoED

                    If Not oRs.EOF Then
                        retCache.CodOrgao = lCodOrgao
                        retCache.TipoOrgao = iTpOrgao
                        retCache.NomeOrgao = Trim(CStr(oRs!NomeOrgao.Value))
                        retCache.UF = Trim(CStr(oRs!UF.Value))
                        ' Cep_Munic is copied only when Competencia equals 2; otherwise
                        ' CodMunicCep stays 0.
                        If Val(oRs!Competencia.Value) = 2 Then
                            retCache.CodMunicCep = CInt(oRs!Cep_Munic.Value)
                        End If
                        addOrgaoInterno(retCache)
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                ' Runs whether the lookup returns from the cache, reads a row or throws, so an
                ' opened recordset is closed in every case.
                If Not oRs Is Nothing Then
                    oRs.CloseRSet()
                    oRs = Nothing
                End If
            End Try

            Return retCache
        End Function

        ''' <summary>
        ''' Code 0 returns an empty string without a query. A found name is cached under JARIs with
        ''' an empty UF and a zero CEP; a missing one returns an empty string and is not cached.
        ''' </summary>
        Public Shared Function BuscaNomeJari(ByVal pCod As Integer) As String
            Dim oRs As PRRecordSet = Nothing
            Dim sNomeJari As String = ""
            Try
                If pCod = 0 Then Return ""
                Dim cacheRet As Util.Infracoes.ED.OrgaoED = buscaOrgaoInternoStr("JARIs", pCod)
                If cacheRet IsNot Nothing Then
                    Return cacheRet.NomeOrgao
                Else
                    Dim sSQL As String

                    sSQL = "SELECT Ident_JARI FROM JARIs WHERE Codigo_JARI = " & CStr(pCod)
                    oRs = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, PRDatabase.dbOpenSnapshot, PRDatabase.dbFailOnError, PRDatabase.dbOptimistic)

                    If Not oRs.EOF Then
                        sNomeJari = CStr(oRs!Ident_JARI.Value)
                        ' Não teve campo de estado para um JARI ou OAT, setei como "" pq não usamos no momento
                        addOrgaoInternoStr("JARIs", pCod, sNomeJari, "", 0)
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If Not oRs Is Nothing Then
                    oRs.CloseRSet()
                    oRs = Nothing
                End If
            End Try
            Return sNomeJari
        End Function

        ''' <summary>
        ''' Fills sElem with every agency whose code starts with the digits of lCodOrgao and returns
        ''' how many rows were found. A result of 0 leaves sElem holding only the unused index 0.
        ''' </summary>
        Public Shared Function LocalizarOrgaoPorCodigo(ByVal iTpOrgao As NorteNix.Util.Infracoes.TiposDeOrgao, ByRef sElem As String(,), ByVal lCodOrgao As Integer) As Integer
            Dim oRs As PRRecordSet = Nothing
            Dim nIndex As Integer = 0
            Dim sSQL As String
            Dim sCampoCod As String
            Dim sCampoOrgao As String
            Dim sCampoOrd As String
            Dim sTabela As String
            Dim sFiltro As String

            LocalizarOrgaoPorCodigo = 0

            Try
                If iTpOrgao = TiposDeOrgao.OAT Then
                    sCampoCod = "Cod_OAT"
                    sCampoOrgao = "Nome_OAT"
                    sTabela = "OATs"
                Else
                    sCampoCod = "Codigo"
                    sCampoOrgao = "Nome"
                    sTabela = "OTRs"
                End If

                ' Prefix match with '*' as the trailing wildcard, so code 12 matches 12, 120 and
                ' 1234.
                sFiltro = sCampoCod & " LIKE '" & CStr(lCodOrgao) & "*'"
                sCampoOrd = sCampoCod
                sSQL = "SELECT " & sCampoCod & " AS CodOrgao, " & _
                       "          " & sCampoOrgao & " AS NomeOrgao, UF " & _
                       " FROM " & sTabela & " WHERE " & sFiltro & " ORDER BY " & sCampoOrd

                oRs = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, PRDatabase.dbOpenSnapshot, PRDatabase.dbFailOnError, PRDatabase.dbOptimistic)
                nIndex = 0
                ' Rows are the second dimension because ReDim Preserve can resize only the last
                ' one. Index 0 stays unused in both dimensions, so rows run 1 to nIndex and
                ' columns 1 to 3 hold code, name and UF.
                ReDim sElem(3, 0)

                While Not oRs.EOF
                    nIndex += 1
                    ReDim Preserve sElem(3, nIndex)

                    sElem(1, nIndex) = CStr(oRs!CodOrgao.Value)
                    sElem(2, nIndex) = CStr(oRs!NomeOrgao.Value)
                    sElem(3, nIndex) = CStr(oRs!UF.Value)
                    oRs.MoveNext()
                End While
                ' The count equals the last filled row index.
                Return nIndex
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If Not oRs Is Nothing Then
                    oRs.CloseRSet()
                    oRs = Nothing
                End If
            End Try
        End Function

        ''' <summary>
        ''' Faz a pesquisa de um órgão por nome (faz a pesquisa aproximada [*Nome*]).
        ''' </summary>
        ''' <param name="iTpOrgao"></param>
        ''' <param name="sElem"></param>
        ''' <param name="sNomeOrgao"></param>
        ''' <param name="sUF"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Shared Function LocalizarOrgaoPorNomeUF(ByVal iTpOrgao As NorteNix.Util.Infracoes.TiposDeOrgao, ByRef sElem As String(,), ByVal sNomeOrgao As String, Optional ByVal sUF As String = "") As Integer
            Dim oRs As PRRecordSet = Nothing
            Dim nIndex As Integer = 0
            Dim sSQL As String
            Dim sCampoCod As String
            Dim sCampoOrgao As String
            Dim sCampoOrd As String
            Dim sTabela As String
            Dim sFiltro As String

            LocalizarOrgaoPorNomeUF = 0

            Try
                sFiltro = ""
                If iTpOrgao = TiposDeOrgao.OAT Then
                    sCampoCod = "Cod_OAT"
                    sCampoOrgao = "Nome_OAT"
                    sTabela = "OATs"
                Else
                    sCampoCod = "Codigo"
                    sCampoOrgao = "Nome"
                    sTabela = "OTRs"
                End If
                sCampoOrd = sCampoOrgao
                If sNomeOrgao <> "" Then
                    ' Single quotes are doubled so that a name with an apostrophe stays inside the
                    ' string literal.
                    sFiltro = sCampoOrgao & " LIKE " & "'" & "*" & Replace(sNomeOrgao, "'", "''") & "*" & "'"
                End If
                If sUF <> "" Then
                    If sFiltro <> "" Then
                        ' The UF filter is joined with AND when a name filter exists; otherwise it
                        ' stands alone.
                        sFiltro = sFiltro & " AND UF = " & "'" & Replace(sUF, "'", "''") & "'"
                    Else
                        sFiltro = "UF = " & "'" & Replace(sUF, "'", "''") & "'"
                    End If
                End If

                sSQL = "SELECT " & sCampoCod & " AS CodOrgao, " & _
                       "          " & sCampoOrgao & " AS NomeOrgao, UF " & _
                       " FROM " & sTabela & IIf(sFiltro <> "", " WHERE " & sFiltro, "").ToString & " ORDER BY " & sCampoOrd

                oRs = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, PRDatabase.dbOpenSnapshot, PRDatabase.dbFailOnError, PRDatabase.dbOptimistic)
                nIndex = 0
                ReDim sElem(3, 0)

                While Not oRs.EOF

                    nIndex += 1
                    ReDim Preserve sElem(3, nIndex)

                    sElem(1, nIndex) = CStr(oRs!CodOrgao.Value)
                    sElem(2, nIndex) = CStr(oRs!NomeOrgao.Value)
                    sElem(3, nIndex) = CStr(oRs!UF.Value)
                    oRs.MoveNext()
                End While
                Return nIndex
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If Not oRs Is Nothing Then
                    oRs.CloseRSet()
                    oRs = Nothing
                End If
            End Try

        End Function

        ''' <summary>
        ''' Resets all shared state on logoff: the cache is emptied, the database object is
        ''' finalized and both objects are set to Nothing, so getTrataBD and getParametros build
        ''' fresh ones on next use.
        ''' </summary>
        Private Shared Sub moEventosServidor_Logoff() Handles moEventosServidor.Logoff
            goDados.Clear()
            If moTrataBD IsNot Nothing Then
                moTrataBD.Finaliza()
                moTrataBD = Nothing
            End If
            moParametros = Nothing
        End Sub

        ''' <summary>
        ''' Code 0 and a code with no row both return Nothing; results are not cached.
        ''' </summary>
        Public Shared Function BuscarInfracao(ByVal pCod As Integer) As ED.InfracaoED
            Dim oRs As PRRecordSet = Nothing
            Dim oRet As ED.InfracaoED = Nothing
            Try
                If pCod = 0 Then Return Nothing
                Dim sSQL As String
                sSQL = "SELECT * FROM Infracoes WHERE Codigo = " & CStr(pCod)
                oRs = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, PRDatabase.dbOpenSnapshot, PRDatabase.dbFailOnError, PRDatabase.dbOptimistic)
                If Not oRs.EOF Then
                    oRet = New ED.InfracaoED
                    oRet.Codigo = CInt(oRs("Codigo").Value)
                    oRet.Abreviatura = CStr(oRs("Abrev").Value)
                    oRet.AmparoLegal = CStr(oRs("Amp_Legal").Value)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If Not oRs Is Nothing Then
                    oRs.CloseRSet()
                    oRs = Nothing
                End If
            End Try
            Return oRet
        End Function

        ''' <summary>
        ''' Follows the same pattern as BuscarInfracao over Unidades: code 0 or no row gives
        ''' Nothing. CShort and CByte throw if the stored values do not fit.
        ''' </summary>
        Public Shared Function BuscarUnidade(ByVal pCod As Short) As ED.UnidadeED
            Dim oRs As PRRecordSet = Nothing
            Dim oRet As ED.UnidadeED = Nothing
            Try
                If pCod = 0 Then Return Nothing
                Dim sSQL As String
                sSQL = "SELECT * FROM Unidades WHERE Cod_Unidade = " & CStr(pCod)
                oRs = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, PRDatabase.dbOpenSnapshot, PRDatabase.dbFailOnError, PRDatabase.dbOptimistic)
                If Not oRs.EOF Then
                    oRet = New ED.UnidadeED
                    oRet.CodUnidade = CShort(oRs("Cod_Unidade").Value)
                    oRet.Unidade = CStr(oRs("Unidade").Value)
                    oRet.DescUnidade = CStr(oRs("Desc_Unidade").Value)
                    oRet.TemDecimal = CByte(oRs("Tem_Decimal").Value)
                    oRet.LimiteInferior = CStr(oRs("Limite_Inf").Value)
                    oRet.LimiteSuperior = CStr(oRs("Limite_Sup").Value)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If Not oRs Is Nothing Then
                    oRs.CloseRSet()
                    oRs = Nothing
                End If
            End Try
            Return oRet
        End Function

    End Class

End Namespace
