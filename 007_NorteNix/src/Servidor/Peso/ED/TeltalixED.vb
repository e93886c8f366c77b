' Holds plain data records whose public fields are filled and read directly, each paired with a
' pacote string holding a dotted package name. All five constructors are Friend, so instances come
' only from code in the same assembly. TeltalixED and SessaoED do no further setup, while the
' other three hand the new instance to PesoObj.InicializaED before the caller receives it.
Namespace Servidor.Peso.ED
    ' <summary><b>Responsabilidade--pacote NorteNix</b></summary> 
    Public Class TeltalixED
        ''' <summary>
        ''' Two parallel sets of fields, suffixed Inc and Alt, each hold an IP string, an Integer id
        ''' and a DateTime.
        ''' </summary>
        Public ctrNroIpInc As String
        Public ctrOpeInc As Integer
        Public ctrDthInc As DateTime
        Public ctrNroIpAlt As String
        Public ctrOpeAlt As Integer
        Public ctrDthAlt As DateTime
        Public indMaxLinhas As Boolean
        Public lista As ArrayList
        Public pacote As String
        Friend Sub New()
            MyBase.New()
            ' Assigned after the base constructor; being a public field, callers may still
            ' overwrite it.
            pacote = "com.teltalix.util.superclasses"
        End Sub

    End Class '
    ' <summary><b>Responsabilidade--pacote NorteNix</b></summary> 
    Public Class SessaoED
        Public SOE_Ticket As String
        Public SOE_Organizacao As String
        Public SOE_Setor As String
        Public SOE_Matricula As Long
        Public SOE_Acoes As ArrayList
        Public SOE_SiglaOrganizacao As String
        Public SOE_CodOrganizacao As Integer
        Public SOE_Usuario As Integer     ' Outro id, Id do usuário logado
        Public SOE_Nome_Usuario As String   ' Nome do Usuario logado
        Public SES_Nro_IP As String         ' IP do servidor
        Public SES_Mensagem As String       ' Mensagem enviada pelo servidor
        ' Responsabilidade--desenvolvedor Extensão 
        Public pacote As String
        Friend Sub New()
            MyBase.New()
            ' Same pattern as TeltalixED: set once here, writable afterwards.
            pacote = "com.teltalix.soldaren.sca.ed"
        End Sub
    End Class

    Public Class PropListaED
        Public regInicial As Integer
        Public qtdeReg As Integer
        Public totalReg As Integer
        Public listaOrdem As ArrayList
        Friend Sub New()
            MyBase.New()
            ' Runs once per instance, after the base constructor, while the fields still hold
            ' their defaults.
            PesoObj.InicializaED(Me)
        End Sub

        ''' <summary>
        ''' Read-only here, while TeltalixED and SessaoED keep pacote in a writable field set by the
        ''' constructor.
        ''' </summary>
        Public ReadOnly Property pacote() As String
            Get
                Return "com.teltalix.soldaren.util.superclasses"
            End Get
        End Property
    End Class

    Public Class OrdemListaED
        Public propriedade As String
        Public crescente As Boolean
        Friend Sub New()
            MyBase.New()
            PesoObj.InicializaED(Me)
        End Sub

        Public ReadOnly Property pacote() As String
            Get
                Return "com.teltalix.soldaren.util.superclasses"
            End Get
        End Property
    End Class

    Public Class ControlePropriedadesOrg
        ''' <summary>
        ''' Parallel Inc and Atu sets, each with an IP string, a Long user id, a DateTime and an
        ''' organization string.
        ''' </summary>
        Public ctrNroIpInc As String
        Public ctrNroIpAtu As String
        Public ctrUsuInc As Long
        Public ctrUsuAtu As Long
        Public ctrDthInc As DateTime
        Public ctrDthAtu As DateTime
        Public ctrOrgInc As String
        Public ctrOrgAtu As String
        Friend Sub New()
            MyBase.New()
            PesoObj.InicializaED(Me)
        End Sub

        Public ReadOnly Property pacote() As String
            Get
                Return "com.teltalix.arqjava.controle"
            End Get
        End Property
    End Class
End Namespace
