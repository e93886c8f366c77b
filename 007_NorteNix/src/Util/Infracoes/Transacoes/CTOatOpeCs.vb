' Defines the mainframe transaction OAT-OPE-CS under the SIT window, which Parametros sends
' through FunServ.EnviaTransacaoH90 and then reads from Cin by field name. InicializaCampos builds
' the standard header first, then declares each Cin field with its length and picture. Parametros
' looks fields up by these exact names, so renaming one here breaks that lookup.
Imports NorteNix.Servidor.Mainframe

Namespace Util.Infracoes.Transacoes
Friend Class CTOatOpeCs

    Inherits TransacaoCobol

    Protected Overloads Overrides Sub InicializaCampos()
        Try
            Me.sTransacao = "OAT-OPE-CS"
            Me.sWindow = "SIT"

            DefineHeader90(Me.sTransacao, Me.Cin, Me.Cout)

            Cout.Item("HDR-VERSAO-LAYOUT").Valor = 2

            Dim tamanho As Integer
            tamanho = SIZE_NOVO_HDR_OUT

            tamanho = SIZE_NOVO_HDR_IN

            DefineCampos2(Me.Cin, "TS-COD-OTR", 4, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-COD-OAT", 6, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-COMPET-OTR", 1, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-UF", 2, PIC_ALFA, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-CEP-MUNIC", 5, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-USO-RESTR", 1, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-EXIGE-NSU", 1, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-QTD-INFRS", 2, PIC_NUM, tamanho, False, 0, "", True, True, False)
            Dim idx As Short
            ' Declares ninety-nine 5-digit infraction code slots with a two-digit suffix, so idx 7
            ' gives TS-COD-INFR-07.
            For idx = 1 To 99
                DefineCampos2(Me.Cin, "TS-COD-INFR-" & Format(idx, "00"), 5, PIC_NUM, tamanho, False, 0, "", True, True, False)
            Next idx
            DefineCampos2(Me.Cin, "TS-NOME-OAT", 40, PIC_ALFA, tamanho, False, 0, "", True, True, False)
            ' Parametros maps 1, 2 and 3 here to its CRVA, CETRAN and PRF collegiate flags.
            DefineCampos2(Me.Cin, "TS-COD-CLI", 2, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-COD-JARI", 6, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "TS-OAT-TALAO", 6, PIC_NUM, tamanho, False, 0, "", True, True, False)

            DefineCampos2(Me.Cin, "ARQ-SAM-PEND", 6, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "SAM-ANT", 6, PIC_NUM, tamanho, False, 0, "", True, True, False)
            DefineCampos2(Me.Cin, "SAMD-PRE-BLQ", 8, PIC_NUM, tamanho, False, 0, "", True, True, False)

            ' Parametros treats only the value 1 as an administrator operator.
            DefineCampos2(Me.Cin, "IND-OPER-ADM", 1, PIC_NUM, tamanho, False, 0, "", True, True, False)
            ' Declares twenty administrator entries, each a 15-character document identifier and a
            ' 44-character name, such as ADM-DOC-IDENT-01 and ADM-NOME-01.
            For idx = 1 To 20
                DefineCampos2(Me.Cin, "ADM-DOC-IDENT-" & Format(idx, "00"), 15, PIC_ALFA, tamanho, False, 0, "", True, True, False)
                DefineCampos2(Me.Cin, "ADM-NOME-" & Format(idx, "00"), 44, PIC_ALFA, tamanho, False, 0, "", True, True, False)
            Next idx
        Catch E As Exception
            ' Rewraps the error with the same message and keeps the original as the inner
            ' exception.
            Throw New Exception(E.Message, E)
        End Try
    End Sub

End Class
End Namespace
