' A plain holder that pairs a TreeNode with a NodeNext string for wizard steps. The two-argument
' constructor sets both values, while the one-argument constructor sets only the node. The
' parameterless constructor leaves both at their field defaults.
Imports System.Windows.Forms

Namespace Controls.Wizards
Friend Class PassoInvisivel

    Private m_Node As TreeNode = Nothing
    Private m_NodeNext As String = ""

    Public Property Node() As TreeNode
        Get
            Return m_Node
        End Get
        Set(ByVal Value As TreeNode)
            m_Node = Value
        End Set
    End Property

    Public Property NodeNext() As String
        Get
            Return m_NodeNext
        End Get
        Set(ByVal Value As String)
            m_NodeNext = Value
        End Set
    End Property

    Public Sub New(ByVal oNode As TreeNode, ByVal sNodeNext As String)

        Try
            Me.Node = oNode
            Me.NodeNext = sNodeNext
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    ''' <summary>
    ''' NodeNext keeps its field default here, because only the node is assigned.
    ''' </summary>
    Public Sub New(ByVal oNode As TreeNode)

        Try
            Me.Node = oNode
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Public Sub New()
    End Sub

End Class
End Namespace
