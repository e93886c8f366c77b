' Wraps an inner text box (txtObservacao) with a help button and a remaining-characters label to
' make a free-text observation field. Most properties forward to the inner box, while the caption
' and left offset are cached here so the label can be hidden and later restored. Changes in the
' inner box refresh the counter and are relayed as this control's TextChanged, except while the
' Text setter is writing, since the setter raises the event itself. An optional permission object,
' given through SetaPermissao, forces the field read-only when not authorized and feeds
' InfoPermissao.
Imports NorteNix.Util

Namespace Controls.Gerais
Public Class prTextObs
    Inherits prBaseControl
    Implements IprControleComPermissao

    Public Event TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)
    Public Event HelpClick(ByVal Sender As Object, ByVal e As System.EventArgs)
    Public Event KeyPress(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    Private msLabelText As String
    Private mbSemLabel As Boolean = False
    Private mfLeftControl As Integer
    Private mbContadorVisivel As Boolean = True
    ''' <summary>
    ''' When False, txtObservacao_TextChanged does not relay the event, so a programmatic Text
    ''' assignment raises TextChanged only once.
    ''' </summary>
    Private bCausaChange As Boolean = True

    ''' <summary>
    ''' Stays Nothing until SetaPermissao is called; while it is Nothing, ReadOnly simply passes
    ''' through to the inner box.
    ''' </summary>
    Private moPermissoes As NorteNix.Servidor.Permissoes.Permissao = Nothing

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Sets up the inner box for single-line entry: Enter is not taken as a newline, and only
        ' accented letters, digits and the listed punctuation are accepted, in either case.
        txtObservacao.AcceptsReturn = False
        txtObservacao.Tipo = TipoDigitacao.AlfabeticoAcentuadoNumeros
        txtObservacao.CaracteresAceitos = "./&-',ºª§:;() "
        txtObservacao.TabelaCaracteres = prBaseText.UsoTabelaCaracteres.UsarAceitos
        txtObservacao.SomenteMaiusculas = False
        ' Captures the designer-set offset and caption so that SemLabel can restore them after
        ' hiding the label.
        mfLeftControl = txtObservacao.LeftControl
        msLabelText = txtObservacao.LabelText
        RefreshContador()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Overrides Property Text() As String
        Get
            Text = txtObservacao.Text
        End Get
        Set(ByVal Value As String)
            ' Input is trimmed before the comparison, so assigning "abc " while the box holds
            ' "abc" raises no event.
            Value = Trim(Value)
            If Value <> txtObservacao.Text Then
                ' Blocks the relay from the inner box's own TextChanged, so listeners see only the
                ' single event raised below.
                bCausaChange = False
                txtObservacao.Text = Value
                bCausaChange = True
                RaiseEvent TextChanged(Me, New System.EventArgs)
            End If
        End Set
    End Property
    Public Property LabelText() As String
        Get
            LabelText = msLabelText
        End Get
        Set(ByVal Value As String)
            ' The caption is kept even while SemLabel is True and is applied when the label is
            ' shown again.
            msLabelText = Value
            If Not mbSemLabel Then
                txtObservacao.LabelText = msLabelText
            End If
        End Set
    End Property
    Public Property SemLabel() As Boolean
        Get
            SemLabel = mbSemLabel
        End Get
        Set(ByVal Value As Boolean)
            mbSemLabel = Value
            ' Hiding the label moves the input to offset 0; showing it restores the cached caption
            ' and offset.
            If mbSemLabel Then
                txtObservacao.LabelText = ""
                txtObservacao.LeftControl = 0
            Else
                txtObservacao.LabelText = msLabelText
                txtObservacao.LeftControl = mfLeftControl
            End If
            ' Resizes the inner box to leave room for the help button plus a 6-pixel gap.
            txtObservacao.Width = Me.Width - Me.cmdHelp.Width - 6
        End Set
    End Property
    Public Property MaxLength() As Integer
        Get
            MaxLength = txtObservacao.MaxLength
        End Get
        Set(ByVal Value As Integer)
            txtObservacao.MaxLength = Value
            RefreshContador()
        End Set
    End Property
    Public Property LeftControl() As Integer
        Get
            LeftControl = mfLeftControl
        End Get
        Set(ByVal Value As Integer)
            ' Offsets within 20 pixels of the inner box's width are ignored; with a 300-pixel box,
            ' only values below 280 are stored. With SemLabel on, the value is cached but the box
            ' keeps offset 0.
            If Value < (txtObservacao.Width - 20) Then
                mfLeftControl = Value
                If Not mbSemLabel Then
                    Dim liDif As Integer = txtObservacao.LeftControl - Value
                    txtObservacao.LeftControl = Value
                End If
            End If
            txtObservacao.Width = Me.Width - Me.cmdHelp.Width - 6
        End Set
    End Property
    Public Property [ReadOnly]() As Boolean
        Get
            ' With an unauthorized permission, the getter itself forces the inner box read-only
            ' before reporting, so it returns True in that case.
            If moPermissoes Is Nothing Then
                [ReadOnly] = txtObservacao.ReadOnly
            Else
                If moPermissoes.Autorizado = False Then
                    txtObservacao.ReadOnly = True
                End If
                [ReadOnly] = txtObservacao.ReadOnly
            End If
        End Get
        Set(ByVal Value As Boolean)
            ' An unauthorized permission overrides the requested value, so assigning False still
            ' leaves the field read-only.
            If moPermissoes IsNot Nothing AndAlso Not moPermissoes.Autorizado Then
                Value = True
            End If
            txtObservacao.ReadOnly = Value
        End Set
    End Property
    Public Property ContadorVisivel() As Boolean
        Get
            ContadorVisivel = mbContadorVisivel
        End Get
        Set(ByVal Value As Boolean)
            mbContadorVisivel = Value
            If mbContadorVisivel Then
                Me.lblContador.Visible = True
                ' The box shrinks by the counter's height plus 2 pixels so the label fits below
                ' it; hiding the counter gives the box the full height.
                txtObservacao.Height = Me.Height - lblContador.Height - 2
            Else
                Me.lblContador.Visible = False
                txtObservacao.Height = Me.Height
            End If
            RefreshContador()
        End Set
    End Property
    Public Property Insert() As Boolean
        Get
            ' True means insert mode; False selects overwrite mode.
            Insert = (txtObservacao.InsertKeyMode = Windows.Forms.InsertKeyMode.Insert)
        End Get
        Set(ByVal Value As Boolean)
            If Value Then
                txtObservacao.InsertKeyMode = Windows.Forms.InsertKeyMode.Insert
            Else
                txtObservacao.InsertKeyMode = Windows.Forms.InsertKeyMode.Overwrite
            End If
        End Set
    End Property
    Public Property AcceptsReturn() As Boolean
        Get
            AcceptsReturn = txtObservacao.AcceptsReturn
        End Get
        Set(ByVal Value As Boolean)
            txtObservacao.AcceptsReturn = Value
        End Set
    End Property


    Private Sub cmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdHelp.Click
        Try
            ' The modal message box appears before HelpClick is raised, so handlers run only after
            ' the user closes it. Errors from either step go to FunGen.TrataErro.
            DescricaoToolTip()
            RaiseEvent HelpClick(Me, eventArgs)
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub txtObservacao_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtObservacao.TextChanged
        Try
            ' The counter refreshes on every change, including writes made by the Text setter
            ' while the relay is blocked.
            RefreshContador()
            If bCausaChange Then
                RaiseEvent TextChanged(Me, eventArgs)
            End If
        Catch excep As Exception
            FunGen.TrataErro(excep)
        End Try
    End Sub

    Private Sub RefreshContador()
        ' A MaxLength of 0 is shown as unlimited. With MaxLength 200 and 150 characters typed, the
        ' label reads "Restam 50 caracteres"; 1 or fewer remaining uses the singular wording.
        If txtObservacao.MaxLength = 0 Then
            Me.lblContador.Text = "Não há limite de caracteres"
        Else
            Dim iRestantes As Integer = txtObservacao.MaxLength - Len(txtObservacao.Text)
            If iRestantes > 1 Then
                Me.lblContador.Text = "Restam " & iRestantes & " caracteres"
            Else
                Me.lblContador.Text = "Resta " & iRestantes & " caracter"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a multi-line description of the accepted characters, adds the allowed and remaining
    ''' counts when a limit is set, and shows it in a modal information box.
    ''' </summary>
    Private Sub DescricaoToolTip()
        Dim sMensagem As String
        sMensagem = "Caracteres maiúsculos: ABCDEFGHIJKLMNOPQRSTUVWXYZÀÁÂÃÄÅÈÉÊËÌÍÎÏÒÓÔÓÖÙÚÛÜÇÑÝ" & vbCrLf
        sMensagem = sMensagem & "Caracteres minúsculos: abcdefghijklmnopqrstuvwxyzàáâãäåèéêëìíîïòóôõöùúûüçñý" & vbCrLf
        sMensagem = sMensagem & "Caracteres Especiais: . / & - ' , º ª § : ; ( ) " & vbCrLf
        sMensagem = sMensagem & "Números: 0123456789" & vbCrLf
        sMensagem = sMensagem & "Espaço entre palavras/caracteres" & vbCrLf
        sMensagem = sMensagem & "Deve possuir pelo menos uma letra" & vbCrLf
        If txtObservacao.MaxLength > 0 Then
            sMensagem = sMensagem & "Número de caracteres permitidos: " & txtObservacao.MaxLength & vbCrLf
            sMensagem = sMensagem & "Número de caracteres restantes: " & txtObservacao.MaxLength - Len(txtObservacao.Text)
        End If

        MsgBox(sMensagem, MsgBoxStyle.Information, "Caracteres Aceitos")
    End Sub
#Region " Associação com Permissões "

    Public Sub SetaPermissao(ByVal permissoes As Servidor.Permissoes.Permissao) Implements IprControleComPermissao.SetaPermissao
        moPermissoes = permissoes
        ' An unauthorized permission switches the field to read-only at once; an authorized one
        ' leaves the current state unchanged.
        If Not moPermissoes.Autorizado() Then
            Me.ReadOnly = True
        End If
    End Sub

    Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
        If moPermissoes Is Nothing Then
            Return ""
        Else
            ' The caption is stripped of ": " and "&", so a label "&Observação: " yields "Campo
            ' Observação: " followed by the permission's text.
            Return "Campo " & LabelText.Replace(": ", "").Replace("&", "") & ": " & moPermissoes.ToString()
        End If
    End Function

#End Region

End Class
End Namespace
