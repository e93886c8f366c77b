' Stand-in for PRD1LibC's GDD and GDDtrataBD (VB6 library): the data dictionary and its local
' tables. Written from its callers NorteNix MDI/GDD/ManutBD.vb, MDI/Forms/BaseMDI.vb and PRPCDV
' mdiPRP.vb. The tables (the domain tables with columns Codigo, Abrev, Descricao, IndAtivo, as the
' program's own queries name them, and MUNICIPIO, the cities by state) are kept in a local DataSet
' file, TELTALIX\D1\Comum\GDD.xml, which ships with the program; AbrePRBanco reads them by SQL.
Public Class GDD

    Private ReadOnly moSysCom As CSysCom
    Private moTrataBD As TrataBD = Nothing
    Friend ReadOnly Tabelas As New DataSet("GDD")

    Friend Sub New(ByVal oSysCom As CSysCom)
        moSysCom = oSysCom
    End Sub

    Public ReadOnly Property pSysCom As CSysCom
        Get
            Return moSysCom
        End Get
    End Property

    ''' <summary>The program's own TrataBD, one for the session.</summary>
    Public Function CreateTrataBD() As TrataBD
        If moTrataBD Is Nothing Then moTrataBD = New TrataBD(Me)
        Return moTrataBD
    End Function

    ''' <summary>A TrataBD of its own for an automodule.</summary>
    Public Function CreateNewTrataBD() As TrataBD
        Return New TrataBD(Me)
    End Function

    ''' <summary>Reads the local tables again from their file.</summary>
    Friend Sub LeTabelas()
        Tabelas.Reset()
        Dim sArquivo As String = Configuracao.CaminhoD1("GDD.xml")
        If IO.File.Exists(sArquivo) Then Tabelas.ReadXml(sArquivo)
    End Sub

End Class

Public Class TrataBD

    Private ReadOnly moGDD As GDD

    Friend Sub New(ByVal oGDD As GDD)
        moGDD = oGDD
    End Sub

    Public ReadOnly Property pGDD As GDD
        Get
            Return moGDD
        End Get
    End Property

    ''' <summary>Opens the tables for a module: the stand-in keeps one set of tables for every module.</summary>
    Public Sub InicializaInfoSistema(ByVal sModuloID As String, ByVal iVersaoModulo As Integer)
        moGDD.LeTabelas()
    End Sub

    Public Sub InicializaInfoModuloAuxiliar(ByVal sModuloID As String, ByVal iVersaoModulo As Integer)
        moGDD.LeTabelas()
    End Sub

    Public Sub AtualizaTabelasSistema()
        moGDD.LeTabelas()
    End Sub

    ''' <summary>Reads the tables again; True when the table is there afterwards.</summary>
    Public Function AtualizaUmaTabela(ByVal sCodTabela As String, ByVal iVersao As Integer, ByVal bForcaAtualizacaoTotal As Boolean) As Boolean
        moGDD.LeTabelas()
        Return moGDD.Tabelas.Tables.Contains(sCodTabela)
    End Function

    ''' <summary>The database of the local tables: one for each call.</summary>
    Public Function AbrePRBanco(ByVal iTipoBanco As Integer) As BancoGDD
        Return New BancoGDD(moGDD)
    End Function

    Public Function DescrDominio(ByVal sCodTabela As String, ByVal vDominio As Object) As String
        If Not moGDD.Tabelas.Tables.Contains(sCodTabela) Then Return ""
        For Each oLinha As DataRow In moGDD.Tabelas.Tables(sCodTabela).Rows
            If CStr(oLinha("Codigo")) = CStr(vDominio) Then Return CStr(oLinha("Descricao"))
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The items of a domain table: rows 0 to 3 hold code, abbreviation, description and active
    ''' flag; the items are in columns 1 to n (column 0 stays empty).
    ''' </summary>
    Public Function RetornaArrayDominios(ByVal sCodTabela As String) As String(,)
        Dim oLinhas As DataRowCollection = Nothing
        If moGDD.Tabelas.Tables.Contains(sCodTabela) Then oLinhas = moGDD.Tabelas.Tables(sCodTabela).Rows
        Dim saRetorno(3, If(oLinhas Is Nothing, 0, oLinhas.Count)) As String
        For i As Integer = 1 To saRetorno.GetUpperBound(1)
            saRetorno(0, i) = CStr(oLinhas(i - 1)("Codigo"))
            saRetorno(1, i) = CStr(oLinhas(i - 1)("Abrev"))
            saRetorno(2, i) = CStr(oLinhas(i - 1)("Descricao"))
            saRetorno(3, i) = CStr(oLinhas(i - 1)("IndAtivo"))
        Next
        Return saRetorno
    End Function

End Class
