Imports NorteNix.Servidor.Mainframe
Imports NorteNix.Servidor.Mainframe.MainframeUtil

Namespace Util.Credenciamento.Transacoes

    Friend Class CTH665
        Inherits NorteNix.Servidor.Mainframe.TransacaoCobol

        Protected Overrides Sub InicializaCampos()

            Try
                Dim nTit As Short
                Dim nTam As Integer
                sTransacao = "H665"
                sWindow = "GID"
                DefineHeader90(sTransacao, Cin, Cout)

                Cout.Item("HDR-VERSAO-LAYOUT").Valor = 4
                nTam = SIZE_NOVO_HDR_IN
                Call DefineCampos(Cin, "S99_DOC_IDENT", 15, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfanumérico 15
                Call DefineCampos(Cin, "S99_UF_DOC_IDENT", 2, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfanumérico 2
                Call DefineCampos(Cin, "S99_NOME", 44, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfanumérico 44 
                Call DefineCampos(Cin, "S99_CPF", 11, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfanumérico 11 
                Call DefineCampos(Cin, "S99_TIPO", 2, PIC_NUM, nTam, False, 0, "", True, True, False)  'Numérico 02
                Call DefineCampos(Cin, "S99_CONTINUACAO", 1, PIC_NUM, nTam, False, 0, "", True, True, False)

                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_DOC_IDENT_" & nTit, 15, PIC_ALFA, nTam, False, 0, "", True, True, False) ' Alfanumérico 15  
                Next nTit
                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_UF_DOC_IDENT_" & nTit, 2, PIC_ALFA, nTam, False, 0, "", True, True, False) ' Alfanumérico 02  
                Next nTit
                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_NOME_" & nTit, 44, PIC_ALFA, nTam, False, 0, "", True, True, False) ' Alfanumérico 44  
                Next nTit
                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_SITUACAO_" & nTit, 1, PIC_NUM, nTam, False, 0, "", True, True, False) ' Numérico 01
                Next nTit

                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_DATA_SITUACAO_" & nTit, 8, PIC_NUM, nTam, False, 0, "", True, True, False) ' Numérico 08
                Next nTit

                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_TP_PROF_" & nTit, 2, PIC_NUM, nTam, False, 0, "", True, True, False) ' Numérico 02
                Next nTit

                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_COD_INDIV_" & nTit, 9, PIC_NUM, nTam, False, 0, "", True, True, False) ' Numérico 09
                Next nTit

                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_TP_REGISTRO_" & nTit, 1, PIC_NUM, nTam, False, 0, "", True, True, False) ' 01
                Next nTit

                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_REGISTRO_" & nTit, 11, PIC_NUM, nTam, False, 0, "", True, True, False) '11
                Next nTit

                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_ORG_IDENT_" & nTit, 10, PIC_ALFA, nTam, False, 0, "", True, True, False) '10
                Next nTit

                For nTit = 1 To 15
                    Call DefineCampos(Cin, "S99_CRM_" & nTit, 8, PIC_ALFA, nTam, False, 0, "", True, True, False) '08
                Next nTit


                nTam = SIZE_NOVO_HDR_OUT

                Call DefineCampos(Cout, "E99_DOC_IDENT", 15, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfa 15
                Call DefineCampos(Cout, "E99_UF_DOC_IDENT", 2, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfa 2
                Call DefineCampos(Cout, "E99_NOME", 44, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfa-44
                Call DefineCampos(Cout, "E99_CPF", 11, PIC_NUM, nTam, False, 0, "", True, True, False)  'Num 11
                Call DefineCampos(Cout, "E99_TP_PROFIS", 2, PIC_NUM, nTam, False, 0, "", True, True, False)  'Num 02
                Call DefineCampos(Cout, "E99_CONTINUACAO", 1, PIC_NUM, nTam, False, 0, "", True, True, False) ' num 01 
                Call DefineCampos(Cout, "E99_FILLER_01", 210, PIC_ALFA, nTam, False, 0, "", True, True, False)  'FILLER 210   
                Call DefineCampos(Cout, "E99_CONT_DOC_IDENT", 15, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfa 15
                Call DefineCampos(Cout, "E99_FILLER_02", 28, PIC_ALFA, nTam, False, 0, "", True, True, False)  'FILLER 28    
                Call DefineCampos(Cout, "E99_CONT_UF_IDENT", 2, PIC_ALFA, nTam, False, 0, "", True, True, False)  'Alfa 2
                Call DefineCampos(Cout, "E99_FILLER_03", 823, PIC_ALFA, nTam, False, 0, "", True, True, False)  'FILLER 823
                Call DefineCampos(Cout, "E99_CONT_TP_PROFIS", 2, PIC_NUM, nTam, False, 0, "", True, True, False)  'Num 02
                Call DefineCampos(Cout, "E99_TP_COMISSAO", 1, PIC_NUM, nTam, False, 0, "", True, True, False)  'Num 01
                Call DefineCampos(Cout, "E99_MACRO_REGIAO", 2, PIC_NUM, nTam, False, 0, "", True, True, False)  'Num 02

            Catch ex As Exception

                Throw New Exception(ex.Message, ex)

            End Try
        End Sub

    End Class

End Namespace
