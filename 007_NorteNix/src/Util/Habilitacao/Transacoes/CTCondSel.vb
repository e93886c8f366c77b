' Describes the fixed-width record exchanged with mainframe transaction H313 and turns its
' variable response area into named fields. InicializaCampos lays out the outgoing request in Cout
' and the incoming reply in Cin, each starting after its own header. After a reply has been loaded
' into Cin, MontaCampos reads TIPO-SAIDA, builds one of three layouts in Campos and hands it the
' raw SAIDA text. Campos is cleared at initialisation, so MontaCampos has to run again for each
' new reply.
Namespace Util.Habilitacao.Transacoes
Friend Class CTCondSel
    Inherits NorteNix.Servidor.Mainframe.TransacaoCobol

    ''' <summary>
    ''' Untyped holder for the reply-body layout built by MontaCampos; it stays Nothing between
    ''' InicializaCampos and the next MontaCampos call.
    ''' </summary>
    Public Campos
#Region " Inicializa Campos Transacao "
    ''' <summary>
    ''' Sets the transaction and window codes and defines the reply (Cin) and request (Cout)
    ''' layouts, so both exist before any value is read from or written to them.
    ''' </summary>
    Protected Overrides Sub InicializaCampos()
        Dim IntSizeInHeader As Integer

        Try
            ' Clears the layout from any earlier reply, because its shape depends on a TIPO-SAIDA
            ' value that is not yet known.
            Campos = Nothing

            sTransacao = "H313"
            sWindow = "GID"
            ' Header fields are defined here, before the body fields below, whose offsets start
            ' from the header size.
            DefineHeader90(sTransacao, Cin, Cout)
            Cout.Item("HDR-VERSAO-LAYOUT").Valor = 1

            ' Body fields of Cin start right after the header. Their widths add up to 100 + 1 + 1
            ' + 80 + 3328 = 3510 characters.
            IntSizeInHeader = SIZE_NOVO_HDR_IN

            ' The same AREA-CONT name and width of 100 is defined again on the request side.
            DefineCampos2(Cin, "AREA-CONT", 100, TiposDeCampoMainframe.Alfa, IntSizeInHeader)
            DefineCampos2(Cin, "ORIGEM-DADO", 1, TiposDeCampoMainframe.Num, IntSizeInHeader)
            DefineCampos2(Cin, "TIPO-SAIDA", 1, TiposDeCampoMainframe.Num, IntSizeInHeader)
            DefineCampos2(Cin, "AVISO", 80, TiposDeCampoMainframe.Alfa, IntSizeInHeader)
            ' SAIDA is the largest reply field. Every layout built by MontaCampos fits inside its
            ' 3328 characters.
            DefineCampos2(Cin, "SAIDA", 3328, TiposDeCampoMainframe.Alfa, IntSizeInHeader)

            ' Reset so the request fields are placed from the request header size, not after the
            ' last Cin field.
            IntSizeInHeader = SIZE_NOVO_HDR_OUT

            ' Request body widths add up to 100 + 2 + 2 + 11 + 1 + 15 + 10 + 2 + 44 × 3 + 8 + 1 +
            ' 11 + 9 + 1 = 305 characters.
            DefineCampos2(Cout, "AREA-CONT", 100, TiposDeCampoMainframe.Alfa, IntSizeInHeader)

            DefineCampos2(Cout, "TP-CONSULTA", 2, TiposDeCampoMainframe.Num, IntSizeInHeader)
            DefineCampos2(Cout, "UF-CONSULTA", 2, TiposDeCampoMainframe.Alfa, IntSizeInHeader)
            DefineCampos2(Cout, "NRO-CNH", 11, TiposDeCampoMainframe.Num, IntSizeInHeader)

            DefineCampos2(Cout, "TP-DOCTO", 1, TiposDeCampoMainframe.Num, IntSizeInHeader)
            DefineCampos2(Cout, "NRO-DOCTO", 15, TiposDeCampoMainframe.Alfa, IntSizeInHeader)
            DefineCampos2(Cout, "ORG-DOCTO", 10, TiposDeCampoMainframe.Alfa, IntSizeInHeader)
            DefineCampos2(Cout, "UF-DOCTO", 2, TiposDeCampoMainframe.Alfa, IntSizeInHeader)

            DefineCampos2(Cout, "NOME", 44, TiposDeCampoMainframe.Alfa, IntSizeInHeader)
            DefineCampos2(Cout, "PAI", 44, TiposDeCampoMainframe.Alfa, IntSizeInHeader)
            DefineCampos2(Cout, "MAE", 44, TiposDeCampoMainframe.Alfa, IntSizeInHeader)
            DefineCampos2(Cout, "SAMD-NASC", 8, TiposDeCampoMainframe.Num, IntSizeInHeader)
            DefineCampos2(Cout, "SEXO", 1, TiposDeCampoMainframe.Num, IntSizeInHeader)
            DefineCampos2(Cout, "CPF", 11, TiposDeCampoMainframe.Num, IntSizeInHeader)
            DefineCampos2(Cout, "COD-INDIV", 9, TiposDeCampoMainframe.Num, IntSizeInHeader)

            DefineCampos2(Cout, "APENAS-COND", 1, TiposDeCampoMainframe.Num, IntSizeInHeader)

        Catch EX As Exception
            ' Rethrows with the same message and keeps the original exception as InnerException,
            ' so the first stack trace is still available.
            Throw New Exception(EX.Message, EX)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Needs a reply already in Cin. Calling it again replaces Campos with a new layout built from
    ''' the current TIPO-SAIDA.
    ''' </summary>
    Sub MontaCampos()
        ' Both counters start at zero because the offsets here count from the start of the SAIDA
        ' text, with no header in front.
        Dim IntPos As Integer = 0
        Dim IntSizeInHeader As Integer = 0

        ' Each call starts from an empty collection, so fields from an earlier layout never carry
        ' over.
        Campos = CreateCollection()

        ' Only the values 1, 2 and 3 define the AreaDados group. The assignment at the end of the
        ' method relies on one of these cases having run.
        Select Case Cin.Item("TIPO-SAIDA").ValTrim
            Case 1
                ' AreaDados encloses every field of this case, so the single assignment at the end
                ' fills all of them.
                DefineGrupo(Campos, "AreaDados", IntPos, IntSizeInHeader)

                ' A two-digit count at offset 0, placed before the repeated block.
                DefineCampos2(Campos, "QTD-OCORR", 2, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                ' The fields in this group add up to 2 + 1 + 11 + 9 + 44 + 8 + 1 + 44 + 1 + 15 +
                ' 10 + 2 + 11 + 1 + 5 + 2 + 2 + 2 + 9 = 180 characters. If 14 entries are laid
                ' out, that block spans 2520 characters.
                DefineGrupo(Campos, "Ocorrencias", IntPos, IntSizeInHeader, 14) 'tamanho do layout recebido

                DefineCampos2(Campos, "UF-DOMINIO", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "TP-REGISTRO", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "REGISTRO", 11, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                ' Defined as numeric even though its name marks padding, so the 9 characters still
                ' count toward later offsets.
                DefineCampos2(Campos, "FILLER", 9, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "NOME", 44, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SAMD-NASC", 8, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SEXO", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "MAE", 44, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "TIPO-DOC", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "NRO-IDENT", 15, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "ORG-IDENT", 10, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "UF-IDENT", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "CPF", 11, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "NACIONALID", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "LOCAL-NASC", 5, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "UF-HAB-ATUAL", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "CATEG-2R", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "CATEG-4R", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "COD-INDIV", 9, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                ' Closes only the Ocorrencias group. AreaDados stays open for the FORM-CNH-OC
                ' group that follows.
                EncerraGrupo(Campos, IntSizeInHeader, IntPos) 'ocorrencias

                'Grupo usado somente para somar ao Header
                DefineGrupo(Campos, "FORM-CNH-OC", IntPos, IntSizeInHeader, 14) 'tamanho do layout recebido
                ' A 10-digit value. If it is repeated 14 times like the group above, the case-1
                ' layout totals 2 + 2520 + 140 = 2662 characters.
                DefineCampos2(Campos, "FORM-CNH", 10, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                EncerraGrupo(Campos, IntSizeInHeader, IntPos) 'formatacao

                ' Closes AreaDados last, after both inner groups, so the nesting stays balanced.
                EncerraGrupo(Campos, IntSizeInHeader, IntPos) 'areadados
            Case 2
                ' A single flat record with no count or repeated group.
                DefineGrupo(Campos, "AreaDados", IntPos, IntSizeInHeader)

                DefineCampos2(Campos, "UF-DOMINIO", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "TP-REGISTRO", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "REGISTRO", 11, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "FILLER", 9, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "NOME", 44, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SAMD-NASC", 8, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SEXO", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "MAE", 44, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                ' PAI is included here but not in case 1, so every offset after it is 44
                ' characters later than its case-1 counterpart.
                DefineCampos2(Campos, "PAI", 44, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "TIPO-DOC", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "NRO-IDENT", 15, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "ORG-IDENT", 10, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "UF-IDENT", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "CPF", 11, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "NACIONALID", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "LOCAL-NASC", 5, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "PGU", 9, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "SAMD-1AHAB", 8, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "UF-1AHAB", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "CATEG-2R", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "CATEG-4R", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "SAMD-VALID", 8, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "END-MUNIC", 5, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "END-LOGRAD", 5, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "END-NRO", 5, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "END-COMPL", 15, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "END-CEP", 8, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "SITUACAO-CNH", 20, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SITUACAO-COND", 60, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "UF-HAB-ATUAL", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                ' At 308 characters, OBS-CNH is the widest field in this case.
                DefineCampos2(Campos, "OBS-CNH", 308, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "COD-INDIV", 9, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "IND-RECOLHE", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SIT-COND-COMPL", 180, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "ABREV-SITUACAO", 10, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "COD-SITUACAO", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "MSG-RECOLHE", 100, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                ' Here FORM-CNH is 10 digits. The widths in this case add up to 23 + 141 + 28 + 26
                ' + 14 + 46 + 399 + 302 = 979 characters.
                DefineCampos2(Campos, "FORM-CNH", 10, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                EncerraGrupo(Campos, IntSizeInHeader, IntPos) 'areadados
            Case 3
                ' A flat record like case 2, but shorter and in a different order.
                DefineGrupo(Campos, "AreaDados", IntPos, IntSizeInHeader)
                DefineCampos2(Campos, "UF-DOMINIO", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "REGISTRO", 11, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                ' In this case FORM-CNH is 9 digits and follows REGISTRO directly. Case 2 places
                ' it last with 10 digits.
                DefineCampos2(Campos, "FORM-CNH", 9, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "NOME", 44, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SAMD-NASC", 8, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SEXO", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "MAE", 44, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "TIPO-DOC", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "NRO-IDENT", 15, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "ORG-IDENT", 10, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "UF-IDENT", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "CPF", 11, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "NACIONALID", 1, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "LOCAL-NASC", 5, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "PGU", 9, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "SAMD-1AHAB", 8, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "UF-1AHAB", 2, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                ' One 4-character CATEGORIA field takes the place of the two 2-character CATEG
                ' fields used in cases 1 and 2.
                DefineCampos2(Campos, "CATEGORIA", 4, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "SAMD-VALID", 8, TiposDeCampoMainframe.Num, IntPos, False, IntSizeInHeader)

                DefineCampos2(Campos, "SITUACAO-CNH", 20, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)
                DefineCampos2(Campos, "SITUACAO-COND", 60, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                ' PAI comes last here, unlike case 2. The widths in this case add up to 22 + 97 +
                ' 28 + 26 + 10 + 4 + 8 + 80 + 44 = 319 characters.
                DefineCampos2(Campos, "PAI", 44, TiposDeCampoMainframe.Alfa, IntPos, False, IntSizeInHeader)

                EncerraGrupo(Campos, IntSizeInHeader, IntPos) 'areadados
        End Select

        ' Gives the whole SAIDA text of the reply to the AreaDados group, whose fields were
        ' positioned by the offsets counted above.
        Campos.Item("AreaDados").Valor = Cin.Item("SAIDA").Valor

    End Sub

End Class
End Namespace
