' Provides the shared address lookups of the application: municipalities, RENAVAM municipality
' codes, countries, streets and postal codes. Most of them run SQL through the database handle
' that getTrataBD creates once and that a server Logoff event tears down. Combo-filling routines
' call the list functions. Street lookups fall back from the local tables to a remote object and
' then to host transactions, and write host results back into the local Logradouro table. Street
' listing switches among local tables, the remote object with host paging, and the DNE service,
' carrying paging state in ByRef arguments between calls.
Imports NorteNix.MDI.GDD
Imports NorteNix.Controls.Gerais
Imports NorteNix.Util.Enderecos.ED
Imports NorteNix.Servidor.Peso
Imports NorteNix.Servidor
Imports NorteNix.Util.Enderecos.Transacoes
Imports NorteNix.VBant

Namespace Util.Enderecos
    ''' <summary>
    ''' All members are Shared. The class keeps no instance state, only the lazily created database
    ''' handle and the server event source below.
    ''' </summary>
    Public Class FunEnd

#Region "Atributos"

        ' Explicitamente para tratar TRANSACIONAL.
        Private Shared WithEvents moEventosServidor As Servidor.FunServ.EventosServidor
        ''' <summary>
        ''' Database handle used by every query here. It is Nothing until the first getTrataBD call
        ''' outside design mode, and the Logoff handler resets it to Nothing, so a later call builds
        ''' a new one. moEventosServidor is assigned in that same step, which means the Logoff
        ''' handler is hooked only once a handle exists.
        ''' </summary>
        Shared moTrataBD As MDI.GDD.ManutBD = Nothing

#End Region

        ''' <summary>
        ''' Creates the shared handle on first use and returns it on every later call. In design
        ''' mode nothing is created and Nothing is returned, so callers that chain .AbrePRBanco on
        ''' the result depend on running outside the designer.
        ''' </summary>
        Friend Shared Function getTrataBD() As MDI.GDD.ManutBD
            If moTrataBD Is Nothing Then
                If Not FunGen.DesignMode Then

                    ' Instancia apenas uma vez por VEZ.
                    ' Inicializa e Atualiza apenas uma VEZ.
                    moTrataBD = New NorteNix.MDI.GDD.ManutBD("END", 1, True)   ' bAtualizaTodasTabelas = True
                    ' The table refresh runs right after construction and only while the handle is
                    ' new. It therefore happens once per handle rather than once per query, and
                    ' after a logoff the next call repeats it.
                    moTrataBD.AtualizaTodasTabelas()

                    ' Assigning the WithEvents field attaches moEventosServidor_Logoff through its
                    ' Handles clause. Before this assignment no Logoff event reaches this class.
                    moEventosServidor = FunServ.getObjetoEventos
                End If
            End If

            Return moTrataBD
        End Function

#Region " FUNÇÕES PÚBLICAS "

#Region "LISTA - OBTÉM"

        '---------------------------------------------------------------------------------
        ' Procedure : MontaComboMunicCep
        ' DateTime  : 13/11/2006
        ' Purpose   : Popula municípios do RS no objeto passado 
        '             incluindo em um typedef
        ' Parametros: bAdicionarCodigoZERO - para descartar código zero no RENAVAM
        '---------------------------------------------------------------------------------
        '
        Public Shared Sub MontaComboMunicCep(ByRef objCombo As Object, _
                               Optional ByVal sUF As String = "RS", _
                               Optional ByVal bAdicionarCodigoZERO As Boolean = True, _
                               Optional ByVal bSomenteRENAVAMmaiorZERO As Boolean = True, _
                               Optional ByVal bColunaCodRENAVAM As Boolean = False)

            ' Fills a control with the municipalities of sUF taken from ListaMunicCep, in one of
            ' two ways. A prCombo gets one text row per municipality, with columns joined by its
            ' ColDelim and ValueCol pointing at the code. Any other control is bound through
            ' DataSource, DisplayMember and ValueMember. The control is late bound, so it must
            ' expose those members at run time.
            Try

                ' The busy indicator is switched off in the Finally block, so it is cleared after
                ' success and after an error alike.
                FunGen.LigaAmpulieta("Montando lista de municípios", False)
                ' These optional defaults differ from those of ListaMunicCep. Called with its
                ' defaults, this method puts the blank entry first and keeps only municipalities
                ' whose COD_RENAVAM is above zero.
                Dim oLista As List(Of NorteNix.Util.Enderecos.ED.MunicipioED) = _
                    ListaMunicCep("", sUF, bAdicionarCodigoZERO, bSomenteRENAVAMmaiorZERO)    ' fornece os temos visuais

                ' Tratamento especial para o PRCombo (alternativa para popular com ItemData)
                Dim oCombo As prCombo
                If TypeOf objCombo Is prCombo Then
                    oCombo = objCombo
                    For Each mun As NorteNix.Util.Enderecos.ED.MunicipioED In oLista
                        ' Each row holds the name, a delimiter and the municipality code. When
                        ' bColunaCodRENAVAM is True a third column with the RENAVAM code is added.
                        ' Column 0 is the visible name.
                        oCombo.AddItem(mun.NomeMunicipio & oCombo.ColDelim & mun.CodigoMunicipio & IIf(bColunaCodRENAVAM, oCombo.ColDelim & mun.CodigoRenavam, ""), -1)
                    Next
                    ' ValueCol 1 makes the municipality code, not the optional RENAVAM column, the
                    ' value of the selected row.
                    oCombo.ValueCol = 1
                Else

                    ' Binding the whole list keeps the blank first entry, when one was requested,
                    ' as an ordinary selectable item.
                    objCombo.DataSource = oLista
                    objCombo.DisplayMember = "NomeMunicipio"
                    objCombo.ValueMember = "CodigoMunicipio"

                End If

            Catch ex As Exception
                ' Errors are rethrown with the same message and with the original exception as the
                ' inner exception. Every database routine in this class wraps errors the same way.
                Throw New Exception(ex.Message, ex)
            Finally
                FunGen.DesligaAmpulieta(False)
            End Try
        End Sub


        '---------------------------------------------------------------------------------------
        ' Procedure : MontaComboMunicRENAVAM
        ' DateTime  : 16/09/2008
        ' Purpose   : Popula municípios no combo passado com o código do RENAVAM
        '---------------------------------------------------------------------------------------
        '
        Public Shared Sub MontaComboMunicRENAVAM(ByRef Combo As Object, _
                               Optional ByVal sUF As String = "RS", _
                               Optional ByVal bAdicionarCodigoZERO As Boolean = True)

            ' Builds the combo from the Munic_RENAVAM table instead of MUNICIPIO, so the code
            ' column carries CodigoRenavam. Every municipality of the UF in that table is listed,
            ' with no COD_RENAVAM > 0 filter.
            Try

                FunGen.LigaAmpulieta("Montando lista de municípios RENAVAM", False)
                Dim sColDelim As String = ""
                ' Only a prCombo has a column delimiter. For other controls sColDelim stays empty
                ' and the items are plain names with no code column.
                If TypeOf (Combo) Is prCombo Then sColDelim = DirectCast(Combo, prCombo).ColDelim
                ' Clearing first means repeated calls replace the entries rather than append to
                ' them.
                Combo.Clear()
                ' With a prCombo the blank entry is a space, the delimiter and 0, so selecting it
                ' gives code 0. For other controls the blank entry is a single space.
                If bAdicionarCodigoZERO Then Combo.AddItem(" " & IIf(sColDelim = "", "", sColDelim & "0"))

                ' Popula o Combo
                Dim oLista As List(Of NorteNix.Util.Enderecos.ED.MunicipioED) = _
                    ListaMunicRENAVAM(-1, "", sUF)    ' fornece os temos visuais

                For Each mun As NorteNix.Util.Enderecos.ED.MunicipioED In oLista
                    ' Unlike MontaComboMunicCep, this method does not set ValueCol, so the prCombo
                    ' keeps whatever value column it already had.
                    Combo.AddItem(mun.NomeMunicipio & IIf(sColDelim = "", "", sColDelim & mun.CodigoRenavam))
                Next

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                FunGen.DesligaAmpulieta(False)
            End Try
        End Sub

        ''' <summary>
        ''' Fills a combo with every row of PAISES ordered by name. A prCombo gets delimited rows;
        ''' any other control is bound to a PaisED list. The recordset is closed in Finally on every
        ''' path.
        ''' </summary>
        Public Shared Sub MontaComboPaises(ByRef objCombo As Object, Optional ByVal bAdicionarCodigoZERO As Boolean = True)

            Dim rs As PRRecordSet = Nothing
            Try

                FunGen.LigaAmpulieta("Montando lista de países", False)
                objCombo.Clear()

                ' The list and its blank PaisED are built in both modes, but the list is only
                ' bound when the control is not a prCombo.
                Dim lista As List(Of PaisED) = New List(Of PaisED)
                If bAdicionarCodigoZERO Then
                    lista.Add(New PaisED)
                End If

                Dim sSQL As String = "SELECT NOME_PAIS, COD_PAIS " & _
                                     " FROM PAISES " & _
                                     " ORDER BY NOME_PAIS"
                ' The arguments after the SQL are the same in every read-only query of this class.
                ' AtualizaTabLogradouro is the one caller that passes a different first value,
                ' before it adds or edits rows.
                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                ' Tratamento especial para o PRCombo (alternativa para popular com ItemData)
                Dim oCombo As prCombo = Nothing
                If TypeOf objCombo Is prCombo Then
                    oCombo = objCombo
                    If bAdicionarCodigoZERO Then oCombo.AddItem(" " & oCombo.ColDelim & "0", -1)
                End If

                ' When the table is empty, the RecordCount test skips the loop, leaving only the
                ' optional blank entry.
                If rs.RecordCount > 0 Then
                    Do While Not rs.EOF
                        Dim regPais As PaisED = New PaisED
                        regPais.CodigoPais = rs.Fields("COD_PAIS").Value
                        regPais.NomePais = rs.Fields("NOME_PAIS").Value
                        ' oCombo is Nothing exactly when the control is not a prCombo, so this
                        ' test picks the same mode as the earlier TypeOf check.
                        If oCombo Is Nothing Then
                            lista.Add(regPais)
                        Else
                            oCombo.AddItem(regPais.NomePais & oCombo.ColDelim & regPais.CodigoPais, -1)
                        End If

                        rs.MoveNext()
                    Loop
                End If

                If oCombo Is Nothing Then
                    ' Deve ser assim a alternativa por causa do ItemData
                    objCombo.DataSource = lista
                    objCombo.DisplayMember = "NomePais"
                    objCombo.ValueMember = "CodigoPais"
                Else
                    ' Column 1 holds COD_PAIS, so the country code becomes the selected value.
                    oCombo.ValueCol = 1
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
                FunGen.DesligaAmpulieta(False)
            End Try
        End Sub

