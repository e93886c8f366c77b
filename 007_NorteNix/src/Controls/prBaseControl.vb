' Tracks focus with a flag set on Enter and cleared on Leave, and applies one tooltip text to the
' control and its current children. A nested prBaseControl child keeps its own non-empty tooltip.
Namespace Controls
Partial Public Class prBaseControl
    ''' <summary>
    ''' Read through HasFocus.
    ''' </summary>
    Private mbFocus As Boolean = False
    Private msToolTipText As String = ""

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Function HasFocus() As Boolean
        HasFocus = mbFocus
    End Function
    Public Function DesignMode() As Boolean
        Return Util.FunGen.DesignMode()
    End Function
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        MyBase.OnEnter(e)
        mbFocus = True
    End Sub
    Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)
        MyBase.OnLeave(e)
        mbFocus = False
    End Sub
    Public Property ToolTipText() As String
        Get
            ToolTipText = msToolTipText
        End Get
        Set(ByVal Val As String)
            msToolTipText = Val
            ' Only children present when the property is set get the text; controls added later do
            ' not.
            Me.toolTipBaseControl.SetToolTip(Me, Val)
            'Coloca tooltip para controles Windows que estão dentro dos prControles
            'sem alterar as propriedades já definidas
            For iCont As Int16 = 0 To Controls.Count - 1
                If TypeOf Controls(iCont) Is prBaseControl Then
                    With CType(Controls(iCont), prBaseControl)
                        ' Only a nested prBaseControl with an empty ToolTipText receives the
                        ' parent's text.
                        If .ToolTipText = "" Then Me.toolTipBaseControl.SetToolTip(Me.Controls(iCont), Val)
                    End With
                Else
                    Me.toolTipBaseControl.SetToolTip(Me.Controls(iCont), Val)
                End If
            Next
        End Set
    End Property

    Private Sub prBaseControl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
