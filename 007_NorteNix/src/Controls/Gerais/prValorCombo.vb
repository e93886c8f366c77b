Namespace Controls.Gerais
''' <summary>
''' Combo for a value that is typed or chosen from the list, read and written as text through
''' Valor.
''' </summary>
Public Class prValorCombo
    Inherits prCombo

    Public Property Valor() As String
        Get
            Return Me.Text
        End Get
        Set(ByVal value As String)
            Me.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Moves the focus to the combo and selects its text.
    ''' </summary>
    Public Sub Foco()
        Me.Focus()
        Me.SelectAll()
    End Sub

End Class
End Namespace
