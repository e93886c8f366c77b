Namespace Util.Enderecos.Transacoes
Friend Class CTSgcLog
    Inherits NorteNix.Servidor.Mainframe.TransacaoCobol
    'Classe que representa o contexto da transação SGCLOG

    'Procedimento que inicializa os campos
    Protected Overrides Sub InicializaCampos()
        'Define os dados do cabeçalho da transação
        Me.sTransacao = "SGCLOG"
        Me.sWindow = "GID"
        DefineHeader90(sTransacao, Cin, Cout)
        Dim iPosicao As Int32
        ' Layout version 3 here, against 1 for H685. It must come after DefineHeader90 so that the
        ' header field exists.
        Cout.Item("HDR-VERSAO-LAYOUT").Valor = 3
        'Define os campos da transação
        iPosicao = SIZE_NOVO_HDR_IN
        ' A single record of 94 bytes after the header. Reordering these calls shifts every later
        ' offset.
        DefineCampos(Cin, "S01_TIPO_RUA", 6, PIC_ALFA, iPosicao)
        DefineCampos(Cin, "S01_NOME_RUA", 40, PIC_ALFA, iPosicao)
        DefineCampos(Cin, "S01_NOME_BAIRRO", 20, PIC_ALFA, iPosicao)
        DefineCampos(Cin, "S01_COD_MUNICIPIO", 5, PIC_NUM, iPosicao)
        DefineCampos(Cin, "S01_COD_LOGRADOURO", 5, PIC_NUM, iPosicao)
        DefineCampos(Cin, "S01_CEP_EBCT", 8, PIC_NUM, iPosicao)
        DefineCampos(Cin, "S01_PRC_LOGR", 8, PIC_NUM, iPosicao)
        DefineCampos(Cin, "S01_IND_TRECHO", 1, PIC_NUM, iPosicao)
        DefineCampos(Cin, "S01_INATIVO", 1, PIC_NUM, iPosicao)
        ' Output offsets restart after the output header.
        iPosicao = SIZE_NOVO_HDR_OUT
        DefineCampos(Cout, "E01_COD_MUNICIPIO", 5, PIC_NUM, iPosicao)
        DefineCampos(Cout, "E01_COD_LOGRADOURO", 5, PIC_NUM, iPosicao)
    End Sub

End Class
End Namespace
