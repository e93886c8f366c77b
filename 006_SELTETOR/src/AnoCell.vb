' Combo cell whose list both shows and returns each item's anoModelo member, with layout and
' behaviour coming from BaseComboCell.
Option Strict Off
Option Explicit On

Public Class AnoCell
    Inherits BaseComboCell

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)

        MyBase.New(ParentRow, ParentCol)

        Try
            Me.DisplayMember = "anoModelo"
            Me.ValueMember = "anoModelo"

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try

    End Sub

End Class
