' Fills a combo cell with the components of one vehicle type. MontaLista reads them from the
' component web service, and MontaLista_Local reads them from the in-memory
' ListasEstaticas.ListaComponentes. Both clear the list first and put an empty componenteVO at the
' top as the blank choice, then add the matches. Items show nomeComponente and use
' nroIntComponente as their value.
Option Explicit On

Public Class ComponenteCell
    Inherits BaseComboCell

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New(ParentRow, ParentCol)
        Try
            DisplayMember = "nomeComponente"
            ValueMember = "nroIntComponente"
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub MontaLista(ByVal iCodTpVeiculo As Integer)
        Try
            Clear()
            Dim array As SELTETOR.CdvComponenteSoapWS.componenteVO() = Nothing

            Dim tpVeiculoED As New SELTETOR.CdvComponenteSoapWS.tipoVeiculoED
            ' The Specified flag must be True for the serializer to send codTipoVeiculo at all.
            tpVeiculoED.codTipoVeiculoSpecified = True
            tpVeiculoED.codTipoVeiculo = iCodTpVeiculo

            ' Asks the service only for active components (tpSituacao.Ativos); the boolean flags
            ' are passed as they stand.
            array = CCdvGen.montaListaComponente(tpVeiculoED, tpSituacao.Ativos, False, True, False, False, False)

            Me.AddItem(New SELTETOR.CdvComponenteSoapWS.componenteVO)

            ' If the service returns Nothing, the list keeps only the blank
            ' entry.
            If Not array Is Nothing Then
                For Each item As SELTETOR.CdvComponenteSoapWS.componenteVO In array
                    Me.AddItem(item)
                Next
            End If

            ' The vehicle type is kept in m_TpVeiculoED as an ED of the vehicle-type service. Only
            ' this method sets it; MontaLista_Local leaves it as it was.
            Dim oTpVeiculo As New SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED
            oTpVeiculo.codTipoVeiculoSpecified = True
            oTpVeiculo.codTipoVeiculo = iCodTpVeiculo
            m_TpVeiculoED = oTpVeiculo
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Monta lista de componentes local
    ''' </summary>
    ''' <param name="iCodTpVeiculo">Código do tipo de veiculo</param>
    Public Sub MontaLista_Local(ByVal iCodTpVeiculo As Integer)
        Try
            Clear()

            AddItem(New SELTETOR.CdvComponenteSoapWS.componenteVO)

            If Not ListasEstaticas.ListaComponentes Is Nothing Then
                ' Filters the cached list by vehicle type and keeps code, id and name. It then
                ' sorts by name and applies Distinct before building the array.
                Dim componente = (From _componentes As SELTETOR.CdvComponenteSoapWS.componenteVO In ListasEstaticas.ListaComponentes _
                                Select _componentes.codTipoVeiculo, _componentes.nroIntComponente, _componentes.nomeComponente _
                                Where codTipoVeiculo = iCodTpVeiculo _
                                Order By nomeComponente).Distinct().ToArray()

                For i As Integer = 0 To componente.Length - 1
                    ' Each result becomes a new componenteVO carrying only id and name.
                    ' nroIntComponenteSpecified is set so the id counts as present.
                    Me.AddItem(New SELTETOR.CdvComponenteSoapWS.componenteVO With {.nroIntComponenteSpecified = True, .nroIntComponente = componente(i).nroIntComponente, .nomeComponente = componente(i).nomeComponente})
                Next
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
