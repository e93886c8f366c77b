' An exception that carries a message type (error, alert or information) and a details string
' alongside its message. The two shorter constructors chain to the longer ones and pass the
' message as the details. So when no details are given, Detalhes repeats the message. Only the
' four-argument constructor hands an inner exception to the base class.
Namespace Exceptions
Public Class StrException
    Inherits Exception

    Private miTipoMsg As TipoMensagem
    ''' <summary>
    ''' Every constructor overwrites this initial value.
    ''' </summary>
    Private msDetalhes As String = ""

    Public Enum TipoMensagem As Integer
        MsgErro = 1
        MsgAlerta = 2
        MsgInformacao = 3
    End Enum

    Public Sub New(ByVal sMensagem As String, ByVal iTipoMensagem As TipoMensagem)
        Me.New(sMensagem, iTipoMensagem, sMensagem)
    End Sub

    ''' <summary>
    ''' Chains to the four-argument constructor, reusing the message as details.
    ''' </summary>
    Public Sub New(ByVal sMensagem As String, ByVal iTipoMensagem As TipoMensagem, ByVal oInnerException As System.Exception)
        Me.New(sMensagem, iTipoMensagem, oInnerException, sMensagem)
    End Sub

    Public Sub New(ByVal sMensagem As String, ByVal iTipoMensagem As TipoMensagem, ByVal detalhes As String)
        MyBase.New(sMensagem)
        miTipoMsg = iTipoMensagem
        msDetalhes = detalhes
    End Sub

    Public Sub New(ByVal sMensagem As String, ByVal iTipoMensagem As TipoMensagem, ByVal oInnerException As System.Exception, ByVal detalhes As String)
        MyBase.New(sMensagem, oInnerException)
        miTipoMsg = iTipoMensagem
        msDetalhes = detalhes
    End Sub

    Public ReadOnly Property Tipo() As TipoMensagem
        Get
            Return miTipoMsg
        End Get
    End Property

    Public ReadOnly Property Detalhes() As String
        Get
            Return msDetalhes
        End Get
    End Property

End Class
End Namespace
