Imports NorteNix.Servidor.Permissoes
Namespace Servidor.Mainframe
''' <summary>
''' Classe virtual para a definição do framework de comunicação com o main-frame via APPC (cliente).
''' Fornece os métodos base para a construção da estrutura de dados corretos para a transação CICS.
''' </summary>
Public MustInherit Class TransacaoCobol
    Public sTransacao As String
    Public sWindow As String
    Public sSistema As String
    Public sJob As String
    Public sPrograma As String
    Public bGCI As Boolean
    ''' <summary>
    ''' Declared without a type, so Cin and Cout are Object and every use of them is late-bound.
    ''' </summary>
    Public Cin
    Public Cout
    ' Declarações de classes
    Private moTr
    ''' <summary>
    ''' Construtor que carrega a classe de transação COBOL
    ''' </summary>
    Public Sub New()
        ' The library object must exist before the collections are built, because CreateCollection
        ' calls through moTr; moving this after the next two lines makes them fail on Nothing.
        moTr = CreateObject("PRD1LibC.CMfTransacao")
        Cin = CreateCollection()
        Cout = CreateCollection()
        ' This runs from the base constructor, before the subclass's own field initializers and
        ' constructor body, so subclass fields are not set yet when InicializaCampos runs.
        InicializaCampos()
    End Sub
    ''' <summary>
    ''' Obtém a estrutura de variaveis teste para a transação COBOL
    ''' </summary>
    Protected MustOverride Sub InicializaCampos()
    ''' <summary>
    ''' Cria uma coleção de variaveis
    ''' </summary>
    Protected Function CreateCollection()
        ' Late-bound call on the COM object, so a wrong member name or argument shows up only at
        ' run time.
        Return moTr.NewCollection()
    End Function
    ''' <summary>
    ''' Obtem o tamanho do header de entrada
    ''' </summary>
    Protected ReadOnly Property SIZE_NOVO_HDR_IN() As Integer
        Get
            ' Read from the library on every access rather than cached here.
            Return moTr.SIZE_NOVO_HDR_IN
        End Get
    End Property
    ''' <summary>
    ''' Obtem o tamanho do header de saída
    ''' </summary>
    Protected ReadOnly Property SIZE_NOVO_HDR_OUT() As Integer
        Get
            Return moTr.SIZE_NOVO_HDR_OUT
        End Get
    End Property
    ''' <summary>
    ''' Constante para tipagem de campo para o main-frame para numerico
    ''' </summary>
    Protected ReadOnly Property PIC_NUM() As Short
        Get
            ' Converts the Integer-based enum to Short. PIC_NUM is 0 and PIC_ALFA is 1, so the
            ' value always fits.
            Return TiposDeCampoMainframe.PIC_NUM
        End Get
    End Property
    ''' <summary>
    ''' Constante para tipagem de campo para o main-frame para alfanumerico
    ''' </summary>
    Protected ReadOnly Property PIC_ALFA() As Short
        Get
            Return TiposDeCampoMainframe.PIC_ALFA
        End Get
    End Property
    ''' <summary>
    ''' Define o tipo de header para transações com retorno de execução (GCI).
    ''' </summary>
    ''' <param name="sMsgKey">
    ''' Byte inicial da área de dados considerados para o cabeçalho.
    ''' </param>
    ''' <param name="Cin">
    ''' Coleção de classes de entrada.
    ''' </param>
    ''' <param name="Cout">
    ''' Coleção de classes de saída.
    ''' </param>
    ''' <remarks>
    ''' Método obsoleto.
    ''' </remarks>
    Protected Sub DefineHeader90(ByVal sMsgKey As String, ByVal Cin As Object, ByVal Cout As Object)
        ' The Cin and Cout parameters hide the fields of the same name, so the library gets the
        ' collections the caller passes, not necessarily the fields.
        moTr.DefineHeader90(sMsgKey, Cin, Cout)
    End Sub
    ''' <summary>
    ''' Define o tipo de header para transações com retorno.
    ''' </summary>
    ''' <param name="sMsgKey">
    ''' Byte inicial da área de dados considerados para o cabeçalho.
    ''' </param>
    ''' <param name="Cp_in">
    ''' Coleção de classes de entrada.
    ''' </param>
    ''' <param name="Cp_out">
    ''' Coleção de classes de saída.
    ''' </param>
    ''' <param name="bDefineHeader">
    ''' Booleano que determina se existe header na transação.
    ''' </param>
    ''' <remarks>
    ''' Método obsoleto.
    ''' </remarks>
    Protected Sub DefineTransacao(ByVal sMsgKey As String, ByVal Cp_in As Object, ByVal Cp_out As Object, Optional ByVal bDefineHeader As Boolean = True, Optional ByVal bEntradaBinaria As Boolean = False, Optional ByVal bSaidaBinaria As Boolean = False)
        moTr.DefineTransacao(sMsgKey, Cp_in, Cp_out, bDefineHeader, bEntradaBinaria, bSaidaBinaria)
    End Sub
    ''' <summary>
    ''' Define um campo a ser considerado na classe deste
    ''' </summary>
    ''' <param name="sClasse">
    ''' Classe em que o campo deve ser indexado.
    ''' </param>
    ''' <param name="sCampo">
    ''' Nome do campo.
    ''' </param>
    ''' <param name="lTam">
    ''' Tamanho da variável.
    ''' </param>
    ''' <param name="eTipo">
    ''' Tipo da variável:
    ''' <list type="bullet">
    ''' <item>PIC_NUM</item>
    ''' <item>PIC_ALFA</item>
    ''' </list>
    ''' </param>
    ''' <param name="lposreg">
    ''' Posição do registro em relação como o sistema se encontra.
    ''' </param>
    ''' <param name="bGrupo">
    ''' Valor lógico para análise se o campo faz parte de um grupo.
    ''' </param>
    ''' <param name="iGrupo">
    ''' Número do grupo do qual o campo faz parte.
    ''' </param>
    Protected Sub DefineCampos2(ByRef sClasse As Object, ByVal sCampo As String, ByVal lTam As Integer, _
                                ByVal eTipo As TiposDeCampoMainframe, ByRef lposreg As Integer, _
                                Optional ByVal bGrupo As Boolean = False, Optional ByRef iGrupo As Object = 0, _
                                Optional ByVal sDescricao As String = "", Optional ByVal bUpperCase As Boolean = True, Optional ByVal bSemAcentuacao As Boolean = True, Optional ByVal bSemBrancos As Boolean = False)
        ' lposreg and iGrupo are ByRef, so any value the library writes back is seen by the
        ' caller's next definition.
        moTr.DefineCampos2(sClasse, sCampo, lTam, eTipo, lposreg, bGrupo, iGrupo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos)
    End Sub
    ''' <summary>
    ''' Define um campo a ser considerado na classe deste
    ''' </summary>
    ''' <param name="sClasse">
    ''' Classe em que o campo deve ser indexado.
    ''' </param>
    ''' <param name="sCampo">
    ''' Nome do campo.
    ''' </param>
    ''' <param name="lTam">
    ''' Tamanho da variável.
    ''' </param>
    ''' <param name="eTipo">
    ''' Tipo da variável:
    ''' <list type="bullet">
    ''' <item>PIC_NUM</item>
    ''' <item>PIC_ALFA</item>
    ''' </list>
    ''' </param>
    ''' <param name="lposreg">
    ''' Posição do registro em relação como o sistema se encontra.
    ''' </param>
    ''' <param name="bGrupo">
    ''' Valor lógico para análise se o campo faz parte de um grupo.
    ''' </param>
    ''' <param name="iGrupo">
    ''' Número do grupo do qual o campo faz parte.
    ''' </param>
    ''' <remarks>
    ''' Método obsoleto.
    ''' </remarks>
    Protected Sub DefineCampos(ByRef sClasse As Object, ByVal sCampo As String, ByVal lTam As Integer, _
                                ByVal eTipo As TiposDeCampoMainframe, ByRef lposreg As Integer, _
                                Optional ByVal bGrupo As Boolean = False, Optional ByRef iGrupo As Object = 0, _
                                Optional ByVal sDescricao As String = "", Optional ByVal bUpperCase As Boolean = True, Optional ByVal bSemAcentuacao As Boolean = True, Optional ByVal bSemBrancos As Boolean = False)
        ' Goes to the same library call as DefineCampos2, so both methods behave the same.
        moTr.DefineCampos2(sClasse, sCampo, lTam, eTipo, lposreg, bGrupo, iGrupo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos)
    End Sub
    ''' <summary>
    ''' Define uma matriz de campos em uma classe.
    ''' </summary>
    ''' <param name="oClasse">
    ''' Classe na qual o grupo irá ser definido.
    ''' </param>
    ''' <param name="sCampo">
    ''' Nome da variável.
    ''' </param>
    ''' <param name="lposreg">
    ''' Posição na qual o grupo está inserido em relação ao sistema.
    ''' </param>
    ''' <param name="iGrupo">
    ''' Número do grupo.
    ''' </param>
    ''' <param name="iQtdOcorr">
    ''' Quantidade de ocorrência da matriz.
    ''' </param>
    ''' <remarks>
    ''' Função utilizada para definir uma matriz de campos em uma classe
    ''' </remarks>
    Protected Sub DefineGrupo(ByRef oClasse As Object, ByVal sCampo As String, _
                            ByRef lposreg As Integer, ByRef iGrupo As Integer, _
                            Optional ByVal iQtdOcorr As Short = 1)
        ' iQtdOcorr is a Short, so at most 32767 occurrences can be passed.
        moTr.DefineGrupo(oClasse, sCampo, lposreg, iGrupo, iQtdOcorr)
    End Sub
    ''' <summary>
    ''' Encerra um grupo de campos em uma classe.
    ''' </summary>
    ''' <param name="oClasse">
    ''' Nome da variável que corresponde a classe.
    ''' </param>
    ''' <param name="iGrupo">
    ''' Número do grupo.
    ''' </param>
    ''' <param name="lposreg">
    ''' Posição do registro em relação ao sistema.
    ''' </param>
    Protected Sub EncerraGrupo(ByRef oClasse As Object, ByRef iGrupo As Integer, ByRef lposreg As Integer)
        moTr.EncerraGrupo(oClasse, iGrupo, lposreg)
    End Sub
    ''' <summary>
    ''' Redefine um campo a ser considerado na classe deste
    ''' </summary>
    ''' <param name="sClasse">
    ''' Classe em que o campo deve ser indexado.
    ''' </param>
    ''' <param name="sCampo">
    ''' Nome do campo.
    ''' </param>
    ''' <param name="lTam">
    ''' Tamanho da variável.
    ''' </param>
    ''' <param name="eTipo">
    ''' Tipo da variável:
    ''' <list type="bullet">
    ''' <item>PIC_NUM</item>
    ''' <item>PIC_ALFA</item>
    ''' </list>
    ''' </param>
    ''' <param name="lposreg">
    ''' Posição do registro em relação como o sistema se encontra.
    ''' </param>
    ''' <param name="bGrupo">
    ''' Valor lógico para análise se o campo faz parte de um grupo.
    ''' </param>
    ''' <param name="iGrupo">
    ''' Número do grupo do qual o campo faz parte.
    ''' </param>
    ''' <remarks>
    ''' Método obsoleto.
    ''' </remarks>
    Protected Sub ReDefineCampos(ByRef sClasse As Object, ByVal sCampo As String, ByVal lTam As Integer, _
                            ByVal eTipo As TiposDeCampoMainframe, ByRef lposreg As Integer, _
                            Optional ByVal bGrupo As Boolean = False, Optional ByRef iGrupo As Object = 0, _
                            Optional ByVal sDescricao As String = "", Optional ByVal bUpperCase As Boolean = True, Optional ByVal bSemAcentuacao As Boolean = True, Optional ByVal bSemBrancos As Boolean = False)
        moTr.ReDefineCampos(sClasse, sCampo, lTam, eTipo, lposreg, bGrupo, iGrupo, sDescricao, bUpperCase, bSemAcentuacao, bSemBrancos)

    End Sub
    ''' <summary>
    ''' Redefine uma matriz de campos em uma classe.
    ''' </summary>
    ''' <param name="sClasse">
    ''' Classe na qual o grupo irá ser definido.
    ''' </param>
    ''' <param name="sCampo">
    ''' Nome da variável.
    ''' </param>
    ''' <param name="lposreg">
    ''' Posição na qual o grupo está inserido em relação ao sistema.
    ''' </param>
    ''' <param name="iGrupo">
    ''' Número do grupo.
    ''' </param>
    ''' <param name="iQtdOcor">
    ''' Quantidade de ocorrência da matriz.
    ''' </param>
    Protected Sub ReDefineGrupo(ByRef sClasse As Object, ByVal sCampo As String, _
                            ByRef lposreg As Integer, ByRef iGrupo As Object, ByVal iQtdOcor As Short)
        moTr.ReDefineGrupo(sClasse, sCampo, lposreg, iGrupo, iQtdOcor)
    End Sub
    #Region "Conversões"
    ''' <summary>
    ''' Converte uma dada área de string para um campo definido em uma dada transação Cobol.
    ''' </summary>
    ''' <param name="oTrans">
    ''' Classe com os níveis expressos no formato de COLLECTION da classe.
    ''' </param>
    ''' <param name="sEntrada">
    ''' Área de dados contendo a estrutura de dados com dimensão (SIZE_NOVA_HDR_IN + Tamanho de todos os campos).
    ''' </param>
    Public Shared Sub StringToCampo(ByRef oTrans As Object, ByVal sEntrada As String)
        Dim v As VBant.TransacaoCobolVB6
        Dim oTr
        ' Shared method, so it uses a new library instance per call instead of moTr and can be
        ' called without a TransacaoCobol instance.
        oTr = CreateObject("PRD1LibC.CMfTransacao")
        ' The COM call gets the wrapper, not oTrans itself. Because oTrans is ByRef, a new object
        ' assigned to it also reaches the caller.
        v = New VBant.TransacaoCobolVB6(oTrans)
        oTr.StringToCampo(v, sEntrada)
    End Sub
    ''' <summary>
    ''' Converte um campo para uma área de string
    ''' </summary>
    ''' <param name="sClasse">
    ''' Nível que se irá converter para o formato de transação Cobol.
    ''' </param>
    ''' <returns>
    ''' Área de memória contendo os campos ingressados na classe deste.
    ''' </returns>
    Public Shared Function CampoToString(ByRef sClasse) As String
        Dim v As VBant.TransacaoCobolVB6
        Dim oTr
        ' Each call creates its own library instance, just as StringToCampo does.
        oTr = CreateObject("PRD1LibC.CMfTransacao")
        v = New VBant.TransacaoCobolVB6(sClasse)
        Return oTr.CampoToString(v)
    End Function
    #End Region
    #Region "Permissoes"

    ''' <summary>
    ''' Permite obter a permissão de acesso à transação
    ''' </summary>
    Public Function getPermissao() As Permissoes.Transacao
        ' sWindow and sTransacao are read at call time, so they must be set before permissions are
        ' requested. If they are not, Nothing is passed.
        Return New Permissoes.Transacao(sWindow, sTransacao)
    End Function
    ''' <summary>
    ''' Permite obter a permissão de acesso à transação de acordo com a função
    ''' </summary>
    Public Function getPermissao(ByVal funcao As String) As Permissoes.Transacao
        ' Same as the overload above, but also passes funcao for a function-level permission.
        Return New Permissoes.Transacao(sWindow, sTransacao, funcao)
    End Function

    #End Region
    ''' <summary>
    ''' Indica o tipo de campos reconhecíveis pela transação COBOL.
    ''' </summary>
    Public Enum TiposDeCampoMainframe
        ''' <summary>
        ''' Número inteiro
        ''' </summary>
        PIC_NUM = 0
        ''' <summary>
        ''' Texto
        ''' </summary>
        PIC_ALFA = 1
        Num = PIC_NUM
        Numerico = PIC_NUM
        CampoNum = PIC_NUM
        picZ = PIC_NUM
        Alfa = PIC_ALFA
        Alfanumerico = PIC_ALFA
        CampoAlfaNum = PIC_ALFA
        picX = PIC_ALFA
    End Enum
End Class
End Namespace