#End Region

#Region "OBTÉM OU CONSULTA"

        '---------------------------------------------------------------------------------
        ' Procedure : ListaMunicCep
        ' DateTime  : 08/07/2010
        ' Purpose   : Fornece Lista de Municípios
        '---------------------------------------------------------------------------------
        '
        Public Shared Function ListaMunicCep(Optional ByVal sFiltroNome As String = "", _
                           Optional ByVal sFiltroUF As String = "RS", _
                           Optional ByVal bAdicionarCodigoZERO As Boolean = False, _
                           Optional ByVal bSomenteRENAVAMmaiorZERO As Boolean = False _
                           ) As List(Of MunicipioED)

            ' Returns the municipalities of one UF from MUNICIPIO, ordered by name and optionally
            ' led by a blank MunicipioED. Filters are appended to the WHERE clause in turn. For
            ' example, sFiltroUF 'RS' with both flags True and sFiltroNome 'PORTO%' gives UF_MUNIC
            ' = 'RS' and COD_RENAVAM > 0 and NOME_MUNICIPIO like 'PORTO%' order by NOME_MUNICIPIO.
            Dim rs As PRRecordSet = Nothing
            Dim sSQL As String = ""
            Try
                Dim oLista As List(Of NorteNix.Util.Enderecos.ED.MunicipioED) = _
                    New List(Of NorteNix.Util.Enderecos.ED.MunicipioED)

                If bAdicionarCodigoZERO Then
                    oLista.Add(New NorteNix.Util.Enderecos.ED.MunicipioED)
                End If

                ' Single quotes in the filter are doubled, so a name such as D'OESTE stays one SQL
                ' literal. Every text filter written into SQL in this class is escaped the same
                ' way.
                sSQL = "Select NOME_MUNICIPIO, COD_MUNIC, COD_RENAVAM " & _
                       " from MUNICIPIO " & _
                       " where UF_MUNIC = '" & Replace(sFiltroUF, "'", "''") & "' "

                If bSomenteRENAVAMmaiorZERO Then
                    sSQL = sSQL & " and COD_RENAVAM > 0 "

                End If

                ' The name filter is used as given, so any LIKE wildcards must come from the
                ' caller. Without a wildcard the match is exact.
                If sFiltroNome <> "" Then
                    sSQL = sSQL & _
                           " and NOME_MUNICIPIO like '" & Replace(sFiltroNome, "'", "''") & "'"
                End If

                sSQL = sSQL & " order by NOME_MUNICIPIO"
                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)
                ' No RecordCount check is needed here, because EOF is already True on an empty
                ' result.
                Do While Not rs.EOF
                    Dim mun As NorteNix.Util.Enderecos.ED.MunicipioED = _
                         New NorteNix.Util.Enderecos.ED.MunicipioED
                    mun.CodigoMunicipio = rs.Fields("COD_MUNIC").Value
                    mun.NomeMunicipio = rs.Fields("NOME_MUNICIPIO").Value
                    mun.CodigoRenavam = rs.Fields("COD_RENAVAM").Value
                    oLista.Add(mun)

                    rs.MoveNext()
                Loop
                ' When the blank entry is added, it sits at index 0, ahead of the rows ordered by
                ' name.
                Return oLista

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
        End Function


        ''' <summary>
        ''' Looks up one municipality by COD_MUNIC and never returns Nothing. The recordset is
        ''' opened only for positive codes. For a code of zero or less, or an unknown code, the
        ''' MunicipioED comes back with its fields as its constructor left them.
        ''' </summary>
        Public Shared Function ConsultaMunicipioCEP(ByVal iCodMunic As Integer) As MunicipioED
            Dim rs As PRRecordSet = Nothing
            Dim sSQL As String = ""

            Try
                Dim mun As NorteNix.Util.Enderecos.ED.MunicipioED = _
                        New NorteNix.Util.Enderecos.ED.MunicipioED

                If iCodMunic > 0 Then

                    sSQL = "Select Nome_Municipio, Uf_Munic, COD_RENAVAM " & _
                           " from Municipio " & _
                           "where COD_MUNIC = " & iCodMunic

                    rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)
                    ' Only the first matching row is read. CodigoMunicipio is copied from the
                    ' argument, not from the row.
                    If rs.RecordCount > 0 Then
                        mun.CodigoMunicipio = iCodMunic
                        mun.NomeMunicipio = Trim(rs.Fields("Nome_Municipio").Value)
                        mun.UF = Trim(rs.Fields("Uf_Munic").Value)
                        mun.CodigoRenavam = rs.Fields("COD_RENAVAM").Value
                    End If
                End If

                Return mun


            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : ListaMunicRENAVAM
        ' DateTime  : 26/08/2008
        ' Purpose   : Lista Municípios com código RENAVAM
        '---------------------------------------------------------------------------------
        '
        Public Shared Function ListaMunicRENAVAM(Optional ByVal vCod As Integer = -1, _
                                                 Optional ByVal vNomeMunic As String = "", _
                                                 Optional ByVal vUF As String = "") As List(Of MunicipioED)

            ' Lists rows of Munic_RENAVAM ordered by Descricao. A positive vCod filters by code
            ' alone and ignores name and UF. Otherwise the name and UF filters are joined with AND
            ' when both are given, and with neither the whole table is returned.
            Dim rs As PRRecordSet = Nothing
            Try
                Dim oLista As List(Of MunicipioED) = New List(Of MunicipioED)
                Dim sWhere As String = ""
                If vCod > 0 Then
                    sWhere = " Codigo = " & vCod
                Else

                    If vNomeMunic <> "" Then
                        ' The name is wrapped in * wildcards, so it matches anywhere in Descricao.
                        ' For example, vNomeMunic 'PORTO' with vUF 'RS' gives Descricao LIKE
                        ' '*PORTO*' AND UF = 'RS'.
                        sWhere = " Descricao LIKE '*" & Replace(vNomeMunic, "'", "''") & "*'"
                    End If
                    If vUF <> "" Then
                        If sWhere <> "" Then sWhere = sWhere & " AND "
                        sWhere = sWhere & " UF = '" & Replace(vUF, "'", "''") & "'"
                    End If
                End If

                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet("select UF, Codigo, Descricao " & _
                    " FROM Munic_RENAVAM " & _
                    IIf(sWhere <> "", " WHERE " & sWhere, "") & _
                    " ORDER BY Descricao", 4, 128, 3)

                If rs.RecordCount > 0 Then
                    rs.MoveFirst()
                    Do While Not rs.EOF
                        Dim mun As NorteNix.Util.Enderecos.ED.MunicipioED = _
                            New NorteNix.Util.Enderecos.ED.MunicipioED
                        ' Only CodigoRenavam, name and UF are filled. CodigoMunicipio is not
                        ' selected and stays at its default.
                        mun.CodigoRenavam = rs.Fields("CODIGO").Value
                        mun.NomeMunicipio = rs.Fields("DESCRICAO").Value
                        mun.UF = rs.Fields("UF").Value
                        oLista.Add(mun)

                        rs.MoveNext()
                    Loop
                End If

                Return oLista


            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then
                    rs.CloseRSet()
                    rs = Nothing
                End If
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : ConsultaMunicipioRENAVAM
        ' DateTime  : 04/11/2008
        ' Purpose   : Consulta Municípios RENAVAM
        '---------------------------------------------------------------------------------
        '
        Public Shared Function ConsultaMunicipioRENAVAM(ByVal iCodMunicRenavam As Integer) As MunicipioED

            ' Reverse of ConsultaMunicipioCEP: finds the MUNICIPIO row whose COD_RENAVAM equals
            ' the argument and fills name, UF and COD_MUNIC from the first match. For codes of
            ' zero or less, or when nothing matches, it returns an unfilled MunicipioED.
            Dim rs As PRRecordSet = Nothing
            Dim sSQL As String = ""

            Try
                Dim mun As NorteNix.Util.Enderecos.ED.MunicipioED = _
                        New NorteNix.Util.Enderecos.ED.MunicipioED

                If iCodMunicRenavam > 0 Then

                    sSQL = "Select Nome_Municipio, Uf_Munic , COD_MUNIC " & _
                           " from Municipio " & _
                           "where COD_RENAVAM = " & iCodMunicRenavam

                    rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)
                    If rs.RecordCount > 0 Then
                        mun.CodigoRenavam = iCodMunicRenavam
                        mun.NomeMunicipio = Trim(rs.Fields("Nome_Municipio").Value)
                        mun.UF = Trim(rs.Fields("Uf_Munic").Value)
                        mun.CodigoMunicipio = rs.Fields("COD_MUNIC").Value
                    End If
                End If

                Return mun


            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : PesqEnderecoPorCep
        ' Purpose   : Pesquisar o endereço correspondente ao CEP
        '---------------------------------------------------------------------------------
        '
        Public Shared Function PesqEnderecoPorCep(ByVal vCEP As Integer) As LogradouroED
            ' Finds the first Logradouro row with the given CEP, joined to Municipio for the name
            ' and UF, and returns Nothing when no row matches. The query has no ORDER BY, so when
            ' several streets share a CEP, the database row order decides which one is returned.
            Dim rs As PRRecordSet = Nothing
            Dim oEndE As LogradouroED
            oEndE = Nothing
            Try
                Dim sSQL As String = _
                    " SELECT Logradouro.Cod_Logr, Logradouro.Nome_Rua, Logradouro.Tipo_Rua, " & _
                    "        Logradouro.Nome_Bairro, Logradouro.Cod_Munic, Logradouro.LogrProcergs, " & _
                    "         Municipio.Nome_Municipio, Municipio.UF_Munic " & _
                    " FROM   Logradouro, Municipio " & _
                    " WHERE  Logradouro.CEP = " & vCEP & _
                    " AND    Logradouro.Cod_Munic = Municipio.Cod_Munic "

                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                If rs.RecordCount > 0 Then
                    rs.MoveFirst()
                    oEndE = New LogradouroED
                    oEndE.Municipio.CodigoMunicipio = rs.Fields("Cod_Munic").Value
                    oEndE.Municipio.NomeMunicipio = rs.Fields("Nome_Municipio").Value
                    oEndE.Municipio.UF = rs.Fields("UF_Munic").Value
                    oEndE.CodigoLogradouroCorreio = rs.Fields("LogrProcergs").Value
                    oEndE.CodigoLogradouro = rs.Fields("Cod_Logr").Value
                    oEndE.NomeLogradouro = rs.Fields("Nome_Rua").Value
                    ' Concatenating with an empty string turns a null field into empty text before
                    ' Trim. A missing type or neighbourhood therefore becomes an empty string
                    ' instead of raising an error.
                    oEndE.TipoLogradouro = Trim((rs.Fields("Tipo_Rua").Value & ""))
                    oEndE.Bairro = Trim((rs.Fields("Nome_Bairro").Value & ""))
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
            Return oEndE
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : ConsultaLogradouro
        ' Purpose   : Consulta tabela Logradouro. Nome_Bairro pode vir em branco.
        '             Se não encontra nada no Cliente, faz uma busca no Host.
        '---------------------------------------------------------------------------------
        '
        Public Shared Function ConsultaLogradouro(ByVal dCodMunic As Integer, ByVal dCodLogra As Integer, Optional ByVal IncluirTipoLogradNaDescr As Boolean = True) As LogradouroED
            ' Looks up a street by municipality and street code in the local Logradouro table.
            ' When the street is absent, it fetches it with LocalizarLogradouroHost and stores it
            ' through AtualizaTabLogradouro, so the next call with the same codes is answered
            ' locally. Returns Nothing when both codes are zero, when the street code is 99999, or
            ' when neither source has the street.
            Dim rs As PRRecordSet = Nothing
            Dim oEndE As LogradouroED
            oEndE = Nothing
            Try
                ' Both arguments are Integers, so the Trim and Val round trip only compares them
                ' with zero and with 99999. A municipality code of zero on its own does not stop
                ' the lookup.
                If (Val(Trim(dCodMunic)) = 0 And Val(Trim(dCodLogra)) = 0) Or Val(Trim(dCodLogra)) = 99999 Then
                    Return Nothing
                End If

                Dim sSQL As String = "select * from logradouro "
                ' Str puts a leading space before non-negative numbers, which the SQL ignores;
                ' code 5 is written as ( 5).
                sSQL = sSQL & " where ((cod_munic = " & Str(dCodMunic) & ") "
                sSQL = sSQL & " and (cod_logr = " & Str(dCodLogra) & "))"

                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                If rs.RecordCount = 0 Then
                    ' The recordset is closed and cleared here, before the remote lookup and the
                    ' write that reopens the table. Because rs is now Nothing, the Finally block
                    ' does not close it a second time.
                    rs.CloseRSet()
                    rs = Nothing

                    ' Se o Logradouro não existe: buscar na tab. LOGRADOU do Host
                    oEndE = LocalizarLogradouroHost(dCodMunic, dCodLogra)
                    If oEndE IsNot Nothing Then
                        ' Gravar o logradouro localizado no Host na tabela LOGRADOURO deste Banco Passivo.
                        If Not AtualizaTabLogradouro(oEndE) Then
                            Throw New Exception("Não foi possível atualizar um logradouro no Banco de Dados '" & FunEnd.getTrataBD.AbrePRBanco.Name & "'")
                        End If

                    End If
                Else
                    ' From a local row, only name, type, neighbourhood, CodigoLogradouroCorreio
                    ' and CEP are filled. The municipality and street codes are not copied into
                    ' the result.
                    oEndE = New LogradouroED
                    oEndE.NomeLogradouro = Trim((rs.Fields("Nome_Rua").Value & ""))
                    oEndE.TipoLogradouro = Trim((rs.Fields("Tipo_Rua").Value & ""))
                    oEndE.Bairro = Trim((rs.Fields("Nome_Bairro").Value & ""))
                    oEndE.CodigoLogradouroCorreio = Val(Trim((rs.Fields("LogrProcergs").Value & "")))
                    oEndE.CEP = Val(Trim((rs.Fields("CEP").Value & "")))
                End If

                ' With the flag set, the type is prefixed to the name: type 'AV' and name 'BRASIL'
                ' give 'AV BRASIL', and an empty type leaves the name unchanged. MontaEndereco
                ' passes False to keep the type and name apart.
                If IncluirTipoLogradNaDescr AndAlso oEndE IsNot Nothing Then
                    ' Incluir o Tipo de Logradouro na descrição do mesmo.
                    oEndE.NomeLogradouro = IIf(oEndE.TipoLogradouro <> "", oEndE.TipoLogradouro & " ", "") & oEndE.NomeLogradouro
                End If

                Return oEndE

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : DescrPais
        ' Purpose   : Procura pelo código o nome do país
        '---------------------------------------------------------------------------------
        Public Shared Function DescrPais(ByVal vCodPais As Integer) As String
            ' Returns the trimmed country name for a code, or an empty string when no row matches.
            ' The function name serves as the return variable, so that empty default is set before
            ' the query runs.
            Dim rs As PRRecordSet = Nothing
            DescrPais = ""
            Try
                Dim sSQL As String = "select Nome_Pais from paises where COD_PAIS = " & Str(vCodPais)
                rs = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)
                If rs.RecordCount > 0 Then
                    DescrPais = Trim(rs.Fields("Nome_Pais").Value)
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : CodigoLogradouro
        ' Purpose   : Informando o nome do logradouro devolve o código
        '---------------------------------------------------------------------------------
        Public Shared Function CodigoLogradouro(ByVal dCodMunic As Integer, ByVal sNomeLogradouro As String) As Integer
            ' Finds a street code by exact name within a municipality and returns 0 when nothing
            ' matches. The name is trimmed and upper-cased before the comparison, so ' rua x '
            ' searches for 'RUA X'. The name must not be Nothing, since Trim is called on it.
            Dim rs As PRRecordSet = Nothing
            Try
                Dim sSQL As String = "Select COD_LOGR from Logradouro where COD_MUNIC = " & dCodMunic & _
                  " and NOME_RUA ='" & sNomeLogradouro.Trim.ToUpper.Replace("'", "''") & "'"

                rs = getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                If rs.RecordCount > 0 Then
                    ' When several streets of the municipality share the name, the first matching
                    ' row wins.
                    Return rs.Fields("COD_LOGR").Value
                Else
                    Return 0
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then
                    rs.CloseRSet()
                    rs = Nothing
                End If
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : LocalizarLogradouroHost
        ' Purpose   : Consulta o logradouro no cadastro do Host.
        '---------------------------------------------------------------------------------
        Private Shared Function LocalizarLogradouroHost(ByVal vCodMunic As Integer, ByVal vCodLogra As Integer) As LogradouroED

            ' Fetches one street from outside the local database in two steps. It calls the remote
            ' 'consultaSimples' method first and, if that call reports failure, sends the CTSgcLog
            ' host transaction. Both paths fill a LAO.LogradouroED, which is converted to the
            ' local LogradouroED at the end. Returns Nothing when neither path finds the street.
            Dim oEndE As LogradouroED = Nothing

            Try
                Dim bEncontrei As Boolean = False

                ' The same object carries the search keys to the remote method. On the host path
                ' it also collects the output fields.
                Dim oLograRN As LAO.LogradouroED = New LAO.LogradouroED
                oLograRN.codMunic = vCodMunic
                oLograRN.codLogr = vCodLogra
                Dim oObj As NorteNix.Servidor.Peso.PesoObj = New NorteNix.Servidor.Peso.PesoObj("SOLDAREN", "com.procergs.soldaren.logradouro.LogradouroRN", System.Reflection.Assembly.GetExecutingAssembly())
                If oObj.Metodo(Nothing, "consultaSimples", oLograRN) Then

                    ' On success, the remote result replaces the search object entirely.
                    oLograRN = oObj.Resultado
                    bEncontrei = True

                Else

                    Dim oH As New NorteNix.Util.Enderecos.Transacoes.CTSgcLog

                    ' o municipio do Host e o do Cliente possuem o mesmo código
                    oH.Cout.Item("E01_COD_MUNICIPIO").Valor = vCodMunic
                    oH.Cout.Item("E01_COD_LOGRADOURO").Valor = vCodLogra

                    ' A True return from EnviaTransacaoH90 counts as a found street. The S01
                    ' output fields are then copied one by one, trimmed, except the postal code,
                    ' which is taken untrimmed.
                    If FunServ.EnviaTransacaoH90(Nothing, New NorteNix.VBant.TransacaoCobolVB6(oH), False) = True Then
                        bEncontrei = True

                        oLograRN.tipoRua = oH.Cin.Item("S01_TIPO_RUA").ValTrim
                        oLograRN.nomeRua = oH.Cin.Item("S01_NOME_RUA").ValTrim
                        oLograRN.bairro = oH.Cin.Item("S01_NOME_BAIRRO").ValTrim
                        oLograRN.codMunic = oH.Cin.Item("S01_COD_MUNICIPIO").ValTrim
                        oLograRN.codLogr = oH.Cin.Item("S01_COD_LOGRADOURO").ValTrim
                        oLograRN.prcLogr = oH.Cin.Item("S01_PRC_LOGR").ValTrim
                        oLograRN.indTrecho = oH.Cin.Item("S01_IND_TRECHO").ValTrim
                        oLograRN.cepEbct = oH.Cin.Item("S01_CEP_EBCT").Valor
                        oLograRN.inativo = oH.Cin.Item("S01_INATIVO").ValTrim

                    End If

                End If

                ' The not-found case returns Nothing rather than an empty street object.
                If bEncontrei Then
                    oEndE = New LogradouroED(oLograRN)
                End If

                Return oEndE

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : TabLogradouroComIndInativo
        ' Purpose   : Testar se a tabela LOGRADOURO contem o indicador de registro inativo
        '---------------------------------------------------------------------------------
        '
        Private Shared Function TabLogradouroComIndInativo() As Boolean
            ' Tests whether Logradouro has an Inativo column by running a one-row query on it.
            ' Success means the column exists; any exception, not only a missing column, gives
            ' False. The answer is not cached, so the probe runs again on every call of
            ' AtualizaTabLogradouro and ListaLogradourosMicro.
            Dim rs As PRRecordSet = Nothing
            Try
                Dim sSQL As String = "SELECT Top 1 Inativo " & _
                  " FROM  Logradouro ;"

                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                Return True

            Catch ex As Exception
                Return False
            Finally
                If rs IsNot Nothing Then
                    rs.CloseRSet()
                    rs = Nothing
                End If
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : AtualizaTabLogradouro
        ' Purpose   : Atualizar a tabela Logradouro do PassivoPROCERGS
        '             Campo Logradouro.Inativo será atualizado se existir nessa tabela
        '---------------------------------------------------------------------------------
        '
        Friend Shared Function AtualizaTabLogradouro(ByVal logradouro As LogradouroED) As Boolean
            ' Inserts or updates the Logradouro row keyed by municipality and street code, using
            ' the fields of the given street. Returns True or throws. Inativo is written only when
            ' that column exists.
            Dim rs As PRRecordSet = Nothing

            Try
                ' Campo Logradouro.Inativo será atualizado se existir nessa tabela
                Dim bIndTabLogradouros As Boolean = TabLogradouroComIndInativo()

                Dim sSQL As String = "SELECT TIPO_RUA, NOME_RUA, NOME_BAIRRO, COD_MUNIC, " & _
                       "       COD_LOGR, LogrProcergs, IndTrecho, CEP " & _
                       IIf(bIndTabLogradouros, ", Inativo ", "") & _
                       " FROM  Logradouro " & _
                       " WHERE Cod_Munic = " & Str(logradouro.Municipio.CodigoMunicipio) & _
                       " AND   Cod_Logr  = " & Str(logradouro.CodigoLogradouro) & ";"

                ' Unlike the read-only queries, this recordset is opened with 2 as its first
                ' argument. The code then calls AddNew or Edit on it, and Update at the end.
                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 2, 128, 3)

                ' If no row exists, the street is added as a new row. An existing row is edited in
                ' place, so repeated calls with the same codes do not add a second row.
                If rs.RecordCount = 0 Then
                    rs.AddNew()
                Else
                    rs.Edit()
                End If

                rs.Fields("TIPO_RUA").Value = logradouro.TipoLogradouro
                rs.Fields("NOME_RUA").Value = logradouro.NomeLogradouro
                ' An empty neighbourhood is stored as a single space. The readers in this class
                ' trim it back to an empty string.
                rs.Fields("NOME_BAIRRO").Value = IIf(logradouro.Bairro = "", " ", logradouro.Bairro)
                rs.Fields("COD_MUNIC").Value = logradouro.Municipio.CodigoMunicipio
                rs.Fields("COD_LOGR").Value = logradouro.CodigoLogradouro
                rs.Fields("LogrProcergs").Value = logradouro.CodigoLogradouroCorreio
                rs.Fields("IndTrecho").Value = logradouro.Trecho
                rs.Fields("CEP").Value = logradouro.CEP
                If bIndTabLogradouros Then
                    rs.Fields("Inativo").Value = logradouro.Inativo
                End If
                rs.Update()

                Return True

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then
                    rs.CloseRSet()
                    rs = Nothing
                End If
            End Try
        End Function

#End Region

#Region " RETORNA INDICES DO PASSIVO - PROCERGS "

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        'Retorna indices do PASSIVO da PROCERGS (Correios)
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        '---------------------------------------------------------------------------------
        ' Procedure : PesqCodMunic
        ' Purpose   : Encontra o cod_munic para um nome municipio no Passivo PROCERGS
        '---------------------------------------------------------------------------------
        '
        Friend Shared Function PesqCodMunic(ByVal vDescrMunicCEP As String, ByVal sUF As String) As Integer
            ' Returns COD_MUNIC for an exact municipality name, optionally limited to a UF, or 0
            ' when no row matches. PesquisaCepDne uses it to map DNE locality names to local
            ' codes, which only succeeds when the spelling matches MUNICIPIO exactly.
            Dim rs As PRRecordSet = Nothing
            PesqCodMunic = 0
            Try
                Dim sSQL As String = "Select COD_MUNIC from MUNICIPIO "
                sSQL = sSQL & " where NOME_MUNICIPIO = '" & Replace(vDescrMunicCEP, "'", "''") & "'"
                If sUF <> "" Then sSQL = sSQL & " AND UF_MUNIC = '" & Replace(sUF, "'", "''") & "'"

                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                If rs.RecordCount > 0 Then
                    Return rs.Fields("COD_MUNIC").Value
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then
                    rs.CloseRSet()
                    rs = Nothing
                End If
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : PesqCodLograd
        ' Purpose   : Informando a descrição de Logradouro, Busca o código dele
        '---------------------------------------------------------------------------------
        '
        Friend Shared Function PesqCodLograd(ByVal vDescrLograd As String, ByVal vCodMunicCEP As Integer) As Integer
            ' Returns the code of a street by exact name within a municipality, or 0. Unlike
            ' CodigoLogradouro, it neither trims nor upper-cases the name, so the caller must pass
            ' it as stored.
            Dim rs As PRRecordSet = Nothing
            PesqCodLograd = 0
            Try
                Dim sSQL As String = "Select COD_LOGR from Logradouro "
                sSQL = sSQL & " where COD_MUNIC = " & vCodMunicCEP
                sSQL = sSQL & " AND NOME_RUA = '" & Replace(vDescrLograd, "'", "''") & "'"
                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                If rs.RecordCount > 0 Then
                    Return rs.Fields("COD_LOGR").Value
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure: MontaEndereco
        ' Purpose  : Adaptador para montar um endereço formatado
        ' Parametros: 
        '        Munic - Código ou Nome do Município. 
        '        Lograd - código ou Nome do Logradouro
        '        Nro - Número do Endereço
        '        Compl - complemento 
        '        CEP - Cód. CEP para o logradouro
        '        Estado - Sigla UF do Estado para municipio dado por código
        '        TipoLograd - para logradouro dado por Nome
        '        Bairro - para logradouro dado por Nome
        ' DateTime : 07/04/2009
        '---------------------------------------------------------------------------------
        '
        Public Shared Function MontaEndereco(ByVal Munic, ByVal Lograd, ByVal Nro, ByVal Compl, ByVal CEP, Optional ByVal Uf = Nothing, Optional ByVal TipoLograd = Nothing, Optional ByVal Bairro = Nothing, Optional ByVal Pais = Nothing) As EnderecoFormatado
            ' Transfere o retorno de Consulta para a estrutura a ser tratada abaixo

            Dim endDNE As EnderecoED = New EnderecoED

            ' Por hora, o Transformador (no host) nao controla Pais
            ' Se pais estiver preenchido, coloca ele

            Dim oLogradouro As LogradouroED

            ' Builds an EnderecoFormatado either from codes that are looked up or from free text
            ' copied as given; number, complement and country are set on both paths. A numeric
            ' Pais, whether a number or numeric text, is taken as a code and resolved with
            ' DescrPais. Any other non-Nothing value is stored as the country name with no code.
            If Not Pais Is Nothing Then
                If IsNumeric(Pais) Then
                    endDNE.Pais.CodigoPais = Val(Pais)
                    endDNE.Pais.NomePais = FunEnd.DescrPais(Pais)
                Else
                    endDNE.Pais.NomePais = Pais
                End If
            End If

            ' A numeric Munic, such as 5 or '5', means municipality and street are codes to be
            ' looked up. Lograd must then be numeric too, or an exception is raised.
            If IsNumeric(Munic) Then
                ' Localizou o municipio.
                If Not IsNumeric(Lograd) Then Throw New Exception("Código do Logradouro deve ser informado")

                oLogradouro = FunEnd.ConsultaLogradouro(Munic, Lograd, False)    ' NÃO incluir o nome no retorno.

                ' If the street is not found, endDNE keeps its default Logradouro, and the next
                ' step still fills the municipality on it.
                If oLogradouro IsNot Nothing Then endDNE.Logradouro = oLogradouro
                ' The municipality is set after the street is taken over, replacing any Municipio
                ' the looked-up street carried.
                endDNE.Logradouro.Municipio = FunEnd.ConsultaMunicipioCEP(Munic)

                ' Entrega o CEP informado se estiver preenchido
                If Val(CEP) <> 0 Then
                    ' A non-zero CEP argument overrides the postal code stored with the street.
                    ' Passing 0 or empty text keeps the stored one.
                    endDNE.Logradouro.CEP = CEP
                End If
            Else
                ' Não localiza. Preenche com os dados enviados.
                endDNE.Logradouro.Municipio.NomeMunicipio = Munic
                ' On the free-text path, Munic, Uf and Lograd are taken verbatim, and CEP is
                ' copied even when it is empty or zero.
                endDNE.Logradouro.Municipio.UF = Uf
                endDNE.Logradouro.NomeLogradouro = Lograd
                endDNE.Logradouro.CEP = CEP

                ' Type and neighbourhood are overwritten only when supplied, so omitted optional
                ' arguments keep whatever the new EnderecoED started with.
                If Not TipoLograd Is Nothing Then
                    endDNE.Logradouro.TipoLogradouro = TipoLograd
                End If
                If Not Bairro Is Nothing Then
                    endDNE.Logradouro.Bairro = Bairro
                End If
            End If

            endDNE.Nro = Nro
            endDNE.Complemento = Compl

            ' The result only wraps the filled EnderecoED; no text is assembled here.
            Dim endRetorno As New EnderecoFormatado
            endRetorno.Endereco = endDNE

            Return endRetorno

        End Function


        '---------------------------------------------------------------------------------
        ' Procedure : PesqCepCorreio
        ' Purpose   : Obtém o cep do logradouro commumeros ímpar ou par
        ' Parâmetros: CodLogrCorreio - codigo disponibilizado pelos correios
        '---------------------------------------------------------------------------------
        '
        Public Shared Function PesqCepCorreio(ByVal CodLogrCorreio, ByVal Nro) As Integer
            ' Picks the postal code of the TabCEPS range that holds house number Nro for the given
            ' street code. Rows with an empty Lado apply to both sides, 'P' rows to even numbers
            ' and 'I' rows to odd numbers. The first row that fits wins, and 0 is returned when
            ' none does.
            Dim CEP = 0
            Dim rs As PRRecordSet = Nothing
            Try
                Dim LadoPar As Boolean   ' se True usara a linha da tabela cuja coluna "LADO" = "P"

                ' Parity decides the side. Nro 124 gives LadoPar True and accepts 'P' or empty
                ' rows; Nro 15 accepts 'I' or empty rows.
                If Nro Mod 2 = 0 Then
                    LadoPar = True
                Else
                    LadoPar = False
                End If

                ' Nro and the street code are late bound and written into the SQL unquoted, so
                ' both must be numeric for the range test to be valid SQL.
                Dim sSQL As String = "SELECT * FROM TabCEPS " & _
                 " WHERE CodCorreio  = " & CodLogrCorreio & _
                 " AND   NroInicial <= " & Nro & _
                 " AND   NroFinal   >= " & Nro

                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)
                Do While rs.EOF = False
                    ' The empty-side test comes first. A row valid for both sides is taken as soon
                    ' as it is reached, even when a side-specific row for the same number would
                    ' follow.
                    If Trim(rs.Fields("Lado").Value & "") = "" Then
                        ' mesmo cep para ambos os lados
                        CEP = rs.Fields("CEP").Value
                        Exit Do
                    ElseIf rs.Fields("Lado").Value = "P" And LadoPar = True Then
                        ' logradouro com numero par
                        CEP = rs.Fields("CEP").Value
                        Exit Do
                    ElseIf rs.Fields("Lado").Value = "I" And LadoPar = False Then
                        ' logradouro com numero ímpar
                        CEP = rs.Fields("CEP").Value
                        Exit Do
                    Else
                        rs.MoveNext()
                    End If
                Loop

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
            Return CEP
        End Function


        '---------------------------------------------------------------------------------
        ' Procedure : FormataCep
        ' Purpose   : Gera uma string de CEP para a forma xxxxx-xxx
        ' Parâmetros: CEP string com os endereços
        '---------------------------------------------------------------------------------
        '
        Friend Shared Function FormataCep(ByVal cep As String) As String
            'p/ validar qdo o cep vem no 00000-000
            cep = IIf(InStr(cep, "-") <> 0, Left(cep, 5) & FunGen.strRight(cep, 3), Trim(cep))

            ' tratamento para cep com menos de 8 dígitos
            If Len(cep) < 8 And Len(cep) >= 1 Then
                ' Input containing a hyphen is first rebuilt from its first five characters plus
                ' FunGen.strRight of three; other input is only trimmed. Text of one to seven
                ' characters is then padded on the right with zeros: '9001' has length 4, so 9001
                ' * 10^4 = 90010000, which is stored back as the text '90010000'.
                cep = CInt(cep) * 10 ^ (8 - Len(cep))
            End If

            ' The custom format prints the digits with a literal hyphen before the last three, so
            ' 90010000 becomes '90010-000'. Fewer than eight digits get leading zeros, so 1000000
            ' becomes '01000-000'.
            Return CInt(cep).ToString("00000\-000")
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : CepValido
        ' Purpose   : Validar um número de CEP
        ' Parametros: 
        '           sUF:  sigla da UF para o cep deve ser pesquisado
        '           pCEP: código do Cep (8 algarismos, sem o hífen)
        '           mMsgErro: String com a desc. do erro na validação
        '---------------------------------------------------------------------------------
        '
        Friend Shared Function CepValido(ByVal sUF As String, ByVal pCEP As Integer, Optional ByRef mMsgErro As String = "") As Boolean

            ' Checks a postal code against the ranges of a UF. Each UF maps to a text of one or
            ' two 'start end' pairs of eight digits separated by spaces. An unknown UF fails with
            ' 'UF inválida!' before the number is examined. Only a range test returns True; every
            ' other path ends with False, the default result, and a message in mMsgErro.
            Dim sFaixa As String = ""
            Try
                mMsgErro = ""

                ' UCase makes the UF match case-insensitive, so 'rs' and 'RS' select the same
                ' ranges.
                Select Case UCase(sUF)
                    Case "AC"
                        sFaixa = "69900000 69999999"
                    Case "AL"
                        sFaixa = "57000000 57999999"
                    Case "AM"
                        sFaixa = "69000000 69299999 69400000 69899999"
                    Case "AP"
                        sFaixa = "68900000 68999999"
                    Case "BA"
                        sFaixa = "40000000 48999999"
                    Case "CE"
                        sFaixa = "60000000 63999999"
                    Case "DF"
                        sFaixa = "70000000 72799999 73000000 73699999"
                    Case "ES"
                        sFaixa = "29000000 29999999"
                    Case "GO"
                        sFaixa = "72800000 72999999 73700000 76799999"
                    Case "MA"
                        sFaixa = "65000000 65999999"
                    Case "MG"
                        sFaixa = "30000000 39999999"
                    Case "MS"
                        sFaixa = "79000000 79999999"
                    Case "MT"
                        sFaixa = "78000000 78899999"
                    Case "PA"
                        sFaixa = "66000000 68899999"
                    Case "PB"
                        sFaixa = "58000000 58999999"
                    Case "PE"
                        sFaixa = "50000000 56999999"
                    Case "PI"
                        sFaixa = "64000000 64999999"
                    Case "PR"
                        sFaixa = "80000000 87999999"
                    Case "RJ"
                        sFaixa = "20000000 28999999"
                    Case "RN"
                        sFaixa = "59000000 59999999"
                    Case "RO"
                        sFaixa = "76800000 76999999 78900000 78999999"
                    Case "RR"
                        sFaixa = "69300000 69399999"
                    Case "RS"
                        sFaixa = "90000000 99999999"
                    Case "SC"
                        sFaixa = "88000000 89999999"
                    Case "SE"
                        sFaixa = "49000000 49999999"
                    Case "SP"
                        sFaixa = "01000000 19999999"
                    Case "TO"
                        sFaixa = "77000000 77999999"
                    Case Else
                        mMsgErro = "UF inválida!"
                        Return False
                End Select

                ' efetuar a validação do CEP de acordo com a string formada acima
                If pCEP <= 0 Or pCEP > 99999999 Then
                    mMsgErro = "Informe um Cep válido"
                    Exit Try
                End If

                ' The pairs are read by position: characters 1-8 and 10-17 form the first range,
                ' and 19-26 and 28-35 the second. For a single-range UF the second pair is empty
                ' and Val gives 0 for both bounds; since pCEP is above zero here, that test fails.
                ' Example for AM: 69350000 lies between the two ranges and gets 'Cep não pertence
                ' a UF informada'.
                If pCEP >= Val(Mid(sFaixa, 1, 8)) And pCEP <= Val(Mid(sFaixa, 10, 8)) Then
                    Return True
                ElseIf pCEP >= Val(Mid(sFaixa, 19, 8)) And pCEP <= Val(Mid(sFaixa, 28, 8)) Then
                    Return True
                Else
                    mMsgErro = "Cep não pertence a UF informada"
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Function



        '---------------------------------------------------------------------------------
        ' Procedure : ValidaUF
        ' Purpose   : Valida se é uma UF de acordo com um string mantido para tal
        ' Parâmetros: sUF - string de UF 
        '---------------------------------------------------------------------------------
        '
        Public Shared Function ValidaUF(ByVal sUF As String) As Boolean
            ' Checks a UF code against a fixed pipe-separated list. Wrapping both the list and the
            ' value in pipes forces a whole-entry match: 'RS' is found as '|RS|', while 'R', or an
            ' empty UF giving '||', is not. The list accepts more codes than CepValido knows, so a
            ' UF that passes here can still fail there.
            Dim strUF As String
            Try
                ValidaUF = False
                strUF = "AC|AL|AM|AP|BA|CE|DF|DN|ES|GO|MA|MG|MS|MT|PA|" & _
                       "PB|PE|PI|PR|RD|RJ|RN|RO|RR|RS|SC|SE|SP|TO|EX"

                If InStr(1, "|" & strUF & "|", "|" & UCase(sUF) & "|") > 0 Then ValidaUF = True

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : ListaLogradouros
        ' DateTime  : 24/06/2010
        ' Purpose   : Lista logradouros de acordo com a pesquisa fornecida
        ' Parameters:
        '         tpPesq - Onde será realizada a pesquisa por Nome
        '         oCriterio - Critério de pesquisa (Cod Município, Nome Log. se estadual, etc.)
        '         bContinua - indicador de lista continuada (True, False)
        '         Saída:                       
        '             sErroJavaOuAreaCont
        '               - Código continuação conforme a área estadual,
        '               - Retorna no string o erro quando a consulta py java
        '---------------------------------------------------------------------------------
        Friend Shared Function ListaLogradouros(ByVal tpPesq As NorteNix.Util.Enderecos.TiposPesquisaLogradouro, ByVal oCriterio As NorteNix.Util.Enderecos.LogradouroPesqED, ByVal bContinua As Boolean, ByRef sErroJAVAouAreaCont As String) As List(Of NorteNix.Util.Enderecos.ED.LogradouroED)

            ' Lists streets from one of three sources chosen by tpPesq, and returns an empty list
            ' for any other value. Local queries the local tables. Estadual tries the remote
            ' 'lista' method and falls back to the host transaction. DNE runs a phonetic search on
            ' the DNE service. sErroJAVAouAreaCont is both input and output: on return it holds an
            ' error or notice text, or 'CONT' followed by the remote next-page key.
            Dim oLista As List(Of NorteNix.Util.Enderecos.ED.LogradouroED) = New List(Of NorteNix.Util.Enderecos.ED.LogradouroED)

            ' Local - Nas bases da PROCERGS
            ' Estadual - Na área integrada da DRARIDEX: dados da DBMCEP (servidor Java)
            ' DNE - Não depende de parametrização e nem de convênios. Deve ser gerenciado por APIs sob convênios com Correios

            If tpPesq = TiposPesquisaLogradouro.Local Then

                sErroJAVAouAreaCont = ""
                oLista = ListaLogradourosMicro(oCriterio)

            ElseIf tpPesq = TiposPesquisaLogradouro.Estadual Then

                ' Paging state arrives in sErroJAVAouAreaCont. With bContinua False the text is
                ' cleared. With bContinua True, a value containing 'CONT' loses its first four
                ' characters, so 'CONT1234' becomes '1234'. Any other text, such as an earlier
                ' error message, is dropped.
                If bContinua Then
                    If sErroJAVAouAreaCont <> "" Then
                        If InStr(sErroJAVAouAreaCont, "CONT") = 0 Then
                            ' Primeira passada.
                            sErroJAVAouAreaCont = ""    ' Para não atrapalhar
                        Else
                            sErroJAVAouAreaCont = Mid(sErroJAVAouAreaCont, 5) ' Recupera valor da variável
                        End If
                    End If
                Else
                    sErroJAVAouAreaCont = ""
                End If
                ' An empty NIUouLSN skips the remote method entirely, and this notice text is
                ' returned together with the host result.
                If NorteNix.Servidor.FunServ.getMTM.NIUouLSN = "" Then
                    sErroJAVAouAreaCont = "GIDMTM não conectado diretamente com a PROCERGS"
                    oLista = ListaLogradourosHost(oCriterio, bContinua)
                Else
                    Dim executouOK As Boolean = False

                    ' Continuing with no remote page key, including after an earlier remote error
                    ' was dropped, goes straight to the host transaction.
                    If bContinua And sErroJAVAouAreaCont = "" Then

                        executouOK = True
                    Else

                        Dim oObj As PesoObj = New NorteNix.Servidor.Peso.PesoObj("SOLDAREN", "com.procergs.soldaren.logradouro.LogradouroRN", System.Reflection.Assembly.GetExecutingAssembly())
                        Dim oLogradouroPesq As New LAO.LogradouroPesqED
                        oLogradouroPesq.codMunic = oCriterio.codMunic
                        oLogradouroPesq.codLogr = oCriterio.codLogr
                        oLogradouroPesq.codRenavam = oCriterio.codRenavam
                        oLogradouroPesq.nomeLograd = oCriterio.nomeLograd
                        ' A page key left from the previous call is sent as codLogrCont to request
                        ' the next page.
                        If sErroJAVAouAreaCont <> "" Then
                            oLogradouroPesq.codLogrCont = sErroJAVAouAreaCont
                        End If

                        If oObj.Metodo(Nothing, "lista", oLogradouroPesq) Then

                            oLogradouroPesq = oObj.Resultado

                            If oLogradouroPesq IsNot Nothing Then

                                Dim iArr As System.Collections.ArrayList = oLogradouroPesq.lista

                                For Each oLogradouroED As LAO.LogradouroED In iArr
                                    Dim oLog As New NorteNix.Util.Enderecos.ED.LogradouroED(oLogradouroED)
                                    oLista.Add(oLog)
                                Next

                                ' A positive codLogrCont in the reply means more streets remain,
                                ' and it is handed back as 'CONT' plus the key. bContinua is
                                ' ByVal, so its assignment here only affects this call; the caller
                                ' learns of another page through the string alone.
                                If Val(oLogradouroPesq.codLogrCont) > 0 Then
                                    sErroJAVAouAreaCont = "CONT" & oLogradouroPesq.codLogrCont
                                    bContinua = True
                                Else
                                    sErroJAVAouAreaCont = ""
                                    bContinua = False
                                End If

                            End If

                        Else
                            ' On a remote failure, the failure message is returned and logged, and
                            ' the host transaction still runs. The caller therefore gets the host
                            ' list together with the error text.
                            sErroJAVAouAreaCont = oObj.MsgErro

                            NorteNix.Util.FunGen.GravaLog2("CEndereco.ListaLogradouros", -2, "Consulta Java", sErroJAVAouAreaCont)

                            executouOK = True
                        End If

                    End If

                    If executouOK Then
                        oLista = ListaLogradourosHost(oCriterio, bContinua)
                    End If

                End If

            ElseIf tpPesq = TiposPesquisaLogradouro.DNE Then

                Dim logradouroRN As Procergs.Service.Dne.LogradouroRemoteService = _
                                       New Procergs.Service.Dne.LogradouroRemoteService("DNE_APP_KEY")

                ' The DNE search works on names rather than codes, so the municipality code is
                ' first resolved to a name and UF through ConsultaMunicipioCEP.
                Dim mun As NorteNix.Util.Enderecos.ED.MunicipioED = ConsultaMunicipioCEP(oCriterio.codMunic)

                Dim oLogradouroDne As Procergs.Service.Dne.LogradouroED = New Procergs.Service.Dne.LogradouroED()
                ' The % wildcards used by the other sources are stripped, and all texts are
                ' lower-cased before the phonetic search.
                oLogradouroDne.logradouro = oCriterio.nomeLograd.Replace("%", "").ToLower()
                oLogradouroDne.localidade = mun.NomeMunicipio.ToLower()
                oLogradouroDne.uf = mun.UF.ToLower()

                logradouroRN.setED(oLogradouroDne)

                Dim lista As List(Of Procergs.Service.Dne.LogradouroED) = logradouroRN.consultaFoneticaLogradouro()
                If lista IsNot Nothing Then
                    For Each reg As Procergs.Service.Dne.LogradouroED In lista
                        Dim oLog As New NorteNix.Util.Enderecos.ED.LogradouroED
                        ' A non-empty title is joined to the name with one space: title 'DR' and
                        ' name 'JOAO' give 'DR JOAO', and an empty title leaves the name alone.
                        ' DNE results carry no local codes, so the street, postal-street and
                        ' trecho codes are set to 0, and only the municipality code comes from the
                        ' criterion.
                        oLog.NomeLogradouro = CType(reg.tituloLogradouro.Trim(), String) & IIf(reg.tituloLogradouro.Trim().Equals(""), "", " ") & CType(reg.logradouro, String)
                        oLog.TipoLogradouro = reg.tipoLogradouro
                        oLog.CEP = reg.cep
                        oLog.Bairro = reg.bairro
                        oLog.CodigoLogradouro = 0
                        oLog.CodigoLogradouroCorreio = 0
                        oLog.Trecho = 0
                        oLog.Municipio.CodigoMunicipio = mun.CodigoMunicipio

                        oLista.Add(oLog)
                    Next
                End If

            End If

            Return oLista

        End Function

#End Region

#Region "LISTA - LOGRADOUROS "

        '---------------------------------------------------------------------------------
        ' Procedure : PesquisaCepDne
        ' DateTime  : 12/03/2012
        ' Purpose   : Localizar logradouros no DNE
        '---------------------------------------------------------------------------------
        '
        Public Shared Function PesquisaCepDne(cep As String) As LogradouroED
            ' Looks up one street by postal code on the DNE service. Returns Nothing when the
            ' service gives no result or a blank street name. Texts are upper-cased, and the
            ' municipality code is found by exact name and UF through PesqCodMunic; it is 0 when
            ' the locality has no local match.
            Dim logradouroRN As Procergs.Service.Dne.LogradouroRemoteService = New Procergs.Service.Dne.LogradouroRemoteService("DNE_APP_KEY")

            Dim oLogradouroDne As Procergs.Service.Dne.LogradouroED = New Procergs.Service.Dne.LogradouroED()
            ' The mask characters '.' and '-' are handed to FunGen.TiraMascara before the code is
            ' sent.
            oLogradouroDne.cep = FunGen.TiraMascara(cep, True, ".-")
            logradouroRN.setED(oLogradouroDne)

            Dim retorno As Procergs.Service.Dne.LogradouroED = logradouroRN.consultaCep()
            If retorno IsNot Nothing Then
                If retorno.logradouro.Trim().Equals("") Then
                    Return Nothing
                Else
                    Dim oLog As New LogradouroED
                    oLog.NomeLogradouro = (CType(retorno.tituloLogradouro.Trim(), String) & IIf(retorno.tituloLogradouro.Trim().Equals(""), "", " ") & CType(retorno.logradouro, String)).ToUpper()
                    oLog.TipoLogradouro = retorno.tipoLogradouro.ToUpper()
                    oLog.CEP = retorno.cep
                    oLog.Bairro = retorno.bairro.ToUpper()
                    oLog.CodigoLogradouro = 0
                    oLog.CodigoLogradouroCorreio = 0
                    oLog.Trecho = 0
                    oLog.Municipio.UF = retorno.uf.ToUpper()
                    oLog.Municipio.NomeMunicipio = retorno.localidade.ToUpper()
                    oLog.Municipio.CodigoMunicipio = PesqCodMunic(retorno.localidade.ToUpper(), retorno.uf.ToUpper())

                    Return oLog
                End If
            Else
                Return Nothing
            End If
        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : ListaLogradourosHost
        ' DateTime  : 24/06/2010
        ' Purpose   : Consulta nomes de Logradouros sob nome conhecido (inicial)
        '             ou retorna lista de logradouros
        '             do Município informado nos argumentos da chamada de transação.
        '             Se houver continuação, o critério recebe os dados da próxima consulta
        '             e bContinua retorna True.
        '---------------------------------------------------------------------------------
        Private Shared Function ListaLogradourosHost(ByRef oCriterio As LogradouroPesqED, ByRef bContinua As Boolean) As List(Of LogradouroED)

            ' Returns one page of at most 15 streets from the CTH685 host transaction. When the
            ' reply signals more, the next-page keys are written back into the ByRef oCriterio and
            ' bContinua is set True. Calling again with the same criterion object then fetches the
            ' following page.
            Dim oLista As List(Of LogradouroED) = New List(Of LogradouroED)

            ' bContinua is reset first, so a failed transaction or a last page reports no
            ' continuation.
            bContinua = False

            Dim sNomeLogradouro As String = Trim(oCriterio.nomeLograd)
            ' The wildcards used by the other sources are removed, so the host receives the plain
            ' name text.
            sNomeLogradouro = Replace$(sNomeLogradouro, "%", "")
            sNomeLogradouro = Replace$(sNomeLogradouro, "*", "")

            Dim oH As New NorteNix.Util.Enderecos.Transacoes.CTH685

            oH.Cout("HDR-FUNCAO").Valor = "C"
            oH.Cout("E_COD_MUNIC").Valor = oCriterio.codMunic
            oH.Cout("E_NOME_LOGRAD").Valor = sNomeLogradouro
            oH.Cout("E_COD_LOGR").Valor = oCriterio.codLogr

            If FunServ.EnviaTransacaoH90(Nothing, New NorteNix.VBant.TransacaoCobolVB6(oH), True) Then    ' aComLog
                Dim cont As Short = 0
                Dim cRetornados As Short
                Dim ed As NorteNix.Util.Enderecos.ED.LogradouroED

                ' Possibilita até 15 Logradouros encontrados: S_NOME_...
                For cRetornados = 1 To 15
                    ' The reply has fixed slots 1 to 15, and the first slot whose municipality
                    ' code is 0 ends the list. A reply holding 7 streets stops at slot 8 with 7
                    ' items.
                    If Val(oH.Cin("S_COD_MUNIC_" & cRetornados).Valor) = 0 Then
                        Exit For
                    End If
                    cont = cont + 1
                    ed = New NorteNix.Util.Enderecos.ED.LogradouroED()
                    ed.NomeLogradouro = oH.Cin("S_NOME_" & cRetornados).Valtrim
                    ed.TipoLogradouro = oH.Cin("S_TIPO_RUA_" & cRetornados).Valtrim
                    ed.CEP = oH.Cin("S_CEP_" & cRetornados).Valtrim
                    ed.Bairro = Trim(oH.Cin("S_BAIRRO_" & cRetornados).Valor)
                    ed.CodigoLogradouro = oH.Cin("S_COD_LOGR_" & cRetornados).Valtrim

                    ed.CodigoLogradouroCorreio = oH.Cin("S_LOGR_PROCERGS_" & cRetornados).Valtrim
                    ed.Trecho = oH.Cin("S_IND_TRECHO_" & cRetornados).Valtrim
                    ed.Municipio.CodigoMunicipio = oH.Cin("S_COD_MUNIC_" & cRetornados).Valtrim

                    oLista.Add(ed)

                Next

                ' A non-blank S_NOME_C carries the next-page key. Its municipality, name and
                ' street code replace the criterion fields for the following call.
                If Trim(oH.Cin("S_NOME_C").Valor) <> "" Then
                    ' Esta condição realiza o loop para ler mais logradouros diferentes.
                    bContinua = True
                    oCriterio.codMunic = oH.Cin("S_COD_MUNIC_C").Valor
                    oCriterio.nomeLograd = oH.Cin("S_NOME_C").Valor
                    oCriterio.codLogr = oH.Cin("S_COD_LOGR_C").Valor
                End If

            End If

            oH = Nothing

            Return oLista

        End Function

        '---------------------------------------------------------------------------------
        ' Procedure : ListaLogradourosMicro
        ' DateTime  : 24/06/2010
        ' Purpose   : Lista Endereços de Logradouros da Micro Procergs e CadCEP.
        '---------------------------------------------------------------------------------
        '
        Private Shared Function ListaLogradourosMicro(ByRef oCriterio As LogradouroPesqED) As List(Of LogradouroED)

            ' Lists the streets of one municipality from the local Logradouro table whose names
            ' match the criterion. It skips rows with a blank name, and also inactive rows when
            ' the Inativo column exists. Rows with IndTrecho 1 are not returned themselves; each
            ' is replaced by every CEP_RS row with the same municipality and street name, and
            ' those entries carry the codes of the Logradouro row.
            Dim oLista As List(Of LogradouroED) = New List(Of LogradouroED)
            Dim rs As PRRecordSet = Nothing

            Dim rs2 As PRRecordSet = Nothing

            Try

                Dim bIndTabLogradouros As Boolean = TabLogradouroComIndInativo()    ' adicionar tb. Logradouro ao Critério

                Dim sCriterio As String = Trim(oCriterio.nomeLograd)
                ' The % wildcard is changed to *, so the criterion 'BRAS%' becomes the pattern
                ' 'BRAS*'. A criterion without wildcards matches exactly.
                sCriterio = Replace$(sCriterio, "%", "*")

                ' The Inativo filter keeps rows whose value is 0 or null, so streets that were
                ' never flagged stay listed.
                Dim sSQL As String = " SELECT Logradouro.*, Municipio.Nome_Municipio " & _
                 " FROM   Logradouro, Municipio " & _
                 " WHERE  Logradouro.Cod_Munic = " & Str(oCriterio.codMunic) & _
                 " AND    Nome_Rua LIKE '" & Replace(sCriterio, "'", "''") & "' " & _
                 IIf(bIndTabLogradouros, " AND    ((Inativo = 0) or (Inativo is null)) ", "") & _
                 " AND    Logradouro.Cod_Munic = Municipio.Cod_Munic " & _
                 " ORDER BY NOME_RUA;"

                rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                ' More than 10000 matches raises an error asking for a narrower search, and no
                ' list is built.
                If rs.RecordCount > 10000 Then
                    ' muitos registros
                    Throw New Exception("Muitos registros! Redefina sua consulta!")
                ElseIf rs.RecordCount > 0 Then
                    rs.MoveFirst()

                End If

                Dim ed As NorteNix.Util.Enderecos.ED.LogradouroED

                Do While rs.EOF = False

                    ' Nome_Rua EM BRANCO NA TABELA não é carregado
                    If Trim(rs.Fields("Nome_Rua").Value & "") <> "" Then

                        ' IndTrecho 1 sends the street to the CEP_RS expansion below; any other
                        ' value is listed directly from this row.
                        If rs.Fields("IndTrecho").Value <> 1 Then

                            ed = New NorteNix.Util.Enderecos.ED.LogradouroED()
                            ed.NomeLogradouro = Trim((rs.Fields("Nome_Rua").Value & ""))
                            ed.TipoLogradouro = Trim((rs.Fields("Tipo_Rua").Value & "")) & ""
                            ed.CEP = Val(Trim((rs.Fields("CEP").Value & "")))
                            ed.Bairro = Trim((rs.Fields("Nome_Bairro").Value & ""))
                            ed.CodigoLogradouro = Val(Trim((rs.Fields("Cod_Logr").Value & "")))
                            ed.CodigoLogradouroCorreio = Val(Trim((rs.Fields("LogrProcergs").Value & "")))
                            ed.Trecho = Val(Trim((rs.Fields("IndTrecho").Value & "")))
                            ed.Municipio.CodigoMunicipio = Trim((rs.Fields("Cod_Munic").Value & ""))
                            ed.Municipio.NomeMunicipio = rs.Fields("Nome_Municipio").Value
                            If bIndTabLogradouros Then ed.Inativo = Val(Trim((rs.Fields("Inativo").Value & "")))
                            oLista.Add(ed)

                        Else
                            ' E se o logradouro tiver indicador de trecho 1: 
                            ' Faz uma consulta no CEP_RS (caso não existir indicador de inativo) 
                            ' e inclui todas ocorrências encontradas para os critérios informados
                            sSQL = " SELECT tipo, nome, bairro_inicio, bairro_fim, cep_log, Criterio " & _
                                   " FROM   CEP_RS " & _
                                   " WHERE  local = '" & Replace(rs.Fields("Nome_Municipio").Value & "", "'", "''") & "' " & _
                                   " AND    Nome  = '" & Replace(rs.Fields("Nome_Rua").Value & "", "'", "''") & "';"
                            rs2 = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)

                            Do While rs2.EOF = False

                                ed = New NorteNix.Util.Enderecos.ED.LogradouroED
                                ed.NomeLogradouro = Trim((rs2.Fields("Nome").Value & ""))
                                ed.TipoLogradouro = Trim((rs2.Fields("Tipo").Value & "")) & ""
                                ed.CEP = Val(Trim((rs2.Fields("CEP_Log").Value & "")))
                                ed.Bairro = Trim((rs2.Fields("Bairro_inicio").Value & ""))
                                ' Bairro_fim is converted with Val into NroFim, so text that does
                                ' not start with digits gives 0.
                                ed.NroFim = Val(Trim((rs2.Fields("Bairro_fim").Value & "")))
                                ed.CodigoLogradouro = Val(Trim((rs.Fields("Cod_Logr").Value & "")))
                                ed.CodigoLogradouroCorreio = Val(Trim((rs.Fields("LogrProcergs").Value & "")))
                                ed.Trecho = Val(Trim((rs.Fields("IndTrecho").Value & "")))
                                ed.Municipio.CodigoMunicipio = Val(Trim((rs.Fields("Cod_Munic").Value & "")))
                                ed.Municipio.NomeMunicipio = rs.Fields("Nome_Municipio").Value
                                oLista.Add(ed)

                                rs2.MoveNext()
                            Loop
                            ' rs2 is closed and cleared after each expansion, so the next trecho
                            ' row opens a fresh recordset. The Finally block then only closes an
                            ' rs2 left open by an error.
                            rs2.CloseRSet()
                            rs2 = Nothing
                        End If
                    End If
                    rs.MoveNext()
                Loop

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
                If rs2 IsNot Nothing Then rs2.CloseRSet()
            End Try

            Return oLista

        End Function

#End Region

#Region "PESQUISA LOGRADOURO - CAPTURA LOGRADOURO"

        '---------------------------------------------------------------------------------
        ' Procedure : CapturaLogradouro
        ' Date      : 14/10/2009
        '   escopo: Montar a solicitação de consulta de logradouro
        '---------------------------------------------------------------------------------
        '
        Public Shared Function CapturaLogradouro(Optional ByVal sUF As String = "", _
                                                 Optional ByVal iCodMunic As Integer = 0, _
                                                 Optional ByVal iCodLograd As Integer = 0, _
                                                 Optional ByVal sNomeLograd As String = "", _
                                                 Optional ByVal bPreConsulta As Boolean = False, _
                                                 Optional ByVal bMunicReadOnly As Boolean = False _
                                                 ) As LogradouroED
            ' Opens the street search form and returns the street it yields. With bPreConsulta,
            ' CarregaSelecao starts the form from the given UF, municipality, street code and
            ' name. Otherwise CarregaForm starts it without them, and those arguments are ignored.
            Dim formu As Forms.LocalizaLogradouros = _
                               New NorteNix.Util.Forms.LocalizaLogradouros()

            ' Without a municipality code there is nothing to lock, so the municipality field is
            ' left editable.
            If iCodMunic = 0 Then
                bMunicReadOnly = False
            End If

            If bPreConsulta Then
                Return formu.CarregaSelecao(sUF, iCodMunic, iCodLograd, sNomeLograd, bMunicReadOnly)
            Else
                Return formu.CarregaForm()
            End If

        End Function

        ''' <summary>
        ''' Opens the municipality search form, filtered by UF and name, and returns the MunicipioED
        ''' it yields.
        ''' </summary>
        Public Shared Function CapturaMunicipio(ByVal sFiltroUF As String, ByVal sFiltroNomeMunic As String) As MunicipioED
            Dim formu As Forms.LocalizarMunicipios = _
                               New NorteNix.Util.Forms.LocalizarMunicipios()

            Return formu.CarregaForm(sFiltroUF, sFiltroNomeMunic)
        End Function

#End Region

#Region " EVENTOS "

        ''' <summary>
        ''' On server logoff, the shared handle is finalized and cleared. The next getTrataBD call
        ''' then builds a new handle and refreshes the tables again.
        ''' </summary>
        Private Shared Sub moEventosServidor_Logoff() Handles moEventosServidor.Logoff

            If moTrataBD IsNot Nothing Then
                moTrataBD.Finaliza()
                moTrataBD = Nothing
            End If

        End Sub

#End Region

#Region " PAÍS - OBTÉM E CONSULTA "

        ''' <summary>
        ''' Country counterpart of ConsultaMunicipioCEP, and it never returns Nothing. For a
        ''' positive code found in PAISES it returns a filled PaisED; otherwise it returns an
        ''' unfilled one.
        ''' </summary>
        Public Shared Function ConsultaPais(ByVal iCodPais As Integer) As PaisED

            Dim rs As PRRecordSet = Nothing
            Dim sSQL As String = ""

            Try
                Dim pais As PaisED = New PaisED

                If iCodPais > 0 Then

                    sSQL = "Select Nome_Pais from Paises where COD_Pais = " & iCodPais

                    rs = FunEnd.getTrataBD.AbrePRBanco.OpenRecordSet(sSQL, 4, 128, 3)
                    If rs.RecordCount > 0 Then
                        pais.CodigoPais = iCodPais
                        pais.NomePais = Trim(rs.Fields("Nome_Pais").Value)
                    End If
                End If

                Return pais


            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                If rs IsNot Nothing Then rs.CloseRSet()
            End Try
        End Function


#End Region

#End Region

    End Class
End Namespace
