Namespace MDI.GDD
''' <summary>
''' Wraps a late-bound database object. Every member forwards to it, so a member it lacks fails only
''' at run time.
''' </summary>
Public Class PRDataBase

    ''' <summary>
    ''' Set once in the constructor. If it is Nothing, every member throws at first use.
    ''' </summary>
    Private moDataBaseVB6 As Object

    ''' <summary>
    ''' The DAO option values most used with OpenRecordSet, as Short for Option Strict callers.
    ''' </summary>
    Public Const dbOpenSnapshot As Short = PRRecordSet.TiposDeAcesso.dbOpenSnapshot
    Public Const dbFailOnError As Short = PRRecordSet.OpcoesDeLeitura.dbFailOnError
    Public Const dbOptimistic As Short = PRRecordSet.TiposDeBloqueioDeRegistro.dbOptimistic

    Public Sub New(ByVal objDataBaseVB6 As Object)
        moDataBaseVB6 = objDataBaseVB6
    End Sub

    ''' <summary>
    ''' Defaults open a table-type recordset with fail-on-error and optimistic locking. The
    ''' recordset is tagged with this database's Name and the command text.
    ''' </summary>
    Public Function OpenRecordSet(ByVal Comando As String, _
                                  Optional ByVal Tipo As Short = PRRecordSet.TiposDeAcesso.dbOpenTable, _
                                  Optional ByVal Opcoes As Short = PRRecordSet.OpcoesDeLeitura.dbFailOnError, _
                                  Optional ByVal LockEdit As Short = PRRecordSet.TiposDeBloqueioDeRegistro.dbOptimistic) _
                                  As PRRecordSet

        Return New PRRecordSet(moDataBaseVB6.OpenPRRecordSet(Comando, Tipo, Opcoes, LockEdit), Name, Comando)

    End Function

    ''' <summary>
    ''' Opcoes is passed unchanged to the wrapped object.
    ''' </summary>
    Public Sub Execute(ByVal Comando As String, _
                        Optional ByVal Opcoes As Short = 16)
        'Optional ByVal : Define uma ou mais opções para a execução
        '    dbFailOnError        Roll back se ocorrer um erro na consulta (isso não inclui chaves primárias, validação ou violações de regra que ocorram durante uma consulta de atualização).
        '    dbSQLPassThrough     Passa o SQL para o servidor ODBC anexado para processamento.

        moDataBaseVB6.Execute(Comando, Opcoes)

    End Sub

    Public Function RetornaDAODataBase() As Object

        Return moDataBaseVB6.RetornaDAODataBase

    End Function

    Public ReadOnly Property BancoAberto() As Boolean
        Get

            Return moDataBaseVB6.BancoAberto

        End Get
    End Property

    Public Sub CloseDB()

        moDataBaseVB6.CloseDB()

    End Sub

    ''' <summary>
    ''' Retorna o nome do arquivo MDB associado.
    ''' </summary>
    Public ReadOnly Property Name() As String
        Get
            Return moDataBaseVB6.Name
        End Get
    End Property

    Public ReadOnly Property RecordsAffected() As Integer
        Get
            Return moDataBaseVB6.RecordsAffected
        End Get
    End Property

    ''' <summary>
    ''' Define se é para realizar a verificação da integridade (ou seja, se as tabelas possuem os campos necessários para o 
    ''' funcionamento do módulo) das tabelas no GDD.
    ''' Setar esta propriedade como "True" somente será necessário quando alguma tabela tenha sido alterada. No ambiente de desenvolvimento,
    ''' esta propriedade está "True" por default. No ambiente de produção, esta propriedade sempre inicia com valor "False".
    ''' </summary>
    Public Property VerificarTabelasNoGDD() As Boolean
        Get
            Return moDataBaseVB6.VerificarTabelasNoGDD
        End Get
        Set(ByVal Value As Boolean)
            moDataBaseVB6.VerificarTabelasNoGDD = Value
        End Set
    End Property

    'Busca a última mensagem de aviso dada pelo sistema para execução da rotina com erro
    Public ReadOnly Property UltimaMsgAviso() As String
        Get
            Return moDataBaseVB6.UltimaMsgAviso
        End Get
    End Property

    Public Sub ForcarAtualizacaoTabelasNoProximoSQL()
        moDataBaseVB6.ForcarAtualizacaoTabelasNoProximoSQL()
    End Sub

End Class
End Namespace
