' Models access permissions as interchangeable rule objects: each concrete class derives from the
' abstract Permissao and answers Autorizado through its own test. That test is either a live
' lookup through FunServ (transaction rights, system level, logged client, logged environment) or
' a constant True. Each rule also carries a TipoOperacaoLogica set by its constructor, so callers
' can combine several rules, and a ToString description that embeds the current result. The base
' class also tracks the controls bound to a rule and builds help text for them, with a per-control
' flag that keeps a control from being reported twice until the flags are reset.
Namespace Servidor.Permissoes
#Region "Permissão por transação"
    Public Class Transacao
        Inherits Permissao
        Private msWindow, msTransacao, msFuncao As String

        Public Sub New(ByVal sWindow As String, ByVal sTransacao As String)
            Me.New(sWindow, sTransacao, "")
        End Sub

        'Responsabilidade--programador
        Public Sub New(ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
            ' A numeric first argument shifts the parameters one place left: it becomes the
            ' operation code, the next two become window and transaction, and the function is left
            ' empty. For example New("1", "cad", "inc") stores window "CAD", transaction "INC" and
            ' operation 1; through the two-argument constructor the transaction ends up empty.
            If IsNumeric(sWindow) Then
                Select Case Val(sWindow)
                    Case 0, 1, 2
                        msWindow = sTransacao.ToUpper
                        msTransacao = sFuncao.ToUpper
                        msFuncao = ""
                        miOperacao = Val(sWindow)
                    Case Else
                        ' Only 0, 1 and 2 are accepted as numeric codes; "5" or "-1" raises an
                        ' exception here instead of being read as a window name.
                        Throw New Exception("Window '" & sWindow & "' inválida para teste de permissões!")
                End Select
            Else
                ' For a non-numeric window the arguments keep their positions, each upper-cased
                ' before storage, and no operation is set.
                msWindow = sWindow.ToUpper
                msTransacao = sTransacao.ToUpper
                msFuncao = sFuncao.ToUpper
                miOperacao = TipoOperacaoLogica.operacaoNaoInformada
            End If
        End Sub

        'Responsabilidade--programador
        Public Sub New(ByVal iTpOper As TipoOperacaoLogica, ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
            Me.New(sWindow, sTransacao, sFuncao)
            ' Assigned after the chained constructor, so an explicit operation replaces any code
            ' taken from a numeric window.
            miOperacao = iTpOper
        End Sub

        Public Sub New(ByVal sOperacaoLogica As String, ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
            Me.New(sWindow, sTransacao, sFuncao)
            ' Same as above, but the operation comes from text such as "OU" or "AND", parsed by
            ' SetaOperacaoPorString.
            Me.SetaOperacaoPorString(sOperacaoLogica)
        End Sub

        Public Overrides Function ToString() As String
            ' The function appears in parentheses only when one was given, e.g.
            ' "CAD/INC(X)->Autorizado" or "CAD/INC->Não autorizado"; building the text calls
            ' Autorizado and so repeats the permission lookup.
            Return msWindow & "/" & msTransacao & IIf(msFuncao <> "", "(" & msFuncao & ")", "") & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End Function

        Public Overrides Function Autorizado() As Boolean
            ' Not cached: every call queries PossuiPerm with the stored window, transaction and
            ' function, passing Nothing as the fourth argument.
            Return FunServ.PossuiPerm(msWindow, msTransacao, msFuncao, Nothing)
        End Function
    End Class '
#End Region

#Region "Permissao por transação pública"

    Public Class TransacaoPublica
        Inherits Permissao
        ''' <summary>
        ''' Kept in the caller's casing, unlike Transacao; these values only appear in ToString.
        ''' </summary>
        Private msWindow, msTransacao As String

        'Responsabilidade--programador
        Public Sub New(ByVal iTpOper As TipoOperacaoLogica, ByVal sWindow As String, ByVal sTransacao As String)
            MyBase.New()
            miOperacao = iTpOper
            msTransacao = sTransacao
            msWindow = sWindow
        End Sub

        'Responsabilidade--programador
        Public Sub New(ByVal sWindow As String, ByVal sTransacao As String)
            Me.New(TipoOperacaoLogica.operacaoNaoInformada, sWindow, sTransacao)
        End Sub

        Public Overrides Function Autorizado() As Boolean
            ' Grants access unconditionally; window and transaction play no part in the decision.
            Return True
        End Function

        Public Overrides Function ToString() As String
            Return "Transação Pública (" & msWindow & "/" & msTransacao & ")" & "->Autorizado"
        End Function
    End Class '
#End Region

#Region "Permissao por Sistema"
    Public Class SistemaAutorizado
        Inherits Permissao
        Private msSistema As String

        'Responsabilidade--programador
        Public Sub New(ByVal iTpOper As TipoOperacaoLogica, ByVal sistema As String)
            MyBase.New()
            msSistema = sistema
            miOperacao = iTpOper
        End Sub

        'Responsabilidade--programador
        Public Sub New(ByVal sistema As String)
            Me.New(TipoOperacaoLogica.operacaoNaoInformada, sistema)
        End Sub

        Public Overrides Function Autorizado() As Boolean
            ' Constant True, so the ToString below always ends in "Autorizado"; the system name is
            ' only descriptive.
            Return True
        End Function

        Public Overrides Function ToString() As String
            Return "Sistema " & msSistema & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End Function
    End Class '
#End Region

#Region "Permissao por nivel do Sistema"
    Public Class NivelSistema
        Inherits Permissao
        Private msSistema As String
        ''' <summary>
        ''' Highest level number that still grants access; smaller user level numbers pass the test.
        ''' </summary>
        Private miNivel As Short

        'Responsabilidade--programador
        Public Sub New(ByVal iTpOper As TipoOperacaoLogica, ByVal sistema As String, ByVal nivelMinimo As Short)
            MyBase.New()
            msSistema = sistema
            miNivel = nivelMinimo
            miOperacao = iTpOper
        End Sub

        'Responsabilidade--programador
        Public Sub New(ByVal sistema As String, ByVal nivelMinimo As Short)
            Me.New(TipoOperacaoLogica.operacaoNaoInformada, sistema, nivelMinimo)
        End Sub

        Public Overrides Function Autorizado() As Boolean
            ' Authorized when the user's level number in the system is at or below the stored one:
            ' with nivelMinimo 3, a user at level 2 passes (2 <= 3) and one at level 4 does not.
            ' The level is fetched anew on each call.
            Return FunServ.getMTM.getNivelSistema(msSistema) <= miNivel
        End Function

        Public Overrides Function ToString() As String
            Return "Nível mínimo " & getDescricaoNivel(miNivel) & _
                " no sistema " & msSistema & _
                "(nível do usuário: " & getDescricaoNivel(FunServ.getMTM.getNivelSistema(msSistema)) & ")" & _
                "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End Function

        Public Shared Function getDescricaoNivel(ByVal nivel As Short) As String
            ' Maps the four known level numbers to labels; any other value, including 0, yields an
            ' empty string, so ToString then prints nothing for that level.
            Select Case nivel
                Case 1
                    Return "Manutendor"
                Case 2
                    Return "Dono"
                Case 3
                    Return "Usuário"
                Case 4
                    Return "Operador"
                Case Else
                    Return ""
            End Select
        End Function
    End Class '
#End Region

#Region "Acesso restrito a TELTALIX"
    ''' <summary>
    ''' Authorized only when the logged client is TELTALIX. ToString also shows the current client
    ''' name.
    ''' </summary>
    Public Class TeltalixLogado
        Inherits Permissao

        'Responsabilidade--programador
        Public Sub New()
            ' Repeats the field's default explicitly; the three constructors differ only in how
            ' the operation is given.
            miOperacao = TipoOperacaoLogica.operacaoNaoInformada
        End Sub

        Public Sub New(ByVal iTpOperLogica As TipoOperacaoLogica)
            miOperacao = iTpOperLogica
        End Sub

        Public Sub New(ByVal sOperacaoLogica As String)
            ' Unrecognized text leaves the operation as operacaoNaoInformada.
            Me.SetaOperacaoPorString(sOperacaoLogica)
        End Sub

        Public Overrides Function Autorizado() As Boolean
            Return FunServ.getMTM.TeltalixLogado
        End Function

        Public Overrides Function ToString() As String
            Return "Restrito ao cliente TELTALIX (cliente logado " & FunServ.getMTM.Cliente & ")" & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End Function
    End Class

#End Region

#Region "Acesso restrito a cliente diferente de TELTALIX"
    ''' <summary>
    ''' Exact complement of TeltalixLogado: both read the same getMTM flag, so at any one moment
    ''' exactly one of the two authorizes.
    ''' </summary>
    Public Class NotTeltalixLogado
        Inherits Permissao

        'Responsabilidade--programador
        Public Sub New()
            miOperacao = TipoOperacaoLogica.operacaoNaoInformada
        End Sub

        Public Sub New(ByVal iTpOperLogica As TipoOperacaoLogica)
            miOperacao = iTpOperLogica
        End Sub

        Public Sub New(ByVal sOperacaoLogica As String)
            Me.SetaOperacaoPorString(sOperacaoLogica)
        End Sub

        Public Overrides Function Autorizado() As Boolean
            'Aqui como esta devidamente testado como Not, e igual desta forma, não deve ser alterado
            Return Not FunServ.getMTM.TeltalixLogado
        End Function

        Public Overrides Function ToString() As String
            Return "Restrito a cliente diferente de TELTALIX (cliente logado " & FunServ.getMTM.Cliente & ")" & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End Function
    End Class
#End Region

#Region "Acesso restrito a CALMETEC"
    ''' <summary>
    ''' Authorizes only while CalmetecLogado is false, that is for every logged client except the
    ''' one that flag identifies.
    ''' </summary>
    Public Class NotCalmetecLogado
        Inherits Permissao

        'Responsabilidade--programador
        Public Sub New()
            miOperacao = TipoOperacaoLogica.operacaoNaoInformada
        End Sub

        Public Sub New(ByVal iTpOperLogica As TipoOperacaoLogica)
            miOperacao = iTpOperLogica
        End Sub

        Public Sub New(ByVal sOperacaoLogica As String)
            Me.SetaOperacaoPorString(sOperacaoLogica)
        End Sub

        Public Overrides Function Autorizado() As Boolean
            'Aqui como esta devidamente testado como Not, e igual desta forma, não deve ser alterado
            Return Not FunServ.getMTM.CalmetecLogado
        End Function

        Public Overrides Function ToString() As String
            Return "Restrito a cliente diferente de CALMETEC (cliente logado " & FunServ.getMTM.Cliente & ")" & "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End Function
    End Class
#End Region

#Region "Acesso restrito a ambiente logado"
    Public Class NotAmbienteLogado
        Inherits Permissao
        ''' <summary>
        ''' Environment excluded by this rule; compared with the logged environment on every
        ''' Autorizado call.
        ''' </summary>
        Dim msAmbiente As Servidor.AmbienteLogado

        'Responsabilidade--programador
        Public Sub New(ByVal iTpOper As TipoOperacaoLogica, ByVal ambiente As Servidor.AmbienteLogado)
            MyBase.New()
            msAmbiente = ambiente
            miOperacao = iTpOper
        End Sub

        'Responsabilidade--programador
        Public Sub New(ByVal ambiente As Servidor.AmbienteLogado)
            Me.New(TipoOperacaoLogica.operacaoNaoInformada, ambiente)
        End Sub

        Public Overrides Function ToString() As String
            Return "Restrito ao ambiente diferente de " & msAmbiente.ToString & _
                "(ambiente logado " & FunServ.getMTM.Ambiente.ToString & ")" & _
                "->" & IIf(Me.Autorizado, "Autorizado", "Não autorizado")
        End Function

        Public Overrides Function Autorizado() As Boolean
            ' True for any logged environment other than the stored one: with stored value A, a
            ' logged B authorizes and a logged A does not.
            Return (FunServ.getMTM.Ambiente <> msAmbiente)
        End Function
    End Class '
#End Region

#Region "Classe abstrata base"
    'Classe abstrata base.
    Public MustInherit Class Permissao
        ''' <summary>
        ''' Rules built without an operation keep this value; subclasses overwrite it from their
        ''' constructors.
        ''' </summary>
        Protected miOperacao As TipoOperacaoLogica = TipoOperacaoLogica.operacaoNaoInformada
        Private msLabelText As String
        ''' <summary>
        ''' Bound controls keyed by control Name, so two controls sharing a name occupy one entry,
        ''' and iteration follows sorted key order.
        ''' </summary>
        Private moControlesVinculados As New SortedList

        ''' <summary>
        ''' Pairs a bound control with a flag telling whether its help text was already produced
        ''' since the last reset.
        ''' </summary>
        Private Class ControleVinculado
            Public Controle As Control = Nothing
            Public AjudaUtilizado As Boolean = False
        End Class

        'Responsabilidade--programador
        Public MustOverride Function ToString() As String

        'Responsabilidade--programador.
        Public MustOverride Function Autorizado() As Boolean

        Protected Sub SetaOperacaoPorString(ByVal sOperacaoLogica As String)
            ' Trims and upper-cases first, so " ou " and "Or" both give operacaoOR; English and
            ' Portuguese words are accepted, and anything else, including an empty string, falls
            ' back to operacaoNaoInformada.
            Select Case sOperacaoLogica.ToUpper.Trim()
                Case "OR", "OU"
                    miOperacao = TipoOperacaoLogica.operacaoOR
                Case "AND", "E"
                    miOperacao = TipoOperacaoLogica.operacaoAND
                Case Else
                    miOperacao = TipoOperacaoLogica.operacaoNaoInformada
            End Select
        End Sub

        Public ReadOnly Property Operacao() As TipoOperacaoLogica
            Get
                Return miOperacao
            End Get
        End Property

        ''' <summary>
        ''' Lets code in the same assembly change the operation after construction, bypassing the
        ''' constructors.
        ''' </summary>
        Friend Sub SetaOperacao(ByVal iTpOper As TipoOperacaoLogica)
            miOperacao = iTpOper
        End Sub

        Public Property LabelText() As String
            Get
                Return msLabelText
            End Get
            Set(ByVal Value As String)
                ' Strips every colon and ampersand, so a caption such as "&Salvar:" is stored as
                ' "Salvar".
                msLabelText = Value.Replace(":", "").Replace("&", "")
            End Set
        End Property

        ''' <summary>
        ''' A name already present keeps its original control and only has its flag cleared; a new
        ''' name is registered with the flag cleared as well.
        ''' </summary>
        Friend Sub AddControleVinculado(ByVal controle As Control)
            If moControlesVinculados.ContainsKey(controle.Name) Then
                CType(moControlesVinculados(controle.Name), ControleVinculado).AjudaUtilizado = False
            Else
                Dim c As New ControleVinculado
                c.Controle = controle
                c.AjudaUtilizado = False
                moControlesVinculados.Add(controle.Name, c)
            End If
        End Sub

        ''' <summary>
        ''' Clears every flag so the next InfoPermissaoControlesVinculados call reports all bound
        ''' controls again.
        ''' </summary>
        Friend Sub ZeraAjudaUtilizado()
            Dim c As ControleVinculado
            For Each c In moControlesVinculados.Values
                c.AjudaUtilizado = False
            Next
        End Sub

        ''' <summary>
        ''' Concatenates one line per bound control not yet reported, each followed by a line break.
        ''' Because InfoPermissaoControleVinculado sets the flag, a second call returns an empty
        ''' string until ZeraAjudaUtilizado runs.
        ''' </summary>
        Friend Function InfoPermissaoControlesVinculados() As String
            Dim info As String = ""
            Dim c As ControleVinculado
            For Each c In moControlesVinculados.Values
                If Not c.AjudaUtilizado Then
                    Dim sInfo As String = InfoPermissaoControleVinculado(c.Controle)
                    If sInfo <> "" Then
                        info &= sInfo & vbCrLf
                    End If
                End If
            Next
            Return info
        End Function

        Friend Function InfoPermissaoControleVinculado(ByVal controle As Control) As String
            Dim info As String = ""
            ' Matches by Name only, so any control with a registered name gets text; an
            ' unregistered name returns an empty string and touches no flag.
            If moControlesVinculados.ContainsKey(controle.Name) Then
                Dim tipoControle As String = ""
                ' The type prefix is the first match in this order, and other control types get
                ' none; a sample result is "Guia Dados: CAD/INC->Autorizado".
                If TypeOf controle Is TabPage Then
                    tipoControle = "Guia "
                ElseIf TypeOf controle Is RadioButton Or TypeOf controle Is CheckBox Then
                    tipoControle = "Opção "
                ElseIf TypeOf controle Is IButtonControl Then
                    tipoControle = "Botão "
                End If
                info = tipoControle & controle.Text & ": " & Me.ToString
                ' Marks the entry as reported so the bulk listing skips it.
                DirectCast(moControlesVinculados(controle.Name), ControleVinculado).AjudaUtilizado = True
            End If
            Return info
        End Function

        ''' <summary>
        ''' Fixed captions exposed to callers in the assembly; nothing in this class uses them
        ''' itself.
        ''' </summary>
        Friend Shared ReadOnly Property TextSempreAutorizado() As String
            Get
                Return "Sempre Autorizado"
            End Get
        End Property

        Friend Shared ReadOnly Property TextInfoNaoInicializada() As String
            Get
                Return "Permissões não inicializadas"
            End Get
        End Property
    End Class
#End Region
End Namespace
