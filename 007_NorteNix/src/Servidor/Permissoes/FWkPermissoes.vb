' Defines permission rules that answer Autorizado by checking the current session from
' FunServ.getMTM, plus a Conjunto that combines several rules with AND or OR. Each rule carries a
' logical operation in the inherited miOperacao. That operation only matters inside a Conjunto,
' where it tells how the rule joins the result built so far. Every ToString reports the
' restriction together with a fresh Autorizado result, so it queries the session on each call.
Namespace Servidor.Permissoes
Public Class ClienteLogado
    Inherits Permissao
    Private msCliente As String
    Public Sub New(ByVal cliente As String)
        Me.New(TipoOperacaoLogica.operacaoNaoInformada, cliente)
    End Sub
    Public Sub New(ByVal iTpOper As TipoOperacaoLogica, ByVal cliente As String)
        msCliente = cliente
        miOperacao = iTpOper
    End Sub
    Public Overrides Function ToString() As String
        Return "Restrito ao cliente " & msCliente & "(cliente logado " & FunServ.getMTM.Cliente & ")" & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
    End Function
    Public Overrides Function Autorizado() As Boolean
        ' The comparison ignores surrounding spaces and case, so " abc " matches a logged client
        ' of "ABC"; a Nothing msCliente throws on Trim.
        If FunServ.getMTM.Cliente.Trim.ToUpper = msCliente.Trim.ToUpper Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
''' <summary>
''' Inside this namespace the class name hides Servidor.AmbienteLogado, which is why the field and
''' constructors spell out the qualified type.
''' </summary>
Public Class AmbienteLogado
    Inherits Permissao
    'Propriedade(s)
    Private msAmbiente As Servidor.AmbienteLogado

    'Metodos Contrutores
    Public Sub New(ByVal ambiente As Servidor.AmbienteLogado)
        Me.New(TipoOperacaoLogica.operacaoNaoInformada, ambiente)
    End Sub
    Public Sub New(ByVal iTpOper As TipoOperacaoLogica, ByVal ambiente As Servidor.AmbienteLogado)
        msAmbiente = ambiente
        Me.miOperacao = iTpOper
    End Sub
    'Metodos da classe
    Public Overrides Function ToString() As String
        Return "Restrito ao ambiente " & msAmbiente.ToString & "(ambiente logado " & FunServ.getMTM.Ambiente.ToString & ")" & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
    End Function

    'Tenta acessar o nivelSistema via MTM
    Public Overrides Function Autorizado() As Boolean
        ' Only exact equality with the session's environment authorizes.
        If Not FunServ.getMTM.Ambiente = Me.msAmbiente Then
            Return False
        End If
        Return True
    End Function

End Class
Public Class CalmetecLogado
    Inherits Permissao
    Public Sub New()
        miOperacao = TipoOperacaoLogica.operacaoNaoInformada
    End Sub
    Public Sub New(ByVal iTpOperLogica As TipoOperacaoLogica)
        miOperacao = iTpOperLogica
    End Sub
    ''' <summary>
    ''' The string form defers to the inherited SetaOperacaoPorString, as in Livre and Conjunto; the
    ''' other constructors set miOperacao directly.
    ''' </summary>
    Public Sub New(ByVal sOperacaoLogica As String)
        SetaOperacaoPorString(sOperacaoLogica)
    End Sub

    Public Overrides Function ToString() As String
        Return "Restrito ao cliente CALMETEC " & "(cliente logado " & FunServ.getMTM.Cliente &
            ")" & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
    End Function
    Public Overrides Function Autorizado() As Boolean
        ' The result comes only from the session's flag, not from the client name that ToString
        ' prints.
        Return FunServ.getMTM.CalmetecLogado
    End Function
