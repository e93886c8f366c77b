' Keeps four process-wide string settings in a module, so every caller reads and writes the same
' values. FrmXML passes SenhaCertificado when opening the PFX certificate, and TraceExtension
' passes IdAssinada and TagAssinada to XmlSigner.SignXml. Each starts as Nothing until something
' assigns it, so they must be set before signing runs.
Imports NorteNix.Servidor

Module Configuracao

    Private mCaminho As String
    Public Property CaminhoCertificado() As String
        Get
            Return mCaminho
        End Get
        Set(ByVal Value As String)
            mCaminho = Value
        End Set
    End Property

    Private mSenha As String
    Public Property SenhaCertificado() As String
        Get
            Return mSenha
        End Get
        Set(ByVal Value As String)
            mSenha = Value
        End Set
    End Property

    Private mTag As String
    Public Property TagAssinada() As String
        Get
            Return mTag
        End Get
        Set(ByVal Value As String)
            mTag = Value
        End Set
    End Property

    Private mId As String
    Public Property IdAssinada() As String
        Get
            Return mId
        End Get
        Set(ByVal Value As String)
            mId = Value
        End Set
    End Property

End Module
