Public Class FrmCodCredenciado

#Region " Propriedades "
    Private mCodCredenciado As String
    Public ReadOnly Property CodCredenciado() As String
        Get
            Return mCodCredenciado
        End Get
    End Property

    ''' <summary>
    ''' Stays False unless OK was clicked, so Cancel or closing the window both read as no choice.
    ''' </summary>
    Private b_CodCredenciado As Boolean = False
    Public ReadOnly Property bCodCredenciado() As Boolean
        Get
            Return b_CodCredenciado
        End Get
    End Property

#End Region

#Region " Event Handlers "
    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        'Preenche o control cbCredenciados
        montaComboCredenciado(cbCredenciado, False, tpSituacao.Todos)

    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        mCodCredenciado = String.Empty
        Me.Close()
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Takes whatever text the combo shows, without checking it against the list.
        mCodCredenciado = cbCredenciado.Text
        b_CodCredenciado = True
        Me.Close()
    End Sub
#End Region


End Class
