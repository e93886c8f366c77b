''' <summary>
''' Shows one favourite-brand record in a read-only form: the constructor fills the text boxes from
''' the record, then ajustaTela hides the credenciado box when CDVLogado is set and moves the other
''' boxes up one slot.
''' </summary>
Public Class FrmFavoritoMarca
    Sub New(marcaFavorito As SELTETOR.CdvMarcaSoapWS.marcaFavoritoED)

        ' Essa chamada é exigido pelo designer.
        InitializeComponent()

        Try
            Me.Text = String.Format("Detalhes Favorito Marca [{0}]", marcaFavorito.marcaED.nroIntMarca)
            txtCredenciado.Text = marcaFavorito.codCredenciado
            txtCodigo.Text = marcaFavorito.marcaED.nroIntMarca
            txtMarca.Text = marcaFavorito.marcaED.nomeMarca
            txtSituacao.Text = SELTETOR.CCdvGen.BuscaDescricaoSituacao(marcaFavorito.tpSituacao)

            ajustaTela()

            prOk.ReadOnly = True
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub ajustaTela()
        Try
            If SELTETOR.CCdvGen.CDVLogado Then
                txtCredenciado.Visible = False
                Me.Height -= txtCredenciado.Height + 5
                ' Moves run from the bottom box upward, so each box takes the old Top of the box
                ' above before that box moves.
                txtSituacao.Top = txtMarca.Top
                txtMarca.Top = txtCodigo.Top
                txtCodigo.Top = txtCredenciado.Top
            End If
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
        End Try

    End Sub

End Class
