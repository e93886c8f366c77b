' Implements a Windows Forms address-entry control that keeps every value in one ManutEndereco
' instance (moPEnd) and mirrors it into either two summary labels or a set of editable fields. The
' EstiloEdicao setting picks the layout. CapturaEndereco shows the labels plus cmdEndereco, which
' runs one of moPEnd's capture routines. DigitaEndereco shows fmEstiloCEP, where the user types
' the fields or searches by CEP or by street. Each lookup or typed change writes into moPEnd, and
' SetLabels then copies moPEnd back to the screen. OnResize and PosicionaLabels recompute size and
' widths whenever the style, border or left margin changes.
Imports NorteNix.Util.Enderecos
Imports NorteNix.Util
Imports NorteNix.Util.Enderecos.FunEnd
Imports NorteNix.Util.Enderecos.ED
Imports NorteNix.Util.dataconsult
Imports NorteNix.Util.Img

Namespace Controls.Enderecos
Partial Public Class prEndereco
    Inherits NorteNix.Controls.prBaseControl

    'vairaveis internas
    Private mbExecEvento As Boolean
    ''' <summary>
    ''' Single source of address data; the text-change handlers write into it and SetLabels reads
    ''' from it.
    ''' </summary>
    Private moPEnd As ManutEndereco

    'Evento entrada ok
    Public Event EntradaOK(ByVal Sender As Object, ByVal e As System.EventArgs)

    'declaraçao dos conteudos das propriedades
    Private miTpCaptura As TiposDeCapturaDeEndereco
    ''' <summary>
    ''' Starts at -1 so the constructor's first assignment of CapturaEndereco differs from the
    ''' stored value and is not skipped by the early exit in the EstiloEdicao setter.
    ''' </summary>
    Private miEstiloEdicao As EstilosDeEdicaoDeEndereco = -1
    ''' <summary>
    ''' Also -1 at start, but BorderStyle is set in the constructor while the style is still -1, so
    ''' the setter's Else branch stores Fixed3D without touching the labels.
    ''' </summary>
    Private miTipoBorda As System.Windows.Forms.BorderStyle = -1
    Private mbEnabled As Boolean
    Private mbLogradouroObrigatorio As Boolean
    Private mbObrigarCodigoLogradouro As Boolean
    Private mbMostrarEnderecosIncompletos As Boolean
    Private mbMostraCEPePesquisaCEP As Boolean
    Private n As Boolean
    Private mbReadOnlyMunic As Boolean
    Private mbMostrarSomenteComBairro As Boolean

    ''' <summary>
    ''' The order of property assignments matters: BorderStyle runs before EstiloEdicao, so
    ''' cmdEndereco ends up visible because miTipoBorda is already Fixed3D when the style setter
    ''' checks it.
    ''' </summary>
    Public Sub New()

        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione à inicialização de qualquer instância InitializeComponent().
        mbExecEvento = False

        moPEnd = New ManutEndereco
        ' Hands both summary labels to ManutEndereco so it can write the formatted address into
        ' them.
        moPEnd.InicializaLblUserControl(lblEnd1, lblEnd2)
        lblLabel.Text = ""
        ' lblEnd1.Left works as the left margin that PosicionaLabels mirrors on the right side;
        ' LeftControl reads and writes it.
        lblEnd1.Left = 0
        lblEnd2.Left = 0

        miTpCaptura = TiposDeCapturaDeEndereco.MunicipioEndereco
        BorderStyle = Windows.Forms.BorderStyle.Fixed3D

        'propriedades defaults
        EstiloEdicao = EstilosDeEdicaoDeEndereco.CapturaEndereco

        'vairaveis padraos
        mbEnabled = True
        mbReadOnlyMunic = False
        mbLogradouroObrigatorio = True
        mbMostrarSomenteComBairro = False
        mbObrigarCodigoLogradouro = True
        mbMostrarEnderecosIncompletos = True
        mbMostraCEPePesquisaCEP = True
    End Sub

    ''' <summary>
    ''' Exposes moPEnd, the state that every handler in this control reads and writes.
    ''' </summary>
    Public ReadOnly Property getEndereco() As ManutEndereco
        Get
            Return moPEnd
        End Get
    End Property

    ''' <summary>
    ''' Guards against re-entry, because setting Width or Height below raises OnResize again.
    ''' </summary>
    Private mbResize As Boolean = False
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        If mbResize Then Exit Sub
        mbResize = True
        ' Enforces a minimum width of 390; for example, a request for 300 becomes 390.
        If Me.Width < 390 Then Me.Width = 390
        If miEstiloEdicao = EstilosDeEdicaoDeEndereco.CapturaEndereco Then
            ' In capture style the height fits exactly down to the bottom of the second label; in
            ' typing style it matches the panel.
            Me.Height = lblEnd2.Top + lblEnd2.Height
        Else : Me.Height = fmEstiloCEP.Height
        End If

        ' Internal calls pass Nothing, so they recompute layout without raising the base Resize
        ' event.
        If Not e Is Nothing Then MyBase.OnResize(e)

        Call PosicionaLabels()

        mbResize = False
    End Sub

    'Propriedades     '************************************************************
    Public Property TipoCapturaEndereco() As TiposDeCapturaDeEndereco
        Get
            Return miTpCaptura
        End Get
        Set(ByVal Value As TiposDeCapturaDeEndereco)
            miTpCaptura = Value
        End Set
    End Property

    Public Property EstiloEdicao() As EstilosDeEdicaoDeEndereco
        Get
            EstiloEdicao = miEstiloEdicao
        End Get
        Set(ByVal Value As EstilosDeEdicaoDeEndereco)
            ' Assigning the current style is a no-op, so the layout below runs only on a real
            ' change.
            If Value = miEstiloEdicao Then Exit Property

            miEstiloEdicao = Value
            If miEstiloEdicao = EstilosDeEdicaoDeEndereco.CapturaEndereco Then
                lblLabel.Visible = True
                lblEnd1.Visible = True
                lblEnd2.Visible = True
                ' cmdEndereco is hidden when there is no border, the same rule the BorderStyle
                ' setter applies.
                If miTipoBorda = Windows.Forms.BorderStyle.None Then
                    cmdEndereco.Visible = False
                Else : cmdEndereco.Visible = True
                End If
                fmEstiloCEP.Visible = False
            Else 'DigitaEndereco
                lblLabel.Visible = False
                lblEnd1.Visible = False
                lblEnd2.Visible = False
                cmdEndereco.Visible = False
                fmEstiloCEP.Location = New Point(0, 0)
                fmEstiloCEP.Visible = True
                ' This flag is read only here, so a change to MostraCEPePesquisaCEP takes effect
                ' the next time the style switches to DigitaEndereco.
                If mbMostraCEPePesquisaCEP Then
                    txtCEP.Visible = True
                    cmdCEP.Visible = True
                    ' Places the municipality combo 5 pixels after the CEP search button.
                    cboMunicipio.Left = cmdCEP.Left + cmdCEP.Width + 5
                    cboMunicipio.LeftControl = 62
                Else
                    txtCEP.Visible = False
                    cmdCEP.Visible = False
                    ' With CEP hidden, the combo moves into the CEP box's slot and aligns with
                    ' txtLogradouro.
                    cboMunicipio.Left = txtCEP.Left
                    cboMunicipio.LeftControl = txtLogradouro.LeftControl
                End If
            End If
            ' Recomputes height for the new style and repositions the labels or panel.
            Call OnResize(Nothing)
        End Set
    End Property

    Public Property BorderStyle() As System.Windows.Forms.BorderStyle
        ' Retorna/configura o estilo de borda para o prEndereco Control.
        Get
            ' Outside capture style the border is always reported as Fixed3D, whatever was
            ' assigned.
            If miEstiloEdicao = EstilosDeEdicaoDeEndereco.CapturaEndereco Then
                Return miTipoBorda
            Else : Return Windows.Forms.BorderStyle.Fixed3D
            End If
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            ' Border changes apply only in capture style; in typing style the value is replaced by
            ' Fixed3D.
            If miEstiloEdicao = EstilosDeEdicaoDeEndereco.CapturaEndereco Then
                miTipoBorda = Value

                'define o estilo de borda para usercontrol
                lblEnd1.BorderStyle = Value
                lblEnd2.BorderStyle = Value

                'Modifica a aparencia dos botoes
                If miTipoBorda = Windows.Forms.BorderStyle.None Then
                    cmdEndereco.Visible = False
                    ' A borderless label takes the Control colour when visual styles are off and
                    ' the Window colour when they are on.
                    If System.Windows.Forms.Application.VisualStyleState = Windows.Forms.VisualStyles.VisualStyleState.NoneEnabled Then
                        lblEnd1.BackColor = System.Drawing.SystemColors.Control
                        lblEnd2.BackColor = System.Drawing.SystemColors.Control
                    Else
                        lblEnd1.BackColor = System.Drawing.SystemColors.Window
                        lblEnd2.BackColor = System.Drawing.SystemColors.Window
                    End If
                Else
                    cmdEndereco.Visible = True
                    lblEnd1.BackColor = System.Drawing.SystemColors.Control
                    lblEnd2.BackColor = System.Drawing.SystemColors.Control
                End If

                Call PosicionaLabels()

            Else : miTipoBorda = Windows.Forms.BorderStyle.Fixed3D
            End If
        End Set

    End Property

    ''' <summary>
    ''' Shadows the base Enabled: the control stays enabled and its buttons are disabled and its
    ''' text boxes made read-only, so the values remain visible.
    ''' </summary>
    Public Overloads Property Enabled() As Boolean
        Get
            Enabled = mbEnabled
        End Get
        Set(ByVal Value As Boolean)
            mbEnabled = Value
            cmdEndereco.Enabled = mbEnabled
            cmdCEP.Enabled = mbEnabled
            cmdLogradouro.Enabled = mbEnabled
            txtBairro.ReadOnly = Not mbEnabled
            txtCEP.ReadOnly = Not mbEnabled
            txtComplemento.ReadOnly = Not mbEnabled
            txtLogradouro.ReadOnly = Not mbEnabled
            txtNro.ReadOnly = Not mbEnabled
            ' Not binds tighter than Or, so the combo is read-only when the control is disabled or
            ' the municipality is locked.
            cboMunicipio.ReadOnly = Not mbEnabled Or mbReadOnlyMunic
        End Set
    End Property

    ''' <summary>
    ''' Stored only through Enabled, so ReadOnly is always the inverse of Enabled.
    ''' </summary>
    Public Property [ReadOnly]() As Boolean
        Get
            'somente leitura = !Habilitado
            [ReadOnly] = Not Enabled
        End Get
        Set(ByVal Value As Boolean)
            'Habilitado = !Somente leitura
            Enabled = Not Value
        End Set
    End Property

    Public Property MostrarSomenteComBairro() As Boolean
        Get
            MostrarSomenteComBairro = mbMostrarSomenteComBairro
        End Get
        Set(ByVal Value As Boolean)
            mbMostrarSomenteComBairro = Value
            ' Stored locally for the getter and forwarded to moPEnd, which applies it.
            moPEnd.MostrarSomenteComBairo = mbMostrarSomenteComBairro
        End Set
    End Property

    Public Property LogradouroObrigatorio() As Boolean
        Get
            LogradouroObrigatorio = mbLogradouroObrigatorio
        End Get
        Set(ByVal Value As Boolean)
            mbLogradouroObrigatorio = Value
            moPEnd.LogradouroObrigatorio = mbLogradouroObrigatorio
        End Set
    End Property

    Public Property ObrigarCodigoLogradouro() As Boolean
        Get
            ObrigarCodigoLogradouro = mbObrigarCodigoLogradouro
        End Get
        Set(ByVal Value As Boolean)
            'tem que inverter o que é carregado para o usercontorl
            mbObrigarCodigoLogradouro = Value
            ' True here sends EnderecoSemCodigos = False to moPEnd, and False sends True.
            moPEnd.EnderecoSemCodigos = Not mbObrigarCodigoLogradouro
        End Set
    End Property

    Public Property MostrarEnderecosIncompletos() As Boolean
        Get
            MostrarEnderecosIncompletos = mbMostrarEnderecosIncompletos
        End Get
        Set(ByVal Value As Boolean)
            ' SetLabels runs only when the value changes, because the flag decides whether
            ' incomplete addresses are displayed.
            If Value <> mbMostrarEnderecosIncompletos Then
                mbMostrarEnderecosIncompletos = Value
                Call SetLabels()
            End If
        End Set
    End Property

    Public Property MostraCEPePesquisaCEP() As Boolean
        Get
            MostraCEPePesquisaCEP = mbMostraCEPePesquisaCEP
        End Get
        Set(ByVal Value As Boolean)
            mbMostraCEPePesquisaCEP = Value
            ' Only repaints; the CEP field layout is applied in the EstiloEdicao setter.
            Me.Refresh()
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return lblLabel.Text
        End Get
        Set(ByVal value As String)
            lblLabel.Text = value
        End Set
    End Property

    Public Property LeftControl() As Single
        Get
            Return lblEnd1.Left
        End Get
        Set(ByVal value As Single)
            ' Moves the left margin; PosicionaLabels then adjusts widths so both labels and the
            ' button keep the same margin on the right.
            lblEnd1.Left = value
            Call PosicionaLabels()
        End Set
    End Property

    ''' <summary>
    ''' Example in capture style with Width 400, margin 0 and a 24-wide button: the button sits at
    ''' 376, lblEnd1 gets 374 (400-24-2) and lblEnd2 gets 400; with no border lblEnd1 also gets 400.
    ''' </summary>
    Private Sub PosicionaLabels()
        If miEstiloEdicao = EstilosDeEdicaoDeEndereco.CapturaEndereco Then
            cmdEndereco.Left = Me.Width - cmdEndereco.Width - lblEnd1.Left
            If miTipoBorda = Windows.Forms.BorderStyle.None Then
                lblEnd1.Width = Me.Width - lblEnd1.Left
            Else : lblEnd1.Width = Me.Width - cmdEndereco.Width - 2 - lblEnd1.Left
            End If
            lblEnd2.Width = Me.Width - lblEnd1.Left
        Else
            fmEstiloCEP.Width = Me.Width
        End If
    End Sub

    Public Property ReadOnlyMunicipio() As Boolean
        Get
            On Error GoTo TrataErro
            Return mbReadOnlyMunic
            Exit Property
