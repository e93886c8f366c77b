' Builds the field layout used to read a mainframe transaction's output, choosing one of two
' record shapes from the input field TIPO-SAIDA. MontaCampos starts a new Campos collection, opens
' an AreaDados group, defines fixed-width fields in order, closes the groups, and then copies the
' raw SAIDA value from Cin into AreaDados. The same iPosicao and iGrupo variables are passed to
' every DefineGrupo, DefineCampos2 and EncerraGrupo call, so the order of the calls fixes each
' field's place in the record. Values 1 and 3 give one flat record; value 2 gives a counter
' followed by a repeated block.
Imports NorteNix.Util
Imports System.Windows.Forms
Imports NorteNix.Servidor
Imports System.ServiceModel
Imports Procergs.Infra.Servico.Cliente

Namespace Util.Forms

Partial Friend Class VeiculoSelecao
    Inherits System.Windows.Forms.Form

    Partial Friend Class CTVeiSel
        Inherits NorteNix.Servidor.Mainframe.TransacaoCobol

        '  -----------------------------------------------------------------
        '  -- Montagem dos campos da transação
        '  -----------------------------------------------------------------
        '   Rotinas acessórias ao mecanismo de interface com o Mainframe
        Public Sub MontaCampos()
            '   .....>>  Campo : ( TIPO-SAIDA )
            Dim iPosicao As Integer = 0
            ' iGrupo goes with iPosicao into every group and field call, and the EncerraGrupo
            ' calls must pair with the DefineGrupo calls so the nesting comes out right.
            Dim iGrupo As Integer = 0
            ' Campos is replaced on every call, so no field defined by an earlier run stays in the
            ' layout. If TIPO-SAIDA matches no case below, Campos stays this new collection with
            ' no fields defined here.
            Campos = CreateCollection()
            ' ValTrim is compared with integer literals, so the trimmed text is converted to a
            ' number before the Case tests run.
            Select Case Cin.Item("TIPO-SAIDA").ValTrim
                ' Values 1 and 3 share a single flat layout; only value 2 builds the repeated one.
                Case 1, 3
                    ' AreaDados has trailing argument 1, unlike the Ocorrencias group in case 2,
                    ' which has 30.
                    DefineGrupo(Campos, "AreaDados", iPosicao, iGrupo, 1)
                    ' The number after each field name is its width, and each field follows the
                    ' one before it. Adding all the widths in this branch gives 595, for example 1
                    ' + 1 + 2 + 7 = 11 for the first four fields.
                    DefineCampos2(Campos, "IND-CONS-BIN", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "IND-FURTO", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "UF-PLACA", 2, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "PLACA", 7, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "CHASSI", 21, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "RENAVAM", 11, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-SIT-VEIC", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "MOTOR", 21, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-MUN-EMPLAC", 4, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-TIPO", 2, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-MARCA", 6, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESCR-MARCA", 30, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-ESPECIE", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-CARROCERIA", 3, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-COR", 2, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-COMB", 2, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-PROCED", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "ANO-FABR", 4, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "ANO-MODELO", 4, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "POTENCIA", 3, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "CILINDRADAS", 4, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "CMT", 5, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "PBT", 5, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "CAP-CARGA", 5, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "LOTACAO", 3, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "SAMD-ULT-ATU", 8, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "TP-PES-PROP", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "CPF-CNPJ-PROP", 14, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    ' CampoAlfaNum and campoAlfaNum are the same member because Visual Basic
                    ' ignores case, so the mixed spelling from here on does not change the field
                    ' type.
                    DefineCampos2(Campos, "NOME-PROP", 66, TiposDeCampoMainframe.CampoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "RUA-PROP", 60, TiposDeCampoMainframe.CampoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "CEP-PROP", 9, TiposDeCampoMainframe.CampoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-MUNIC-PROP", 5, TiposDeCampoMainframe.CampoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "NOME-MUNIC-PROP", 30, TiposDeCampoMainframe.CampoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "UF-PROP", 2, TiposDeCampoMainframe.CampoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-CATEGORIA", 2, TiposDeCampoMainframe.CampoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "JUL-TRANS-BIN", 7, TiposDeCampoMainframe.CampoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-TRANS-BIN", 3, TiposDeCampoMainframe.CampoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "SEQ-TRANS-BIN", 6, TiposDeCampoMainframe.CampoNum, iPosicao, False, iGrupo, "", True, True, False)
                    ' Fields of type campoNum and campoAlfaNum are mixed freely. Inserting,
                    ' removing or resizing any field moves every field after it, so the order must
                    ' match the record exactly.
                    DefineCampos2(Campos, "POINTER", 8, TiposDeCampoMainframe.CampoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "PLACA-QUENTE", 7, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-SIT-VEI", 25, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-TIPO", 15, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-ESPECIE", 10, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-CARROC", 25, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-COR", 8, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-COMBUST", 22, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-PROCED", 11, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-CATEGORIA", 26, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "IND-RESTR-ADM", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "IND-RESTR-JUD", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "TIPO-IDENT", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "NRO-IDENT", 15, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "ORGAO-IDENT", 10, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "UF-IDENT", 2, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-MUNIC", 30, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-PORTE", 1, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESC-PORTE", 15, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    ' One EncerraGrupo closes the single AreaDados group opened in this branch.
                    EncerraGrupo(Campos, iGrupo, iPosicao)
                    ' SAIDA is copied only after the group is closed, so the value is applied to
                    ' the finished layout.
                    Campos.Item("AreaDados").Valor = Cin.Item("SAIDA").Valor
                ' Field names such as PLACA and RENAVAM also appear in the other branch. Only one
                ' branch runs per call, so the names never clash within one Campos.
                Case 2
                    DefineGrupo(Campos, "AreaDados", iPosicao, iGrupo, 1)
                    ' QTD-OCORR is four digits wide and comes before the repeated block, so it
                    ' sits at the start of AreaDados.
                    DefineCampos2(Campos, "QTD-OCORR", 4, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    ' Ocorrencias is opened inside AreaDados and never closed before its fields,
                    ' so the seven fields below belong to it. Its trailing argument of 30 is the
                    ' only difference from a single group.
                    DefineGrupo(Campos, "Ocorrencias", iPosicao, iGrupo, 30)

                    ' Each entry is 2 + 7 + 21 + 4 + 6 + 30 + 11 = 81 wide. If 30 is the repeat
                    ' count, the whole area comes to 4 + 30 × 81 = 2434.
                    DefineCampos2(Campos, "UF-PLACA", 2, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "PLACA", 7, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "CHASSI", 21, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "ANO-FABR", 4, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "COD-MARCA", 6, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "DESCR-MARCA", 30, TiposDeCampoMainframe.campoAlfaNum, iPosicao, False, iGrupo, "", True, True, False)
                    DefineCampos2(Campos, "RENAVAM", 11, TiposDeCampoMainframe.campoNum, iPosicao, False, iGrupo, "", True, True, False)

                    ' This first close ends Ocorrencias. It must come before the next close, which
                    ' ends AreaDados, or the nesting would be reversed.
                    EncerraGrupo(Campos, iGrupo, iPosicao)
                    ' This second close ends the outer AreaDados group opened in this branch.
                    EncerraGrupo(Campos, iGrupo, iPosicao)
                    ' As in the flat branch, SAIDA is applied once to the outer group after both
                    ' groups are closed.
                    Campos.Item("AreaDados").Valor = Cin.Item("SAIDA").Valor
            End Select
        End Sub 'MontaCampos

    End Class 'CTVeiSel

End Class 'VeiculoSelecao
End Namespace
