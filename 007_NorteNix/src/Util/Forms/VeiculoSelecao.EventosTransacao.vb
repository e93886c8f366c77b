' Handles the vehicle selection form's events and defines the message layout for the "VEI-SEL"
' mainframe transaction. Picking a grid row trims msSequencia and passes that row's vehicle code
' to moVeiculos. Edits typed into the UF, chassis or plate box call Reinicia, and chassis and
' plate clear each other. The nested CTVeiSel class builds the Cin and Cout field maps, placing
' each block's fields in order after its header.
Imports NorteNix.Util.Veiculos.ED
Imports NorteNix.Util.Veiculos.Cadastro.ED
Imports NorteNix.Controls.Listas
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Veiculos
Imports NorteNix.Util.Pessoas.ED
Imports NorteNix.Controls.Enderecos

Namespace Util.Forms
Partial Class VeiculoSelecao
    Inherits System.Windows.Forms.Form

    Private Sub prlVeiculos_ItemClick(ByVal Sender As Object, ByVal e As prDataGrid.SelectionChangedEventArgs) Handles prlVeiculos.SelectionChanged
        Dim i As Integer = e.iIndex

        ' Keeps only the first miIndice + 1 characters, so msSequencia must be at least that long
        ' or Substring throws.
        msSequencia = msSequencia.Substring(0, miIndice + 1)
        ' Column 7 of the selected row holds the value converted to Integer and handed to
        ' Seleciona.
        moVeiculos.Seleciona(CInt(prlVeiculos.ItemValue(e.iIndex, 7)))
    End Sub

    Private Sub prUF1_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles prUF1.TextChanged
        ' The HasFocus check means only typing resets the search, not text set from code.
        If prUF1.HasFocus Then
            Reinicia()
        End If
    End Sub

    Private Sub prVeiChassi1_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles prVeiChassi1.TextChanged
        If prVeiChassi1.HasFocus Then
            Reinicia()
            ' Chassis and plate are used one at a time. Clearing the plate here fires its
            ' TextChanged, but the plate box lacks focus, so it neither calls Reinicia again nor
            ' clears the chassis back.
            prVeiPlaca1.Text = ""
        End If
    End Sub
    Private Sub prVeiPlaca1_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles prVeiPlaca1.TextChanged
        If prVeiPlaca1.HasFocus Then
            Reinicia()
            prVeiChassi1.Text = ""
        End If
    End Sub

    Partial Friend Class CTVeiSel
        Inherits NorteNix.Servidor.Mainframe.TransacaoCobol

        ''' <summary>
        ''' Untyped, and reset to Nothing each time the fields are initialised.
        ''' </summary>
        Public Campos

        Protected Overrides Sub InicializaCampos()
            Dim iPosicao As Integer

            Try
                Campos = Nothing
                sTransacao = "VEI-SEL"
                sWindow = "VIN"

                ' Builds the headers of both messages for this transaction name.
                DefineHeader90(sTransacao, Cin, Cout)

                Cout.Item("HDR-VERSAO-LAYOUT").Valor = 5

                ' ----------------------------------
                ' Cabecalho da mensagem de entrada
                iPosicao = SIZE_NOVO_HDR_IN

                ' Input fields start at SIZE_NOVO_HDR_IN and take 100 + 1 + 80 + 3109 = 3290
                ' characters.
                DefineCampos2(Cin, "AREA-CONT", 100, TiposDeCampoMainframe.Alfanumerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cin, "TIPO-SAIDA", 1, TiposDeCampoMainframe.Numerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cin, "AVISO", 80, TiposDeCampoMainframe.Alfanumerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cin, "SAIDA", 3109, TiposDeCampoMainframe.Alfanumerico, iPosicao, False, 0, "", True, True, False)

                ' ----------------------------------
                ' Cabecalho da mensagem de saida
                iPosicao = SIZE_NOVO_HDR_OUT

                ' Output fields start at SIZE_NOVO_HDR_OUT and take 100 + 2 + 7 + 21 + 6 + 4 + 11
                ' + 1 + 1 = 153 characters.
                DefineCampos2(Cout, "AREA-CONT", 100, TiposDeCampoMainframe.Alfanumerico, iPosicao, False, 0, "", True, True, False)

                DefineCampos2(Cout, "UF-PLACA", 2, TiposDeCampoMainframe.Alfanumerico, iPosicao, False, 0, "", True, True, False)

                DefineCampos2(Cout, "PLACA", 7, TiposDeCampoMainframe.Alfanumerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cout, "CHASSI", 21, TiposDeCampoMainframe.Alfanumerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cout, "COD-MARCA", 6, TiposDeCampoMainframe.Numerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cout, "ANO-FABR", 4, TiposDeCampoMainframe.Numerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cout, "RENAVAM", 11, TiposDeCampoMainframe.Numerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cout, "PLACA-ESP", 1, TiposDeCampoMainframe.Numerico, iPosicao, False, 0, "", True, True, False)
                DefineCampos2(Cout, "SO-CIRCULACAO", 1, TiposDeCampoMainframe.Numerico, iPosicao, False, 0, "", True, True, False)

            Catch ex As Exception
                ' Rethrows with the same message and keeps the original as the inner exception.
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
    End Class

End Class
End Namespace