TrataErro:
            ' Re-raises the error with this property appended to Source, so the message carries
            ' the call path.
            Err.Raise(Err.Number, Err.Source & " < GET prEndereco.ReadOnlyMunicipio", Err.Description)
        End Get
        Set(ByVal Value As Boolean)
            On Error GoTo TrataErro
            ' The municipality can be locked only in typing style; in capture style the flag is
            ' forced back to False.
            If miEstiloEdicao = EstilosDeEdicaoDeEndereco.DigitaEndereco Then
                mbReadOnlyMunic = Value
                cboMunicipio.ReadOnly = mbReadOnlyMunic
            Else
                mbReadOnlyMunic = False
            End If
            Exit Property
TrataErro:
            Err.Raise(Err.Number, Err.Source & " < LET prEndereco.ReadOnlyMunicipio", Err.Description)
        End Set
    End Property

    Public Property OptEstadualDefault() As Boolean
        Get
            Return moPEnd.OptEstadualDefault
        End Get
        Set(ByVal Value As Boolean)
            ' Writes to moPEnd only when the value actually changes.
            If Value <> moPEnd.OptEstadualDefault Then
                moPEnd.OptEstadualDefault = Value
            End If
        End Set
    End Property

    Public Sub SetLabels()
        Dim bAtualiza As Boolean
        ' In design mode nothing is loaded from moPEnd; an incomplete address is shown only when
        ' MostrarEnderecosIncompletos is on or moPEnd reports EnderecoOk.
        If DesignMode() Then
            bAtualiza = False
        ElseIf mbMostrarEnderecosIncompletos Then
            bAtualiza = True
        ElseIf moPEnd.EnderecoOk Then
            bAtualiza = True
        Else
            bAtualiza = False
        End If

        If bAtualiza Then
            moPEnd.SetLabels(lblEnd1, lblEnd2)
            ' The municipality list loads for the fixed UF "RS" only while it holds fewer than 5
            ' entries, so repeated calls do not reload a filled combo.
            If cboMunicipio.ListCount < 5 Then
                FunEnd.MontaComboMunicCep(cboMunicipio, "RS", True, True, False)
            End If
            txtCEP.Text = moPEnd.CEP
            cboMunicipio.Text = moPEnd.Municipio
            txtLogradouro.Text = moPEnd.TipoLogradouro & " " & moPEnd.Logradouro
            ' Trimming removes the leading space left when TipoLogradouro is empty.
            txtLogradouro.Text = Trim(txtLogradouro.Text)
            txtNro.Text = moPEnd.Nro
            txtComplemento.Text = moPEnd.Compl
            txtBairro.Text = moPEnd.Bairro
        Else
            lblEnd1.Text = ""
            ' In design mode lblEnd2 shows the control's name, and that text is copied into
            ' txtLogradouro below.
            lblEnd2.Text = IIf(Not DesignMode(), "", Me.Name)
            txtCEP.Text = ""
            cboMunicipio.Text = ""
            txtLogradouro.Text = lblEnd2.Text
            txtNro.Text = ""
            txtComplemento.Text = ""
            txtBairro.Text = ""
        End If
    End Sub
    ' Eventos Text/Value
    Private Sub cboMunicipio_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cboMunicipio.TextChanged
        Try
            ' Fills the combo lazily, with the same fewer-than-5 rule used in SetLabels and
            ' DropDown.
            If cboMunicipio.ListCount < 5 Then
                FunEnd.MontaComboMunicCep(cboMunicipio, "RS", True, True, False)
            End If

            ' The HasFocus guard limits this to user edits; text written by SetLabels does not
            ' feed back into moPEnd.
            If cboMunicipio.HasFocus Then
                ' Val turns the combo's Value into a number, so a non-numeric value gives code 0.
                moPEnd.CodMunicipio = Val(cboMunicipio.Value)
                moPEnd.Municipio = cboMunicipio.Text
            End If


        Catch excp As Exception
            FunGen.TrataErro(excp)
        End Try

    End Sub

    Private Sub cboMunicipio_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cboMunicipio.SelectedIndexChanged
        ' Selecting an item from the list goes through the same path as typing.
        Call cboMunicipio_Change(cboMunicipio, Nothing)
    End Sub


    Private Sub cboMunicipio_DropDown(ByVal Sender As Object, ByVal e As System.EventArgs) Handles cboMunicipio.DropDown
        Try
            If cboMunicipio.ListCount < 5 Then
                FunEnd.MontaComboMunicCep(cboMunicipio, "RS", True, True, False)
            End If
        Catch excp As Exception
            FunGen.TrataErro(excp)
        End Try

    End Sub

    Private Sub cmdCEP_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCEP.Click


        Try
            ' Tries PesquisaCepDne with the raw text first and falls back to PesqEnderecoPorCep
            ' with its numeric value.
            Dim rstAux As LogradouroED = PesquisaCepDne(txtCEP.Text)
            If rstAux Is Nothing Then rstAux = PesqEnderecoPorCep(Val(txtCEP.Text))

            ' For MunicipioEndereco and SomenteEndereco the result is discarded when its UF
            ' differs from moPEnd's UF, or, if moPEnd has no UF, when it is not "RS" in any letter
            ' case. For example, a blank UF and a result in "SC" falls into the clearing branch.
            If (Not rstAux Is Nothing) AndAlso ((miTpCaptura = TiposDeCapturaDeEndereco.MunicipioEndereco Or miTpCaptura = TiposDeCapturaDeEndereco.SomenteEndereco) And ((Not moPEnd.UF.Trim.Equals("") And rstAux.Municipio.UF <> moPEnd.UF) Or (moPEnd.UF.Trim.Equals("") And rstAux.Municipio.UF.ToUpper <> "RS"))) Then
                rstAux = Nothing
            End If

            If Not rstAux Is Nothing Then
                moPEnd.CEP = txtCEP.Text
                moPEnd.CodMunicipio = rstAux.Municipio.CodigoMunicipio
                moPEnd.Municipio = rstAux.Municipio.NomeMunicipio
                moPEnd.UF = rstAux.Municipio.UF
                moPEnd.CodLogradouro = rstAux.CodigoLogradouro
                moPEnd.Logradouro = rstAux.NomeLogradouro
                moPEnd.TipoLogradouro = rstAux.TipoLogradouro
                moPEnd.Bairro = rstAux.Bairro
                SetLabels()
                txtNro.Focus()

            Else
                ' A failed search clears codes, names and bairro, but keeps the typed CEP, number
                ' and complement, then returns focus to the CEP box.
                moPEnd.CodLogradouro = 0
                moPEnd.CodMunicipio = 0
                moPEnd.Municipio = ""
                moPEnd.Logradouro = ""
                moPEnd.TipoLogradouro = ""
                moPEnd.Bairro = ""
                SetLabels()
                txtCEP.Focus()
            End If
        Catch excp As Exception
            FunGen.TrataErro(excp)
        End Try

    End Sub
    Private Sub cmdEndereco_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdEndereco.Click

        ' mbExecEvento blocks a second run while a capture is in progress; Finally resets it even
        ' after an error.
        If mbExecEvento Then Exit Sub
        mbExecEvento = True

        Try
            ' Picks moPEnd's capture routine by capture type; any other value runs none of them
            ' but still refreshes the labels.
            Select Case miTpCaptura
                Case TiposDeCapturaDeEndereco.MunicipioEndereco
                    moPEnd.GetEndereco()
                Case TiposDeCapturaDeEndereco.SomenteEndereco
                    moPEnd.GetEnderecoSemMunicipio()
                Case TiposDeCapturaDeEndereco.UFMunicipioEndereco
                    moPEnd.GetEnderecoUF()
                Case TiposDeCapturaDeEndereco.PaisMunicipioEndereco
                    moPEnd.GetEnderecoPais()
            End Select
            SetLabels()

            ' EntradaOK fires only for a complete address, unless incomplete addresses are
            ' allowed.
            If moPEnd.EnderecoOk Or mbMostrarEnderecosIncompletos Then
                RaiseEvent EntradaOK(Me, Nothing)
            End If
        Catch excp As Exception
            FunGen.TrataErro(excp)
        Finally
            mbExecEvento = False
        End Try

    End Sub

    Private Sub cmdLogradouro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLogradouro.Click
        Dim rstAux As LogradouroED
        Dim iCodMunic As Integer
        Dim sLogradNoTipo As String

        Try
            sLogradNoTipo = txtLogradouro.Text
            ' Removes the street-type prefix before searching, so the lookup gets only the street
            ' name.
            sLogradNoTipo = moPEnd.TiraTipoLograd(sLogradNoTipo, "")

            iCodMunic = Val(cboMunicipio.Value)
            ' Searches within the municipality selected in the combo and passes mbReadOnlyMunic so
            ' the search can keep that municipality fixed.
            rstAux = FunEnd.CapturaLogradouro("", iCodMunic, 0, sLogradNoTipo, True, mbReadOnlyMunic)

            If Not rstAux Is Nothing Then
                moPEnd.CodMunicipio = rstAux.Municipio.CodigoMunicipio
                moPEnd.Municipio = rstAux.Municipio.NomeMunicipio
                moPEnd.CodLogradouro = rstAux.CodigoLogradouro
                moPEnd.Logradouro = rstAux.NomeLogradouro
                moPEnd.TipoLogradouro = rstAux.TipoLogradouro
                moPEnd.Bairro = rstAux.Bairro
                ' Unlike the CEP search, a street hit also fills in the CEP.
                moPEnd.CEP = rstAux.CEP

                Call SetLabels()
                txtNro.Focus()
                Exit Sub
            End If

            ' With no result moPEnd is left unchanged and focus returns to the street box.
            txtLogradouro.Focus()

        Catch excp As Exception
            FunGen.TrataErro(excp)
        End Try
    End Sub

    Private Sub txtBairro_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles txtBairro.TextChanged
        Try
            ' Same focus guard as the other text handlers: only typing by the user updates moPEnd.
            If txtBairro.HasFocus Then
                moPEnd.Bairro = txtBairro.Text
            End If
        Catch excp As System.Exception
            FunGen.TrataErro(excp)
        End Try
    End Sub

    Private Sub txtCEP_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCEP.KeyDown
        ' Enter in the CEP box runs the CEP search directly.
        If e.KeyCode = Keys.Enter Then
            cmdCEP_Click(Me, Nothing)
        End If
    End Sub

    Private Sub txtCep_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles txtCEP.TextChanged
        Try
            If txtCEP.HasFocus Then
                moPEnd.CEP = txtCEP.Text
            End If
        Catch excp As System.Exception
            FunGen.TrataErro(excp)
        End Try

    End Sub

    Private Sub txtComplemento_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles txtComplemento.TextChanged
        Try
            If txtComplemento.HasFocus Then
                moPEnd.Compl = txtComplemento.Text
            End If
        Catch excp As System.Exception
            FunGen.TrataErro(excp)
        End Try
    End Sub

    Private Sub txtLogradouro_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles txtLogradouro.TextChanged
        Try
            If txtLogradouro.HasFocus Then
                moPEnd.Logradouro = txtLogradouro.Text
            End If
        Catch excp As System.Exception
            FunGen.TrataErro(excp)
        End Try
    End Sub

    Private Sub txtNro_Change(ByVal Sender As Object, ByVal e As System.EventArgs) Handles txtNro.TextChanged
        Try
            If txtNro.HasFocus Then
                ' Val keeps only the leading number, so "12A" stores 12 and non-numeric text
                ' stores 0.
                moPEnd.Nro = Val(txtNro.Text)
            End If
        Catch excp As System.Exception
            FunGen.TrataErro(excp)
        End Try
    End Sub

    ''' <summary>
    ''' Return follows the current style: in capture style it opens the address capture, and in
    ''' typing style it runs the search for whichever field has focus, CEP or street.
    ''' </summary>
    Private Sub UserControl_AccessKeyPress(ByRef KeyAscii As Short)
        If KeyAscii = System.Windows.Forms.Keys.Return Then
            If mbEnabled = True Then
                If miEstiloEdicao = EstilosDeEdicaoDeEndereco.CapturaEndereco Then
                    cmdEndereco_Click(cmdEndereco, New System.EventArgs())
                ElseIf txtCEP.HasFocus Then
                    cmdCEP_Click(cmdCEP, New System.EventArgs())
                ElseIf txtLogradouro.HasFocus Then
                    cmdLogradouro_Click(cmdLogradouro, New System.EventArgs())

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Clears moPEnd and both labels; the typed fields keep their text until SetLabels runs again.
    ''' </summary>
    Public Sub LimpaInformacoes()
        moPEnd.LimpaInformacoes()
        lblEnd1.Text = ""
        lblEnd2.Text = ""
    End Sub

    ''' <summary>
    ''' Lets callers press the control's main button from code: the capture button in capture style,
    ''' the street search otherwise.
    ''' </summary>
    Public Sub ClicarBotao()
        On Error GoTo TrataErro
        If EstiloEdicao = EstilosDeEdicaoDeEndereco.CapturaEndereco Then
            cmdEndereco_Click(cmdEndereco, New System.EventArgs())
        Else
            cmdLogradouro_Click(cmdLogradouro, New System.EventArgs())
        End If
        Exit Sub
TrataErro:
        Err.Raise(Err.Number, Err.Source & " < prEndereco.ClicarBotao", Err.Description)
    End Sub

    ''' <summary>
    ''' Selects which ManutEndereco routine cmdEndereco_Click calls; CEP lookups check UF only for
    ''' MunicipioEndereco and SomenteEndereco.
    ''' </summary>
    Enum TiposDeCapturaDeEndereco
        MunicipioEndereco
        UFMunicipioEndereco
        SomenteEndereco
        PaisMunicipioEndereco
    End Enum

    ''' <summary>
    ''' Values are 0 and 1, so the -1 initial value of miEstiloEdicao matches neither style until
    ''' the constructor sets one.
    ''' </summary>
    Enum EstilosDeEdicaoDeEndereco
        CapturaEndereco
        DigitaEndereco
    End Enum

End Class
End Namespace
