''' <summary>
''' A text cell for an invoice number: at most six characters, with typed letters turned to upper
''' case.
''' </summary>
Public Class NotaFiscalCell
    Inherits BaseTextCell

#Region " Construtores "

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New(ParentRow, ParentCol)
        Try
            Me.MaxLength = 6
            Me.CharacterCasing = CharacterCasing.Upper
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

End Class
