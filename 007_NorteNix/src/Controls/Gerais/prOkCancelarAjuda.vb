' Lays out a row or column of OK, Cancel, Help and optional Print buttons, and raises events when
' they are clicked. Changes to orientation, width, read-only state or Print visibility all go
' through AtualizaBotoes, which places the buttons, chooses the Cancel caption and resizes the
' control to fit them. In read-only mode OK is hidden and Cancel, captioned with FecharText, moves
' into its slot. Permissions, one for the whole control and one per linked control keyed by name,
' can force read-only mode and decide whether Habilita may enable a control.
Imports NorteNix.Util
Imports NorteNix.Servidor.Permissoes

Namespace Controls.Gerais
<System.ComponentModel.DefaultEvent("OKClick")> _
Public Class prOkCancelarAjuda
    Inherits NorteNix.Controls.prBaseControl
    Implements NorteNix.Controls.IprReadOnly, NorteNix.Controls.IprControleComPermissao

    ''' <summary>
    ''' Vertical is 0 and Horizontal is 1, so Vertical is the default. Every other member is an
    ''' alias equal to Horizontal, so any of them lays the buttons out exactly as Horizontal does in
    ''' AtualizaBotoes.
    ''' </summary>
    Enum OpcoesDeOrientacaoDosBotoes
        [Vertical]
        [Horizontal]
        Right1 = Horizontal
        Direita = Horizontal
        ' Names 003_MIVOVIA's designers use for the same members.
        BotoesDaDireita = [Horizontal]
        CancelarOk = [Horizontal]
        DireitaEsquerda = [Horizontal]
        EspacamentoEsquerda = [Horizontal]
        Right = [Horizontal]
        ds = [Horizontal]
        ' Names 005_PRACDVRPT's designers use.
        DIREITA_ESQUERDA = [Horizontal]
        HorizontalInferiorDireito = [Horizontal]
    End Enum

#Region " Eventos "

    Public Event OKClick(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event CancelarClick(ByVal sender As Object, ByVal e As prOkCancelarAjuda.CancelarClickEventArgs)
    Public Event ImprimirClick(ByVal sender As Object, ByVal e As System.EventArgs)

    ''' <summary>
    ''' AtualizaBotoes runs after InitializeComponent because it needs the buttons created there.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AtualizaBotoes()

    End Sub

    ''' <summary>
    ''' Handlers receive a flag that starts False; setting CancelarFechamento to True in any
    ''' CancelarClick handler keeps the parent form open, otherwise it is closed.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try

            Dim args As New CancelarClickEventArgs(False)

            RaiseEvent CancelarClick(Me, args)
            If Not args.CancelarFechamento Then
                ParentForm.Close()
            End If
        Catch exp As Exception
            ' Exceptions from handlers go to FunGen.TrataErro instead of leaving the click
            ' handler.
            FunGen.TrataErro(exp)
        End Try
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Try
            RaiseEvent OKClick(Me, e)
        Catch exp As Exception
            FunGen.TrataErro(exp)
        End Try
    End Sub

    Public Property OKText() As String
        Get
            Return btnOK.Text
        End Get
        Set(ByVal Value As String)
            btnOK.Text = Value
        End Set
    End Property

    Public Property OKEnabled() As Boolean
        Get
            Return btnOK.Enabled
        End Get
        Set(ByVal Value As Boolean)
            btnOK.Enabled = Value
        End Set
    End Property

    ''' <summary>
    ''' The captions are kept in fields rather than on btnCancelar, because AtualizaBotoes picks one
    ''' of them according to ReadOnly on every layout.
    ''' </summary>
    Private msCancText As String = "Cancelar"
    Public Property CancelarText() As String
        Get
            Return msCancText
        End Get
        Set(ByVal Value As String)
            msCancText = Value
            AtualizaBotoes()
        End Set
    End Property
    Public Property CancelarEnabled() As Boolean
        Get
            Return btnCancelar.Enabled
        End Get
        Set(ByVal Value As Boolean)
            btnCancelar.Enabled = Value
        End Set
    End Property

    Private msFecharText As String = "Fechar"
    Public Property FecharText() As String
        Get
            Return msFecharText
        End Get
        Set(ByVal Value As String)
            msFecharText = Value
            AtualizaBotoes()
        End Set
    End Property


    ''' <summary>
    ''' When ReadOnly is set, a permission that is present but not authorized forces the value to
    ''' True. The right edge is kept in place: if hiding OK shrinks the width from 250 to 170, Left
    ''' moves from 400 to 400 - (170 - 250) = 480, so the right edge stays at 650.
    ''' </summary>
    Private mbReadOnly As Boolean = False
    Public Overloads Property [ReadOnly]() As Boolean Implements NorteNix.Controls.IprReadOnly.ReadOnly
        Get
            Return mbReadOnly
        End Get
        Set(ByVal Value As Boolean)
            If Not moPermissao Is Nothing AndAlso Not moPermissao.Autorizado Then
                Value = True
            End If
            mbReadOnly = Value
            Dim tamanhoAtual As System.Drawing.Size = Size
            AtualizaBotoes()
            Left = (Location.X - (Size.Width - tamanhoAtual.Width))
        End Set
    End Property

    Private mEnOrientacao As OpcoesDeOrientacaoDosBotoes = OpcoesDeOrientacaoDosBotoes.Vertical
    Public Property Orientacao() As OpcoesDeOrientacaoDosBotoes
        Get
            Return mEnOrientacao
        End Get
        Set(ByVal Value As OpcoesDeOrientacaoDosBotoes)
            If Not (mEnOrientacao = Value) Then
                mEnOrientacao = Value
                AtualizaBotoes()
            End If
        End Set
    End Property

    ''' <summary>
    ''' The numeric value of the enum member is assigned directly as each button's Width.
    ''' </summary>
    Private moLarguraBotoes As Enumeradores.LarguraBotoes = Enumeradores.LarguraBotoes.Pequeno
    Public Property LarguraBotoes() As NorteNix.Util.Enumeradores.LarguraBotoes
        Get
            Return moLarguraBotoes
        End Get
        Set(ByVal Value As NorteNix.Util.Enumeradores.LarguraBotoes)
            Try
                If moLarguraBotoes <> Value Then
                    moLarguraBotoes = Value
                    AtualizaBotoes()
                End If
            Catch exp As Exception
                Throw New Exception(exp.Message, exp)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' After the base refresh the layout is rebuilt so it matches the current properties.
    ''' </summary>
    Public Overrides Sub Refresh()
        MyBase.Refresh()
        AtualizaBotoes()
    End Sub

    ''' <summary>
    ''' Every child control is cast to prButton in the loop, so the control must hold only prButton
    ''' children. Buttons are spaced 6 pixels apart. With Horizontal and width 75: OK at Left 0,
    ''' Cancel at 81, Help at 162, and the control becomes 162 + 75 + 1 = 238 wide.
    ''' </summary>
    Private Sub AtualizaBotoes()
        Try

            Dim oCtrl As prButton
            For Each oCtrl In Me.Controls
                oCtrl.Width = moLarguraBotoes
            Next

            btnImprimir.Visible = mbBotaoImprimirVisible

            Select Case mEnOrientacao
                Case OpcoesDeOrientacaoDosBotoes.Horizontal
                    btnCancelar.Top = btnOK.Top
                    btnCancelar.Left = btnOK.Left + btnOK.Width + 6
                    btnAjuda.Top = btnCancelar.Top
                    btnAjuda.Left = btnCancelar.Left + btnCancelar.Width + 6
                    If mbBotaoImprimirVisible Then
                        btnImprimir.Top = btnAjuda.Top
                        btnImprimir.Left = btnAjuda.Left + btnAjuda.Width + 6
                    End If
                Case OpcoesDeOrientacaoDosBotoes.Vertical
                    btnCancelar.Left = btnOK.Left
                    btnCancelar.Top = btnOK.Top + btnOK.Height + 6
                    btnAjuda.Left = btnCancelar.Left
                    btnAjuda.Top = btnCancelar.Top + btnCancelar.Height + 6
                    If mbBotaoImprimirVisible Then
                        btnImprimir.Left = btnAjuda.Left
                        btnImprimir.Top = btnAjuda.Top + btnAjuda.Height + 6
                    End If
            End Select

            ' In read-only mode each button after OK moves back one slot along the layout axis, so
            ' Cancel takes OK's place and the gap left by the hidden OK disappears.
            If mbReadOnly Then
                Select Case mEnOrientacao
                    Case OpcoesDeOrientacaoDosBotoes.Horizontal
                        btnImprimir.Left = btnAjuda.Left
                        btnAjuda.Left = btnCancelar.Left
                        btnCancelar.Left = btnOK.Left
                        btnOK.Visible = False
                        btnCancelar.Text = msFecharText
                    Case OpcoesDeOrientacaoDosBotoes.Vertical
                        btnImprimir.Top = btnAjuda.Top
                        btnAjuda.Top = btnCancelar.Top
                        btnCancelar.Top = btnOK.Top
                        btnOK.Visible = False
                        btnCancelar.Text = msFecharText
                End Select
            Else
                btnOK.Visible = True
                btnCancelar.Text = msCancText
            End If

            ' The last visible button, Print if shown and otherwise Help, decides the control's
            ' size. Setting Size raises Resize, which the mbResize guard stops from running the
            ' layout again.
            Dim ctrlUse As prButton = IIf(mbBotaoImprimirVisible, btnImprimir, btnAjuda)

            If mEnOrientacao = OpcoesDeOrientacaoDosBotoes.Horizontal Then
                Size = New System.Drawing.Size(ctrlUse.Left + ctrlUse.Width + 1, ctrlUse.Height)
            Else
                Size = New System.Drawing.Size(ctrlUse.Width, ctrlUse.Top + ctrlUse.Height)
            End If

        Catch exp As Exception
            Throw New Exception(exp.Message, exp)
        End Try

    End Sub


    Private Sub btnAjuda_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnAjuda.Click
        Try
            FunGen.MostraInfoPermissoes(ParentForm)
        Catch exp As Exception
            FunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' The result has one line per entry: the control's own permission if one is set, then each
    ''' linked-control description that is not empty. It is an empty string when nothing is
    ''' registered.
    ''' </summary>
    Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
        Dim sInfo As String = ""
        If Not moPermissao Is Nothing Then
            sInfo &= "Confirmação de Alterações: " & moPermissao.ToString & ControlChars.NewLine
        End If

        Dim oPermissao As NorteNix.Servidor.Permissoes.Permissao
        Dim sAux As String

        For Each oPermissao In moCtrlPermissoes.Values
            sAux = oPermissao.InfoPermissaoControlesVinculados
            If sAux <> "" Then
                sInfo &= sAux & ControlChars.NewLine
            End If
        Next
        Return sInfo
    End Function

    ''' <summary>
    ''' Only permissions linked to the given control add text.
    ''' </summary>
    Friend Function InfoPermissao(ByVal controle As Control) As String
        Dim sInfo As String = ""
        Dim oPermissao As Permissao
        Dim sAux As String

        For Each oPermissao In moCtrlPermissoes.Values
            sAux = oPermissao.InfoPermissaoControleVinculado(controle)
            If sAux <> "" Then
                sInfo &= sAux & ControlChars.NewLine
            End If
        Next
        Return sInfo
    End Function


    Private moPermissao As Servidor.Permissoes.Permissao = Nothing
    ''' <summary>
    ''' The permission must not be Nothing, because Autorizado is read straight away. An
    ''' unauthorized permission switches the control to read-only mode.
    ''' </summary>
    Public Sub SetaPermissao(ByVal permissoes As NorteNix.Servidor.Permissoes.Permissao) Implements NorteNix.Controls.IprControleComPermissao.SetaPermissao
        moPermissao = permissoes
        If Not moPermissao.Autorizado Then
            Me.ReadOnly = True
        End If
    End Sub

    Friend Sub ZeraAjudaPermissoes()
        For Each oPermissao As Permissao In moCtrlPermissoes.Values
            oPermissao.ZeraAjudaUtilizado()
        Next
    End Sub

    ''' <summary>
    ''' SortedList keyed by control name; Add throws on a duplicate key, so each control name can be
    ''' registered only once.
    ''' </summary>
    Private moCtrlPermissoes As System.Collections.SortedList = New System.Collections.SortedList
    Public Sub SetaPermissao(ByVal controle As Control, ByVal permissao As NorteNix.Servidor.Permissoes.Permissao)
        permissao.AddControleVinculado(controle)
        moCtrlPermissoes.Add(controle.Name, permissao)
    End Sub

    ''' <summary>
    ''' A request to disable is always applied. A request to enable succeeds only when some
    ''' registered permission is linked to the control and is authorized. A control with no linked
    ''' permission therefore stays disabled.
    ''' </summary>
    Public Sub Habilita(ByRef controle As System.Windows.Forms.Control, ByVal bEnabled As Boolean)
        If bEnabled Then
            bEnabled = False
            For Each oPermissao As NorteNix.Servidor.Permissoes.Permissao In moCtrlPermissoes.Values
                If oPermissao.InfoPermissaoControleVinculado(controle) <> "" AndAlso oPermissao.Autorizado Then
                    bEnabled = True
                    Exit For
                End If
            Next
        End If
        controle.Enabled = bEnabled
    End Sub


    Private mbResize As Boolean = False
    ''' <summary>
    ''' The flag blocks re-entry, since AtualizaBotoes sets Size and so raises Resize again.
    ''' </summary>
    Private Sub prOkCancelarAjuda_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If mbResize Then Exit Sub
        mbResize = True
        AtualizaBotoes()
        mbResize = False
    End Sub

    Private mbBotaoImprimirVisible As Boolean = False
    Public Property BotaoImprimirVisible() As Boolean
        Get
            Return mbBotaoImprimirVisible
        End Get
        Set(ByVal Value As Boolean)
            ' As with ReadOnly, Left is moved by the change in width, so the right edge stays
            ' fixed when Print appears or disappears.
            Try
                If Not mbBotaoImprimirVisible.Equals(Value) Then
                    mbBotaoImprimirVisible = Value
                    Dim sz As System.Drawing.Size
                    sz = Size
                    AtualizaBotoes()
                    Left = (Location.X - (Size.Width - sz.Width))
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Set
    End Property

    Private Sub btnImprimir_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnImprimir.Click
        Try
            RaiseEvent ImprimirClick(Me, e)
        Catch exp As Exception
            FunGen.TrataErro(exp)
        End Try
    End Sub

    ''' <summary>
    ''' CancelarFechamento is a public field that CancelarClick handlers set to stop
    ''' btnCancelar_Click from closing the parent form.
    ''' </summary>
    Public NotInheritable Class CancelarClickEventArgs
        Inherits EventArgs

        Public CancelarFechamento As Boolean

        Public Sub New(ByVal bCancelaFechamento As Boolean)
            CancelarFechamento = bCancelaFechamento
        End Sub

    End Class
#End Region


End Class
End Namespace
