Imports NorteNix.Util.FunGen
Imports SELTETOR

Public Class FrmFavoritoTipoVeiculo
    ''' <summary>
    ''' Construtora do Form que carrega os dados do favorito no form
    ''' </summary>
    ''' <param name="tipoVeiculoFavoritoED">ED de favorito de tipo de veículo que deve ser carregado</param>
    Sub New(ByVal tipoVeiculoFavoritoED As CdvTipoVeiculoSoapWS.tipoVeiculoFavoritoED)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Try
            'Carrega dados completo do favorito
            With (CType(CCdvGen.CreateWS(GetType(CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient)), CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient))

                ' The ED passed in is replaced by the full record from the service; every field
                ' below reads that returned record.
                tipoVeiculoFavoritoED = .consultaFavorito(tipoVeiculoFavoritoED)

                With txtCredenciado
                    .Text = tipoVeiculoFavoritoED.codCredenciado
                End With

                With txtCodigo
                    .Text = tipoVeiculoFavoritoED.nroIntTipoVeiculoFavorito.ToString
                End With

                'Verifica se o tipo de veículo foi informado
                If Not tipoVeiculoFavoritoED.tipoVeiculo Is Nothing Then
                    ' Description and status stay empty when the record has no vehicle type.
                    With txtDescricao
                        .Text = tipoVeiculoFavoritoED.tipoVeiculo.txtDescricao
                    End With

                    With txtSituacao
                        .Text = CCdvGen.BuscaDescricaoSituacao(tipoVeiculoFavoritoED.tpSituacao)
                    End With
                End If
            End With

            'Seta titulo
            Me.Text = String.Format("Detalhes Favorito Tipo Veículo [{0}]", tipoVeiculoFavoritoED.nroIntTipoVeiculoFavorito)

            'Desliga maximizar e seta boder fixo
            Me.MaximizeBox = False
            Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog

            Me.prOk.ReadOnly = True

        Catch ex As Exception
            ' Any failure, including the service call, skips the remaining steps, so the title and
            ' fixed border may not be set.
            TrataErro(ex)
        End Try
    End Sub
End Class
