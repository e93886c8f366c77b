' Runs queries against a CTH665 transaction to look up professionals and exposes the reply. Each
' Consulta method validates its inputs, builds a fresh transaction, fills the request fields in
' Cout and returns the Boolean from FunServ.EnviaTransacaoH90. The indexed properties read reply
' fields from Cin, with the row index appended to each field name. ConsultaContinuacao reuses the
' current transaction, so it must follow a query whose reply sets the continuation flag. Any error
' inside a query is rethrown as a new Exception that keeps the original message and holds the
' original as its inner exception.
Imports NorteNix.Servidor

Namespace Util.Credenciamento
    Public Class Profissional

        ''' <summary>
        ''' Holds the transaction of the most recent query, and every property reads from it. Each
        ''' Consulta method except ConsultaContinuacao replaces it. Before any query, the properties
        ''' read from an unsent transaction.
        ''' </summary>
        Private H665 As New Transacoes.CTH665
        Private Const STATUS_ZERADO As Short = 0
        ''' <summary>
        ''' These status codes are matched in DescrSituacaoTipoProf. Any other value, including 0,
        ''' falls to the "Não previsto" branch.
        ''' </summary>
        Private Const STATUS_CADASTRADO As Short = 1
        Private Const STATUS_HOMOLOGADO As Short = 2
        Private Const STATUS_ENCERRADO As Short = 3

        ''' <summary>
        ''' Chooses the function letter: Resumida maps to "R" and Completa to "C", both in the
        ''' request header and in UsuarioTemPermissao.
        ''' </summary>
        Enum TiposPesquisa
            Resumida
            Completa
        End Enum

        Friend Sub New()

        End Sub

#Region "Propriedades"

        ''' <summary>
        ''' As the default property, obj(3) returns DocIdent(3). The field name is built from the
        ''' index, so index 15 reads "S99_DOC_IDENT_15".
        ''' </summary>
        Default Public ReadOnly Property DocIdent(ByVal Indice As Short) As String
            Get
                Return H665.Cin.Item("S99_DOC_IDENT_" & Indice).ValTrim
            End Get
        End Property

        Public ReadOnly Property UfDocIdent(ByVal Indice As Short) As String
            Get
                Return H665.Cin.Item("S99_UF_DOC_IDENT_" & Indice).ValTrim
            End Get
        End Property

        Public ReadOnly Property Nome(ByVal Indice As Short) As String
            Get
                Return H665.Cin.Item("S99_NOME_" & Indice).ValTrim
            End Get
        End Property

        ''' <summary>
        ''' The reply value is converted implicitly to Short.
        ''' </summary>
        Public ReadOnly Property Situacao(ByVal Indice As Short) As Short
            Get
                Return H665.Cin.Item("S99_SITUACAO_" & Indice).ValTrim
            End Get
        End Property

        ''' <summary>
        ''' Combines the row's type and status. For example, type 56 with status 1 gives
        ''' "Cadastrado", while any other type with status 1 gives "Aguarda Homologação".
        ''' </summary>
        Public ReadOnly Property DescrSituacao(ByVal Indice As Short) As String
            Get
                Return DescrSituacaoTipoProf(TpProfis(Indice), Situacao(Indice))
            End Get
        End Property

        ''' <summary>
        ''' Reads S99_DATA_SITUACAO for the row as an Integer.
        ''' </summary>
        Public ReadOnly Property SamdSituacao(ByVal Indice As Short) As Integer
            Get
                Return H665.Cin.Item("S99_DATA_SITUACAO_" & Indice).ValTrim
            End Get
        End Property

        Public ReadOnly Property TpProfis(ByVal Indice As Short) As Short
            Get
                Return H665.Cin.Item("S99_TP_PROF_" & Indice).ValTrim
            End Get
        End Property

        Public ReadOnly Property DescrTpProfis(ByVal Indice As Short) As String
            Get
                Return DescrTipoProf(TpProfis(Indice))
            End Get
        End Property

        Public ReadOnly Property CodIndiv(ByVal Indice As Short) As String
            Get
                Return H665.Cin.Item("S99_COD_INDIV_" & Indice).ValTrim
            End Get
        End Property

        Public ReadOnly Property TpRegistro(ByVal Indice As Short) As Short
            Get
                Return H665.Cin.Item("S99_TP_REGISTRO_" & Indice).ValTrim
            End Get
        End Property


        ''' <summary>
        ''' The description comes from Habilitacao.FunHab.DescricaoTipoRegistroCnh for the row's
        ''' registration type.
        ''' </summary>
        Public ReadOnly Property DescrTpRegistro(ByVal Indice As Short) As String
            Get
                Return Habilitacao.FunHab.DescricaoTipoRegistroCnh(TpRegistro(Indice))
            End Get
        End Property

        Public ReadOnly Property Registro(ByVal Indice As Short) As String
            Get
                Return H665.Cin.Item("S99_REGISTRO_" & Indice).ValTrim
            End Get
        End Property

        Public ReadOnly Property OrgIdent(ByVal Indice As Short) As String
            Get
                Return H665.Cin.Item("S99_ORG_IDENT_" & Indice).ValTrim
            End Get
        End Property

        Public ReadOnly Property Crm(ByVal Indice As Short) As String
            Get
                Return H665.Cin.Item("S99_CRM_" & Indice).ValTrim
            End Get
        End Property

        ''' <summary>
        ''' ConsultaContinuacao requires this to be true before it sends.
        ''' </summary>
        Public ReadOnly Property TemContinuacao() As Boolean
            Get
                Return H665.Cin.Item("S99_CONTINUACAO").ValTrim > 0
            End Get
        End Property

