Namespace Controls.Listas
    ''' <summary>
    ''' One column of a prDataGrid. Nivel, ColunaPai, ColunaInicial and ColunaFinal describe
    ''' multi-level headers: a column with a ColunaPai sits under that parent's header.
    ''' </summary>
    Public Class ColunaED
        Inherits BaseColunaED

        ''' <summary>
        ''' Nivel starts at 0, ColunaPai empty and the first and last column at -1.
        ''' </summary>
        Private miNivel As Integer = 0
        Private msColunaPai As String = ""
        Private miColunaInicial As Integer = -1
        Private miColunaFinal As Integer = -1

        Public Property Nivel() As Integer
            Get
                Return miNivel
            End Get
            Set(ByVal Value As Integer)
                ' Only a real change raises the notice, carrying old and new value and the
                ' column's Name; the owning list passes it on as ObjetoModificado.
                If miNivel <> Value Then
                    Dim iOld As Integer = miNivel
                    miNivel = Value
                    EventoPropriedadeModificada(New ObjEDEventArgs("Nivel", iOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property ColunaPai() As String
            Get
                Return msColunaPai
            End Get
            Set(ByVal Value As String)
                ' VB string <> treats Nothing as "", so setting Nothing over an empty ColunaPai
                ' raises no notice.
                If msColunaPai <> Value Then
                    Dim sOld As String = msColunaPai
                    msColunaPai = Value
                    EventoPropriedadeModificada(New ObjEDEventArgs("ColunaPai", sOld, Value, Me.Name))
                End If
            End Set
        End Property

        Public Property ColunaInicial() As Integer
            Get
                Return miColunaInicial
            End Get
            Set(ByVal Value As Integer)
                ' ColunaInicial and ColunaFinal change without any notice, so setting them raises
                ' no ObjetoModificado in the list.
                miColunaInicial = Value
            End Set
        End Property

        Public Property ColunaFinal() As Integer
            Get
                Return miColunaFinal
            End Get
            Set(ByVal Value As Integer)
                miColunaFinal = Value
            End Set
        End Property

    End Class
End Namespace
