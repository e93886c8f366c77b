' Implements a dialog that searches for drivers through a server transaction and gathers the
' results as CondutorED records in ListaCond. A caller can show it interactively with
' CarregaSelecao or CarregaRegistro, or run a search without any screen through
' LocalizarAutomaticamente. Each path stores the passed record in moCondutor. Every search goes
' through Localizar, which fills a CTCondSel request, sends it and passes the reply to
' MontaRegistro. Screen steps follow msSequencia, a string of one-digit step codes, with miIndice
' as the current position. AvancaFrame, VoltaFrame and Reinicia move that position, and
' MostraFrame shows the frame that matches the code.
Imports NorteNix.Controls
Imports NorteNix.Controls.Gerais
Imports NorteNix.Controls.Listas

Namespace Util.Forms
Public Class CondutorSelecao
    ''' <summary>
    ''' Result of the modal session. It is reset to False before the form is shown and set to True
    ''' only by prOk_OKClick, so any other way of closing the form leaves it False.
    ''' </summary>
    Private mbOK As Boolean

    ''' <summary>
    ''' Zero-based position in msSequencia. MostraFrame reads the character at miIndice + 1 because
    ''' Mid is one-based.
    ''' </summary>
    Private miIndice As Integer
    ''' <summary>
    ''' Sequence of step codes, one digit per step. Reinicia and CarregaRegistro set it to "0", a
    ''' single criteria step.
    ''' </summary>
    Private msSequencia As String
    ''' <summary>
    ''' Continuation key returned in the reply's AREA-CONT field. The "more" button sends it back to
    ''' fetch the next block of results.
    ''' </summary>
    Private msAreaCont As String
    ''' <summary>
    ''' When False, the dialog runs without navigation: Início and Avançar are disabled and the
    ''' Cancel button is hidden.
    ''' </summary>
    Private mbComNavegacao As Boolean

    ''' <summary>
    ''' Record passed by the caller. LocalizarAutomaticamente reads its search fields from it.
    ''' </summary>
    Private moCondutor As NorteNix.Util.Habilitacao.ED.CondutorED
    Private mbExecEvento As Boolean

    ''' <summary>
    ''' Accumulates every CondutorED built by MontaRegistro, including records from later "more"
    ''' requests, in reply order.
    ''' </summary>
    Private mListaCondutor As NorteNix.Util.Habilitacao.ED.ListaCondutorED
    Public ReadOnly Property ListaCond() As NorteNix.Util.Habilitacao.ED.ListaCondutorED
        Get
            Return mListaCondutor
        End Get
    End Property

    ''' <summary>
    ''' Creates the result list once per form instance, so ListaCond is never Nothing after
    ''' construction.
    ''' </summary>
    Public Sub New()

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        mListaCondutor = New NorteNix.Util.Habilitacao.ED.ListaCondutorED

    End Sub

    ''' <summary>
    ''' Switches between the personal-data frame and the document frame according to the chosen
    ''' criterion. In document mode it also presets the document UF to "DF" when the value is 6 and
    ''' to "RS" otherwise.
    ''' </summary>
    Private Sub cboCriterio_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCriterio.TextChanged
        Try
            If cboCriterio.Value = Habilitacao.TipoDocumento.InfoPessoais Then

                fraDocumento.Visible = False
                fraIdentificacao.Visible = True
            Else
                fraIdentificacao.Visible = False
                fraDocumento.Visible = True
                If cboCriterio.Value = 6 Then
                    cboUFDocumento.Value = "DF"
                Else
                    cboUFDocumento.Value = "RS"
                End If
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmdInicio_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdInicio.Click
        Try
            Reinicia()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmdVoltar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdVoltar.Click
        Try
            VoltaFrame()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cmdAvancar_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cmdAvancar.Click
        Try
            AvancaFrame()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Setting mbOK before Close lets CarregaSelecao and CarregaRegistro, which read mbOK after
    ''' ShowForm, report success.
    ''' </summary>
    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOk.OKClick
        Try
            mbOK = True
            Me.Close()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub ArrumaTela()
        Me.Text = "Seleção de Condutor"
    End Sub

    ''' <summary>
    ''' Interactive search: resets navigation to the criteria step and shows the form with
    ''' ShowForm(Me, True). It returns mbOK as read after that call, True only when OK closed the
    ''' form. Errors are rethrown with the same message, wrapping the original exception.
    ''' </summary>
    Public Function CarregaSelecao(ByRef oCond As NorteNix.Util.Habilitacao.ED.CondutorED) As Boolean
        Try
            CarregaSelecao = False

            moCondutor = oCond

            ArrumaTela()
            Reinicia()

            mbOK = False
            FunGen.ShowForm(Me, True)
            CarregaSelecao = mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Runs a search with no screen, taking every criterion from oCond's query fields
    ''' (TipoConsulta, UFConsulta, NroDocumento and so on). It returns True only when Localizar's
    ''' transaction succeeds, and the results are then appended to ListaCond.
    ''' </summary>
    Public Function LocalizarAutomaticamente(ByRef oCond As NorteNix.Util.Habilitacao.ED.CondutorED) As Boolean
        Try
            LocalizarAutomaticamente = False

            moCondutor = oCond
            If Localizar(False, "", moCondutor.TipoConsulta, moCondutor.UFConsulta, moCondutor.NroDocumento, moCondutor.UFDocumento, moCondutor.Nome, moCondutor.NomeMae, moCondutor.NomePai, moCondutor.SAMDNascimento, moCondutor.Sexo, moCondutor.ApenasCondutores) = True Then
                LocalizarAutomaticamente = True
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Shows the form without navigation (mbComNavegacao False), so the user cannot restart or
    ''' cancel. It sets the sequence to "0" and advances miIndice to 1 before MostraFrame, then
    ''' returns mbOK once ShowForm returns.
    ''' </summary>
    Public Function CarregaRegistro(ByRef oCond As NorteNix.Util.Habilitacao.ED.CondutorED) As Boolean
        Try
            CarregaRegistro = False
            moCondutor = oCond

            ArrumaTela()
            miIndice = 0
            msSequencia = "0"
            msAreaCont = ""
            mbComNavegacao = False

            mbOK = False

            miIndice = miIndice + 1
            MostraFrame()
            FunGen.ShowForm(Me, True)

            CarregaRegistro = mbOK

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Validates the criteria frame before searching. A document number is required unless the
    ''' criterion is personal data, and a document UF is also required for criterion values 2, 3, 5,
    ''' 6 and 7. On failure it warns the user, focuses the offending control and leaves through Exit
    ''' Function with the default False. When the search succeeds it checks for a list selection
    ''' through LocalizaSelecao.
    ''' </summary>
    Private Function LocalizaCondutor() As Boolean
        Try
            If cboCriterio.Value = 1 Then
                'O tipo nome não utiliza documento
            Else
                Dim vCriterio As Object
                vCriterio = cboCriterio.Value
            End If

            If cboCriterio.Value = Habilitacao.TipoDocumento.InfoPessoais Then
                'O tipo nome não utiliza documento
            Else
                If Trim(cboDocumento.Text) = "" Then
                    FunGen.Aviso("Informe o documento!", Me.cboDocumento)
                    Exit Function
                End If
                Dim iCriterio As Object = cboCriterio.Value
                If iCriterio = 2 OrElse iCriterio = 3 OrElse iCriterio = 5 OrElse iCriterio = 6 OrElse iCriterio = 7 Then
                    If cboUFDocumento.Value = "" Then
                        FunGen.Aviso("Informe a UF do documento!", Me.cboUFDocumento)
                        Exit Function
                    End If
                End If
            End If


            ' Only criterion, UFs and document number are sent; the personal-data fields go as
            ' empty strings, because this screen search is document based.
            If Me.Localizar(False, "", cboCriterio.Value, cboUFConsulta.Value, cboDocumento.Text, cboUFDocumento.Value, "", "", "", "", "", "") Then

                LocalizaSelecao()
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Warns and focuses the list when no row of prlCondutores is selected.
    ''' </summary>
    Private Function LocalizaSelecao() As Boolean
        Try
            LocalizaSelecao = False

            If Not prlCondutores.ItemEDSelecionado Is Nothing Then
            Else
                FunGen.Aviso("Selecione um item na lista!", prlCondutores)
                Exit Function
            End If


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' Builds and sends one CTCondSel request. When bMais is True only the continuation key in
    ''' AREA-CONT is sent, to fetch the next block of an earlier search. Otherwise TP-CONSULTA and
    ''' the matching fields are filled from vTipoConsulta. It returns True only when
    ''' EnviaTransacaoH90 succeeds, after the reply has been parsed into ListaCond and its AREA-CONT
    ''' saved in msAreaCont.
    ''' </summary>
    Private Function Localizar(ByVal bMais As Boolean, ByVal vAreaCont As String, ByVal vTipoConsulta As Habilitacao.TipoDocumento, ByVal vUFConsulta As String, ByVal vNroDocumento As String, ByVal vUFDocumento As String, ByVal vNome As String, ByVal vNomeMae As String, ByVal vNomePai As String, ByVal vSAMDNascimento As String, ByVal vSexo As String, ByVal vApenasCondutores As String) As Boolean

        Try
            Dim oTrans As Util.Habilitacao.Transacoes.CTCondSel

            oTrans = New Util.Habilitacao.Transacoes.CTCondSel
            ' Function code sent in the header for every request built here, first or
            ' continuation.
            oTrans.Cout("HDR-FUNCAO").Valor = "K"

            If bMais = True Then
                oTrans.Cout("AREA-CONT").Valor = vAreaCont
            Else
                ' Maps the document type to the request's query type. Example: Passaporte gives
                ' TP-CONSULTA 2 and TP-DOCTO 3, with NRO-DOCTO and UF-DOCTO taken from
                ' vNroDocumento and vUFDocumento. A CPF search gives TP-CONSULTA 5, with the
                ' number placed in the CPF field.
                Select Case vTipoConsulta
                    Case Habilitacao.TipoDocumento.InfoPessoais
                        oTrans.Cout("TP-CONSULTA").Valor = 1
                        oTrans.Cout("NOME").Valor = vNome
                        oTrans.Cout("PAI").Valor = vNomePai
                        oTrans.Cout("MAE").Valor = vNomeMae
                        oTrans.Cout("SAMD-NASC").Valor = vSAMDNascimento
                        oTrans.Cout("SEXO").Valor = vSexo

                    Case Habilitacao.TipoDocumento.IdentCivil, Habilitacao.TipoDocumento.IdentMilitar, Habilitacao.TipoDocumento.Passaporte, Habilitacao.TipoDocumento.CartProfissional
                        oTrans.Cout("TP-CONSULTA").Valor = 2
                        If vTipoConsulta = Habilitacao.TipoDocumento.IdentCivil Then
                            oTrans.Cout("TP-DOCTO").Valor = 1
                        ElseIf vTipoConsulta = Habilitacao.TipoDocumento.CartProfissional Then
                            oTrans.Cout("TP-DOCTO").Valor = 2
                        ElseIf vTipoConsulta = Habilitacao.TipoDocumento.Passaporte Then
                            oTrans.Cout("TP-DOCTO").Valor = 3
                        ElseIf vTipoConsulta = Habilitacao.TipoDocumento.IdentMilitar Then
                            oTrans.Cout("TP-DOCTO").Valor = 4
                        End If
                        oTrans.Cout("NRO-DOCTO").Valor = vNroDocumento
                        oTrans.Cout("UF-DOCTO").Valor = vUFDocumento

                    Case Habilitacao.TipoDocumento.CNHNova
                        oTrans.Cout("TP-CONSULTA").Valor = 3
                        oTrans.Cout("NRO-CNH").Valor = vNroDocumento

                    Case Habilitacao.TipoDocumento.CNHAntiga
                        oTrans.Cout("TP-CONSULTA").Valor = 4
                        oTrans.Cout("NRO-CNH").Valor = vNroDocumento

                    Case Habilitacao.TipoDocumento.CPF
                        oTrans.Cout("TP-CONSULTA").Valor = 5
                        oTrans.Cout("CPF").Valor = vNroDocumento

                End Select

                ' These two fields are filled for every new search, whatever the query type, but
                ' never on a continuation.
                oTrans.Cout("UF-CONSULTA").Valor = vUFConsulta
                oTrans.Cout("APENAS-COND").Valor = vApenasCondutores
            End If

            If Servidor.FunServ.EnviaTransacaoH90(Me, oTrans, True) Then

                ' The reply fields must be built by MontaCampos before MontaRegistro reads Campos.
                oTrans.MontaCampos()

                MontaRegistro(oTrans)

                ' This is saved only after a successful reply, so a failed "more" request keeps
                ' the previous continuation key.
                msAreaCont = oTrans.Cin("AREA-CONT").Valor

                Localizar = True
            End If

            oTrans = Nothing

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' Turns the reply into CondutorED records according to TIPO-SAIDA. Values 2 and 3 carry one
    ''' detailed record, and 2 adds the address fields. Value 1 carries a list of QTD-OCORR summary
    ''' records. Any other value raises an exception whose text is the reply's AVISO when present,
    ''' or an invalid-type message otherwise.
    ''' </summary>
    Private Sub MontaRegistro(ByRef CondSel As NorteNix.Util.Habilitacao.Transacoes.CTCondSel)
        Try
            Dim iCont As Integer
            Select Case CondSel.Cin("TIPO-SAIDA").ValTrim
                Case 2, 3
                    Dim oCond As New NorteNix.Util.Habilitacao.ED.CondutorED
                    With oCond
                        .CnhCateg2R = CondSel.Campos("CATEG-2R").ValTrim
                        .CnhCateg4R = CondSel.Campos("CATEG-4R").ValTrim
                        .CondCPF = CondSel.Campos("CPF").ValTrim
                        .CnhFormulario = CondSel.Campos("FORM-CNH").ValTrim
                        .CondCodLocalNasc = CondSel.Campos("LOCAL-NASC").ValTrim
                        .CondNomeMae = CondSel.Campos("MAE").ValTrim
                        .CondCodNacionalid = CondSel.Campos("NACIONALID").ValTrim
                        .CondNome = CondSel.Campos("NOME").ValTrim
                        .CondIdentNro = CondSel.Campos("NRO-IDENT").ValTrim
                        .CondIdentOrgao = CondSel.Campos("ORG-IDENT").ValTrim
                        .CondNomePai = CondSel.Campos("PAI").ValTrim
                        .CnhPGU = CondSel.Campos("PGU").ValTrim
                        .CnhRegistro2 = CondSel.Campos("REGISTRO").ValTrim
                        .CnhSAMDPrimHab = CondSel.Campos("SAMD-1AHAB").ValTrim
                        .CondSAMDNasc = CondSel.Campos("SAMD-NASC").ValTrim
                        .CnhSAMDValid = CondSel.Campos("SAMD-VALID").ValTrim
                        .CondSexo = CondSel.Campos("SEXO").ValTrim
                        .CnhSituacao = CondSel.Campos("SITUACAO-CNH").ValTrim
                        .CondSituacao = CondSel.Campos("SITUACAO-COND").ValTrim
                        .CondIdentCodTipo = CondSel.Campos("TIPO-DOC").ValTrim
                        .CnhTipoRegistro = CondSel.Campos("TP-REGISTRO").ValTrim
                        .CnhUFPrimHab = CondSel.Campos("UF-1AHAB").ValTrim
                        .CnhUFDominio = CondSel.Campos("UF-DOMINIO").ValTrim
                        .CondIdentUF = CondSel.Campos("UF-IDENT").ValTrim

                        If CondSel.Cin("TIPO-SAIDA").ValTrim = 2 Then
                            .CondEndCEP = CondSel.Campos("END-CEP").ValTrim
                            .CondEndCompl = CondSel.Campos("END-COMPL").ValTrim
                            .CondEndCodLograd = CondSel.Campos("END-LOGRAD").ValTrim
                            .CondEndCodMunic = CondSel.Campos("END-MUNIC").ValTrim
                            .CondEndNro = CondSel.Campos("END-NRO").ValTrim
                        End If

                        ' Only codes 1 to 3 get a description; other codes leave
                        ' DescrCnhTipoRegistro as the new object has it.
                        Select Case CondSel.Campos("TP-REGISTRO").Valor
                            Case 1
                                .DescrCnhTipoRegistro = "Carteira de Habilitação Antiga"
                            Case 2
                                .DescrCnhTipoRegistro = "Carteira de Habilitação Nova"
                            Case 3
                                .DescrCnhTipoRegistro = "Carteira de Habilitação Estrangeira"
                        End Select

                        ' NACIONALID 2 gives "Brasileiro Naturalizado" and 3 gives "Estrangeira",
                        ' so the inner If separates the two codes that share one Case.
                        Select Case CondSel.Campos("NACIONALID").Valor
                            Case 1
                                .DescrCondNacionalidade = "Brasileira"
                            Case 2, 3
                                If CondSel.Campos("NACIONALID").Valor = 2 Then
                                    .DescrCondNacionalidade = "Brasileiro Naturalizado"
                                Else
                                    .DescrCondNacionalidade = "Estrangeira"
                                End If
                        End Select

                        Select Case CondSel.Campos("TIPO-DOC").Valor
                            Case 1
                                .DescrCondIdentTipo = "Identidade Civil"
                            Case 2
                                .DescrCondIdentTipo = "Carteira Profissional"
                            Case 3
                                .DescrCondIdentTipo = "Passaporte"
                            Case 4
                                .DescrCondIdentTipo = "Identidade Militar"
                        End Select

                        .Aviso = CondSel.Cin("AVISO").ValTrim
                    End With
                    mListaCondutor.Add(oCond)
                Case 1
                    ' Each occurrence is read with the index pair (1, iCont). Example: QTD-OCORR 3
                    ' appends three summary records in reply order, and QTD-OCORR 0 appends none.
                    For iCont = 1 To CondSel.Campos("QTD-OCORR").Valor(1)
                        Dim oCond As New NorteNix.Util.Habilitacao.ED.CondutorED

                        oCond.CnhUFDominio = CondSel.Campos("UF-DOMINIO").Valor(1, iCont)
                        oCond.CnhTipoRegistro = CondSel.Campos("TP-REGISTRO").Valor(1, iCont)
                        oCond.CnhRegistro2 = CondSel.Campos("REGISTRO").Valor(1, iCont)
                        oCond.CnhFormulario = CondSel.Campos("FORM-CNH").Valor(1, iCont)
                        oCond.CondNome = CondSel.Campos("NOME").Valor(1, iCont)
                        oCond.CondSAMDNasc = CondSel.Campos("SAMD-NASC").Valor(1, iCont)
                        oCond.CondSexo = CondSel.Campos("SEXO").Valor(1, iCont)
                        oCond.CondNomeMae = CondSel.Campos("MAE").Valor(1, iCont)
                        oCond.CondIdentCodTipo = CondSel.Campos("TIPO-DOC").Valor(1, iCont)
                        oCond.CondIdentNro = CondSel.Campos("NRO-IDENT").Valor(1, iCont)
                        oCond.CondIdentOrgao = CondSel.Campos("ORG-IDENT").Valor(1, iCont)
                        oCond.CondCPF = CondSel.Campos("CPF").Valor(1, iCont)
                        oCond.CondCodNacionalid = CondSel.Campos("NACIONALID").Valor(1, iCont)
                        oCond.CondCodLocalNasc = CondSel.Campos("LOCAL-NASC").Valor(1, iCont)
                        oCond.CnhCateg2R = CondSel.Campos("CATEG-2R").Valor(1, iCont)
                        oCond.CnhCateg4R = CondSel.Campos("CATEG-4R").Valor(1, iCont)
                        mListaCondutor.Add(oCond)
                    Next
                Case Else
                    If CondSel.Cin("AVISO").ValTrim = "" Then
                        Throw New Exception("Tipo de área inválida (" & CondSel.Cin("TIPO-SAIDA").ValTrim & ")!")
                    Else
                        Throw New Exception("AVISO: " & CondSel.Cin("AVISO").ValTrim)
                    End If

            End Select

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Starts a fresh navigated search at the criteria step, clearing the continuation key. The
    ''' accumulated ListaCond is left as it is.
    ''' </summary>
    Private Sub Reinicia()
        mbComNavegacao = True
        miIndice = 0
        msSequencia = "0"
        msAreaCont = ""
        MostraFrame()
    End Sub
    ''' <summary>
    ''' On the last step of the sequence (miIndice + 1 = Len), it first runs that step's action:
    ''' code 0 searches through LocalizaCondutor and code 1 checks the list selection. Any other
    ''' code leaves bReturn False. On an earlier step it simply moves forward. The index advances
    ''' only when bReturn is True. Example: sequence "0" at index 0 gives 1 = 1, so code 0 triggers
    ''' LocalizaCondutor.
    ''' </summary>
    Private Sub AvancaFrame()
        Dim bReturn As Boolean = False

        If miIndice + 1 = Len(msSequencia) Then
            Select Case Val(Mid(msSequencia, miIndice + 1, 1))
                Case 0
                    bReturn = True
                    bReturn = LocalizaCondutor()

                Case 1
                    bReturn = LocalizaSelecao()

                Case Else
            End Select
        Else
            bReturn = True
        End If
        If bReturn Then
            miIndice = miIndice + 1
            MostraFrame()
        End If

    End Sub

    ''' <summary>
    ''' No lower bound is checked here; backing up relies on MostraFrame having disabled cmdVoltar
    ''' on the criteria frame.
    ''' </summary>
    Private Sub VoltaFrame()
        miIndice = miIndice - 1
        MostraFrame()
    End Sub

    ''' <summary>
    ''' Shows one of the frames and sets the buttons for the step code at miIndice. Codes 2 and 3
    ''' both show frmInformacao; 3 disables Avançar. A position past the end of msSequencia makes
    ''' Mid return "", which Val turns into 0, giving the criteria frame.
    ''' </summary>
    Private Sub MostraFrame()
        Dim cod As Integer
        cod = CInt(Val(Mid(msSequencia, miIndice + 1, 1)))

        cmdInicio.Enabled = mbComNavegacao

        ' The Cancel button is hidden here for non-navigated sessions, and nothing in this class
        ' shows it again.
        If Me.mbComNavegacao = False Then
            prOk.btnCancelar.Enabled = False
            prOk.btnCancelar.Visible = False
        End If

        Select Case cod
            Case 0 'Criterios
                Me.frmCriterio.Visible = True
                Me.frmLista.Visible = False
                Me.frmInformacao.Visible = False
                cmdVoltar.Enabled = False
                cmdAvancar.Enabled = mbComNavegacao
                prOk.btnOK.Enabled = False

            Case 1 'Lista
                Me.frmCriterio.Visible = False
                Me.frmLista.Visible = True
                Me.frmInformacao.Visible = False
                cmdVoltar.Enabled = mbComNavegacao
                cmdAvancar.Enabled = True
                prOk.btnOK.Enabled = False

            Case 2 'Frame Identificação
                Me.frmCriterio.Visible = False
                Me.frmLista.Visible = False
                Me.frmInformacao.Visible = True
                cmdVoltar.Enabled = mbComNavegacao
                cmdAvancar.Enabled = True
                prOk.btnOK.Enabled = True

            Case 3 ' Informação
                Me.frmCriterio.Visible = False
                Me.frmLista.Visible = False
                Me.frmInformacao.Visible = True
                ' On the last information step, Voltar stays usable without navigation only when
                ' the list already holds items.
                cmdVoltar.Enabled = (mbComNavegacao Or prlCondutores.ContaItens > 0)
                cmdAvancar.Enabled = False
                prOk.btnOK.Enabled = True

        End Select
    End Sub

    ''' <summary>
    ''' Stacks the three frames at the criteria frame's position so only the one MostraFrame makes
    ''' visible is seen, and sizes the form from the criteria frame. Each criteria item carries its
    ''' value after the "|" in its text.
    ''' </summary>
    Private Sub CondutorSelecao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            mbExecEvento = False

            frmInformacao.Location = frmCriterio.Location
            frmLista.Location = frmCriterio.Location
            Me.fraDocumento.Top = Me.fraIdentificacao.Top
            Me.fraUFConsulta.Top = Me.fraIdentificacao.Top
            Me.Height = Me.frmCriterio.Height + 100
            Me.Width = Me.frmCriterio.Width

            Me.lblToolTipBinco.Text = "Esta função permite selecionar um condutor nos cadastros" & _
             " estaduais através da BINCO." & vbCrLf & vbCrLf & "A pesquisa pode ser feita pela Placa ou pelo Chassi. Sempre que a UF for conhecida, informe-a. " & _
             "Desta forma a consulta será mais rápida." & vbCrLf & vbCrLf & "Para iniciar a pesquisa, " & _
             "clique em 'Avançar'. Caso exista mais de um veículo com os critérios informados, " & _
             "aparecerá uma lista para seleção. O botão 'Avançar' irá pesquisar o condutor selecionado." & _
             vbCrLf & vbCrLf & "Utilize os botões 'Voltar' e 'Avançar' para navegar entre as" & _
             " detalhes de um registro e a lista com os condutores." & _
             "Utilize o botão 'Início' para começar uma nova pesquisa." & vbCrLf & vbCrLf & "Assim que " & _
             "um condutor for encontrado na pesquisa, o botão 'OK' ficará disponível para confirmar " & _
             "a seleção. Utilize o botão 'Cancelar' para fechar a janela de Seleção de Condutor a " & _
             "qualquer momento."

            With Me.cboCriterio
                .Clear()
                .AddItem("Carteira de Identidade Civil|3", -1)
                .AddItem("Carteira de Identidade Militar|4", -1)
                .AddItem("Carteira Nacional de Habilitação Nova|2", -1)
                .AddItem("Carteira Nacional de Habilitação Antiga (P.G.U.)|1", -1)
                .AddItem("Passaporte|5", -1)
                .AddItem("Carteira Profissional|6", -1)
                .AddItem("CPF|7", -1)
            End With


        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Requests the next block of results using the saved continuation key. The other arguments are
    ''' ignored because bMais is True, and the new records are appended to ListaCond.
    ''' </summary>
    Private Sub prlCondutores_BotaoMaisClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles prlCondutores.BotaoMaisClick
        Try
            Localizar(True, msAreaCont, Nothing, "", "", "", "", "", "", "", "", "")
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prlCondutores_SelectionChanged(ByVal sender As System.Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventArgs) Handles prlCondutores.SelectionChanged
        Try
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
End Namespace
