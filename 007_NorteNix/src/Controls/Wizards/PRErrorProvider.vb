Namespace Controls.Wizards
''' <summary>
''' ErrorProvider that also keeps the controls that have an error, in the order the errors were
''' set, so a form can count them, list their names and move the focus to them. With
''' ValidacaoAutomatica the error of a control is removed as soon as the user changes its text.
''' </summary>
Public Class PRErrorProvider
    Inherits ErrorProvider

    Private moControles As New List(Of Control)
    Private mbValidacaoAutomatica As Boolean = False
    Private miIntervaloValidacaoAutomatica As Integer = 0
    Private msCodigoErro As String = Nothing

    ''' <summary>
    ''' The icon does not blink: under Mono blinking redraws the icon's window from a timer, which
    ''' fails once the window has left the control's parent (a tree-grid row rebuilding its cells).
    ''' </summary>
    Public Sub New()
        MyBase.New()
        BlinkStyle = ErrorBlinkStyle.NeverBlink
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
        BlinkStyle = ErrorBlinkStyle.NeverBlink
    End Sub

    Public Property ValidacaoAutomatica() As Boolean
        Get
            Return mbValidacaoAutomatica
        End Get
        Set(ByVal value As Boolean)
            mbValidacaoAutomatica = value
        End Set
    End Property

    ''' <summary>
    ''' Milliseconds; kept with the designer settings.
    ''' </summary>
    Public Property IntervaloValidacaoAutomatica() As Integer
        Get
            Return miIntervaloValidacaoAutomatica
        End Get
        Set(ByVal value As Integer)
            miIntervaloValidacaoAutomatica = value
        End Set
    End Property

    Public Property CodigoErro() As String
        Get
            Return msCodigoErro
        End Get
        Set(ByVal value As String)
            msCodigoErro = value
        End Set
    End Property

    ''' <summary>
    ''' An empty text removes the control's error, as in ErrorProvider. Under Mono the icon is a
    ''' window put beside the control in its parent's Controls: it goes after the parent's own
    ''' controls, so code that reaches them by index (the tree grids' rows) still finds them.
    ''' </summary>
    Public Shadows Sub SetError(ByVal controle As Control, ByVal sErro As String)
        MyBase.SetError(controle, sErro)
        If controle.Parent IsNot Nothing Then
            For Each janela As Control In controle.Parent.Controls.Cast(Of Control).Where(Function(c) c.GetType.DeclaringType Is GetType(ErrorProvider)).ToArray
                controle.Parent.Controls.SetChildIndex(janela, controle.Parent.Controls.Count - 1)
            Next
        End If
        If String.IsNullOrEmpty(sErro) Then
            Desvincula(controle)
        ElseIf Not moControles.Contains(controle) Then
            moControles.Add(controle)
            AddHandler controle.TextChanged, AddressOf Controle_TextChanged
        End If
    End Sub

    Public Sub RemoveError(ByVal controle As Control)
        SetError(controle, "")
    End Sub

    Public Sub RemoveError(ByVal sNomeControle As String)
        Dim controle As Control = Localiza(sNomeControle)
        If controle IsNot Nothing Then RemoveError(controle)
    End Sub

    Public Shadows Sub Clear()
        For Each controle As Control In moControles.ToArray
            Desvincula(controle)
        Next
        MyBase.Clear()
    End Sub

    Public Function Count() As Integer
        Return moControles.Count
    End Function

    ''' <summary>
    ''' Name of the control of the iIndex-th error (0-based).
    ''' </summary>
    Public Function ControlName(ByVal iIndex As Integer) As String
        Return moControles(iIndex).Name
    End Function

    Public Sub Focus(ByVal iIndex As Integer)
        moControles(iIndex).Focus()
    End Sub

    Public Sub Focus(ByVal sNomeControle As String)
        Dim controle As Control = Localiza(sNomeControle)
        If controle IsNot Nothing Then controle.Focus()
    End Sub

    Private Function Localiza(ByVal sNomeControle As String) As Control
        For Each controle As Control In moControles
            If controle.Name = sNomeControle Then Return controle
        Next
        Return Nothing
    End Function

    Private Sub Desvincula(ByVal controle As Control)
        If moControles.Remove(controle) Then
            RemoveHandler controle.TextChanged, AddressOf Controle_TextChanged
        End If
    End Sub

    Private Sub Controle_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        If mbValidacaoAutomatica Then RemoveError(CType(sender, Control))
    End Sub

End Class
End Namespace
