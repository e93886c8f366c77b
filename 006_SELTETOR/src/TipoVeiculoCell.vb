' A combo cell listing vehicle types, filled from the owning grid's listaTpVeiculo at construction
' and shown by txtDescricao with codTipoVeiculo as value. Both list builders clear the items and
' start with a blank entry. CarregaTpVeiculo adds and selects one type fetched from the SOAP
' service.
Imports NorteNix.Infra.Error
Public Class TipoVeiculoCell
    Inherits BaseComboCell
    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New(ParentRow, ParentCol)
        Try
            MontaLista()
            Me.DisplayMember = "txtDescricao"
            Me.ValueMember = "codTipoVeiculo"
        Catch ex As Exception
            ' Rewraps with the same message, keeping the original exception as the inner one.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub MontaLista()
        Me.Clear()
        ' The empty tipoVeiculoED gives the combo a blank first option.
        Me.AddItem(New CdvTipoVeiculoSoapWS.tipoVeiculoED)

        For Each tipoVeiculoItem As CdvTipoVeiculoSoapWS.tipoVeiculoED In Me.ParentRow.Owner.listaTpVeiculo
            Me.AddItem(tipoVeiculoItem)
        Next
    End Sub

    Public Sub MontaLista_Local()
        Me.Clear()
        Me.AddItem(New CdvTipoVeiculoSoapWS.tipoVeiculoED)

        ' Same as MontaLista, but reads the shared ListasEstaticas list instead of the owner's.
        For Each tipoVeiculoItem As CdvTipoVeiculoSoapWS.tipoVeiculoED In ListasEstaticas.ListaTiposVeiculo
            Me.AddItem(tipoVeiculoItem)
        Next
    End Sub

    Public Sub CarregaTpVeiculo(ByVal i_codTpVeiculo As Integer)
        Try
            Dim oTipoVeciculoSoap As CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient = CType(CCdvGen.CreateWS(GetType(CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient)), CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient)

            Dim retorno As CdvTipoVeiculoSoapWS.tipoVeiculoED

            Dim dadoEnvio As New CdvTipoVeiculoSoapWS.tipoVeiculoED

            dadoEnvio.codTipoVeiculoSpecified = True
            dadoEnvio.codTipoVeiculo = i_codTpVeiculo
            dadoEnvio.tpSituacao = CStr(2)

            retorno = oTipoVeciculoSoap.consulta(dadoEnvio)
            ' A Nothing reply leaves the items and Value unchanged.
            If Not retorno Is Nothing Then
                ' The item is appended without clearing the list first.
                Me.AddItem(retorno)
                Me.Value = i_codTpVeiculo
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
End Class
