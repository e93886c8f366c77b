' Provides a combo box of Brazilian state codes, preceded by an empty entry. It can drop the codes
' listed in RetirarUF and add extra codes through the UFsRENAINF and UsarEstrangeira flags. Each
' change to these properties rebuilds the list through InicializaLista, which keeps the current
' text. On leaving focus, any text that is not in the list is cleared.
Namespace Controls.Gerais
Public Class prUF
    Inherits prBaseCombo

    Private msRetirarUF As String = ""
    Private mbUFsRENAINF As Boolean = False
    Private mbEstrangeira As Boolean = False
    Private mbInserindo As Boolean = False
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        SomenteMaiusculas = True
        TipoTexto = TipoDigitacao.Alfabetico
        MaxLength = 2
        Text = ""
        InicializaLista()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Concatenates the items with no separator; the leading empty entry adds nothing, so the
    ''' result starts "ACAL" when nothing is removed.
    ''' </summary>
    Public Function ListaDeUF() As String
        Dim i As Integer
        Dim sLista As String = ""
        For i = 0 To Items.Count - 1
            sLista = sLista & Items(i)
        Next
        ListaDeUF = sLista
    End Function
    <System.ComponentModel.Description("Informe UFs que não devem aparecer na lista padrão, separadas por ;")> _
    Public Property RetirarUF() As String
        Get
            RetirarUF = msRetirarUF
        End Get
        Set(ByVal Value As String)
            ' The value is trimmed and upper-cased; a string without ";" is split into two-letter
            ' codes, so "sprj" becomes "SP;RJ".
            If msRetirarUF <> UCase(Trim(Value)) Then
                msRetirarUF = UCase(Trim(Value))
                If msRetirarUF <> "" AndAlso Not msRetirarUF.Contains(";") Then
                    Dim sRet As String = ""
                    For iPos As Integer = 0 To Len(msRetirarUF) - 1 Step 2
                        sRet = sRet & ";" & msRetirarUF.Substring(iPos, 2)
                    Next
                    msRetirarUF = sRet.Substring(1)
                End If
                InicializaLista()
            End If
        End Set
    End Property
    Public Property UFsRENAINF() As Boolean
        Get
            UFsRENAINF = mbUFsRENAINF
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mbUFsRENAINF Then
                mbUFsRENAINF = Value
                InicializaLista()
            End If
        End Set
    End Property
    Public Property UsarEstrangeira() As Boolean
        Get
            Return mbEstrangeira
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mbEstrangeira Then
                mbEstrangeira = Value
                InicializaLista()
            End If
        End Set
    End Property
    Private Sub AddUf(ByVal sUF As String)
        If sUF <> "" Then
            ' Wrapping both sides in ";" matches whole codes only, so "SP;RJ" removes SP and RJ
            ' and nothing else. The empty entry is always added.
            If Not (";" & msRetirarUF & ";").Contains(";" & sUF & ";") Then
                Items.Add(sUF)
            End If
        Else
            Items.Add(sUF)
        End If
    End Sub
    Private Sub InicializaLista()
        ' Guards against re-entry while the list is being rebuilt.
        If mbInserindo Then Exit Sub
        mbInserindo = True
        ' The current text is saved before clearing and written back afterwards, with mbExecChange
        ' set around the write as in OnComboLostFocus.
        Dim sValor As Object = Me.Text
        Me.Clear()
        AddUf("")
        AddUf("AC")
        AddUf("AL")
        AddUf("AM")
        AddUf("AP")
        AddUf("BA")
        AddUf("CE")
        AddUf("DF")
        ' DN and RD appear only with UFsRENAINF, and EX only with UsarEstrangeira; each still
        ' passes through the RetirarUF filter.
        If mbUFsRENAINF Then
            AddUf("DN")
        End If
        AddUf("ES")
        AddUf("GO")
        AddUf("MA")
        AddUf("MG")
        AddUf("MS")
        AddUf("MT")
        AddUf("PA")
        AddUf("PB")
        AddUf("PE")
        AddUf("PI")
        AddUf("PR")
        If mbUFsRENAINF Then
            AddUf("RD")
        End If
        AddUf("RJ")
        AddUf("RN")
        AddUf("RO")
        AddUf("RR")
        AddUf("RS")
        AddUf("SC")
        AddUf("SE")
        AddUf("SP")
        AddUf("TO")
        If mbEstrangeira Then
            AddUf("EX")
        End If
        mbExecChange = True
        Me.Text = sValor
        mbExecChange = False
        mbInserindo = False

    End Sub
    Private Function AchaUF(ByVal sTexto As String) As Integer
        Dim i As Integer
        ' Matching is trimmed, case-insensitive and exact, and the result is -1 when no item
        ' matches. The empty item matches empty text.
        sTexto = Trim(UCase(sTexto))
        Dim sCod As String
        For i = 0 To Items.Count - 1
            sCod = Items(i).ToString
            If sCod = sTexto Then
                AchaUF = i
                Exit Function
            End If
        Next
        AchaUF = -1
    End Function
    Protected Overrides Sub OnComboLostFocus(ByVal e As System.EventArgs)
        ' Text that matches no item is cleared, so a typed code missing from the list does not
        ' survive leaving the field.
        If AchaUF(Text) < 0 Then
            mbExecChange = True
            Text = ""
            mbExecChange = False
        End If
    End Sub
End Class
End Namespace
