' Holds the description of one printable item: the source control, its text, position and size,
' its font, and flags for multi-line and truncated output. It has no logic of its own, since every
' property only reads or writes its backing field. Any rule about these values is kept by the code
' that fills and reads these objects.
Namespace Util.Relatorios
    Public Class ObjetoImpressao
        ''' <summary>
        ''' Starts as Nothing, so code that reads an item must allow for one with no control
        ''' attached.
        ''' </summary>
        Private moControle As System.Windows.Forms.Control = Nothing
        Private msText As String = ""
        Private mY As Single = 0
        Private mX As Single = 0
        Private mWidth As Single = 0
        ''' <summary>
        ''' Unlike the other measures, height is kept as text, and the integer 0 initializer becomes
        ''' the string "0" through implicit conversion.
        ''' </summary>
        Private mHeight As String = 0
        ''' <summary>
        ''' Each instance creates its own 8-point regular font measured in points, which stays in
        ''' use until Font is assigned.
        ''' </summary>
        Private moFont As New Font("Microsoft Sans Serif", 8, FontStyle.Regular, GraphicsUnit.Point)
        Private mbMultiLine As Boolean = False
        Private mbTruncar As Boolean = False
        Private mbEhFramePrincipal As Boolean = False
        Private miNivelRecursivo As Integer = 0
        Private mbCabecalhoRodape As Boolean = False
        Private mbContinuaTexto As Boolean = False

        Public Property Controle() As Windows.Forms.Control
            Get
                Return moControle
            End Get
            Set(ByVal value As Windows.Forms.Control)
                moControle = value
            End Set
        End Property

        Public Property Text() As String
            Get
                Return msText
            End Get
            Set(ByVal value As String)
                msText = value
            End Set
        End Property

        Public Property Y() As Single
            Get
                Return mY
            End Get
            Set(ByVal value As Single)
                mY = value
            End Set
        End Property

        Public Property X() As Single
            Get
                Return mX
            End Get
            Set(ByVal value As Single)
                mX = value
            End Set
        End Property

        Public Property Width() As Single
            Get
                Return mWidth
            End Get
            Set(ByVal value As Single)
                mWidth = value
            End Set
        End Property

        ''' <summary>
        ''' Returns and accepts text, so a caller that needs a numeric height must convert it.
        ''' </summary>
        Public Property Height() As String
            Get
                Return mHeight
            End Get
            Set(ByVal value As String)
                mHeight = value
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return moFont
            End Get
            Set(ByVal value As Font)
                moFont = value
            End Set
        End Property

        Public Property MultiLine() As Boolean
            Get
                Return mbMultiLine
            End Get
            Set(ByVal value As Boolean)
                mbMultiLine = value
            End Set
        End Property

        Public Property Truncar() As Boolean
            Get
                Return mbTruncar
            End Get
            Set(ByVal value As Boolean)
                mbTruncar = value
            End Set
        End Property

        ''' <summary>
        ''' This flag and the next three are Friend, so only code in the same assembly can read or
        ''' set them. They start as False or 0 until that code assigns them.
        ''' </summary>
        Friend Property EhFramePrincipal() As Boolean
            Get
                Return mbEhFramePrincipal
            End Get
            Set(ByVal value As Boolean)
                mbEhFramePrincipal = value
            End Set
        End Property

        Friend Property NivelRecursivo() As Integer
            Get
                Return miNivelRecursivo
            End Get
            Set(ByVal value As Integer)
                miNivelRecursivo = value
            End Set
        End Property

        Friend Property CabecalhoRodape() As Boolean
            Get
                Return mbCabecalhoRodape
            End Get
            Set(ByVal value As Boolean)
                mbCabecalhoRodape = value
            End Set
        End Property

        Friend Property ContinuaTexto() As Boolean
            Get
                Return mbContinuaTexto
            End Get
            Set(ByVal value As Boolean)
                mbContinuaTexto = value
            End Set
        End Property
    End Class
End Namespace
