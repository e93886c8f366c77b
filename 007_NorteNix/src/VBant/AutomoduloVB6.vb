' Holds a late-bound AM object and forwards Modulo to it. getNewVB6Collection creates a
' CMfTransacao COM object and returns its NewCollection.
Namespace VBant
    Public Class AutomoduloVB6
        Public AM As Object
        Public isActiveX As Boolean

        Public ReadOnly Property Modulo() As Object
            Get
                Return AM.Modulo
            End Get
        End Property

        Public Shared Function getNewVB6Collection() As Object
            Return CreateObject("PRD1LibC.CMfTransacao").NewCollection
        End Function
    End Class

End Namespace
