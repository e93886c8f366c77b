''' <summary>
''' A combo cell whose items are models, shown by nomeModelo and keyed by nroIntModelo, for a given
''' vehicle type and brand. MontaLista asks a service for every model of the brand in any situation.
''' MontaLista_Local builds the same kind of list from the static model list. CarregaModelo fetches
''' one model by number and selects it. The service-backed methods record the type and brand in
''' m_TpVeiculoED and m_MarcaEDReduz, and CarregaModelo also records the model in m_ModeloEDReduz.
''' MontaLista_Local records none of these.
''' </summary>
Public Class ModeloCell
    Inherits BaseComboCell

#Region " Construtores "

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New(ParentRow, ParentCol)
        Try
            Me.DisplayMember = "nomeModelo"
            Me.ValueMember = "nroIntModelo"
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

    Public Sub MontaLista(ByVal iCodTpVeiculo As Integer, ByVal iNroIntMarca As Integer)
        Try
            'carrega a lista com os modelos do barramento
            Me.Clear()

            Dim oMarcaED As New CdvMarcaSoapWS.marcaED
            oMarcaED.nroIntMarcaSpecified = True
            oMarcaED.nroIntMarca = iNroIntMarca

            ' The brand filter nests the vehicle type inside it, so one argument carries both
            ' keys.
            oMarcaED.tipoVeiculoED = New CdvMarcaSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, _
                                                        .codTipoVeiculo = iCodTpVeiculo}

            Dim oRet As CdvModeloSoapWS.modeloVO()

            oRet = CCdvGen.montaListaModelo(oMarcaED, tpSituacao.Todos)
            ' The blank entry is added after the call returns but still ends up first, because the
            ' list was cleared before the call.
            Me.AddItem(New CdvModeloSoapWS.modeloVO)

            If Not oRet Is Nothing Then
                For Each oModelo As CdvModeloSoapWS.modeloVO In oRet
                    Me.AddItem(oModelo)
                Next
            End If

            Dim oTipoVeiculoED As New CdvTipoVeiculoSoapWS.tipoVeiculoED
            oTipoVeiculoED.codTipoVeiculoSpecified = True
            oTipoVeiculoED.codTipoVeiculo = iCodTpVeiculo
            m_TpVeiculoED = oTipoVeiculoED

            Dim oMarcaEDReduz As New CdvMarcaSoapWS.marcaVO
            oMarcaEDReduz.nroIntMarcaSpecified = True
            oMarcaEDReduz.nroIntMarca = iNroIntMarca
            ' Only the brand number is kept here; the brand name is not looked up.
            m_MarcaEDReduz = oMarcaEDReduz

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub MontaLista_Local(ByVal iCodTpVeiculo As Integer, ByVal iNroIntMarca As Integer)
        Try
            'carrega a lista com os modelos da lista estatica
            Me.Clear()

            Me.AddItem(New CdvModeloSoapWS.modeloVO)

            If ListasEstaticas.ListaModelos IsNot Nothing Then
                ' The filter needs both the vehicle type and the brand to match, e.g. type 1 with
                ' brand 5 skips brand-5 models of any other type. Distinct collapses repeated
                ' projected rows.
                For Each oModelo In (From _modelos In ListasEstaticas.ListaModelos _
                                     Select _modelos.nroIntModelo, _modelos.nomeModelo, _modelos.codTipoVeiculo, _modelos.nroIntMarca _
                                     Where codTipoVeiculo = iCodTpVeiculo _
                                        And nroIntMarca = iNroIntMarca _
                                     Order By nomeModelo) _
                                        .Distinct.ToArray
                    ' Unlike the brand cell's local items, each model item also carries its brand
                    ' and vehicle type, taken from the arguments.
                    Me.AddItem(New CdvModeloSoapWS.modeloVO With {.nroIntMarcaSpecified = True, _
                                                                  .nroIntMarca = iNroIntMarca, _
                                                                  .nroIntModeloSpecified = True, _
                                                                  .nroIntModelo = oModelo.nroIntModelo, _
                                                                  .nomeModelo = oModelo.nomeModelo, _
                                                                  .codTipoVeiculoSpecified = True, _
                                                                  .codTipoVeiculo = iCodTpVeiculo})
                Next
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub CarregaModelo(ByVal iCodTpVeiculo As Integer, ByVal iNroIntMarca As Integer, _
                                ByVal iNroIntModelo As Integer)
        Try
            ' Only the model number is sent to the service; the brand and type arguments are used
            ' just for the stored values below.
            Dim oClient As CdvModeloSoapWS.ModeloSoapClient = CCdvGen.CreateWS(GetType(CdvModeloSoapWS.ModeloSoapClient))
            Dim oRet As CdvModeloSoapWS.modeloED

            With oClient
                oRet = .consulta(New CdvModeloSoapWS.modeloED With {.nroIntModeloSpecified = True, _
                                                             .nroIntModelo = iNroIntModelo})
            End With

            Dim oTipoVeiculoED As New CdvTipoVeiculoSoapWS.tipoVeiculoED
            oTipoVeiculoED.codTipoVeiculoSpecified = True
            oTipoVeiculoED.codTipoVeiculo = iCodTpVeiculo
            m_TpVeiculoED = oTipoVeiculoED

            Dim oMarcaEDReduz As New CdvMarcaSoapWS.marcaVO
            oMarcaEDReduz.nroIntMarcaSpecified = True
            oMarcaEDReduz.nroIntMarca = iNroIntMarca
            m_MarcaEDReduz = oMarcaEDReduz

            Dim oModeloEDReduz As New CdvModeloSoapWS.modeloVO
            oModeloEDReduz.nroIntModeloSpecified = True
            oModeloEDReduz.nroIntModelo = iNroIntModelo
            ' All three keys are stored before the list is cleared, so they are recorded even when
            ' the lookup returns Nothing.
            m_ModeloEDReduz = oModeloEDReduz

            Me.Clear()
            ' With no result, the list stays empty, with no blank entry, and no value is selected.
            If Not oRet Is Nothing Then
                Me.AddItem(New CdvModeloSoapWS.modeloVO With {.nroIntModeloSpecified = True, _
                                                              .nroIntModelo = oRet.nroIntModelo, _
                                                              .nomeModelo = oRet.nomeModelo})

                ' The requested model number is selected, not the number returned by the service.
                Me.Value = iNroIntModelo

            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

End Class
