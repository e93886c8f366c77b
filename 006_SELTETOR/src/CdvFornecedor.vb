' Lets the user identify a supplier either by typing a CPF/CNPJ or by choosing an entry in
' cbFornecedor, then looks the person up through CdvPessoaSoapWS and fills in the other control.
' Both paths end in PesquisaPessoaFornecedor, whose writes to the radio buttons, text box and
' combo fire the same event handlers again. m_bNumeroDocumentoDigitado and
' m_bComboRemetenteSelecionado record which side started the lookup, so the handlers skip a second
' search and the error lands on the control that started it. Inicializar resets the control, and
' MontaComboFornecedores must then receive a credenciado code before the combo can be used, unless
' HabilitarTextoLivre switched on free-text mode.
Imports NorteNix.Controls
Imports NorteNix.Util

Public Class CdvFornecedor

    ''' <summary>
    ''' True only while a lookup started from the combo runs; it makes txtCPFCNPJ_Leave skip the
    ''' search that the written-back text would trigger, and it sends a failed lookup's error to the
    ''' combo.
    ''' </summary>
    Private m_bComboRemetenteSelecionado As Boolean
    ''' <summary>
    ''' True only while a lookup started from the text box runs; it stops
    ''' cbRemetente_SelectedIndexChanged from searching again when the result sets the combo value.
    ''' </summary>
    Private m_bNumeroDocumentoDigitado As Boolean
    Private m_codCredenciado As String
    ''' <summary>
    ''' When True, MontaComboFornecedores does nothing and Nro_Int_Fornecedor yields 0.
    ''' </summary>
    Private m_bHabilitarTextoLivre As Boolean

#Region "Propriedades"

    Public Property Tipo_Documento() As Gerais.prCPFCNPJ.TipoDocumento
        Get
            Return txtCPFCNPJ.Tipo
        End Get
        Set(value As Gerais.prCPFCNPJ.TipoDocumento)
            txtCPFCNPJ.Tipo = value
        End Set
    End Property

    Public Property Numero_Documento() As String
        Get
            Return txtCPFCNPJ.Text.Trim
        End Get
        Set(value As String)
            txtCPFCNPJ.Text = value
        End Set
    End Property

    Public ReadOnly Property Nro_Int_Fornecedor() As Integer
        Get
            If m_bHabilitarTextoLivre = False Then
                If Not String.IsNullOrEmpty(cbFornecedor.Text) Then
                    Return CInt(cbFornecedor.Value)
                End If
            Else
                ' Caso opte-se por utilizar essa componente em modo texto livre, deve utilizar a propriedade nome da pessoa ao invés do código interno
            End If
            ' Returning Nothing from an Integer property gives 0, so 0 means no selection or
            ' free-text mode.
            Return Nothing
        End Get
    End Property

    Public ReadOnly Property Nome_Fornecedor() As String
        Get
            If Not String.IsNullOrEmpty(cbFornecedor.Text) Then
                Return cbFornecedor.Text
            End If
            Return String.Empty
        End Get
    End Property

    Public Property Largura() As Integer
        Get
            Return gbFornecedor.Width
        End Get
        Set(value As Integer)
            gbFornecedor.Width = value
            ' The control is kept 5 pixels wider than the group box, e.g. Largura = 400 makes the
            ' control 405 wide.
            Me.Width = gbFornecedor.Width + 5
        End Set
    End Property
#End Region

