' Builds, for a chosen GDD transaction type, the fixed-width field layout of the two record areas
' Cin and Cout used by the TransacaoCobol base class. The public constructor passes the chosen
' type to setLayOut. setLayOut stamps the transaction name, window and a layout version into the
' header, then defines the Cin and Cout fields from fixed starting offsets. Cin gets a repeating
' DADOS group. The default property Ocorr later reads back either one whole DADOS entry or one
' occurrence of a named Cin field, so it depends on setLayOut having run.
Imports NorteNix.Servidor.Mainframe

Namespace MDI.GDD
Public Class CTransGen
    Inherits TransacaoCobol

    ''' <summary>
    ''' Holds the last layout applied by setLayOut as its enum value, and stays -1 until a setLayOut
    ''' call finishes.
    ''' </summary>
    Private miLayOut As Short = -1

    ''' <summary>
    ''' Each member selects one transaction in setLayOut: its name, header version, DADOS group
    ''' argument and the fields of Cin and Cout. Members take the values 0 to 11 in declaration
    ''' order, so inserting one shifts the value stored in miLayOut for every member after it.
    ''' </summary>
    Enum TiposDeLayout
        SEQ_ATU_DAD
        SIS_TAB_CON
        SIS_VER_CON
        TAB_BCO_CON
        TAB_CMP_CON
        TAB_DOM_CON
        TAB_SIS_CON
        TAB_TAB_CON
        TAB_VRS_CHK
        VER_MSG_CON
        SIS_ATU_CHK
        TAB_ATU_CHK
    End Enum

    ''' <summary>
    ''' Leaves the instance with no fields at all, because only setLayOut defines them; code in the
    ''' same assembly that uses this constructor has to call setLayOut itself.
    ''' </summary>
    Friend Sub New()

    End Sub

    ''' <summary>
    ''' Gives a ready instance: the empty constructor runs first, then setLayOut defines every field
    ''' for the chosen type.
    ''' </summary>
    Public Sub New(ByVal iTipoLayOut As TiposDeLayout)
        Me.new()
        setlayout(iTipoLayOut)
    End Sub

    ''' <summary>
    ''' Works in three passes over the same enum: pick the name, version and group argument, then
    ''' define the Cin area, then define the Cout area. Fields are placed in call order, so moving,
    ''' adding or resizing one shifts every later field in that area.
    ''' </summary>
    Friend Sub setLayOut(ByVal iTipoLayOut As TiposDeLayout)
        Dim inx As Integer
        ' Passed as the last DefineGrupo argument for the Cin DADOS group; it stays 0 for
        ' SEQ_ATU_DAD, whose group also gets no fields.
        Dim len As Short
        ' Running offset shared by all definer calls. It is set only at the start of each area, so
        ' each call depends on the offset the previous call left behind.
        Dim loffset As Integer
        ' Layout version written into the HDR-VERSAO-LAYOUT header field of Cout.
        Dim vrs As Short
        ' There is no Case Else: a value outside the enum leaves vrs and len at 0 and keeps
        ' whatever sTransacao and sWindow already held when the header is built.
        Select Case iTipoLayOut
            ' The only type with len 0; it also defines no DADOS fields, and its Cout area has no
            ' AREA-CONT field.
            Case TiposDeLayout.SEQ_ATU_DAD
                sTransacao = "SEQ-ATU-DAD"
                sWindow = "GDD"
                vrs = 1
                len = 0
            Case TiposDeLayout.SIS_TAB_CON
                sTransacao = "SIS-TAB-CON"
                sWindow = "GDD"
                vrs = 2
                len = 107
            Case TiposDeLayout.SIS_VER_CON
                sTransacao = "SIS-VER-CON"
                sWindow = "GDD"
                vrs = 1
                len = 150
            Case TiposDeLayout.TAB_BCO_CON
                sTransacao = "TAB-BCO-CON"
                sWindow = "GDD"
                vrs = 1
                len = 40
            Case TiposDeLayout.TAB_CMP_CON
                sTransacao = "TAB-CMP-CON"
                sWindow = "GDD"
                vrs = 2
                len = 22
            Case TiposDeLayout.TAB_DOM_CON
                sTransacao = "TAB-DOM-CON"
                sWindow = "GDD"
                vrs = 1
                len = 33
            Case TiposDeLayout.TAB_SIS_CON
                sTransacao = "TAB-SIS-CON"
                sWindow = "GDD"
                vrs = 2
                len = 50
            Case TiposDeLayout.TAB_TAB_CON
                sTransacao = "TAB-TAB-CON"
                sWindow = "GDD"
                vrs = 3
                len = 13
            Case TiposDeLayout.TAB_VRS_CHK
                sTransacao = "TAB-VRS-CHK"
                sWindow = "GDD"
                vrs = 3
                len = 52
            Case TiposDeLayout.VER_MSG_CON
                sTransacao = "VER-MSG-CON"
                sWindow = "GDD"
                vrs = 1
                len = 15

            Case TiposDeLayout.SIS_ATU_CHK
                sTransacao = "SIS-ATU-CHK"
                sWindow = "GDD"
                vrs = 1
                len = 75

            Case TiposDeLayout.TAB_ATU_CHK
                sTransacao = "TAB-ATU-CHK"
                sWindow = "GDD"
                vrs = 1
                len = 51
        End Select
        ' The header has to exist before HDR-VERSAO-LAYOUT is written, and before the body
        ' offsets, which start at the header sizes, are used.
        Me.DefineHeader90(sTransacao, Cin, Cout)

        Me.Cout("HDR-VERSAO-LAYOUT").Valor = vrs


        ' The Cin body begins right after the input header, and AREA-CONT takes its first 100
        ' characters for every type.
        loffset = SIZE_NOVO_HDR_IN
        Me.DefineCampos2(Cin, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
        ' Fields placed here sit between AREA-CONT and QTD-OCORR, outside the group because their
        ' last argument is 0. Only three table types and VER_MSG_CON add any.
        Select Case iTipoLayOut
            Case TiposDeLayout.TAB_CMP_CON, _
            TiposDeLayout.TAB_DOM_CON, _
            TiposDeLayout.TAB_TAB_CON
                Me.DefineCampos2(Cin, "SEQ-ATU-DADOS-T", 8, PIC_NUM, loffset, False, 0)
            ' VER_MSG_CON adds 3+10+8+1+1 = 23 characters here, so its QTD-OCORR begins 123
            ' characters into the body instead of 100. The three table types above add 8
            ' characters, so theirs begins at 108.
            Case TiposDeLayout.VER_MSG_CON
                Me.DefineCampos2(Cin, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cin, "VRS-EXE-PRP", 10, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cin, "SAMD-LIB", 8, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cin, "IND-PRIMEIRA", 1, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cin, "IND-ULTIMA", 1, PIC_NUM, loffset, False, 0)
        End Select
        ' Defined for every type, directly before the group opens.
        Me.DefineCampos2(Cin, "QTD-OCORR", 4, PIC_NUM, loffset, False, 0)
        ' Opens the repeating DADOS group at the current offset. DefineGrupo sets inx, and every
        ' field below that passes inx instead of 0 belongs to this group until EncerraGrupo.
        Me.DefineGrupo(Cin, "DADOS", loffset, inx, len)
        ' Fields of one DADOS entry, whose call order fixes each field's position within the
        ' entry. SEQ_ATU_DAD has no case here.
        Select Case iTipoLayOut
            ' One entry is 1+3+2+20+2 = 28 characters wide.
            Case TiposDeLayout.SIS_TAB_CON
                Me.DefineCampos2(Cin, "IND-EXCLUSAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "VERSAO", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-TABELA", 20, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, inx)
            Case TiposDeLayout.SIS_VER_CON
                Me.DefineCampos2(Cin, "VRS-EXE-PRP", 10, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "SAMD-LIB", 8, PIC_NUM, loffset, False, inx)
            Case TiposDeLayout.TAB_BCO_CON
                Me.DefineCampos2(Cin, "IND-EXCLUSAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-BANCO", 4, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "NOME-BANCO", 20, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "DESCR-BANCO", 50, PIC_ALFA, loffset, False, inx)
            ' One entry spans 140 characters across 16 fields.
            Case TiposDeLayout.TAB_CMP_CON
                Me.DefineCampos2(Cin, "IND-EXCLUSAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-CAMPO", 20, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "NOME-CAMPO", 20, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "DESCR-CAMPO", 50, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "TP-MICRO", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TAMANHO-MICRO", 3, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "DECIMAIS", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "REQUERIDO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TAM-ZERO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TP-HOST", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TAMANHO-HOST", 3, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "UPPERCASE", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "ACENTUACAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "ESPACO-DUPLO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "ORDEM", 2, PIC_NUM, loffset, False, inx, , , True)
                Me.DefineCampos2(Cin, "COD-CAMPO-ORACLE", 30, PIC_ALFA, loffset, False, inx)
            Case TiposDeLayout.TAB_DOM_CON
                Me.DefineCampos2(Cin, "IND-EXCLUSAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-TABELA", 20, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-DOMINIO", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "ABREVIATURA", 12, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "DESCR-DOMINIO", 50, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "IND-ATIVO", 1, PIC_NUM, loffset, False, inx)
            Case TiposDeLayout.TAB_SIS_CON
                Me.DefineCampos2(Cin, "IND-EXCLUSAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "DESCR-SISTEMA", 50, PIC_ALFA, loffset, False, inx)
            ' One entry spans 233 characters across 21 fields, the widest DADOS entry of any type.
            Case TiposDeLayout.TAB_TAB_CON
                Me.DefineCampos2(Cin, "IND-EXCLUSAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-TABELA", 20, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "NOME-TABELA", 20, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "DESCR-TABELA", 50, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-BANCO", 4, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TIPO-TABELA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "VERSAO-ESTR", 3, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "VERSAO-DADOS", 3, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TIPO-FONTE", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "WINDOW", 6, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "TRANSACAO", 15, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "FUNCAO", 3, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "OUTRA-FONTE", 50, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "SITUACAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TP-ATU-DADOS", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SEQ-ATU-DADOS", 8, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "QTDE-REG", 8, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-TAB-ORACLE", 31, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "RECARG-CLIMUD", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "PERIOD-ATU", 2, PIC_NUM, loffset, False, inx)
            Case TiposDeLayout.TAB_VRS_CHK
                Me.DefineCampos2(Cin, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "VERSAO-SISTEMA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-TABELA", 20, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SITUACAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-BANCO", 4, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "VERSAO-ESTR", 3, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "VERSAO-DADOS", 3, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SEQ-ATU-DADOS", 8, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "QTDE-REG", 8, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TIPO-TABELA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TP-ATU-DADOS", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TIPO-FONTE", 2, PIC_NUM, loffset, False, inx)
            ' Each entry holds one paragraph: a 2-digit number followed by 200 characters of text,
            ' 202 in all.
            Case TiposDeLayout.VER_MSG_CON
                Me.DefineCampos2(Cin, "PARAGRAFO", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TEXTO", 200, PIC_ALFA, loffset, False, inx)
            Case TiposDeLayout.SIS_ATU_CHK
                Me.DefineCampos2(Cin, "SIGLA-MODULO", 3, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "VERSAO", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-TABELA", 20, PIC_ALFA, loffset, False, inx)
                Me.DefineCampos2(Cin, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SAMD-HMS-ATU", 14, PIC_NUM, loffset, False, inx)

            Case TiposDeLayout.TAB_ATU_CHK
                Me.DefineCampos2(Cin, "COD-TABELA", 20, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cin, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SITUACAO", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "COD-BANCO", 4, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "VERSAO-ESTR", 3, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "VERSAO-DADOS", 3, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SEQ-ATU-DADOS", 8, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TIPO-TABELA", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TP-ATU-DADOS", 1, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "TIPO-FONTE", 2, PIC_NUM, loffset, False, inx)
                Me.DefineCampos2(Cin, "SAMD-HMS-ATU", 14, PIC_NUM, loffset, False, inx)
        End Select
        ' Closes the DADOS group using inx and the current offset; fields defined after this with
        ' index 0 lie past the group.
        Me.EncerraGrupo(Cin, inx, loffset)
        ' VER_MSG_CON is the only type with a field after the group, so where DESCR-SISTEMA lands
        ' depends on the offset EncerraGrupo leaves in loffset.
        If iTipoLayOut = TiposDeLayout.VER_MSG_CON Then
            Me.DefineCampos2(Cin, "DESCR-SISTEMA", 50, PIC_ALFA, loffset, False, 0)
        End If



        ' Cout is laid out independently of Cin: the offset restarts after the output header, and
        ' the same field names appear again in this second area.
        loffset = SIZE_NOVO_HDR_OUT

        Select Case iTipoLayOut
            ' The one type whose Cout area begins directly with COD-TABELA; every other type
            ' starts with a 100-character AREA-CONT.
            Case TiposDeLayout.SEQ_ATU_DAD
                Me.DefineCampos2(Cout, "COD-TABELA", 20, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cout, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "VERSAO-DADOS", 3, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "SEQ-ATU-DADOS", 8, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "QTDE-REG", 8, PIC_NUM, loffset, False, 0)
            Case TiposDeLayout.SIS_TAB_CON
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cout, "VERSAO", 2, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "COD-TABELA", 20, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cout, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, 0)
                ' A group inside Cout, built the same way as DADOS with 14 as its DefineGrupo
                ' argument; each entry is a 3-character code plus a 2-digit version.
                Me.DefineGrupo(Cout, "OutrosSistemas", loffset, inx, 14)
                Me.DefineCampos2(Cout, "OUTRA-SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cout, "OUTRA-VERSAO", 2, PIC_NUM, loffset, False, inx)
                Me.EncerraGrupo(Cout, inx, loffset)
            Case TiposDeLayout.SIS_VER_CON
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, 0, , True)
            Case TiposDeLayout.TAB_BCO_CON
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "COD-BANCO", 4, PIC_NUM, loffset, False, 0)
            Case TiposDeLayout.TAB_CMP_CON
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "COD-TABELA", 20, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cout, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "SEQ-ATU-DADOS", 8, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "COD-CAMPO", 20, PIC_ALFA, loffset, False, 0)
            Case TiposDeLayout.TAB_DOM_CON
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "COD-TABELA", 20, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cout, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "SEQ-ATU-DADOS", 8, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "COD-DOMINIO", 2, PIC_NUM, loffset, False, 0)
            Case TiposDeLayout.TAB_SIS_CON
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, 0, , True)
            Case TiposDeLayout.TAB_TAB_CON
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "COD-TABELA", 20, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cout, "VERSAO-TABELA", 2, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "SEQ-ATU-DADOS", 8, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "TIPO-TABELA", 2, PIC_NUM, loffset, False, 0)
                Me.DefineCampos2(Cout, "COD-BANCO", 2, PIC_NUM, loffset, False, 0)
            Case TiposDeLayout.TAB_VRS_CHK
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                ' Same pattern as OutrosSistemas but with 15 as the group argument, and its entry
                ' fields reuse the plain names SIGLA-SISTEMA and VERSAO.
                Me.DefineGrupo(Cout, "Sistemas", loffset, inx, 15)
                Me.DefineCampos2(Cout, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, inx, , True)
                Me.DefineCampos2(Cout, "VERSAO", 2, PIC_NUM, loffset, False, inx)
                Me.EncerraGrupo(Cout, inx, loffset)
            Case TiposDeLayout.VER_MSG_CON
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "SIGLA-SISTEMA", 3, PIC_ALFA, loffset, False, 0, , True)
                Me.DefineCampos2(Cout, "VRS-EXE-PRP", 10, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "DIRECAO", 1, PIC_NUM, loffset, False, 0)
            ' Both check types share this Cout layout: AREA-CONT followed by SAMD-HMS-ATU.
            Case TiposDeLayout.SIS_ATU_CHK, TiposDeLayout.TAB_ATU_CHK
                Me.DefineCampos2(Cout, "AREA-CONT", 100, PIC_ALFA, loffset, False, 0)
                Me.DefineCampos2(Cout, "SAMD-HMS-ATU", 14, PIC_NUM, loffset, False, 0, , True, True)
        End Select

        ' Recorded last, so miLayOut changes only once both areas have been defined.
        miLayOut = iTipoLayOut
    End Sub

    ''' <summary>
    ''' Default property, so obj(name, n) reads from Cin. The name "OCORRENCIA", in any letter case,
    ''' returns the raw text of the n-th DADOS entry, counting from 1. Any other name returns
    ''' occurrence n of that Cin field.
    ''' </summary>
    Default Public ReadOnly Property Ocorr(ByVal sCampo As String, ByVal iOcorr As Short) As Object
        Get
            Dim oRet As Object
            Dim itam As Object
            If UCase(sCampo) = "OCORRENCIA" Then
                ' Entry width is the group size divided by its occurrence count. VB's / operator
                ' yields a Double, held here in the Object itam. Example: Tamanho 280 and QtdOcor
                ' 10 give itam 28.
                itam = Cin("DADOS").Tamanho / Cin("DADOS").QtdOcor
                ' Mid counts from 1, so entry n starts at (n - 1) * itam + 1. With itam 28 and n =
                ' 3, this reads characters 57 to 84.
                oRet = Mid(Cin("DADOS").Valor, (iOcorr - 1) * itam + 1, itam)
            Else
                ' Hands iOcorr straight to the field's indexed Valor, with no range check made
                ' here.
                oRet = Cin(sCampo).Valor(iOcorr)
            End If
            Return oRet
        End Get
    End Property

    ''' <summary>
    ''' Left empty because setLayOut defines every field of both areas.
    ''' </summary>
    Protected Overrides Sub InicializaCampos()

    End Sub
End Class
End Namespace
