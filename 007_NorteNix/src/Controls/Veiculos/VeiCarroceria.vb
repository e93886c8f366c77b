' Body-type dropdown that replaces the generic domain lookup with a direct read of the
' VEICarrocerias table, kept in its own cached list. When the table is empty, it asks the database
' handler to refresh that table once and reads it again, returning Nothing if the refresh fails.
' Only rows whose IndAtivo is 1 become items, in CodCarr order, each marked active.
Imports NorteNix.Util
Imports NorteNix.Controls
Imports NorteNix.Util.Veiculos
Imports NorteNix.MDI.GDD.ManutBD
Namespace Controls.Veiculos
Public Class VeiCarroceria

    Private moLista As List(Of ItemDominioED) = Nothing
    Sub New()
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'Tem que ser sobrescrita por que o vei_carroceria ja esta populado na definicao dominios
    Protected Overrides Function getLista() As List(Of ItemDominioED)
        Dim sSql As String
        ' Without a database handler, nothing is loaded or cached.
        If FunVei.getTrataBD() Is Nothing Then Return Nothing
        If moLista Is Nothing Then
            Try
                sSql = "SELECT CodCarr,DescrCarr,AbrevCarr,IndAtivo "
                sSql &= "FROM VEICarrocerias ORDER BY CodCarr"

                Dim oBanco = FunVei.getTrataBD().AbrePRBanco()
                Try

                    Dim oRs = oBanco.OpenRecordSet(sSql, 4)

                    ' An empty table triggers one refresh attempt; the Finally block still closes
                    ' the connection on the early return.
                    If oRs.RecordCount = 0 Then
                        oRs.CloseRSet()
                        If Not FunVei.getTrataBD().AtualizaUmaTabela("VEICarrocerias", True) Then
                            Return Nothing
                        End If
                        oRs = oBanco.OpenRecordSet(sSql, 4)

                    End If

                    ' If the table is still empty, moLista stays Nothing and the next call queries
                    ' the table again.
                    If oRs.RecordCount > 0 Then
                        moLista = New List(Of ItemDominioED)
                        oRs.MoveFirst()

                        While Not oRs.EOF

                            If oRs("IndAtivo").Value = 1 Then

                                Dim oItem As ItemDominioED = New ItemDominioED

                                oItem.Codigo = oRs("CodCarr").Value

                                oItem.Descricao = oRs("DescrCarr").Value

                                oItem.Abreviatura = oRs("AbrevCarr").Value

                                oItem.Ativo = True

                                moLista.Add(oItem)
                            End If

                            oRs.MoveNext()
                        End While


                    End If
                    oRs.CloseRSet()
                    oRs = Nothing

                Finally
                    oBanco.CloseDB()
                End Try

            Catch ex As Exception
                ' The exception is rewrapped, keeping the message and the original as the inner
                ' exception.
                Throw New Exception(ex.Message, ex)
            End Try
        End If

        Return moLista

    End Function

    Protected Overrides ReadOnly Property Tipo() As NorteNix.Util.Veiculos.VeiDominios
        Get
            Return VeiDominios.Carroceria
        End Get
    End Property

End Class
End Namespace
