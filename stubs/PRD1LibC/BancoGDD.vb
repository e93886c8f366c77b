' Stand-in for PRD1LibC (VB6 library): the local database that TrataBD.AbrePRBanco opens (a Jet
' database with DAO recordsets), over the GDD's tables. Written from its callers NorteNix
' MDI/GDD/PRDataBase.vb, PRRecordSet.vb and PRField.vb, used by Util/Enderecos/FunEnd.vb
' (ListaMunicCep: the cities of a state) and MDI/GDD/ManutBD.vb. A query is read for real over the
' tables: SELECT columns or * FROM table [WHERE condition] [ORDER BY columns], the condition and the
' order in the Jet forms those callers write (=, <>, <, >, LIKE with * or %, AND, OR, ASC, DESC).
Imports System.Text.RegularExpressions

Public Class BancoGDD

    Private Shared ReadOnly rxSelect As New Regex("^\s*SELECT\s+(?<colunas>.+?)\s+FROM\s+\[?(?<tabela>[^\]\s]+)\]?(?:\s+WHERE\s+(?<condicao>.+?))?(?:\s+ORDER\s+BY\s+(?<ordem>.+?))?\s*$",
                                                  RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    Private ReadOnly moGDD As GDD
    Private mbAberto As Boolean = True

    Friend Sub New(ByVal oGDD As GDD)
        moGDD = oGDD
    End Sub

    ''' <summary>The file the tables are kept in.</summary>
    Friend Shared ReadOnly Property Arquivo As String
        Get
            Return Configuracao.CaminhoD1("GDD.xml")
        End Get
    End Property

    Public ReadOnly Property Name As String
        Get
            Return Arquivo
        End Get
    End Property

    Public ReadOnly Property BancoAberto As Boolean
        Get
            Return mbAberto
        End Get
    End Property

    Public Sub CloseDB()
        mbAberto = False
    End Sub

    ''' <summary>The rows of the query, as a recordset positioned on the first.</summary>
    Public Function OpenPRRecordSet(ByVal sComando As String, ByVal iTipo As Object, ByVal iOpcoes As Object, ByVal iBloqueio As Object) As RecordSetGDD
        Dim oComando As Match = rxSelect.Match(sComando)
        If Not oComando.Success Then Throw New Exception("Comando não reconhecido pelo banco de dados local: " & sComando)
        Dim sTabela As String = oComando.Groups("tabela").Value
        If Not moGDD.Tabelas.Tables.Contains(sTabela) Then Throw New Exception("A tabela '" & sTabela & "' não existe no banco de dados local.")
        Dim oTabela As DataTable = moGDD.Tabelas.Tables(sTabela)
        Dim oResultado As DataTable = oTabela.Clone
        For Each oLinha As DataRow In oTabela.Select(oComando.Groups("condicao").Value, oComando.Groups("ordem").Value)
            oResultado.ImportRow(oLinha)
        Next
        Dim sColunas As String = oComando.Groups("colunas").Value.Trim
        If sColunas <> "*" Then oResultado = oResultado.DefaultView.ToTable(False, sColunas.Split(","c).Select(Function(c) c.Trim.Trim("["c, "]"c)).ToArray)
        Return New RecordSetGDD(oResultado)
    End Function

End Class

''' <summary>The rows of a query and the current one.</summary>
Public Class RecordSetGDD

    Private ReadOnly moLinhas As DataTable
    Private miAtual As Integer = 0

    Friend Sub New(ByVal oLinhas As DataTable)
        moLinhas = oLinhas
    End Sub

    Public Function EOF() As Boolean
        Return miAtual >= moLinhas.Rows.Count
    End Function

    Public Sub MoveNext()
        If Not EOF() Then miAtual += 1
    End Sub

    ''' <summary>A field of the current row, by name or position.</summary>
    Public ReadOnly Property Fields(ByVal vCampo As Object) As CampoGDD
        Get
            If EOF() Then Throw New Exception("Não há registro atual.")
            Dim oColuna As DataColumn = If(TypeOf vCampo Is String, moLinhas.Columns(CStr(vCampo)), moLinhas.Columns(CInt(vCampo)))
            If oColuna Is Nothing Then Throw New Exception("Campo '" & CStr(vCampo) & "' não encontrado nesta coleção.")
            Return New CampoGDD(oColuna.ColumnName, moLinhas.Rows(miAtual)(oColuna))
        End Get
    End Property

    Public Sub CloseRSet()
    End Sub

End Class

Public Class CampoGDD

    Public ReadOnly Property Name As String
    Public ReadOnly Property Value As Object

    Friend Sub New(ByVal sNome As String, ByVal vValor As Object)
        Name = sNome
        Value = vValor
    End Sub

End Class