#Region "Métodos"

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Uses CNPJ as the default type and clears both flags and all errors; with bReinicializar
    ''' False the combo is also locked until MontaComboFornecedores loads it.
    ''' </summary>
    Public Sub Inicializar(Optional bReinicializar As Boolean = False)
        txtCPFCNPJ.Tipo = Gerais.prCPFCNPJ.TipoDocumento.CNPJ
        txtCPFCNPJ.Text = String.Empty
        cbFornecedor.Clear()
        prValidacao.Clear()
        m_bNumeroDocumentoDigitado = False
        m_bComboRemetenteSelecionado = False

        If bReinicializar = False Then
            cbFornecedor.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Only True changes the combo; passing False just clears the flag, and each call with True
    ''' adds another 20 to LeftControl.
    ''' </summary>
    Public Sub HabilitarTextoLivre(bHabilitar As Boolean)
        m_bHabilitarTextoLivre = bHabilitar
        If m_bHabilitarTextoLivre = True Then
            cbFornecedor.Clear()
            cbFornecedor.DropDownStyle = ComboBoxStyle.DropDown
            cbFornecedor.ReadOnly = False
            cbFornecedor.LabelText = "Nome/Razão Social:"
            cbFornecedor.LeftControl = cbFornecedor.LeftControl + 20
        End If
    End Sub

    Public Sub MontaComboFornecedores(codCredenciado As String)
        Try
            If m_bHabilitarTextoLivre = False Then
                ' Clearing the text fires TextChanged, whose empty-text branch deselects the combo
                ' and resets m_bNumeroDocumentoDigitado.
                txtCPFCNPJ.Text = String.Empty
                prValidacao.RemoveError(txtCPFCNPJ)
                m_codCredenciado = codCredenciado
                cbFornecedor.Clear()
                cbFornecedor.ReadOnly = True
                m_bComboRemetenteSelecionado = False

                ' With an empty code the combo stays cleared and read-only.
                If Not String.IsNullOrEmpty(m_codCredenciado) Then
                    cbFornecedor.ReadOnly = False
                    CCdvGen.montaComboFornecedor(cbFornecedor, m_codCredenciado, True, tpSituacao.Todos, "T"c)
                Else
                    ' Nao exibe o remetente pois um credenciado nao permite usar remetente de outras unidades da federação
                End If
            Else
                ' Caso opte-se por utilizar essa componente em modo texto livre, é possível instanciar apenas utilizando as propriedades de tipo e número do documento
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub PesquisaPessoaFornecedor(PessoaPesqED As CdvPessoaSoapWS.pessoaED)
        Try

            Dim PessoaSoapClient As CdvPessoaSoapWS.PessoaSoapClient = CType(CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient)), CdvPessoaSoapWS.PessoaSoapClient)
            Dim PessoaED() As CdvPessoaSoapWS.pessoaED = Nothing

            PessoaED = PessoaSoapClient.lista(PessoaPesqED)

            ' Only the first returned person is used; a Nothing result or a non-positive
            ' nroIntPessoa counts as not found.
            If PessoaED IsNot Nothing AndAlso PessoaED(0).nroIntPessoa > 0 Then
                ' The radio button is set before the number so that rbCPF_CheckedChanged switches
                ' txtCPFCNPJ.Tipo first; because a flag is set, that handler does not clear the
                ' combo or move focus.
                If PessoaED(0).tpPessoa = "F" Then
                    rbCPF.Checked = True
                Else
                    rbCNPJ.Checked = True
                End If
                ' These writes fire TextChanged and SelectedIndexChanged; the flag set by the
                ' caller keeps the other control's handler from starting another lookup.
                txtCPFCNPJ.Text = PessoaED(0).nroCnpjcpf.ToString
                cbFornecedor.Value = PessoaED(0).nroIntPessoa
            Else
                ' The caller's flag picks the control that shows the error; if neither flag is
                ' set, no error is shown.
                If m_bComboRemetenteSelecionado Then
                    prValidacao.SetError(cbFornecedor, "Fornecedor inválido")
                ElseIf m_bNumeroDocumentoDigitado Then
                    prValidacao.SetError(txtCPFCNPJ, "Nenhum fornecedor encontrado")
                End If
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

#End Region

