' Typed list of ColunaED that also carries a depth value and a multi-line header flag, and can
' copy itself. NovaLista builds an empty list with the same base-index mode. Clone fills that list
' with copies of each column and then copies the two list-level fields.
Imports System.ComponentModel
Imports NorteNix.Util

Namespace Controls.Listas
    Public Class ListaColunaED
        Inherits BaseListaObjED(Of ColunaED)
#Region " Construtores "
        Private miProfundidade As Integer = 0
        Private mbCabecalhoMultiLinha As Boolean = False
#End Region

#Region " Métodos Sobrescritos "

        Public Overrides Function NovoObj() As ColunaED
            Return New ColunaED
        End Function

        Public Overrides Function NovaLista() As BaseListaObjED(Of ColunaED)
            Dim oLista As New ListaColunaED
            ' Carries the base-index mode over so new lists and clones index the same way as this
            ' one.
            oLista.SetaBaseIndiceZERO(mbBaseIndiceZERO)
            Return oLista
        End Function

        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
        Public Shadows Property Profundidade As Integer
            Get
                Return miProfundidade
            End Get
            Set(ByVal value As Integer)
                miProfundidade = value
            End Set
        End Property

        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
        Public Shadows Property CabecalhoMultiLinha As Integer
            Get
                ' The Boolean is exposed as an Integer. CInt(True) gives -1 and False gives 0, and
                ' the setter treats any nonzero value as True, so the flag survives a round trip.
                Return CInt(mbCabecalhoMultiLinha)
            End Get
            Set(ByVal value As Integer)
                mbCabecalhoMultiLinha = value <> 0
            End Set
        End Property

        Public Overloads Function Clone() As ListaColunaED
            Try
                Dim oClone As ListaColunaED = Me.NovaLista()

                For Each Coluna As ColunaED In Me
                    Dim ColunaNova As ColunaED = Me.NovoObj
                    ' Each column is a new ColunaED from NovoObj, with its values copied by
                    ' FunGen.ClonarObjeto.
                    FunGen.ClonarObjeto(ColunaNova, Coluna)
                    oClone.Add(ColunaNova)
                Next

                ' clona campos interno da lista
                oClone.CabecalhoMultiLinha = CabecalhoMultiLinha
                oClone.Profundidade = Profundidade

                ' retorna lista clonada 
                Return oClone
            Catch ex As Exception
                ' Any failure is rethrown as a plain Exception with the same message, keeping the
                ' original as the inner exception.
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

#End Region

    End Class
End Namespace
