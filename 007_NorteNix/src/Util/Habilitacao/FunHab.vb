' Provides shared database helpers built around one lazily created MDI.GDD.ManutBD. getTrataBD
' creates that object on first use, outside design mode only. At the same moment it subscribes to
' the server event object, so a Logoff drops the cached instance and the next call builds a fresh
' one. MontaComboCategorias picks a category query by TiposDeCategoria, runs it through that
' instance and returns the values as a 1-based string array. DescricaoTipoRegistroCnh uses the
' same instance for a single domain lookup.
Imports NorteNix.Servidor
Imports NorteNix.Servidor.FunServ
Imports NorteNix.MDI

Namespace Util.Habilitacao

  Public Class FunHab


#Region "Atributos"

    Private Shared WithEvents moEventosServidor As EventosServidor
    Private Shared moTrataBD As MDI.GDD.ManutBD = Nothing

#End Region

#Region "Funções"

    ''' <summary>
    ''' Returns Nothing in design mode. Otherwise the instance is created once and shared by all
    ''' callers until a Logoff clears it.
    ''' </summary>
    Friend Shared Function getTrataBD() As MDI.GDD.ManutBD

      If moTrataBD Is Nothing AndAlso Not FunGen.DesignMode Then
        moTrataBD = New MDI.GDD.ManutBD("GFG", 1, True)
        ' Runs on every creation, so it runs once more after each Logoff.
        moTrataBD.AtualizaTodasTabelas()
        ' Assigning the WithEvents field is what attaches moEventosServidor_Logoff through its
        ' Handles clause.
        moEventosServidor = FunServ.getObjetoEventos
      End If

      Return moTrataBD

    End Function
    ''' <summary>
    ''' Output goes to sLista. It is reset to one element, slot 0 stays Nothing, and rows fill slots
    ''' 1 onward, so UBound(sLista) equals the row count: three rows give slots 1 to 3. iCombServ
    ''' and sCategAtual are only read, and they matter only for Combinacao2R and Combinacao4R.
    ''' </summary>
    Friend Shared Sub MontaComboCategorias(ByVal TipoCategoria As TiposDeCategoria, ByRef sLista() As String, Optional ByRef iCombServ As Short = 0, Optional ByRef sCategAtual As String = "")

      Dim sCampoRet As String
      Dim sSQL As String
      Dim iCont As Short
      Dim rsLoc As MDI.GDD.PRRecordSet

      Try

        Call FunGen.LigaAmpulieta("Montando categorias de habilitação", False)

        sCampoRet = ""
        sSQL = ""
        ReDim sLista(0)

        ' Each branch sets the query and sCampoRet, the column copied into sLista. The plain lists
        ' keep SITUACAO = 0, while the A2 and A3 variants drop that filter.
        If TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.DuasRodas Then
          sSQL = " SELECT * FROM HABCATEGORIA "
          sSQL = sSQL & " WHERE TIPO = 1 AND SITUACAO = 0 "
          sSQL = sSQL & " ORDER BY TIPO, NIVEL, Categoria"
          sCampoRet = "CategCTB"
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.QuatroRodas Then
          sSQL = " SELECT * FROM HABCATEGORIA "
          sSQL = sSQL & " WHERE TIPO = 2 AND SITUACAO = 0 "
          sSQL = sSQL & " ORDER BY TIPO, NIVEL, Categoria"
          sCampoRet = "CategCTB"
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.Ambos Then
          sSQL = " SELECT * FROM HABCATEGORIA "
          sSQL = sSQL & " WHERE SITUACAO = 0 "
          sSQL = sSQL & " ORDER BY TIPO, NIVEL, Categoria"
          sCampoRet = "CategCTB"
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.Unificados Then
          ' DISTINCT lists each combined category once, even when several rows share it.
          sSQL = " SELECT DISTINCT CombCateg FROM HABCATEGORIACOMB "
          sSQL = sSQL & " WHERE SITUACAO = 0 "
          'Não exibir os Servicos combinados novos no modulo da transição
          sSQL = sSQL & " AND CombCateg Not Like '* *'"
          sSQL = sSQL & " ORDER BY COMBCATEG"
          sCampoRet = "CombCateg"
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.DuasRodasA2 Then
          sSQL = " SELECT * FROM HABCATEGORIA "
          ' Same as DuasRodas, but without the SITUACAO filter and with A3 left out.
          sSQL = sSQL & " WHERE TIPO = 1 AND Categoria <> 'A3'"
          sSQL = sSQL & " ORDER BY TIPO, NIVEL, Categoria"
          sCampoRet = "CategCTB"
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.DuasRodasA3 Then
          sSQL = " SELECT * FROM HABCATEGORIA "
          sSQL = sSQL & " WHERE TIPO = 1 "
          sSQL = sSQL & " ORDER BY TIPO, NIVEL, Categoria"
          sCampoRet = "CategCTB"
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.UnificadosA2 Then
          ' UnificadosA2 differs from UnificadosA3 only by also excluding rows whose Categoria2R
          ' is A3. Both drop the same four combined codes.
          sSQL = " SELECT DISTINCT CombCateg FROM HABCATEGORIACOMB "
          sSQL = sSQL & " WHERE Categoria2R <> 'A3' "
          sSQL = sSQL & " AND HABCATEGORIACOMB.CombCateg <> 'A B' "
          sSQL = sSQL & " AND HABCATEGORIACOMB.CombCateg <>'A C' "
          sSQL = sSQL & " AND HABCATEGORIACOMB.CombCateg <>'A D' "
          sSQL = sSQL & " AND HABCATEGORIACOMB.CombCateg<>'A E' "
          sSQL = sSQL & " ORDER BY COMBCATEG"
          sCampoRet = "CombCateg"
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.UnificadosA3 Then
          sSQL = " SELECT DISTINCT CombCateg FROM HABCATEGORIACOMB "
          sSQL = sSQL & " WHERE HABCATEGORIACOMB.CombCateg <> 'A B' "
          sSQL = sSQL & " And HABCATEGORIACOMB.CombCateg <>'A C' "
          sSQL = sSQL & " And HABCATEGORIACOMB.CombCateg <>'A D' "
          sSQL = sSQL & " And HABCATEGORIACOMB.CombCateg<>'A E' "
          sSQL = sSQL & " ORDER BY COMBCATEG"
          sCampoRet = "CombCateg"
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.Combinacao2R Then
          ' With a current category, the join lists the 2R part of each target combination for
          ' that service code and current category, among rows with DataDesat 0, skipping blanks.
          ' Without a current category it runs the same query as DuasRodas.
          If sCategAtual <> "" Then
            '          montagem da lista da combinacao igual ao 4R (so mudando o campo de retorno)
            sSQL = " SELECT DISTINCT Categoria2R "
            sSQL = sSQL & " FROM HABCOMBSERVCATEG, HABCATEGORIACOMB "
            sSQL = sSQL & " WHERE HABCOMBSERVCATEG.CategPret = HABCATEGORIACOMB.CombCateg "
            sSQL = sSQL & " AND HABCOMBSERVCATEG.CombServ = " & iCombServ
            sSQL = sSQL & " AND HABCOMBSERVCATEG.DataDesat = " & 0
            ' Single quotes are doubled before the value is embedded, so O'B becomes 'O''B' in the
            ' SQL. iCombServ is a Short and is appended as digits.
            sSQL = sSQL & " AND HABCOMBSERVCATEG.CategAtual = '" & Replace(sCategAtual, "'", "''") & "'"
            sSQL = sSQL & " AND HABCATEGORIACOMB.Categoria2R <> ' '"
            sSQL = sSQL & " ORDER BY Categoria2R "
            sCampoRet = "Categoria2R"
          Else
            sSQL = " SELECT * FROM HABCATEGORIA "
            sSQL = sSQL & " WHERE TIPO = 1 AND SITUACAO = 0 "
            sSQL = sSQL & " ORDER BY TIPO, NIVEL, Categoria"
            sCampoRet = "CategCTB"
          End If
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.Combinacao4R Then
          If sCategAtual <> "" Then
            sSQL = " SELECT DISTINCT Categoria4R "
            sSQL = sSQL & " FROM HABCOMBSERVCATEG, HABCATEGORIACOMB "
            sSQL = sSQL & " WHERE HABCOMBSERVCATEG.CategPret = HABCATEGORIACOMB.CombCateg "
            sSQL = sSQL & " AND HABCOMBSERVCATEG.CombServ = " & iCombServ
            sSQL = sSQL & " AND HABCOMBSERVCATEG.DataDesat = " & 0
            sSQL = sSQL & " AND HABCOMBSERVCATEG.CategAtual = '" & Replace(sCategAtual, "'", "''") & "'"
            sSQL = sSQL & " AND HABCATEGORIACOMB.Categoria4R <> ' '"
            sSQL = sSQL & " ORDER BY Categoria4R "
            sCampoRet = "Categoria4R"
          Else
            ' The fallback is the QuatroRodas query narrowed to category B.
            sSQL = " SELECT * FROM HABCATEGORIA "
            sSQL = sSQL & " WHERE TIPO = 2 AND SITUACAO = 0 "
            sSQL = sSQL & " AND Categoria = 'B' "
            sSQL = sSQL & " ORDER BY TIPO, NIVEL, Categoria"
            sCampoRet = "CategCTB"
          End If
        ElseIf TipoCategoria = NorteNix.Util.Habilitacao.TiposDeCategoria.Vazio Then
          ' Exit Sub inside Try still runs Finally, so DesligaAmpulieta is called and sLista keeps
          ' only its empty slot 0.
          Exit Sub
        End If

        ' Goes through getTrataBD, which creates the shared ManutBD here if no earlier call did.
        rsLoc = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

        ' An empty result leaves sLista with only slot 0.
        If Not rsLoc.EOF Then
          rsLoc.MoveFirst()

          iCont = 0

          While Not rsLoc.EOF
            iCont = iCont + 1
            ' Grows the array by one per row while keeping earlier values.
            ReDim Preserve sLista(iCont)
            ' Every X in the value is replaced by ACC, so a stored X shows as ACC and AX shows as
            ' AACC.
            sLista(CInt(iCont)) = Replace(rsLoc.Fields(sCampoRet).Value, "X", "ACC")
            rsLoc.MoveNext()
          End While
        End If

      Catch ex As Exception
        ' Rethrown with the same message and the original as InnerException, unlike CondSel, which
        ' passes errors to FunGen.TrataErro.
        Throw New Exception(ex.Message, ex)
      Finally
        ' rsLoc is still Nothing when the method left before opening the query, as for Vazio.
        If rsLoc IsNot Nothing Then
          rsLoc.CloseRSet()
          rsLoc = Nothing
        End If
        Call FunGen.DesligaAmpulieta(False)
      End Try

    End Sub
    ''' <summary>
    ''' Looks tpReg up in the HABTPCNH domain through the shared ManutBD, creating it on first use.
    ''' </summary>
    Public Shared Function DescricaoTipoRegistroCnh(ByVal tpReg As Short) As String
      Return getTrataBD.DescrDominio("HABTPCNH", tpReg)
    End Function
    ''' <summary>
    ''' Dropping the cache makes the next getTrataBD build a new ManutBD, rerun AtualizaTodasTabelas
    ''' and reassign the event source.
    ''' </summary>
    Private Shared Sub moEventosServidor_Logoff() Handles moEventosServidor.Logoff
      moTrataBD = Nothing
    End Sub

#End Region

  End Class

End Namespace
