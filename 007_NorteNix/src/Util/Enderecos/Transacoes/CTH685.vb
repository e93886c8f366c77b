' Defines the record layout of the H685 transaction. InicializaCampos first builds the header into
' Cin and Cout with DefineHeader90, then appends named fields through DefineCampos. Cin and Cout
' each keep their own offset sequence, both carried in iPosicao.
Namespace Util.Enderecos.Transacoes
Friend Class CTH685
    Inherits NorteNix.Servidor.Mainframe.TransacaoCobol

    'Classe que representa o contexto da transação H685


    'Procedimento que inicializa os campos do contexto passado
    Protected Overrides Sub InicializaCampos()
        'Define os dados do cabeçalho da transação
        sTransacao = "H685"
        sWindow = "GID"
        DefineHeader90(sTransacao, Cin, Cout)
        Dim i As Int32
        Dim iPosicao As Int32
        ' Set only after DefineHeader90, because that call defines the HDR-VERSAO-LAYOUT field.
        Cout("HDR-VERSAO-LAYOUT").Valor = 1
        'Define os campos da transação
        iPosicao = SIZE_NOVO_HDR_IN
        DefineCampos(Cin, "S_COD_MUNIC_C", 5, PIC_NUM, iPosicao)
        DefineCampos(Cin, "S_NOME_C", 40, PIC_ALFA, iPosicao)
        DefineCampos(Cin, "S_COD_LOGR_C", 5, PIC_NUM, iPosicao)
        ' Each group holds all 15 values of one field before the next group starts. The Cin body
        ' totals 5+40+5 + 15×(5+5+6+40+20+1+8+8) = 1445.
        For i = 1 To 15
            DefineCampos(Cin, "S_COD_MUNIC_" & i, 5, PIC_NUM, iPosicao)
        Next i
        For i = 1 To 15
            DefineCampos(Cin, "S_COD_LOGR_" & i, 5, PIC_NUM, iPosicao)
        Next i
        For i = 1 To 15
            DefineCampos(Cin, "S_TIPO_RUA_" & i, 6, PIC_ALFA, iPosicao)
        Next i
        For i = 1 To 15
            DefineCampos(Cin, "S_NOME_" & i, 40, PIC_ALFA, iPosicao)
        Next i
        For i = 1 To 15
            DefineCampos(Cin, "S_BAIRRO_" & i, 20, PIC_ALFA, iPosicao)
        Next i
        For i = 1 To 15
            DefineCampos(Cin, "S_IND_TRECHO_" & i, 1, PIC_NUM, iPosicao)
        Next i
        For i = 1 To 15
            DefineCampos(Cin, "S_CEP_" & i, 8, PIC_ALFA, iPosicao)
        Next i
        For i = 1 To 15
            DefineCampos(Cin, "S_LOGR_TELTALIX_" & i, 8, PIC_NUM, iPosicao)
        Next i
        ' Cout offsets restart at the output header size, separately from Cin.
        iPosicao = SIZE_NOVO_HDR_OUT
        DefineCampos(Cout, "E_COD_MUNIC", 5, PIC_NUM, iPosicao)
        DefineCampos(Cout, "E_NOME_LOGRAD", 40, PIC_ALFA, iPosicao)
        DefineCampos(Cout, "E_COD_LOGR", 5, PIC_NUM, iPosicao)
    End Sub

End Class
End Namespace
