' A user control that lets a form pick either a company, looked up by client code, or a
' professional, looked up by identity document and its state, and then shows a description of the
' chosen entry. The company path runs from the cboCredenciado events, or from a typing pause
' detected by tmrPesquisa, into AtualizaEmpresa, which queries the credentialed-entity web service
' or reuses the moLstCreden cache, and then into AtualizaText to refresh both displays. The
' professional path enters only through the DocIdent setter or the search form. Both paths write
' the single selection field moCredenPesquisado, which the read-only properties interpret by its
' run-time type. AtualizaControles rebuilds the layout whenever TipoCredenciado, ReadOnly,
' BotaoLimparVisible or LeftControl change, and each change of the description text box raises
' Changed.
Imports System.ComponentModel
Imports NorteNix.Controls
Imports NorteNix.Util
Imports NorteNix.Util.Credenciamento
Imports NorteNix.Util.Credenciamento.FunSoldaren
Imports NorteNix.Util.Forms
Imports NorteNix.Servidor
Imports NorteNix.Servidor.Webservices
Imports NorteNix.Servidor.Webservices.SoldarenCredenciadoWS

Namespace Controls.Credenciamento
Public Class prCredenciado
    Inherits NorteNix.Controls.prBaseControl
    ''' <summary>
    ''' Shadows the base event. It is raised from txtCredenciado_TextChanged, so it fires on every
    ''' change of the description text, including when that text is cleared.
    ''' </summary>
    Public Shadows Event Changed(ByVal sender As Object, ByVal e As EventArgs)

    ''' <summary>
    ''' Cache shared by both kinds of entry. Companies are keyed by codCliente and professionals by
    ''' docIdent concatenated with ufDocIdent, so "123" and "SP" give "123SP". The comparer ignores
    ''' case, so "abc" and "ABC" find the same entry. Nothing in this class removes entries.
    ''' </summary>
    Dim moLstCreden As New Hashtable(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' The current selection: a credenciadoArq3ED, a SoldarenProfissionalWS.profissionalED, or Nothing
    ''' when no entry matches.
    ''' </summary>
    Dim moCredenPesquisado As Object
    ''' <summary>
    ''' Reentrancy guard for AtualizaText. Setting cboCredenciado.Text inside it raises TextChanged,
    ''' which leads through AtualizaEmpresa back into AtualizaText.
    ''' </summary>
    Dim mbAtualizandoText As Boolean = False

    ''' <summary>
    ''' Time of the last key press in the combo box, in milliseconds. AtualizaDigitacao compares it
    ''' with the current time to decide whether typing has paused.
    ''' </summary>
    Dim mlTempoDigitacao As Long = 0

    ''' <summary>
    ''' Defaults to Empresa, so a new control starts with the combo box layout.
    ''' </summary>
    Dim miTipoCredenciado As TiposDeCredenciado = TiposDeCredenciado.Empresa
    Dim m_GrupoEmpresas As GruposDeEmpresas
    ''' <summary>
    ''' Used only when GrupoEmpresas is Configuravel. ListaGruposEmpresa then returns this same
    ''' instance, not a copy.
    ''' </summary>
    Dim moGrupoEmpresasConfiguravel As New ListaTipoEmpresaProfissinal
    Dim m_GrupoProfissionais As GruposDeProfissionais
    ''' <summary>
    ''' Used only when GrupoProfissionais is Configuravel. ListaGruposProfissionais then returns
    ''' this same instance.
    ''' </summary>
    Dim moGrupoProfissionaisConfiguravel As New ListaTipoEmpresaProfissinal

    Dim mbReadOnly As Boolean = False
    Dim mbBotaoLimparVisible As Boolean = False

    Public Sub New()
        InitializeComponent()
        Try
            ' Applies the layout once after the designer-created children exist, so their
            ' positions match the default mode.
            AtualizaControles()
        Catch ex As Exception
            ' Rethrows with the same message and the original exception as the inner one. The same
            ' wrapping pattern recurs throughout the class.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Property GrupoEmpresas() As GruposDeEmpresas
        Get
            Return m_GrupoEmpresas
        End Get
        Set(ByVal value As GruposDeEmpresas)
            m_GrupoEmpresas = value
        End Set
    End Property
    <Browsable(False)> _
    Public Property GrupoEmpresasConfiguravel() As ListaTipoEmpresaProfissinal
        Get
            Return moGrupoEmpresasConfiguravel
        End Get
        Set(ByVal value As ListaTipoEmpresaProfissinal)
            moGrupoEmpresasConfiguravel = value
        End Set
    End Property
    Public Property GrupoProfissionais() As GruposDeProfissionais
        Get
            Return m_GrupoProfissionais
        End Get
        Set(ByVal value As GruposDeProfissionais)
            m_GrupoProfissionais = value
        End Set
    End Property
    <Browsable(False)> _
    Public Property GrupoProfissionaisConfiguravel() As ListaTipoEmpresaProfissinal
        Get
            Return moGrupoProfissionaisConfiguravel
        End Get
        Set(ByVal value As ListaTipoEmpresaProfissinal)
            moGrupoProfissionaisConfiguravel = value
        End Set
    End Property

    Public Property TipoCredenciado() As TiposDeCredenciado
        Get
            Return miTipoCredenciado
        End Get
        Set(ByVal value As TiposDeCredenciado)
            Try
                ' The layout is rebuilt only when the type actually changes.
                If Not miTipoCredenciado.Equals(value) Then
                    miTipoCredenciado = value
                    AtualizaControles()
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Returns the raw selection, so callers must test its type, as TipoCredenciadoSelecionado
    ''' does.
    ''' </summary>
    <Browsable(False)>
    Public ReadOnly Property CredenciadoSelecionado() As Object
        Get
            Return moCredenPesquisado
        End Get
    End Property
    <Browsable(False)>
    Public ReadOnly Property TipoCredenciadoSelecionado() As TiposDeCredenciado
        Get
            Try
                ' Ambos stands for "nothing selected" here. Any selection that is not a company
                ' counts as Profissional.
                If moCredenPesquisado Is Nothing Then
                    Return TiposDeCredenciado.Ambos
                ElseIf TypeOf moCredenPesquisado Is credenciadoArq3ED Then
                    Return TiposDeCredenciado.Empresa
                Else
                    Return TiposDeCredenciado.Profissional
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property
    <Browsable(False)> _
    Public ReadOnly Property CodigoComNome() As String
        Get
            Dim oEmp As credenciadoArq3ED

            Try
                ' Throws only in Profissional mode. In Ambos mode a professional selection yields
                ' "" instead of an error.
                If Me.miTipoCredenciado = TiposDeCredenciado.Profissional Then
                    Throw New Exception("A propriedade 'CodigoComNome' não deve usada quando a propriedade 'TipoCredenciado' for 'Profissional'.")
                End If

                If moCredenPesquisado Is Nothing Then
                    Return ""
                ElseIf TypeOf moCredenPesquisado Is SoldarenProfissionalWS.profissionalED Then
                    Return ""
                Else
                    oEmp = DirectCast(moCredenPesquisado, credenciadoArq3ED)
                    ' For example, codCliente "123" and nomeFantasia "Alfa" give "123 - Alfa".
                    Return oEmp.codCliente & " - " & oEmp.nomeFantasia
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property
    <Browsable(False)> _
    Public ReadOnly Property IdentidadeUFComNome() As String
        Get
            Dim oProf As SoldarenProfissionalWS.profissionalED

            Try
                ' Throws only in Empresa mode. Ambos mode may read this, and it gets "" when a
                ' company is selected.
                If Me.miTipoCredenciado = TiposDeCredenciado.Empresa Then
                    Throw New Exception("A propriedade 'IdentidadeUFComNome' não deve usada quando a propriedade 'TipoCredenciado' for 'Empresa'.")
                End If

                If moCredenPesquisado Is Nothing Then
                    Return ""
                ElseIf TypeOf moCredenPesquisado Is credenciadoArq3ED Then
                    Return ""
                Else
                    oProf = DirectCast(moCredenPesquisado, SoldarenProfissionalWS.profissionalED)
                    ' For example, docIdent "123", ufDocIdent "SP" and nome "N" give "123/SP - N".
                    Return oProf.docIdent & "/" & oProf.ufDocIdent & " - " & oProf.nome
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property
    <Browsable(False)>
    Public ReadOnly Property Nome() As String
        Get
            Try
                ' Unlike the other accessors, Nome has no mode check and works in every mode.
                If moCredenPesquisado Is Nothing Then
                    Return ""
                ElseIf TypeOf moCredenPesquisado Is credenciadoArq3ED Then
                    Return DirectCast(moCredenPesquisado, credenciadoArq3ED).nomeFantasia
                Else
                    Return DirectCast(moCredenPesquisado, SoldarenProfissionalWS.profissionalED).nome
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    <Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
    Public Property Codigo() As String
        Get
            Try
                If Me.miTipoCredenciado = TiposDeCredenciado.Profissional Then
                    Throw New Exception("A propriedade 'Codigo' não deve usada quando a propriedade 'TipoCredenciado' for 'Profissional'.")
                End If
                ' In Empresa mode the getter returns the combo text as typed, even when no lookup
                ' matched. Only Ambos mode reads codCliente from the selection.
                If Me.miTipoCredenciado = TiposDeCredenciado.Empresa Then
                    Return Me.cboCredenciado.Text
                End If

                If moCredenPesquisado Is Nothing Then
                    Return ""
                ElseIf TypeOf moCredenPesquisado Is SoldarenProfissionalWS.profissionalED Then
                    Return ""
                Else
                    Return DirectCast(moCredenPesquisado, credenciadoArq3ED).codCliente
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
        Set(ByVal value As String)
            Try
                If Me.miTipoCredenciado = TiposDeCredenciado.Profissional Then
                    Throw New Exception("A propriedade 'Codigo' não deve usada quando a propriedade 'TipoCredenciado' for 'Profissional'.")
                End If

                ' The comparison goes through the getter, so in Empresa mode it compares against
                ' the combo text, and equal text skips the lookup. The combo text is rewritten
                ' only by AtualizaText: it is set to the found code on a match, and cleared on no
                ' match unless the combo has focus.
                If Not Me.Codigo.Equals(value) Then
                    AtualizaEmpresa(value)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Parameterized overload used as ctl.DocIdent("SP") = "123". The lookup is skipped only when
    ''' both document and state already equal the current selection, compared case-sensitively,
    ''' unlike the cache keys.
    ''' </summary>
    <Browsable(False)> _
    Public WriteOnly Property DocIdent(ByVal sUF As String) As String
        Set(ByVal value As String)
            Try
                If Me.miTipoCredenciado = TiposDeCredenciado.Empresa Then
                    Throw New Exception("A propriedade 'DocIdent' não deve usada quando a propriedade 'TipoCredenciado' for 'Empresa'.")
                End If

                If Not (Me.DocIdent.Equals(value) AndAlso Me.UfDocIdent.Equals(sUF)) Then
                    AtualizaProfissional(value, sUF)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property
    <Browsable(False)> _
    Public ReadOnly Property DocIdent() As String
        Get
            Try
                ' Throws only in Empresa mode. With no selection, or with a company selected in
                ' Ambos mode, it returns "".
                If Me.miTipoCredenciado = TiposDeCredenciado.Empresa Then
                    Throw New Exception("A propriedade 'DocIdent' não deve usada quando a propriedade 'TipoCredenciado' for 'Empresa'.")
                End If

                If moCredenPesquisado Is Nothing Then
                    Return ""
                ElseIf TypeOf moCredenPesquisado Is credenciadoArq3ED Then
                    Return ""
                Else
                    Return DirectCast(moCredenPesquisado, SoldarenProfissionalWS.profissionalED).docIdent
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property
    <Browsable(False)> _
    Public ReadOnly Property UfDocIdent() As String
        Get
            Try
                If Me.miTipoCredenciado = TiposDeCredenciado.Empresa Then
                    Throw New Exception("A propriedade 'UfDocIdent' não deve usada quando a propriedade 'TipoCredenciado' for 'Empresa'.")
                End If

                If moCredenPesquisado Is Nothing Then
                    Return ""
                ElseIf TypeOf moCredenPesquisado Is credenciadoArq3ED Then
                    Return ""
                Else
                    Return DirectCast(moCredenPesquisado, SoldarenProfissionalWS.profissionalED).ufDocIdent
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Bracketed because ReadOnly is a Visual Basic keyword. When true, the control shows only the
    ''' text box, filling the client area.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            Return Me.mbReadOnly
        End Get
        Set(ByVal value As Boolean)
            Try
                If Not Me.mbReadOnly.Equals(value) Then
                    Me.mbReadOnly = value
                    AtualizaControles()
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Has an effect only while the control is editable. AtualizaControles hides the clear button
    ''' in read-only mode whatever this holds.
    ''' </summary>
    Public Property BotaoLimparVisible() As Boolean
        Get
            Return Me.mbBotaoLimparVisible
        End Get
        Set(ByVal value As Boolean)
            Try
                If Not Me.mbBotaoLimparVisible.Equals(value) Then
                    Me.mbBotaoLimparVisible = value
                    AtualizaControles()
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' The getter reads the combo label. The setter writes both labels, so whichever child is
    ''' visible shows the same text.
    ''' </summary>
    Public Property LabelText() As String
        Get
            Return Me.cboCredenciado.LabelText
        End Get
        Set(ByVal value As String)
            Try
                Me.txtCredenciado.LabelText = value
                Me.cboCredenciado.LabelText = value
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property
    Public Shadows Property LeftControl() As Integer
        Get
            ' Reports the label offset of whichever child is the main input in the current mode.
            If Me.miTipoCredenciado = TiposDeCredenciado.Empresa Then
                Return Me.cboCredenciado.LeftControl
            Else
                Return Me.txtCredenciado.LeftControl
            End If
        End Get
        Set(ByVal value As Integer)
            Dim iDif As Integer
            Try
                If Me.miTipoCredenciado = TiposDeCredenciado.Empresa Then
                    If Not Me.cboCredenciado.LeftControl.Equals(value) Then
                        ' iDif is the old offset minus the new one. For example, going from 80 to
                        ' 60 gives 20: the combo narrows by 20, the button and text box shift left
                        ' by 20, and the text box widens by 20. AtualizaControles then recomputes
                        ' the button and text box placement from the new combo width.
                        iDif = Me.cboCredenciado.LeftControl - value
                        Me.cboCredenciado.LeftControl = value
                        Me.cboCredenciado.Width = Me.cboCredenciado.Width - iDif
                        Me.btnPesquisar.Left = Me.btnPesquisar.Left - iDif

                        Me.txtCredenciado.Left = Me.txtCredenciado.Left - iDif
                        Me.txtCredenciado.Width = Me.txtCredenciado.Width + iDif

                        AtualizaControles()
                    End If
                Else
                    ' In the other modes only the text box label offset changes, and no relayout
                    ' is done.
                    If Not Me.txtCredenciado.LeftControl.Equals(value) Then
                        Me.txtCredenciado.LeftControl = value
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Chooses one of three layouts. In read-only mode only the text box is shown, borderless,
    ''' filling the client area. In editable Empresa mode the combo sits at the left, the search
    ''' button right after it, and the text box takes the remaining width. Otherwise the combo is
    ''' hidden and the text box starts at 0 with the button right-anchored. Ends by refilling the
    ''' texts for the new mode.
    ''' </summary>
    Private Sub AtualizaControles()
        Dim iLeft As Integer
        Try
            Me.txtCredenciado.NoBorderReadOnly = Me.mbReadOnly
            Me.btnPesquisar.Visible = Not Me.mbReadOnly

            ' Keeps the text box label in step with the combo label, which LabelText's getter
            ' treats as the source.
            Me.txtCredenciado.LabelText = Me.cboCredenciado.LabelText
            If Me.mbReadOnly Then
                Me.btnLimpar.Visible = False
                Me.cboCredenciado.Visible = False
                Me.txtCredenciado.LeftControl = Me.cboCredenciado.LeftControl
                Me.txtCredenciado.Location = New Point(0, 0)
                Me.txtCredenciado.Size = Me.ClientSize
            Else
                Me.btnLimpar.Visible = mbBotaoLimparVisible
                If Me.miTipoCredenciado = TiposDeCredenciado.Empresa Then
                    Me.cboCredenciado.Visible = True
                    Me.btnPesquisar.Location = New Point(Me.cboCredenciado.Width + 1, 0)
                    Me.btnPesquisar.Anchor = AnchorStyles.Top Or AnchorStyles.Left
                    Me.txtCredenciado.LeftControl = 0
                    ' For example, a combo width of 200 and a button width of 25 place the button
                    ' at 201 and give iLeft 227. With a control width of 400 and no clear button,
                    ' the text box is 173 wide.
                    iLeft = Me.btnPesquisar.Left + Me.btnPesquisar.Width + 1
                    Me.txtCredenciado.Location = New Point(iLeft, 0)
                    If mbBotaoLimparVisible = True Then
                        ' Leaves room for the clear button plus a one-pixel gap at the right edge.
                        Me.txtCredenciado.Width = Me.Width - iLeft - Me.btnLimpar.Width - 1
                    Else
                        Me.txtCredenciado.Width = Me.Width - iLeft
                    End If
                Else
                    cboCredenciado.Visible = False
                    Me.txtCredenciado.LeftControl = Me.cboCredenciado.LeftControl
                    Me.txtCredenciado.Location = New Point(0, 0)
                    If mbBotaoLimparVisible = True Then
                        ' For example, a client width of 300 with both buttons 25 wide gives a
                        ' text box 248 wide and puts the search button at 249.
                        Me.txtCredenciado.Size = New Size(Me.ClientSize.Width - Me.btnPesquisar.Width - 1 - Me.btnLimpar.Width - 1, Me.Height)
                        Me.btnPesquisar.Location = New Point(Me.ClientSize.Width - Me.btnPesquisar.Width - Me.btnLimpar.Width - 1, 0)
                    Else
                        Me.txtCredenciado.Size = New Size(Me.ClientSize.Width - Me.btnPesquisar.Width - 1, Me.Height)
                        Me.btnPesquisar.Location = New Point(Me.ClientSize.Width - Me.btnPesquisar.Width, 0)
                    End If
                    ' Right anchoring keeps the search button at the right edge when the control
                    ' resizes. In Empresa mode it follows the combo instead.
                    Me.btnPesquisar.Anchor = AnchorStyles.Top Or AnchorStyles.Right
                End If
            End If

            AtualizaText()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Handles three combo events, so one selection change can run AtualizaEmpresa several times in
    ''' a row. The cache makes the repeats skip the service, and typing triggers a lookup on each
    ''' text change.
    ''' </summary>
    Private Sub cboCredenciado_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCredenciado.SelectedIndexChanged, cboCredenciado.SelectedValueChanged, cboCredenciado.TextChanged
        Try
            AtualizaEmpresa(Me.cboCredenciado.Text)
        Catch ex As Exception
            ' Event handlers pass errors to FunGen.TrataErro instead of rethrowing them to the
            ' WinForms message loop.
            FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub cboCredenciado_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCredenciado.LostFocus
        Try
            AtualizaEmpresa(Me.cboCredenciado.Text)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Guards against re-entry. AtualizaText sets the combo text, which raises TextChanged and
    ''' calls AtualizaEmpresa again, and this flag makes that inner call return at once.
    ''' </summary>
    Private mbAtualizandoEmpresa As Boolean = False
    Private Sub AtualizaEmpresa(ByVal sCodigo As String)
        Try
            If mbAtualizandoEmpresa Then
                Exit Sub
            End If
            mbAtualizandoEmpresa = True

            ' The selection is cleared first, so an empty code or a lookup that returns Nothing
            ' leaves no selection, and AtualizaText clears the display.
            moCredenPesquisado = Nothing
            If Not sCodigo.Equals(String.Empty) Then
                ' The cache lookup ignores case, so a code already cached under any casing skips
                ' the service call.
                If Not moLstCreden.ContainsKey(sCodigo) Then
                    With CType(FunServ.CreateObjWebService(GetType(SoldarenCredenciadoWS.SoldarenCredenciadoRNImplClient)), SoldarenCredenciadoWS.SoldarenCredenciadoRNImplClient)
                        Dim oCredCreden As New credenciadoPesqArq3ED

                        oCredCreden.codCliente = sCodigo
                        ' The service search is restricted to the type codes from
                        ' ListaGruposEmpresa. When no group applies, that list is empty.
                        oCredCreden.tpCredenLista = Me.ListaGruposEmpresa().TipoEmpresaProfissionalAutorizado.ToArray()

                        moCredenPesquisado = .consulta(oCredCreden)
                        If Not moCredenPesquisado Is Nothing Then
                            ' moCredenPesquisado is declared As Object, so codCliente is resolved
                            ' at run time. The cache key is the code returned by the service, not
                            ' the text as typed. Keys are compared ignoring case.
                            moLstCreden.Add(moCredenPesquisado.codCliente, moCredenPesquisado)
                        End If
                    End With
                Else
                    moCredenPesquisado = moLstCreden(sCodigo)
                End If
            End If
            AtualizaText()

            ' The flag is reset on both the success and the error path, so a failed lookup does
            ' not block later ones.
            mbAtualizandoEmpresa = False
        Catch ex As Exception
            mbAtualizandoEmpresa = False
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Private mbAtualizandoProfissional As Boolean = False
    ''' <summary>
    ''' Professional counterpart of AtualizaEmpresa with its own guard. It has no empty-input
    ''' shortcut, so an empty document is looked up too, keyed by the state alone.
    ''' </summary>
    Private Sub AtualizaProfissional(ByVal sDocIdent As String, ByVal sUfDocIdent As String)
        Dim oCredProfis As SoldarenProfissionalWS.profisPesqED

        Try
            If mbAtualizandoProfissional Then
                Exit Sub
            End If
            mbAtualizandoProfissional = True

            moCredenPesquisado = Nothing
            If Not moLstCreden.ContainsKey(sDocIdent & sUfDocIdent) Then

                With CType(FunServ.CreateObjWebService(GetType(SoldarenProfissionalWS.SoldarenProfissionalRNImplClient)), SoldarenProfissionalWS.SoldarenProfissionalRNImplClient)
                    oCredProfis = New SoldarenProfissionalWS.profisPesqED

                    oCredProfis.docIdent = sDocIdent
                    oCredProfis.ufDocIdent = sUfDocIdent
                    ' Restricts the search to the professional type codes from
                    ' ListaGruposProfissionais.
                    oCredProfis.tpProfisLista = Me.ListaGruposProfissionais().TipoEmpresaProfissionalAutorizado.ToArray()

                    oCredProfis = .listaProfis(oCredProfis)
                    ' A selection is made only when the service returns exactly one professional.
                    ' Zero or several results leave the selection Nothing and the display cleared.
                    If Not oCredProfis Is Nothing AndAlso _
                        Not oCredProfis.profisListaRet Is Nothing AndAlso oCredProfis.profisListaRet.Length = 1 Then

                        moCredenPesquisado = oCredProfis.profisListaRet(0)
                        ' The key is built from the returned record's fields, matching the keys
                        ' used by btnPesquisar_Click.
                        moLstCreden.Add(oCredProfis.profisListaRet(0).docIdent & oCredProfis.profisListaRet(0).ufDocIdent, moCredenPesquisado)
                    End If
                End With
            Else
                moCredenPesquisado = moLstCreden(sDocIdent & sUfDocIdent)
            End If
            AtualizaText()

            mbAtualizandoProfissional = False
        Catch ex As Exception
            mbAtualizandoProfissional = False
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Called on each timer tick. When more than 100 ms have passed since the last key press, it
    ''' runs the company lookup, only in editable Empresa mode, and stops the timer. For example, a
    ''' key at 1000 and a tick at 1050 give 50 and nothing happens; a tick at 1150 gives 150, so the
    ''' lookup runs.
    ''' </summary>
    Private Sub AtualizaDigitacao()
        Dim llTemTempo As Long
        Try
            ' The stamp is the current time in whole milliseconds, read as a Long.
            llTemTempo = Date.Now.Ticks \ TimeSpan.TicksPerMillisecond
            If Not llTemTempo - mlTempoDigitacao <= 100 Then
                If Me.miTipoCredenciado = TiposDeCredenciado.Empresa And mbReadOnly = False Then
                    AtualizaEmpresa(Me.cboCredenciado.Text)
                End If
                Me.tmrPesquisa.Enabled = False
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    ''' <summary>
    ''' Refills both displays from the selection; nothing happens at design time. With no selection
    ''' the text box is emptied, and the combo is emptied only when it does not have focus, so text
    ''' being typed is kept. A company in editable Empresa mode puts its code in the combo and its
    ''' name in the text box; otherwise the text box gets the combined description.
    ''' </summary>
    Private Sub AtualizaText()
        Try
            Try
                If Not FunGen.DesignMode() Then
                    If mbAtualizandoText Then
                        Exit Sub
                    End If
                    mbAtualizandoText = True

                    If moCredenPesquisado Is Nothing Then
                        Me.txtCredenciado.Text = ""
                        If Not Me.ActiveControl Is Me.cboCredenciado Then
                            Me.cboCredenciado.Text = ""
                        End If
                    Else
                        If Me.TipoCredenciadoSelecionado = TiposDeCredenciado.Empresa Then
                            With DirectCast(moCredenPesquisado, credenciadoArq3ED)
                                If Me.TipoCredenciado = TiposDeCredenciado.Empresa And mbReadOnly = False Then
                                    ' The comparison ignores case, so a typed "abc" that matched
                                    ' "ABC" is left as typed, and the text is not rewritten.
                                    If Not Me.cboCredenciado.Text.ToUpper.Equals(.codCliente.ToUpper) Then
                                        Me.cboCredenciado.Text = .codCliente
                                    End If
                                    Me.txtCredenciado.Text = .nomeFantasia
                                Else
                                    Me.txtCredenciado.Text = .codCliente & " - " & .nomeFantasia
                                End If
                            End With
                        Else
                            With DirectCast(moCredenPesquisado, SoldarenProfissionalWS.profissionalED)
                                Me.txtCredenciado.Text = .docIdent & "/" & .ufDocIdent & " - " & .nome
                            End With
                        End If
                    End If
                    mbAtualizandoText = False
                End If
            Catch ex As Exception
                mbAtualizandoText = False
                Throw New Exception(ex.Message, ex)
            End Try
        Finally
            ' The Finally block runs even when the guard exits early or an error is rethrown, so
            ' FecharEnviaRecebe(False) is called on every call outside design time.
            If Not FunGen.DesignMode Then
                FunGen.getMDI().FecharEnviaRecebe(False)
            End If
        End Try
    End Sub

    Private Sub cboCredenciado_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cboCredenciado.KeyPress
        Try
            ' Each key press arms the timer and restamps the time. The lookup therefore waits
            ' until keys stop for over 100 ms, plus up to one timer interval.
            Me.tmrPesquisa.Enabled = True
            With Date.Now
                Me.mlTempoDigitacao = .Ticks \ TimeSpan.TicksPerMillisecond
            End With
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub tmrPesquisa_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrPesquisa.Tick
        Try
            AtualizaDigitacao()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub txtCredenciado_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCredenciado.TextChanged
        Try
            ' The event args take the selection as it stands when the text changes. Clearing
            ' therefore reports Nothing with type Ambos.
            RaiseEvent Changed(Me, New SelectionChangedEventArgs(moCredenPesquisado))
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets only the selection and the displays. The cache keeps its entries, so a later lookup
    ''' of the same code skips the service.
    ''' </summary>
    Public Sub Clear()
        Try
            moCredenPesquisado = Nothing
            AtualizaText()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub btnLimpar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimpar.Click
        Try
            Clear()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the search form with the current mode and type lists. When CarregaForm returns True,
    ''' the selection as it then stands is cached under the key its type uses and redisplayed.
    ''' </summary>
    Private Sub btnPesquisar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPesquisar.Click
        Dim fPesq As frmPesquisaCredenciado

        Try
            fPesq = New frmPesquisaCredenciado(miTipoCredenciado, ListaGruposEmpresa, ListaGruposProfissionais)
            If fPesq.CarregaForm(moCredenPesquisado) Then
                If TypeOf moCredenPesquisado Is credenciadoArq3ED Then
                    With DirectCast(moCredenPesquisado, credenciadoArq3ED)
                        ' The key is checked first because Hashtable.Add throws on a duplicate
                        ' key.
                        If Not moLstCreden.ContainsKey(.codCliente) Then
                            moLstCreden.Add(.codCliente, moCredenPesquisado)
                        End If
                    End With
                ElseIf TypeOf moCredenPesquisado Is SoldarenProfissionalWS.profissionalED Then
                    With DirectCast(moCredenPesquisado, SoldarenProfissionalWS.profissionalED)
                        If Not moLstCreden.ContainsKey(.docIdent & .ufDocIdent) Then
                            moLstCreden.Add(.docIdent & .ufDocIdent, moCredenPesquisado)
                        End If
                    End With
                End If
                AtualizaText()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Maps GrupoEmpresas to the company type codes sent to the service. Configuravel returns the
    ''' configured list instance itself, each named group gives a fixed list of codes, and any other
    ''' value gives an empty list.
    ''' </summary>
    Private Function ListaGruposEmpresa() As ListaTipoEmpresaProfissinal
        Try
            Dim oLst As New ListaTipoEmpresaProfissinal

            Select Case m_GrupoEmpresas
                Case GruposDeEmpresas.Configuravel
                    oLst = moGrupoEmpresasConfiguravel
                Case GruposDeEmpresas.Escolas_GFC, GruposDeEmpresas.ElementosMOE, GruposDeEmpresas.ElementosMOE_GFC_MED
                    oLst.Add(New TipoEmpresaProfissinal(1))
                    oLst.Add(New TipoEmpresaProfissinal(25))
                Case GruposDeEmpresas.Fiscalizados_CAF
                    oLst.Add(New TipoEmpresaProfissinal(1))
                    oLst.Add(New TipoEmpresaProfissinal(5))
                    oLst.Add(New TipoEmpresaProfissinal(10))
                    oLst.Add(New TipoEmpresaProfissinal(20))
            End Select
            Return oLst
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' Maps GrupoProfissionais to professional type codes. Configuravel returns the configured
    ''' instance, Fiscalizados_CAF yields a single code, and any other value gives an empty list.
    ''' </summary>
    Private Function ListaGruposProfissionais() As ListaTipoEmpresaProfissinal
        Try
            Dim oLst As New ListaTipoEmpresaProfissinal

            Select Case m_GrupoProfissionais
                Case GruposDeProfissionais.Configuravel
                    oLst = moGrupoProfissionaisConfiguravel
                Case GruposDeProfissionais.Fiscalizados_CAF
                    oLst.Add(New TipoEmpresaProfissinal(14))
            End Select
            Return oLst
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' Carries the selection with the Changed event. Its type is computed once, in the constructor,
    ''' by the same rule as TipoCredenciadoSelecionado.
    ''' </summary>
    Public NotInheritable Class SelectionChangedEventArgs
        Inherits EventArgs

        Private moCredenciado As Object
        Private miTipoCredenciado As TiposDeCredenciado

        Public ReadOnly Property Credenciado() As Object
            Get
                Return moCredenciado
            End Get
        End Property
        Public ReadOnly Property TipoCredenciado() As TiposDeCredenciado
            Get
                Return miTipoCredenciado
            End Get
        End Property

        Public Sub New(ByVal credenciado As Object)
            Try
                Me.moCredenciado = credenciado
                If Me.moCredenciado Is Nothing Then
                    miTipoCredenciado = TiposDeCredenciado.Ambos
                ElseIf TypeOf Me.moCredenciado Is credenciadoArq3ED Then
                    miTipoCredenciado = TiposDeCredenciado.Empresa
                Else
                    miTipoCredenciado = TiposDeCredenciado.Profissional
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

    End Class

End Class
End Namespace