End Class
Public Class Conjunto
    Inherits Permissao

    ''' <summary>
    ''' Members kept in the order given: index 0 seeds the result, and each later one joins it
    ''' through its own Operacao.
    ''' </summary>
    Dim moPermissoes As ArrayList

    'ARQUITETURA PARA TRATAMENTO DE MULTIPLAS PERMISSOES

    'OPERAÇÕES PARA AGRUPAR PERMISSÕES
    '    1 - AndAlso
    '    2 - OrElse

    'REGRAS DE UTILIZACAO
    '    Mesmo tipo de operação
    'Autorizacao:
    '    1 - Permissao.Conjunto(TipoOperacaoLogica.operacaoAnd, permissao1, permissao2)
    '    2 - Permissao.Conjunto(TipoOperacaoLogica.operacaoOr, permissao1, permissao2)


    Public Sub New(ByVal iTpOperLogica As TipoOperacaoLogica, ByVal ParamArray permissoes() As Permissao)
        miOperacao = iTpOperLogica
        Inicializa(permissoes)

    End Sub


    Public Sub New(ByVal sOperacaoLogica As String, ByVal ParamArray permissoes() As Permissao)
        SetaOperacaoPorString(sOperacaoLogica)
        Inicializa(permissoes)
    End Sub

    Public Sub New(ByVal ParamArray permissoes() As Permissao)
        miOperacao = TipoOperacaoLogica.operacaoNaoInformada
        Inicializa(permissoes)
    End Sub

    ''' <summary>
    ''' Rejects fewer than two members and a first member that carries an operation. iQtde counts
    ''' members with no operation, starting with the first.
    ''' </summary>
    Private Sub Inicializa(ByVal ParamArray permissoes() As Permissao)
        Dim i As Short
        Dim iQtde As Short = 0
        Dim walker As Short
        moPermissoes = New ArrayList

        If permissoes.Length < 2 Then
            Throw New Exception("Utilize a classe Conjunto somente para autorizações com mais de uma transação/permissão!")
        End If

        'O primeiro parametro deve ser sempre operacaoNaoInformada
        'Isso é para evitar multiplas interpretações
        'Por exemplo = Nota1: Permissao(permis1) AndAlso Permissao(permis2)
        'Nota2: Permissao(permis1) AndAlso (Permissao(permis2) OrElse Permissao(permis3))
        'FAZER CONJUNTO=Nota3: Permissao(permis1) AndAlso Permissao(permis2) OrElse Permissao(permis3)

        If permissoes.GetValue(0).Operacao <> TipoOperacaoLogica.operacaoNaoInformada Then
            Throw New Exception("Não informe operação lógica no primeiro parâmetro de permissões da classe Conjunto!")
        Else
            iQtde += 1
        End If

        'Valida que todas existe somente uma operação definida
        For i = 0 To permissoes.Length - 1
            If i > 0 Then
                If permissoes.GetValue(i).Operacao = TipoOperacaoLogica.operacaoNaoInformada Then
                    iQtde += 1
                End If
            End If
            moPermissoes.Add(permissoes.GetValue(i))
        Next

        ' When the Conjunto has its own operation, every member must lack one (iQtde equal to the
        ' length), and that operation is then written onto members 1 onward. Conjunto(operacaoAND,
        ' p1, p2, p3) gives p1 And p2 And p3, while p2 carrying its own operation makes iQtde 2 of
        ' 3 and throws.
        If miOperacao <> TipoOperacaoLogica.operacaoNaoInformada AndAlso iQtde > 0 Then
            If iQtde <> permissoes.Length Then
                Throw New Exception("Operação lógica deve ser informada a partir do segundo elemento do conjunto de permissões!")
            End If

            'Seta uma operação comum a todas as operações definidas no conjunto
            'Por exemplo = Nota1: Permissao(permis1) AndAlso Permissao(permis2) AndAlso Permissao(permis3)
            'Nota2: Permissao(permis1) OrElse Permissao(permis2) OrElse Permissao(permis3)

            For walker = 1 To moPermissoes.Count - 1
                Dim oPerm As Permissao
                oPerm = CType(moPermissoes.Item(walker), Permissao)
                ' This changes the caller's own Permissao instances, so a rule reused elsewhere
                ' keeps the operation written here.
                oPerm.SetaOperacao(miOperacao)
            Next
        End If


    End Sub

    'Metodos da classe
    Public Overrides Function ToString() As String
        Dim str As String = ""
        Dim walker As Short

        ' Inicializa rejects fewer than two members, so the parentheses and verdict are always
        ' added.
        If moPermissoes.Count > 1 Then
            str = "( "
        End If

        For walker = 0 To moPermissoes.Count - 1
            If walker > 0 Then
                ' Any operation other than AND is shown as " ou ", matching the Or branch in
                ' Autorizado.
                str &= IIf(moPermissoes.Item(walker).Operacao = TipoOperacaoLogica.operacaoAND, " e ", " ou ")
            End If
            str &= CType(moPermissoes.Item(walker), Permissao).ToString
        Next

        If moPermissoes.Count > 1 Then
            str &= " )" & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End If

        Return str
    End Function


    Public Overrides Function Autorizado() As Boolean
        ' Folds left to right with no precedence, and the non-short-circuit And/Or evaluate every
        ' member. With p1 True, p2 AND False and p3 OR True, the result is (True And False) Or
        ' True, which is True. Later members with no operation take the Or branch.
        Dim blnRetorno As Boolean = moPermissoes.Item(0).Autorizado
        Dim walker As Short
        For walker = 1 To moPermissoes.Count - 1
            If moPermissoes.Item(walker).Operacao = TipoOperacaoLogica.operacaoAND Then
                blnRetorno = blnRetorno And moPermissoes.Item(walker).Autorizado
            Else
                blnRetorno = blnRetorno Or moPermissoes.Item(walker).Autorizado
            End If
        Next

        Return blnRetorno
    End Function

End Class
Public Class Livre
    Inherits Permissao
    Public Sub New()
        miOperacao = TipoOperacaoLogica.operacaoNaoInformada
    End Sub
    Public Sub New(ByVal iTpOperLogica As TipoOperacaoLogica)
        miOperacao = iTpOperLogica
    End Sub
    Public Sub New(ByVal sOperacaoLogica As String)
        SetaOperacaoPorString(sOperacaoLogica)
    End Sub

    Public Overrides Function ToString() As String
        Return "Acesso Livre" & "->" & "Autorizado"
    End Function
    ''' <summary>
    ''' Always authorizes, so inside a Conjunto an OR member forces True and an AND member leaves
    ''' the result unchanged.
    ''' </summary>
    Public Overrides Function Autorizado() As Boolean
        Return True
    End Function
End Class
End Namespace