#Region "Controles"

    ''' <summary>
    ''' Handles both radio buttons, so one switch runs it twice; rbCPF.Checked alone decides the
    ''' type.
    ''' </summary>
    Private Sub rbCPF_CheckedChanged(sender As Object, e As EventArgs) Handles rbCNPJ.CheckedChanged, rbCPF.CheckedChanged
        Try
            If rbCPF.Checked Then
                txtCPFCNPJ.Tipo = Gerais.prCPFCNPJ.TipoDocumento.CPF
            Else
                txtCPFCNPJ.Tipo = Gerais.prCPFCNPJ.TipoDocumento.CNPJ
            End If
            prValidacao.RemoveError(txtCPFCNPJ)

            ' Only a switch made while no lookup is running clears the combo and returns focus to
            ' the number.
            If Not m_bComboRemetenteSelecionado And Not m_bNumeroDocumentoDigitado Then
                cbFornecedor.SelectedIndex = -1
                txtCPFCNPJ.Focus()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on every keystroke as well as on Leave.
    ''' </summary>
    Private Sub txtCPFCNPJ_Leave(sender As Object, e As EventArgs) Handles txtCPFCNPJ.Leave, txtCPFCNPJ.TextChanged
        Try
            If txtCPFCNPJ.Text.Trim.Length >= 11 Then
                If Not m_bComboRemetenteSelecionado Then
                    ' CNPJ needs more than 11 characters and CPF exactly 11: 11 characters typed
                    ' as CNPJ wait for more input, while the same 11 as CPF start the search.
                    ' Lengths from 1 to 10 do nothing.
                    If (txtCPFCNPJ.Tipo = Gerais.prCPFCNPJ.TipoDocumento.CNPJ And txtCPFCNPJ.Text.Trim.Length > 11) OrElse (txtCPFCNPJ.Tipo = Gerais.prCPFCNPJ.TipoDocumento.CPF And txtCPFCNPJ.Text.Trim.Length = 11) Then
                        If CCdvGen.validaCNPJCPFNotaFiscal(txtCPFCNPJ.Tipo, txtCPFCNPJ.Text.Trim, True) Then
                            m_bComboRemetenteSelecionado = False
                            m_bNumeroDocumentoDigitado = True

                            Dim PessoaPesqED As New CdvPessoaSoapWS.pessoaED
                            PessoaPesqED.nroCnpjcpf = txtCPFCNPJ.Text.Trim
                            PessoaPesqED.tpSituacao = "T"

                            PesquisaPessoaFornecedor(PessoaPesqED)

                            ' Reset after the lookup so later combo selections search again.
                            m_bNumeroDocumentoDigitado = False
                        Else
                            prValidacao.SetError(txtCPFCNPJ, "Número de documento inválido")
                        End If
                    End If
                Else
                    ' Apenas continua caso o usuário tenha digitado ou selecionado diferente de como apareceu como resultado
                End If
            ElseIf txtCPFCNPJ.Text.Trim.Length = 0 Then
                ' Emptying the box deselects the supplier.
                cbFornecedor.SelectedIndex = -1
                m_bNumeroDocumentoDigitado = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub cbRemetente_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFornecedor.SelectedIndexChanged
        Try
            prValidacao.Clear()

            ' A non-positive value, as after the selection is cleared, empties the document box
            ' instead of searching.
            If cbFornecedor.Value > 0 Then
                If Not m_bNumeroDocumentoDigitado Then
                    m_bComboRemetenteSelecionado = True

                    Dim PessoaPesq As New CdvPessoaSoapWS.pessoaED
                    PessoaPesq.nroIntPessoa = CLng(cbFornecedor.Value)
                    ' nroIntPessoaSpecified must be True, or the SOAP serializer leaves
                    ' nroIntPessoa out of the request.
                    PessoaPesq.nroIntPessoaSpecified = True
                    PessoaPesq.tpSituacao = "T"

                    PesquisaPessoaFornecedor(PessoaPesq)

                    m_bComboRemetenteSelecionado = False
                End If
            Else
                txtCPFCNPJ.Text = String.Empty
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

End Class
