''' <summary>
''' A check cell for selecting a line that also remembers a column number. That number is the grid
''' column index minus one, exposed to the assembly as Coluna.
''' </summary>
Public Class LineSelectionCell
    Inherits BaseCheckCell

#Region " Campos Privados "

    Private m_iColuna As Integer

#End Region

#Region " Propriedades Internas "

    Friend ReadOnly Property Coluna() As Integer
        Get
            Return m_iColuna
        End Get
    End Property

#End Region

    ''' <summary> Instancia e insere um novo controle LineSelectionCell na coluna especificada </summary>
    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        ' The base constructor runs outside the Try, so its exceptions propagate unwrapped.
        MyBase.New(ParentRow, ParentCol)
        Try
            ' Shifted down by one, e.g. grid column 3 is stored as 2.
            m_iColuna = ParentCol.Index - 1
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
