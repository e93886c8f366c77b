' Lays out the fixed-width input (Cin) and output (Cout) records of the mainframe COBOL
' transaction H011 in window GID. Each area starts right after its header and takes its fields in
' the order they are declared. L is handed to every DefineCampos2 call and is reset only between
' the two areas, so moving or resizing a field shifts every field after it. Repeated fields are
' built by loops and by one named group.
Namespace Util.Credenciamento.Transacoes
Friend Class CTH011
    Inherits Servidor.Mainframe.TransacaoCobol


    Protected Overrides Sub InicializaCampos()
        ' The transaction code is set before DefineHeader90 because that call receives sTransacao
        ' to build the headers of both Cin and Cout.
        sWindow = "GID"
        sTransacao = "H011"
        DefineHeader90(sTransacao, Cin, Cout)

        'CIN
        Cout("HDR-VERSAO-LAYOUT").Valor = 19

        ' Input fields begin at offset SIZE_NOVO_HDR_IN, just past the input header.
        Dim L As Integer = SIZE_NOVO_HDR_IN
        DefineCampos2(Cin, "S99_RAZAO", 64, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cin, "S99_CODMUNIC", 5, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_CODLOGR", 5, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_NRO", 5, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cin, "S99_COMPL", 15, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cin, "S99_VERSAO", 1, TiposDeCampoMainframe.Numerico, L, , , , True)

        DefineCampos2(Cin, "S99_CEP", 8, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_SAMD", 8, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_HORA", 6, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_NOME_RESP", 66, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cin, "S99_CARGO_RESP", 40, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cin, "S99_CGC", 14, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cin, "S99_FONE_ANTIGO", 11, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cin, "S99_NOME", 44, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        ' Format(J, "00") gives two-digit suffixes, so J=1 yields S99_DOC_IDENT_01 and J=10 yields
        ' S99_DOC_IDENT_10. The four loops run one after another, so all ten documents come before
        ' the ten UFs, then the professions, then the dates. They are not interleaved.
        For J As Int16 = 1 To 10
            DefineCampos2(Cin, "S99_DOC_IDENT_" & Format(J, "00"), 15, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        Next
        For J As Int16 = 1 To 10
            DefineCampos2(Cin, "S99_UF_DOC_IDENT_" & Format(J, "00"), 2, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        Next
        For J As Int16 = 1 To 10
            DefineCampos2(Cin, "S99_TIPO_PROFIS_" & Format(J, "00"), 2, TiposDeCampoMainframe.Numerico, L, , , , True)
        Next
        For J As Int16 = 1 To 10
            DefineCampos2(Cin, "S99_SAMD_VEN_" & Format(J, "00"), 8, TiposDeCampoMainframe.Numerico, L, , , , True)
        Next
        DefineCampos2(Cin, "S99_VLR_TEORICA", 9, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_VLR_PRATICA", 9, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_VLR_PRAT_A", 9, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_VLR_PRAT_B", 9, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_VLR_PRAT_C", 9, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_VLR_PRAT_D", 9, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_VLR_PRAT_E", 9, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cin, "S99_FONE", 12, TiposDeCampoMainframe.Alfanumerico, L, , , , True)

        'Task 141735  9.1 e 10.1 Versão 05 Inicio
        DefineCampos2(Cin, "S99_SAMD_VALID_CNH", 8, TiposDeCampoMainframe.Numerico, L, , , , True)
        'Task 141735  9.1 e 10.1 Versão 05 Fim

        DefineCampos2(Cin, "S99_VER_TAB_TAR", 3, TiposDeCampoMainframe.Numerico, L, , , , True)
        ' S99_SETOR_CREDEN comes after S99_VER_TAB_TAR and S99_SAMD_VALID_CNH, so every field from
        ' here on depends on those widths.
        DefineCampos2(Cin, "S99_SETOR_CREDEN", 10, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        For J As Int16 = 1 To 10
            ' This suffix has no underscore before the number, so J=3 builds S99_SAMD_VEN_GAD03.
            DefineCampos2(Cin, "S99_SAMD_VEN_GAD" & Format(J, "00"), 8, TiposDeCampoMainframe.Numerico, L, , , , True)
        Next

        DefineCampos2(Cin, "S99_VERSAO_PARAM", 2, TiposDeCampoMainframe.Numerico, L, , , , True)

        Dim K As Integer
        ' DefineGrupo opens the "ValorAulas" group with the count 10 and returns its handle in K.
        ' Fields passed K belong to the group until EncerraGrupo is called.
        DefineGrupo(Cin, "ValorAulas", L, K, 10)

        ' Each group entry is a two-character category followed by a nine-digit value.
        DefineCampos2(Cin, "S99_CATEGORIA", 2, TiposDeCampoMainframe.Alfanumerico, L, , K, , True)

        DefineCampos2(Cin, "S99_VALOR", 9, TiposDeCampoMainframe.Numerico, L, , K, , True)

        ' EncerraGrupo gets both K and L, so S99_EXIBE_MSG is placed after the whole group.
        EncerraGrupo(Cin, K, L)

        DefineCampos2(Cin, "S99_EXIBE_MSG", 80, TiposDeCampoMainframe.Alfanumerico, L, , , , True)


        ' L is reset for the output area, and these fields begin after the output header, not
        ' after the input fields.
        L = SIZE_NOVO_HDR_OUT
        DefineCampos2(Cout, "E99_VERSAO_GIDMTM", 20, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cout, "E99_VERSAO_GID", 20, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cout, "E99_CREDENC", 10, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cout, "E99_VERSAO_SOLDAREN", 20, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cout, "E99_VERSAO_VEI", 20, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cout, "E99_MICRO", 10, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cout, "E99_CRED_ORI", 8, TiposDeCampoMainframe.Alfanumerico, L, , , , True)
        DefineCampos2(Cout, "E99_NIU", 10, TiposDeCampoMainframe.Numerico, L, , , , True)
        DefineCampos2(Cout, "E99_VERSAO_AGE", 20, TiposDeCampoMainframe.Alfanumerico, L, , , , True)

    End Sub


End Class
End Namespace