#End Region


#Region "Métodos"

#Region "Consultas"

        ''' <summary>
        ''' Checks nothing itself. It returns a permission descriptor built from "GID", "H665" and
        ''' the function letter for the query kind. A value outside the enum, such as an integer
        ''' cast to TiposPesquisa, throws.
        ''' </summary>
        Function UsuarioTemPermissao(ByVal funcao As TiposPesquisa) As Servidor.Permissoes.Transacao
            Select Case funcao
                Case TiposPesquisa.Resumida

                    Return New Servidor.Permissoes.Transacao("GID", "H665", "R")
                Case TiposPesquisa.Completa
                    Return New Servidor.Permissoes.Transacao("GID", "H665", "C")
                Case Else
                    Throw New Exception("Função desconhecida!")
            End Select
        End Function

        Function ConsultaPorIdentidade(ByVal funcao As TiposPesquisa, ByVal docIdent As String, ByVal ufDocIdent As String) As Boolean

            Dim conseguiu As Boolean

            Try
                ' This throws when either field is empty. Both the number and the UF are
                ' required.
                If docIdent = "" Or ufDocIdent = "" Then
                    Throw New Exception("Informe Nro e UF da Identidade.")
                End If

                ' Only RS identities are checked with FisJur.ValidaCiRS; identities from other UFs
                ' are sent unchecked.
                If ufDocIdent = "RS" Then
                    If Not FisJur.ValidaCiRS(docIdent) Then
                        ' The raised error is caught by the Catch below and rewrapped like any
                        ' other exception.
                        Err.Raise(-10, My.Application.Info.AssemblyName, "Nº do documento de identidade Inválido!")
                    End If

                End If

                ' A new transaction means fields from an earlier query, such as E99_CPF, and any
                ' continuation state are not carried into this request.
                Me.H665 = New Transacoes.CTH665

                With Me.H665
                    ' Any value other than Resumida sends "C".
                    .Cout.Item("HDR-FUNCAO").Valor = IIf(funcao = TiposPesquisa.Resumida, "R", "C")
                    .Cout.Item("E99_DOC_IDENT").Valor = docIdent
                    .Cout.Item("E99_UF_DOC_IDENT").Valor = ufDocIdent
                End With

                conseguiu = FunServ.EnviaTransacaoH90(Nothing, Me.H665, True)

            Catch ex As Exception
                ' Wrapping keeps the message text and preserves the original exception, with its
                ' own stack trace, as InnerException.
                Throw New Exception(ex.Message, ex)

            End Try

            Return conseguiu

        End Function

        Function ConsultaPorCpf(ByVal funcao As TiposPesquisa, ByVal CPF As String) As Boolean

            Dim conseguiu As Boolean

            Try
                ' The empty check runs before ValidaCPF so that a missing CPF gets its own
                ' message.
                If CPF = "" Then
                    Throw New Exception("Informe o CPF!")
                End If

                If Not FisJur.ValidaCPF(CPF) Then
                    Throw New Exception("CPF Inválido!")
                End If

                Me.H665 = New Transacoes.CTH665

                With Me.H665
                    .Cout.Item("HDR-FUNCAO").Valor = IIf(funcao = TiposPesquisa.Resumida, "R", "C")
                    .Cout.Item("E99_CPF").Valor = CPF
                End With

                conseguiu = FunServ.EnviaTransacaoH90(Nothing, Me.H665, True)

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)

            End Try

            Return conseguiu

        End Function

        Function ConsultaPorNomeTpProfis(ByVal funcao As TiposPesquisa, ByVal nome As String, ByVal tipoProfis As Short) As Boolean

            Dim conseguiu As Boolean

            Try
                ' Rejects the call only when both criteria are missing; either one alone is
                ' enough. A missing criterion is sent as "" or 0.
                If nome = "" And tipoProfis = 0 Then
                    Throw New Exception("Informe o nome ou o tipo de profissional!")
                End If

                Me.H665 = New Transacoes.CTH665

                With Me.H665
                    .Cout.Item("HDR-FUNCAO").Valor = IIf(funcao = TiposPesquisa.Resumida, "R", "C")
                    .Cout.Item("E99_NOME").Valor = nome
                    .Cout.Item("E99_TP_PROFIS").Valor = tipoProfis
                End With

                conseguiu = FunServ.EnviaTransacaoH90(Nothing, Me.H665, True)

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)

            End Try

            Return conseguiu

        End Function

        ''' <summary>
        ''' Only tipoComissao is required. Every optional filter is still written to the request,
        ''' with its default of 0 or "" when omitted.
        ''' </summary>
        Function ConsultaPorTipoComissao(ByVal funcao As TiposPesquisa, ByVal tipoComissao As Short, Optional ByVal macroRegiao As Short = 0, Optional ByVal nome As String = "", Optional ByVal tipoProfis As Short = 0, _
                                        Optional ByVal CPF As String = "", Optional ByVal docIdent As String = "", Optional ByVal ufDocIdent As String = "") As Boolean

            Dim conseguiu As Boolean

            Try
                If tipoComissao = 0 Then
                    Throw New Exception("Informe o Tipo Comissão!")
                End If

                Me.H665 = New Transacoes.CTH665

                With Me.H665
                    .Cout.Item("HDR-FUNCAO").Valor = IIf(funcao = TiposPesquisa.Resumida, "R", "C")
                    .Cout.Item("E99_TP_COMISSAO").Valor = tipoComissao
                    .Cout.Item("E99_MACRO_REGIAO").Valor = macroRegiao
                    .Cout.Item("E99_NOME").Valor = nome
                    .Cout.Item("E99_TP_PROFIS").Valor = tipoProfis
                    .Cout.Item("E99_CPF").Valor = CPF
                    .Cout.Item("E99_DOC_IDENT").Valor = docIdent
                    .Cout.Item("E99_UF_DOC_IDENT").Valor = ufDocIdent
                End With

                conseguiu = FunServ.EnviaTransacaoH90(Nothing, Me.H665, True)

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)

            End Try

            Return conseguiu

        End Function

        ''' <summary>
        ''' Must be called after a query whose reply sets the continuation flag; otherwise it throws
        ''' without sending anything.
        ''' </summary>
        Function ConsultaContinuacao() As Boolean

            Dim conseguiu As Boolean

            Try
                If Not TemContinuacao Then
                    Throw New Exception("Não há continuação para essa consulta.")
                End If

                ' H665 is not recreated here, so the filter fields of the previous query stay in
                ' Cout and are sent again with the continuation keys.
                With Me.H665
                    .Cout.Item("E99_CONTINUACAO").Valor = 1
                    ' The continuation keys are the identity, UF and professional type read from
                    ' reply row 15 of the current result.
                    .Cout.Item("E99_CONT_DOC_IDENT").Valor = DocIdent(15)
                    .Cout.Item("E99_CONT_UF_IDENT").Valor = UfDocIdent(15)
                    .Cout.Item("E99_CONT_TP_PROFIS").Valor = TpProfis(15)
                End With

                conseguiu = FunServ.EnviaTransacaoH90(Nothing, Me.H665, True)

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)

            End Try

            Return conseguiu

        End Function
#End Region


        ''' <summary>
        ''' Delegates the description to FunSoldaren.DescricaoTipoProf.
        ''' </summary>
        Friend Function DescrTipoProf(ByVal iCod As Short) As String
            Return FunSoldaren.DescricaoTipoProf(iCod)
        End Function

        Private Function DescrSituacaoTipoProf(ByVal iTipoProf As Short, ByVal iStatusProf As Short) As String
            Try
                ' A type of 0 gives an empty string whatever the status, so a row with no type
                ' shows no status text.
                If iTipoProf = 0 Then
                    Return ""
                End If


                Select Case iStatusProf
                    Case STATUS_CADASTRADO
                        ' At status 1, type 56 alone reads "Cadastrado"; every other type reads
                        ' "Aguarda Homologação".
                        Return IIf(iTipoProf = 56, "Cadastrado", "Aguarda Homologação")

                    Case STATUS_HOMOLOGADO
                        Return "Homologado"

                    Case STATUS_ENCERRADO
                        Return "Encerrado"

                    Case Else
                        ' An unknown status is echoed into the text; for example, status 7 gives
                        ' "Não previsto (7)".
                        Return "Não previsto (" & iStatusProf & ")"
                End Select
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

#End Region

    End Class


End Namespace
