Namespace MDI.GDD
Public Class PRRecordSet
    Private moRecordSetVB6 As Object
    Private msDataBaseName As String
    Private msComando As String

    ''' <summary>
    ''' The command is not sent anywhere here. It is only rewritten, with keywords in upper case and
    ''' aliases added, so that Name returns the rewritten text.
    ''' </summary>
    Public Sub New(ByVal objRecordSet As Object, ByVal dataBaseName As String, ByVal comando As String)
        moRecordSetVB6 = objRecordSet
        msDataBaseName = dataBaseName

        Dim bJaTemAlias As Boolean

        Dim sComando As String

        sComando = comando
        ' Keywords match only in lower, title or upper case, with their spaces as written. Other
        ' spellings pass through untouched. Each match becomes one marker character so the scan
        ' below sees a keyword as a single character.
        sComando = sComando.Replace("select ", "£").Replace("Select ", "£").Replace("SELECT ", "£")
        sComando = sComando.Replace(" from ", "§").Replace(" From ", "§").Replace(" FROM ", "§")
        sComando = sComando.Replace(" as ", "¬").Replace(" As ", "¬").Replace(" AS ", "¬")

        Dim sTrecho As String
        Dim SqlComAlias As String
        ' cont is the SELECT nesting depth: +1 per SELECT, -1 per FROM. Only commas at depth 1,
        ' the outer select list, are considered, so subquery columns are left alone.
        Dim cont As Short = 0
        Dim AliasFinal As String = ""

        SqlComAlias = ""
        ' bJaTemAlias marks that the current item already has an AS, so it gets no second alias.
        ' It resets at each comma, SELECT and FROM.
        bJaTemAlias = False

        For i As Integer = 0 To sComando.Length - 1

            sTrecho = sComando.Substring(i, 1)

            Select Case sTrecho
                Case "£"
                    cont += 1
                    sTrecho = "SELECT "
                    bJaTemAlias = False

                ' The last select item meets FROM, not a comma, so it never receives an alias.
                Case "§"
                    cont -= 1
                    sTrecho = " FROM "
                    bJaTemAlias = False

                Case "¬"
                    sTrecho = " AS "
                    bJaTemAlias = True

                Case ","
                    If (bJaTemAlias = False) AndAlso (cont = 1) Then
                        Dim sAnterior As String

                        sAnterior = sComando.Substring(0, i).Trim()

                        ' Only an item ending in ")" gets an alias, named by the run of ASCII
                        ' letters just before the ")". Example: "SELECT Sum(Valor), Nome FROM T"
                        ' becomes "SELECT Sum(Valor) AS Valor, Nome FROM T". A digit, underscore
                        ' or space right before ")" yields no alias, as in "Sum(Valor1)".
                        If sAnterior.Substring(sAnterior.Length - 1, 1).Equals(")") Then

                            Dim sNomeAlias As String
                            Dim sCaractere As String

                            sNomeAlias = ""


                            For j As Integer = sAnterior.Length - 2 To 0 Step -1
                                sCaractere = sAnterior.Substring(j, 1)
                                If (sCaractere >= "a") AndAlso (sCaractere <= "z") Then
                                    ' OK!
                                ElseIf (sCaractere >= "A") AndAlso (sCaractere <= "Z") Then
                                    ' OK!
                                Else : Exit For
                                End If
                                sNomeAlias = sCaractere & sNomeAlias
                            Next
                            If sNomeAlias <> "" Then
                                AliasFinal = " AS " & sNomeAlias
                            End If
                        End If
                    End If

                    bJaTemAlias = False

            End Select

            ' The alias is written before the comma it belongs to, then cleared so it is used
            ' once.
            SqlComAlias = SqlComAlias & AliasFinal & sTrecho
            AliasFinal = ""
        Next i

        msComando = SqlComAlias

    End Sub

    ''' <summary>
    ''' Values reach the wrapped object unchanged through OpenRecordSet's LockEdit parameter.
    ''' </summary>
    Enum TiposDeBloqueioDeRegistro
        dbPessimistic = 2
        dbOptimistic = 3
        dbOptimisticValue = 1
        dbOptimisticBatch = 5
    End Enum

    Public ReadOnly Property DataBaseName() As String
        Get
            Return msDataBaseName
        End Get
    End Property

    Public ReadOnly Property RecordSetDAO() As Object
        Get
            Return moRecordSetVB6.RecordSetDAO
        End Get
    End Property
    Public ReadOnly Property Name() As String
        Get
            Return msComando
        End Get
    End Property

    'Indica o número ordinal do registro atual.
    Public Property AbsolutePosition() As Integer
        Get
            Return moRecordSetVB6.AbsolutePosition
        End Get
        Set(ByVal Value As Integer)
            moRecordSetVB6.AbsolutePosition = Value
        End Set
    End Property

    'Indica a posição aproximada do registro atual de um objeto RecordSet baseado na contagem dos registros do objeto RecordSet.
    Public ReadOnly Property PercentPosition() As Single
        Get
            Return moRecordSetVB6.PercentPosition
        End Get
    End Property

    'Adiciona um novo registro a um objeto Recordset.
    Public Sub AddNew()
        moRecordSetVB6.AddNew()
    End Sub
    'Edita o buffer de cópia do registro atual.
    Public Sub Edit()
        moRecordSetVB6.Edit()
    End Sub
    'Apaga o registro atual ou o grupo de registros atual.
    Public Sub Delete()
        moRecordSetVB6.Delete()
    End Sub
    'Simplesmente armazena o conteúdo do buffer de cópia no banco de dados.
    Public Sub Update()
        moRecordSetVB6.Update()
    End Sub
    'Cancela uma atualização pendente.
    Public Sub CancelUpdate()
        moRecordSetVB6.CancelUpdate()
    End Sub
    'Fecha o recordset.
    Public Sub CloseRSet()
        moRecordSetVB6.CloseRSet()
    End Sub

    'Devolve o número de campos do recordset.
    Public ReadOnly Property CountFields() As Short
        Get
            Return moRecordSetVB6.CountFields
        End Get
    End Property

    'Devolve o campo indicado pelo nome ou pela posição.
    Default Public ReadOnly Property Fields(ByVal vCampo As Object) As PRField
        Get
            ' Each access builds a new PRField. vCampo may be a name or a position and is passed
            ' as given.
            Return New PRField(moRecordSetVB6.Fields(vCampo))
        End Get
    End Property

    ''' <summary>
    ''' Same as Fields, under the name some callers use.
    ''' </summary>
    Public ReadOnly Property Item(ByVal vCampo As Object) As PRField
        Get
            Return Fields(vCampo)
        End Get
    End Property

    Public ReadOnly Property RecordCount() As Integer
        Get
            Return moRecordSetVB6.RecordCount
        End Get
    End Property

    Public Function BOF() As Boolean
        Return moRecordSetVB6.BOF()
    End Function
    Public Function EOF() As Boolean
        Return moRecordSetVB6.EOF()
    End Function
    Public Sub MoveFirst()
        moRecordSetVB6.MoveFirst()
    End Sub
    Public Sub MoveLast()
        moRecordSetVB6.MoveLast()
    End Sub
    Public Sub MoveNext()
        moRecordSetVB6.MoveNext()
    End Sub
    Public Sub MovePrevious()
        moRecordSetVB6.MovePrevious()
    End Sub
    Public Function NoMatch() As Boolean
        Return moRecordSetVB6.NoMatch()
    End Function

    'A constante pode ser um dos seguintes valores:
    Enum TiposDeAcesso

        dbOpenTable = 1 'Tabela: Abre uma tabela base ou vinculada do ISAM (Somente objeto Recordset Tabela).
        dbOpenDynaset = 2 'Dynaset: Abre um Recordset Dynaset. Atualiza registros de uma ou mais tabelas relacionadas.
        dbOpenSnapshot = 4 'Instantâneo: Abre um Recordset Snapshot. Obtém uma cópia estática do conjunto de registros.
        dbOpenForwardOnly = 8 'Tipo Forward-Only.
        dbOpenDynamic = 16 'Abre um dynaset dinâmico.

    End Enum

    ''' <summary>
    ''' Each value is a distinct power of two, so options combine with Or. The largest sum, 4095,
    ''' fits the Short parameters.
    ''' </summary>
    Enum OpcoesDeLeitura
        dbAppendOnly = 8 'Permite apenas adicionar novos registros.
        dbConsistent = 32 'Permite apenas atualizações consistentes.
        dbDenyRead = 2 'Nega leitura a outros usuários.
        dbDenyWrite = 1 'Nega escrita a outros usuários.
        dbExecDirect = 2048 'Indica que um comando deverá ser executado diretamente.
        dbFailOnError = 128 'Faz a reversão de todas as atualizações se ocorrer um erro.
        dbForwardOnly = 256 'Cria um Recordset do tipo forward-only.
        dbInconsistent = 16 'Permite atualizações inconsistentes.
        dbReadOnly = 4 'Abre um Recordset no modo somente leitura.
        dbRunAsync = 1024 'Executa de forma assíncrona.
        dbSeeChanges = 512 'Gera um erro se outro usuário estiver modificando dados que você está editando.
        dbSQLPassThrough = 64 'Passa o SQL para o servidor ODBC anexado para processamento.
    End Enum

    'Procura o primeiro registro de um Recordset Dynaset ou Snapshot que atenda aos critérios especificados por sCriterio e o torna o registro atual.
    Public Sub FindFirst(ByVal sCriterio As String)
        moRecordSetVB6.FindFirst(sCriterio)
    End Sub
    'Procura o último registro de um Recordset Dynaset ou Snapshot que atenda aos critérios especificados por sCriterio e o torna o registro atual.
    Public Sub FindLast(ByVal sCriterio As String)
        moRecordSetVB6.FindLast(sCriterio)
    End Sub
    'Procura o próximo registro de um Recordset Dynaset ou Snapshot que atenda aos critérios especificados por sCriterio e o torna o registro atual.
    Public Sub FindNext(ByVal sCriterio As String)
        moRecordSetVB6.FindNext(sCriterio)
    End Sub
    'Procura o registro anterior de um Recordset Dynaset ou Snapshot que atenda aos critérios especificados por sCriterio e o torna o registro atual.
    Public Sub FindPrevious(ByVal sCriterio As String)
        moRecordSetVB6.FindPrevious(sCriterio)
    End Sub

End Class
End Namespace
