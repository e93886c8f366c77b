' Holds one postal address (country, state, city, street, number, complement, postal code and
' neighbourhood) together with the city and street codes, and keeps names and codes in step.
' Setting a city or street code fills the names through the FunEnd lookups. A one-line text
' written to Endereco is parsed into street, number, complement and neighbourhood. PegaEndereco
' opens the CapturaEndereco form with this object, copies the result back and records whether
' anything changed. EnderecoFormatado builds the two display lines from the fields, and SetLabels
' writes them into the controls registered by InicializaLblUserControl or passed in.
Imports NorteNix.Util.Forms
Imports NorteNix.Util.WebServices
Imports NorteNix.Util.Enderecos.ED

Namespace Util.Enderecos
Public Class ManutEndereco

    Private moEnd1 As Object = Nothing
    Private moEnd2 As Object = Nothing

    ''' <summary>
    ''' When True, BuscaCodigos still looks codes up by name for an address that fails
    ''' ValidaEndereco, provided city and street names are filled.
    ''' </summary>
    Private mVarSemCodigos As Boolean = False
    ''' <summary>
    ''' GetEnderecoPais and GetEnderecoUF replace Padrao with a specific option only for the
    ''' duration of one capture.
    ''' </summary>
    Private mVarFocoInicial As OpcoesDeFocoInicial = OpcoesDeFocoInicial.Padrao
    Private mvarPais As String
    Private mvarCodPais As Integer
    Private mvarUF As String
    Private mvarMunicipio As String
    Private mvarCodMunicipio As Integer
    Private mvarLogradouro As String
    Private mvarCodLogradouro As Integer
    Private mvarTipoLogradouro As String
    Private mvarNumero As Integer
    Private mvarComplemento As String
    Private mvarCEP As String
    ''' <summary>
    ''' Cleared by the constructor, InicializaEndereco and at the start of each PegaEndereco; set
    ''' only by PegaEndereco when city, state, city code, street, number, complement or postal code
    ''' differ. Country and neighbourhood changes do not set it.
    ''' </summary>
    Private mvarEnderecoAlterado As Boolean
    Private mvarBairro As String
    Private mvarEnderecoResidencial As Boolean = False
    Private mvarLogradouroObrigatorio As Boolean
    Private mvarCapturaPais As Boolean
    Private mvarMostrarSomenteComBairro As Boolean
    Private mbOptEstadualDefault As Boolean = False
    ''' <summary>
    ''' Postal street code, copied from LogradouroED.CodigoLogradouroCorreio every time a street is
    ''' loaded or captured.
    ''' </summary>
    Private mvarCodLogrTeltalix As Integer
    Private m_bPodeIncluirLograd As Boolean = True

    '--------------------------------LIMPA-------------------------------------------

    Public Sub New()
        ' A new object therefore starts as country BRASIL, state RS, with empty names and zero
        ' codes.
        LimpaInformacoes()
    End Sub

    '--------------------------------CODIGOS-------------------------------------------

    Public Property EnderecoSemCodigos() As Boolean
        Get
            EnderecoSemCodigos = mVarSemCodigos
        End Get
        Set(ByVal Value As Boolean)
            mVarSemCodigos = Value
        End Set
    End Property

    Public Property FocoInicial() As OpcoesDeFocoInicial
        Get
            FocoInicial = mVarFocoInicial
        End Get
        Set(ByVal Value As OpcoesDeFocoInicial)
            mVarFocoInicial = Value
        End Set
    End Property

    '--------------------------------PAIS-------------------------------------------

    Public Property CodPais() As Integer
        Get
            CodPais = mvarCodPais
        End Get
        Set(ByVal Value As Integer)
            mvarCodPais = Value
            ' A zero code only stores the code; a nonzero code also overwrites the country name
            ' with the DescrPais result.
            If mvarCodPais <> 0 Then
                Pais = DescrPais(mvarCodPais)
            End If
        End Set
    End Property

    Public Property Pais() As String
        Get
            ' Only the getter defaults to BRASIL; ValidaEndereco reads the raw field, so an empty
            ' country fails validation.
            Pais = IIf(mvarPais = "", "BRASIL", mvarPais)
        End Get
        Set(ByVal Value As String)
            mvarPais = Trim(Value)
        End Set
    End Property

    Public Property UF() As String
        Get
            ' Outside Brazil the state always reads as empty; inside Brazil an empty state reads
            ' as RS.
            If Pais = "BRASIL" Then
                UF = IIf(mvarUF = "", "RS", mvarUF)
            Else
                UF = ""
            End If
        End Get
        Set(ByVal Value As String)
            mvarUF = Value
        End Set
    End Property

    Public Property CodMunicipio() As Integer
        Get
            CodMunicipio = mvarCodMunicipio
        End Get
        Set(ByVal Value As Integer)
            mvarCodMunicipio = Value
            ' The municipality name is overwritten unconditionally, but the state only when the
            ' lookup returns one. Street fields are left untouched, so set this before
            ' CodLogradouro.
            If mvarCodMunicipio <> 0 Then
                Dim oMun As MunicipioED = FunEnd.ConsultaMunicipioCEP(mvarCodMunicipio)
                If oMun.UF <> "" Then
                    mvarUF = oMun.UF
                End If
                mvarMunicipio = oMun.NomeMunicipio
            End If
        End Set
    End Property

    Public Property Municipio() As String
        Get
            Municipio = Trim(mvarMunicipio)
        End Get
        Set(ByVal Value As String)
            mvarMunicipio = Trim(Value)
        End Set
    End Property

    Public Property TipoLogradouro() As String
        Get
            TipoLogradouro = Trim(mvarTipoLogradouro)
        End Get
        Set(ByVal Value As String)
            mvarTipoLogradouro = Trim(Value)
        End Set
    End Property

    Public Property Bairro() As String
        Get
            Bairro = mvarBairro
        End Get
        Set(ByVal Value As String)
            mvarBairro = Value
        End Set
    End Property

    '--------------------------------LOGRADOURO-------------------------------------------

    Public Property CodLogradouro() As Integer
        Get
            CodLogradouro = mvarCodLogradouro
        End Get
        Set(ByVal Value As Integer)
            mvarCodLogradouro = Value
            ' The street lookup needs both codes nonzero and keeps the current names when it
            ' returns Nothing. The postal code is not refreshed here, unlike in
            ' InicializaEndereco.
            If mvarCodMunicipio <> 0 And mvarCodLogradouro <> 0 Then
                Dim oLogr As LogradouroED = FunEnd.ConsultaLogradouro(mvarCodMunicipio, mvarCodLogradouro, True)
                If Not oLogr Is Nothing Then
                    mvarLogradouro = oLogr.NomeLogradouro
                    mvarTipoLogradouro = oLogr.TipoLogradouro
                    mvarCodLogrTeltalix = oLogr.CodigoLogradouroCorreio
                    mvarBairro = oLogr.Bairro
                End If
            End If
        End Set
    End Property

    Public Function EnderecoOk() As Boolean
        EnderecoOk = ValidaEndereco()
    End Function

    Public ReadOnly Property EnderecoAlterado() As Boolean
        Get
            EnderecoAlterado = mvarEnderecoAlterado
        End Get
    End Property

    Public Property Logradouro() As String
        Get
            Logradouro = Trim(mvarLogradouro)
        End Get
        Set(ByVal Value As String)
            mvarLogradouro = Trim(Value)
        End Set
    End Property

    '--------------------------------NRO-------------------------------------------

    Public Property Nro() As Integer
        Get
            Nro = mvarNumero
        End Get
        Set(ByVal Value As Integer)
            mvarNumero = Value
        End Set
    End Property

    Public Property Compl() As String
        Get
            Compl = mvarComplemento
        End Get
        Set(ByVal Value As String)
            ' Only the setter trims; values written by PegaEndereco are stored as the form
            ' returned them.
            mvarComplemento = Trim(Value)
        End Set
    End Property

    '--------------------------------CEP-------------------------------------------

    Public Property CEP() As String
        Get
            CEP = Trim(mvarCEP)
        End Get
        Set(ByVal Value As String)
            ' A hyphenated code is rebuilt from its first five characters and strRight(Value, 3);
            ' any other value is just trimmed.
            mvarCEP = IIf(InStr(Value, "-") <> 0, Left(Value, 5) & strRight(Value, 3), Trim(Value))
            ' Codes of one to seven characters are padded with trailing zeros through a numeric
            ' conversion, e.g. "9001" gives 9001 * 10^4 = "90010000". An empty value stays empty,
            ' and a non-numeric short value fails the conversion.
            If Len(mvarCEP) < 8 And Len(mvarCEP) >= 1 Then mvarCEP = Format(mvarCEP * (10 ^ (8 - Len(mvarCEP))), "00000000")
        End Set
    End Property

    Public Function MaskCEP() As String
        Return FormataCep(mvarCEP)
    End Function

    '--------------------------------RESTO-------------------------------------------

    Public Property Endereco() As String
        Get
            Endereco = EnderecoFormatado.Linha1
        End Get
        Set(ByVal Value As String)
            Dim nPos As Int16

            ' The steps run in order: the leading street type is moved into mvarTipoLogradouro
            ' (ByRef), "km" spellings become ", " so a kilometre acts as the number, then the
            ' neighbourhood is cut off, then street, number and complement. For example, "ESTR X
            ' KM 12" gives type ESTR, street "X" and number 12.
            Value = TiraTipoLograd(Value, mvarTipoLogradouro)
            Value = Replace(Value, " km ", " KM ")
            Value = Replace(Value, " Km ", " KM ")
            Value = Replace(Value, " KM ", ", ")

            ' Cleared first, so an input without a hyphen leaves the neighbourhood empty.
            mvarBairro = ""

            'Busca Bairro
            nPos = InStr(Value, "-")
            If nPos > 0 Then
                ' The hyphen counts as the neighbourhood separator only when it comes after any
                ' comma and slash (a missing one gives InStr 0, which passes). For example, "DAS
                ' FLORES, 120/AP 3 - CENTRO" gives neighbourhood "CENTRO" and keeps "DAS FLORES,
                ' 120/AP 3".
                If InStr(Value, ",") < nPos And InStr(Value, "/") < nPos Then
                    mvarBairro = Trim(Mid(Value, (nPos + 1)))
                    Value = Trim(Left(Value, (nPos - 1)))
                End If
            End If

            ' A comma is the preferred separator, and a slash is used only without one. sComp
            ' keeps the separator as its first character, which is why the later Mid calls start
            ' at 2.
            nPos = InStr(Value, ",")
            If nPos = 0 Then nPos = InStr(Value, "/")
            If nPos > 0 Then
                Dim sComp As String = Mid(Value, nPos, Len(Value))
                mvarLogradouro = Trim(Mid(Value, 1, (nPos - 1)))
                nPos = InStr(sComp, "/")
                ' Here either no slash follows the separator or the slash is the separator itself.
                ' For example, "X, 12" gives number 12, while "X/FUNDOS" gives number 0 and
                ' complement "FUNDOS".
                If nPos <= 1 Then
                    If InStr(Value, ",") > 0 And IsNumeric(Mid(sComp, 2, Len(sComp))) Then
                        mvarNumero = Val(Mid(sComp, 2, Len(sComp)))
                        mvarComplemento = ""
                    Else
                        mvarNumero = 0
                        mvarComplemento = Trim(Mid(sComp, 2, Len(sComp)))
                    End If
                Else
                    ' Tracing ", 120/AP 3": the slash is at 6, Val(" 120/") = 120 because Val
                    ' stops at the first non-digit, and the complement is "AP 3".
                    mvarNumero = Val(Mid(sComp, 2, (nPos - 1)))
                    mvarComplemento = Trim(Mid(sComp, (nPos + 1), Len(sComp)))
                End If
            Else
                ' Without a separator the whole text is the street, and the number and complement
                ' are cleared.
                mvarLogradouro = Trim(Value)
                mvarNumero = 0
                mvarComplemento = ""
            End If
        End Set
    End Property

    Public ReadOnly Property EnderecoFormatado() As EnderecoFormatado
        Get
            ' The country is passed only when country capture is on, from the last PegaEndereco or
            ' EnderecoComPais; otherwise Nothing is passed.
            EnderecoFormatado = MontaEndereco(mvarMunicipio, mvarLogradouro, mvarNumero, mvarComplemento, mvarCEP, mvarUF, mvarTipoLogradouro, mvarBairro, IIf(mvarCapturaPais = True, mvarPais, Nothing))
        End Get
    End Property

    '--------------------------------VALIDACOES-------------------------------------------

    Public Property PodeIncluirLograd() As Boolean
        Get
            Return m_bPodeIncluirLograd
        End Get
        Set(ByVal Value As Boolean)
            m_bPodeIncluirLograd = Value
        End Set
    End Property

    Public Property MostrarSomenteComBairo() As Boolean
        Get
            MostrarSomenteComBairo = mvarMostrarSomenteComBairro
        End Get
        Set(ByVal Value As Boolean)
            mvarMostrarSomenteComBairro = Value
        End Set
    End Property

    Public Property LogradouroObrigatorio() As Boolean
        Get
            LogradouroObrigatorio = mvarLogradouroObrigatorio
        End Get
        Set(ByVal Value As Boolean)
            mvarLogradouroObrigatorio = Value
        End Set
    End Property

    Friend Property OptEstadualDefault() As Boolean
        Get
            OptEstadualDefault = mbOptEstadualDefault
        End Get
        Set(ByVal Value As Boolean)
            mbOptEstadualDefault = Value
        End Set
    End Property

    '--------------------------------FRIENDS-------------------------------------------

    Friend Property EnderecoResidencial() As Boolean
        Get
            EnderecoResidencial = mvarEnderecoResidencial
        End Get
        Set(ByVal Value As Boolean)
            mvarEnderecoResidencial = Value
        End Set
    End Property

    Friend Property CodLogradouroTeltalix() As Integer
        Get
            Return mvarCodLogrTeltalix
        End Get
        Set(ByVal Value As Integer)
            mvarCodLogrTeltalix = Value
        End Set
    End Property

    Friend Property EnderecoComPais() As Boolean
        Get
            EnderecoComPais = mvarCapturaPais
        End Get
        Set(ByVal Value As Boolean)
            mvarCapturaPais = Value
        End Set
    End Property

    '--------------------------------MÉTODOS-------------------------------------------

    Friend Sub InicializaLblUserControl(ByRef oEnd1 As Object, ByRef oEnd2 As Object)
        moEnd1 = oEnd1
        moEnd2 = oEnd2
    End Sub

    ''' <summary>
    ''' Zero is accepted for addresses without a number; only negatives are rejected.
    ''' </summary>
    Public Function NumeroValido(ByVal pNumero As Integer) As Boolean
        If pNumero >= 0 Then
            NumeroValido = True
        Else
            NumeroValido = False
        End If
    End Function

    ''' <summary>
    ''' Uses the raw state field. Non-numeric input is rejected; for RS the numeric value must be at
    ''' least 90000, e.g. "90010000" passes, and any other state needs a value above zero.
    ''' </summary>
    Public Function CepValido(ByVal pCEP As String) As Boolean
        Dim bRet As Boolean = False
        If IsNumeric(pCEP) = False Then Return bRet
        If mvarUF = "RS" And Val(pCEP) >= 90000 Then
            bRet = True
        ElseIf mvarUF <> "RS" And Val(pCEP) > 0 Then
            bRet = True
        End If
        Return bRet
    End Function

    ''' <summary>
    ''' For BRASIL (trimmed, case-insensitive) a positive number or a complement is required, plus a
    ''' valid postal code, street, city and state. Another non-empty country needs only street and
    ''' city, and an empty country is always invalid.
    ''' </summary>
    Private Function ValidaEndereco() As Boolean
        Dim bRet As Boolean = False

        If UCase(Trim(mvarPais)) = "BRASIL" Then

            ' Exit Function returns the function's default, False.
            If mvarNumero <= 0 And mvarComplemento = "" Then Exit Function
            If CepValido(mvarCEP) AndAlso mvarLogradouro <> "" And mvarMunicipio <> "" And mvarUF <> "" Then bRet = True

        ElseIf Trim(mvarPais) <> "" Then

            If mvarLogradouro <> "" And mvarMunicipio <> "" Then bRet = True

        End If

        Return bRet
    End Function

    Public Sub GetEnderecoPais()
        ' The caller's focus setting is saved and restored, so the Pais focus applies only to this
        ' capture.
        Dim sFocoInicial As OpcoesDeFocoInicial = mVarFocoInicial
        If mVarFocoInicial = OpcoesDeFocoInicial.Padrao Then mVarFocoInicial = OpcoesDeFocoInicial.Pais
        PegaEndereco(True, True, True)
        mVarFocoInicial = sFocoInicial
    End Sub

    Public Sub GetEnderecoUF()
        Dim sFocoInicial As OpcoesDeFocoInicial = mVarFocoInicial
        If mVarFocoInicial = OpcoesDeFocoInicial.Padrao Then mVarFocoInicial = OpcoesDeFocoInicial.Municipio
        PegaEndereco(True, True, False)
        mVarFocoInicial = sFocoInicial
    End Sub

    Public Sub GetEnderecoSemMunicipio()
        PegaEndereco(False, False, False)
    End Sub

    Public Sub GetEndereco()
        PegaEndereco(False, True, False)
    End Sub

    ''' <summary>
    ''' Passes Me to the form, which returns the captured address. A Nothing result leaves every
    ''' field unchanged, though the change flag and country mode have already been reset. Each part
    ''' is compared before copying so that only real differences set mvarEnderecoAlterado.
    ''' </summary>
    Private Sub PegaEndereco(Optional ByRef bComUF As Boolean = False, Optional ByRef bComMunic As Boolean = True, Optional ByRef bComPais As Boolean = False)
        'Selecao do Municipio e do Logradouro

        Try
            Dim oForm As New CapturaEndereco
            Dim oEndTela As ED.EnderecoED

            mvarEnderecoAlterado = False
            mvarCapturaPais = bComPais

            oEndTela = oForm.CarregaForm(Me, bComUF, bComMunic)

            If Not oEndTela Is Nothing Then

                If mvarPais <> oEndTela.Pais.NomePais Then mvarPais = oEndTela.Pais.NomePais
                If mvarCodPais <> oEndTela.Pais.CodigoPais Then mvarCodPais = oEndTela.Pais.CodigoPais

                'Municipio
                If mvarMunicipio <> oEndTela.Logradouro.Municipio.NomeMunicipio Then
                    mvarMunicipio = oEndTela.Logradouro.Municipio.NomeMunicipio
                    mvarEnderecoAlterado = True
                End If

                'UF
                If mvarPais.ToUpper = "BRASIL" Then
                    If mvarUF <> oEndTela.Logradouro.Municipio.UF Then
                        mvarUF = oEndTela.Logradouro.Municipio.UF
                        mvarEnderecoAlterado = True
                    End If
                Else
                    mvarUF = ""
                End If

                'Codigo do municipio
                If mvarCodMunicipio <> oEndTela.Logradouro.Municipio.CodigoMunicipio Then
                    mvarCodMunicipio = oEndTela.Logradouro.Municipio.CodigoMunicipio
                    mvarEnderecoAlterado = True
                End If

                ' A new street name or code also replaces the street type and postal street code,
                ' so these four always come from the same street record.
                If mvarLogradouro <> oEndTela.Logradouro.NomeLogradouro Or mvarCodLogradouro <> oEndTela.Logradouro.CodigoLogradouro Then
                    mvarLogradouro = oEndTela.Logradouro.NomeLogradouro
                    mvarCodLogradouro = oEndTela.Logradouro.CodigoLogradouro
                    mvarTipoLogradouro = oEndTela.Logradouro.TipoLogradouro
                    mvarCodLogrTeltalix = oEndTela.Logradouro.CodigoLogradouroCorreio
                    mvarEnderecoAlterado = True
                End If

                ' The postal code is compared through Val, so leading zeros or spaces alone
                ' ("01310100" versus "1310100") are not a change. Number, complement and postal
                ' code are copied together when any of them differs.
                If mvarNumero <> oEndTela.Nro Or mvarComplemento <> oEndTela.Complemento _
                    Or Val(mvarCEP) <> Val(oEndTela.Logradouro.CEP) Then
                    mvarNumero = oEndTela.Nro
                    mvarComplemento = oEndTela.Complemento
                    mvarCEP = oEndTela.Logradouro.CEP
                    mvarEnderecoAlterado = True
                End If

                If mvarBairro <> oEndTela.Logradouro.Bairro Then
                    mvarBairro = oEndTela.Logradouro.Bairro
                End If

            End If

        Catch oExc As Exception
            ' Rethrown with the same message and the original as the inner exception.
            Throw New Exception(oExc.Message, oExc)
        End Try


    End Sub

    ''' <summary>
    ''' With a city code, the looked-up state overwrites pUF, so the pUF argument matters only
    ''' without a city code. An empty city name skips the street lookup, and a found street supplies
    ''' the postal code in place of pCEP. The hyphen handling matches the CEP setter but without
    ''' zero padding. The change flag is cleared and the labels are refreshed.
    ''' </summary>
    Public Sub InicializaEndereco(ByVal pCodMunicipio As Integer, ByVal pCodLogradouro As Integer, ByVal pNumero As Integer, ByVal pComplemento As String, ByVal pCEP As String, Optional ByVal pUF As String = "", Optional ByVal pEnderecoResidencial As Boolean = False)
        Dim oLogr As LogradouroED
        Dim oMun As MunicipioED
        Dim bOk As Boolean = True

        If pCodMunicipio > 0 Then
            mvarCodMunicipio = pCodMunicipio
            oMun = FunEnd.ConsultaMunicipioCEP(mvarCodMunicipio)
            mvarMunicipio = oMun.NomeMunicipio
            mvarUF = oMun.UF
            pUF = mvarUF
            If mvarMunicipio = "" Then bOk = False
        End If

        If pCodMunicipio > 0 And pCodLogradouro > 0 Then
            mvarCodLogradouro = pCodLogradouro
            If bOk = True Then
                oLogr = FunEnd.ConsultaLogradouro(mvarCodMunicipio, mvarCodLogradouro, True)
                If Not oLogr Is Nothing Then
                    mvarLogradouro = oLogr.NomeLogradouro
                    mvarTipoLogradouro = oLogr.TipoLogradouro
                    mvarCodLogrTeltalix = oLogr.CodigoLogradouroCorreio
                    mvarBairro = oLogr.Bairro
                    pCEP = oLogr.CEP
                End If
                If mvarLogradouro = "" Then bOk = False
            End If
        End If

        mvarNumero = pNumero
        mvarComplemento = Trim(pComplemento)
        mvarCEP = IIf(InStr(pCEP, "-") <> 0, Left(pCEP, 5) & strRight(pCEP, 3), Trim(pCEP))
        ' An empty state, including one a city lookup left empty, falls back to RS.
        mvarUF = IIf(Trim(pUF) = "", "RS", pUF)
        mvarEnderecoAlterado = False

        SetLabels()

    End Sub

    ''' <summary>
    ''' Explicit label objects take precedence over the registered controls. Caption is tried first
    ''' and Text only if Caption raised, and once On Error Resume Next is active, later errors in
    ''' this procedure are skipped too.
    ''' </summary>
    Public Sub SetLabels(Optional ByRef lblEndereco As Object = Nothing, Optional ByRef lblCEPMunic As Object = Nothing)
        Dim oEnd As EnderecoFormatado = EnderecoFormatado

        If (lblEndereco Is Nothing) Then
            If Not moEnd1 Is Nothing Then
                On Error Resume Next
                moEnd1.Text = oEnd.Linha1()
            End If
        Else
            On Error Resume Next
            lblEndereco.Caption = oEnd.Linha1()
            If Err.Number <> 0 Then lblEndereco.Text = oEnd.Linha1()
        End If

        If (lblCEPMunic Is Nothing) Then
            If Not moEnd2 Is Nothing Then
                On Error Resume Next
                moEnd2.Text = oEnd.Linha2()
            End If
        Else
            On Error Resume Next
            lblCEPMunic.Caption = oEnd.Linha2()
            If Err.Number <> 0 Then lblCEPMunic.Text = oEnd.Linha2()
        End If
    End Sub

    ''' <summary>
    ''' There are three paths. A valid address gets its codes by name. An address with only a postal
    ''' code (no city name or code) is filled from PesqEnderecoPorCep, or has its location fields
    ''' cleared when nothing is found. With EnderecoSemCodigos, city and street names are enough for
    ''' a name lookup. Otherwise both codes become zero.
    ''' </summary>
    Public Sub BuscaCodigos()
        If ValidaEndereco() = True Then
            mvarCodMunicipio = PesqCodMunic(mvarMunicipio, mvarUF)
            mvarCodLogradouro = PesqCodLograd(mvarLogradouro, mvarCodMunicipio)
        ElseIf Val(mvarCEP) > 0 And Trim(mvarMunicipio) = "" And mvarCodMunicipio = 0 Then
            ' CInt converts the stored string, and an eight-digit code fits in an Int32.
            Dim oLogr As LogradouroED = PesqEnderecoPorCep(CInt(mvarCEP))
            If oLogr Is Nothing Then
                mvarCodMunicipio = 0
                mvarMunicipio = ""
                mvarUF = ""
                mvarLogradouro = ""
                mvarTipoLogradouro = ""
                mvarBairro = ""
                mvarCodLogrTeltalix = 0
            Else
                mvarCodMunicipio = oLogr.Municipio.CodigoMunicipio
                mvarMunicipio = oLogr.Municipio.NomeMunicipio
                mvarUF = oLogr.Municipio.UF
                mvarCodLogradouro = oLogr.CodigoLogradouro
                mvarLogradouro = oLogr.NomeLogradouro
                mvarTipoLogradouro = oLogr.TipoLogradouro
                mvarBairro = oLogr.Bairro
                mvarCodLogrTeltalix = oLogr.CodigoLogradouroCorreio
            End If
        ElseIf mVarSemCodigos = True And Trim(mvarMunicipio) <> "" And Trim(mvarLogradouro) <> "" Then
            mvarCodMunicipio = PesqCodMunic(mvarMunicipio, mvarUF)
            mvarCodLogradouro = PesqCodLograd(mvarLogradouro, mvarCodMunicipio)
        Else
            mvarCodMunicipio = 0
            mvarCodLogradouro = 0
        End If
    End Sub

    ''' <summary>
    ''' Matches the trimmed, upper-cased word against a fixed list of abbreviations; any other word,
    ''' including an empty one, returns False.
    ''' </summary>
    Private Function EhTipoLograd(ByVal pTipoLograd As String) As Boolean
        Dim bOK As Boolean

        pTipoLograd = UCase(Trim(pTipoLograd))

        Select Case pTipoLograd
            Case "AC", "AL", "AV", "BALN", "BC", "CAM", "COLON", "AS", "CJ", "DESC", "DISTR", "BV", "ESC", "ESTR", "GL", "CN", "ILHA", "JD", "LAD", "LG", "LINHA", "LOT", "OUTROS", "PRQ", "PASS", "PSG", "PICADA", "POVD", "PCA", "QD", "PSO", "RES", "ROD", "ROT", "RUA", "ST", "SQ", "TV", "TVSAO", "TREVO", "UV", "VIA", "VDT", "VA", "VIELA", "VL", "ZN"
                bOK = True
            Case Else
                bOK = False
        End Select

        Return bOK
    End Function

    ''' <summary>
    ''' Resets only the address data and change flag; options such as EnderecoSemCodigos, focus,
    ''' country capture and the postal street code keep their values.
    ''' </summary>
    Friend Sub LimpaInformacoes()
        mvarCodPais = 0
        mvarPais = "BRASIL"
        mvarUF = "RS"
        mvarMunicipio = ""
        mvarCodMunicipio = 0
        mvarLogradouro = ""
        mvarCodLogradouro = 0
        mvarTipoLogradouro = ""
        mvarNumero = 0
        mvarComplemento = ""
        mvarCEP = ""
        mvarBairro = ""
        mvarEnderecoAlterado = False
    End Sub

    ''' <summary>
    ''' Only the first space-delimited word is tested. sTipoLograd is cleared first, so the caller's
    ''' field ends empty when no type is found. For example, "AV BRASIL 100" yields type "AV" and
    ''' returns "BRASIL 100", and text without a space is returned unchanged.
    ''' </summary>
    Friend Function TiraTipoLograd(ByVal sEndereco As String, ByRef sTipoLograd As String) As String
        Dim nPos As Int16
        Dim sTipo As String

        sTipoLograd = ""

        nPos = InStr(sEndereco, " ")
        If nPos > 0 Then
            sTipo = Left(sEndereco, (nPos - 1))
            If EhTipoLograd(sTipo) Then
                sTipoLograd = sTipo
                sEndereco = Mid(sEndereco, (nPos + 1))
            End If
        End If

        TiraTipoLograd = sEndereco

    End Function

    ''' <summary>
    ''' End1 and End2 rebuild the formatted address on each call, so they always reflect the current
    ''' fields.
    ''' </summary>
    Public Function End1() As String
        End1 = EnderecoFormatado.Linha1
    End Function

    Public Function End2() As String
        End2 = EnderecoFormatado.Linha2
    End Function

    ''' <summary>
    ''' Padrao is 0, the default of mVarFocoInicial, and is the only value the GetEnderecoPais and
    ''' GetEnderecoUF wrappers override.
    ''' </summary>
    Public Enum OpcoesDeFocoInicial As Integer
        Padrao
        Municipio
        Logradouro
        Pais
    End Enum

End Class
End Namespace
