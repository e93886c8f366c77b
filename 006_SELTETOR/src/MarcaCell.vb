''' <summary>
''' A combo cell whose items are brands, shown by nomeMarca and keyed by nroIntMarca. It can be
''' filled three ways: the full active list from a service call (MontaLista), the same list built
''' from the static model list (MontaLista_Local), or a single brand fetched by number
''' (CarregaMarca). Each way first clears the items and records the vehicle type used in
''' m_TpVeiculoED. CarregaMarca also records the brand in m_MarcaEDReduz and selects it.
''' </summary>
Public Class MarcaCell
    Inherits BaseComboCell

#Region " Construtores "

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New(ParentRow, ParentCol)
        Try
            Me.DisplayMember = "nomeMarca"
            Me.ValueMember = "nroIntMarca"
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

    Public Sub MontaLista(ByVal iCodTpVeiculo As Integer)
        Try
            'carrega a lista com as marcas do barramento
            Me.Clear()

            ' The empty marcaVO goes in before any results, so the list always begins with a blank
            ' entry, even when no brands come back.
            Me.AddItem(New CdvMarcaSoapWS.marcaVO)

            Dim oRet As CdvMarcaSoapWS.marcaVO()

            Dim oParam As New CdvMarcaSoapWS.tipoVeiculoED
            ' The Specified flag is set alongside the value; the code sets such a flag before
            ' every numeric field it sends.
            oParam.codTipoVeiculoSpecified = True
            oParam.codTipoVeiculo = iCodTpVeiculo

            ' Only active brands are requested, unlike ModeloCell.MontaLista, which asks for all
            ' situations.
            oRet = CCdvGen.montaListaMarca(oParam, tpSituacao.Ativos)
            If Not oRet Is Nothing Then
                For Each oMarca As CdvMarcaSoapWS.marcaVO In oRet
                    Me.AddItem(oMarca)
                Next
            End If

            Dim oTipoVeiculoED As New CdvTipoVeiculoSoapWS.tipoVeiculoED
            oTipoVeiculoED.codTipoVeiculoSpecified = True
            oTipoVeiculoED.codTipoVeiculo = iCodTpVeiculo
            m_TpVeiculoED = oTipoVeiculoED

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub MontaLista_Local(ByVal iCodTpVeiculo As Integer)
        Try
            'carrega a lista com as marcas da lista estatica
            Me.Clear()

            Me.AddItem(New CdvMarcaSoapWS.marcaVO)

            If ListasEstaticas.ListaModelos IsNot Nothing Then
                ' The model list is projected to brand number, name and vehicle type, then
                ' filtered by type and ordered by name. Distinct then collapses repeated rows, so
                ' a brand with several models is listed once.
                For Each oMarca In (From _marcas In ListasEstaticas.ListaModelos _
                                    Select _marcas.nroIntMarca, _marcas.nomeMarca, _marcas.codTipoVeiculo _
                                    Where codTipoVeiculo = iCodTpVeiculo _
                                    Order By nomeMarca).Distinct.ToArray
                    ' The new items carry only the brand number and name; the vehicle type is
                    ' recorded separately in m_TpVeiculoED below.
                    Me.AddItem(New CdvMarcaSoapWS.marcaVO With {.nroIntMarcaSpecified = True, _
                                                                .nroIntMarca = oMarca.nroIntMarca, _
                                                                .nomeMarca = oMarca.nomeMarca})
                Next
            End If

            Dim oTipoVeiculoED As New CdvTipoVeiculoSoapWS.tipoVeiculoED
            oTipoVeiculoED.codTipoVeiculoSpecified = True
            oTipoVeiculoED.codTipoVeiculo = iCodTpVeiculo
            m_TpVeiculoED = oTipoVeiculoED

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub CarregaMarca(ByVal iCodTpVeiculo As Integer, ByVal iNroIntMarca As Integer)
        Try
            ' A single brand is looked up by its number rather than loading the whole list.
            Dim oClient As CdvMarcaSoapWS.MarcaSoapClient = CCdvGen.CreateWS(GetType(CdvMarcaSoapWS.MarcaSoapClient))
            Dim oRet As CdvMarcaSoapWS.marcaED

            With oClient
                oRet = .consulta(New CdvMarcaSoapWS.marcaED With {.nroIntMarcaSpecified = True, _
                                                                  .nroIntMarca = iNroIntMarca})
            End With

            Dim oMarca As New CdvMarcaSoapWS.marcaVO
            oMarca.nroIntMarcaSpecified = True
            oMarca.nroIntMarca = iNroIntMarca
            ' The brand is stored before the list is cleared, so it is recorded even when the
            ' lookup returns Nothing.
            m_MarcaEDReduz = oMarca

            Dim oTipoVeiculoED As New CdvTipoVeiculoSoapWS.tipoVeiculoED
            oTipoVeiculoED.codTipoVeiculoSpecified = True
            oTipoVeiculoED.codTipoVeiculo = iCodTpVeiculo
            m_TpVeiculoED = oTipoVeiculoED

            Me.Clear()
            ' When the lookup finds nothing, the list stays empty, with no blank entry, and no
            ' value is selected.
            If Not oRet Is Nothing Then
                Me.AddItem(New CdvMarcaSoapWS.marcaVO With {.nroIntMarcaSpecified = True, _
                                                            .nroIntMarca = oRet.nroIntMarca, _
                                                            .nomeMarca = oRet.nomeMarca})

                ' The requested number is selected, not the number returned by the service.
                Me.Value = iNroIntMarca

            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
