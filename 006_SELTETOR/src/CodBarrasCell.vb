' Text cell for bar codes that takes at most 20 characters, set once the base constructor has
' built the inner box.
Option Explicit On

Public Class CodBarrasCell
    Inherits BaseTextCell

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New(ParentRow, ParentCol)
        Try
            Me.MaxLength = 20
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
