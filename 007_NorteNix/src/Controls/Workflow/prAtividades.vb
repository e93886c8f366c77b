' A one-line user control that lists the next workflow activities of a given activity and lets the
' user trigger one of them. CarregaAtividade asks the workflow web service for the activity and
' fills the combo. The button then raises ProximaAtividadeAcionada with the selected item. The
' flags the handler writes back into the event args decide whether the button is disabled and
' whether the parent form closes. The control's height is pinned, and BotaoText re-lays out the
' button and the combo whenever its text changes.
Imports NorteNix.Exceptions
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais
Imports NorteNix.Servidor.Webservices.WorkflowWS
Imports System.ComponentModel

Namespace Controls.Workflow
<DefaultEventAttribute("ProximaAtividadeAcionada")>  Public Class prAtividades
    Inherits prBaseControl

#Region "Variáveis de classe"

    ''' <summary>
    ''' Set only by CarregaAtividade when the result has next activities, so it stays Nothing for an
    ''' activity with none.
    ''' </summary>
    Private moAtividade As atividadeED = Nothing

#End Region

#Region "Eventos da classe"

    ''' <summary>
    ''' Raised by btnEnviar_Click. Handlers report back by writing ExecutadaComSucesso and
    ''' FecharTela into the args they receive.
    ''' </summary>
    Public Event ProximaAtividadeAcionada(ByVal sender As Object, ByVal e As ProximaAtividadeAcionadaEventArgs)

#End Region

#Region "Construtores"

    Public Sub New()

        'Isto é necessário para Windows Form Designer.
        InitializeComponent()

        Try


        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

#End Region

#Region "Propriedades Públicas"

#Region "Propriedades Somente Leitura"

    Public ReadOnly Property getAtividade() As atividadeED
        Get
            Return moAtividade
        End Get
    End Property

#End Region

#End Region

#Region "Métodos Públicos"

    ''' <summary>
    ''' Sends a parameter object that carries only idAtividade. If the result has no next
    ''' activities, only the button caption changes to "Lido", and the combo and moAtividade are
    ''' left as they were. Any failure is rewrapped with the same message.
    ''' </summary>
    Public Sub CarregaAtividade(ByVal idAtividade As String)
        Try
            Dim mo As GfcDocumentumRNImplClient = CType(Servidor.FunServ.CreateObjWebService(GetType(GfcDocumentumRNImplClient)), GfcDocumentumRNImplClient)
            Dim moAtivResult As atividadeED
            Dim moParamWS As New atividadeED
            moParamWS.idAtividade = idAtividade

            'consulta proximas atividades
            moAtivResult = mo.consultaAtividade(moParamWS)

            If moAtivResult.proximasAtividades Is Nothing Then
                Me.btnEnviar.Text = "Lido"
            Else
                Me.cboProximasAtividades.AddItem(moAtivResult.proximasAtividades)
                moAtividade = moAtivResult
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "Controle de Eventos Privados"

    Private Sub btnEnviar_Click(ByVal Sender As Object, ByVal e As EventArgs) Handles btnEnviar.Click
        Try
            If Me.cboProximasAtividades.SelectedItem Is Nothing Then
                FunGen.Aviso("Selecione uma atividade.", Me.cboProximasAtividades)
            Else
                Dim args As ProximaAtividadeAcionadaEventArgs = New ProximaAtividadeAcionadaEventArgs()
                ' The handler must set this to True for the button to be disabled. A handler that
                ' ignores it leaves the button usable for another try.
                args.ExecutadaComSucesso = False
                args.ProximaAtividade = CType(Me.cboProximasAtividades.SelectedItem, atividadeED)

                RaiseEvent ProximaAtividadeAcionada(Me, args)

                ' Sender is typed as Object, so the Enabled assignment is late-bound on the
                ' clicked button.
                If args.ExecutadaComSucesso Then
                    'Depois que a atividade é acionada o botão é desabilitado para que o
                    'mesmo não seja acionado mais de uma vez. (IN 11101)
                    Sender.enabled = False
                End If

                ' FecharTela starts as True, so the parent form closes after every raise unless a
                ' handler clears the flag.
                If args.FecharTela Then
                    Me.ParentForm.Close()
                End If
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub prAtividades_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        Try
            ' Forces a fixed height whatever size the layout asks for. Assigning the same height
            ' again does not change the size, so this handler does not keep re-firing.
            Me.Height = 23
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
#End Region

#Region "Eventos Públicos"

    Public Class ProximaAtividadeAcionadaEventArgs
        Inherits EventArgs
        Public ProximaAtividade As atividadeED = Nothing
        Public ExecutadaComSucesso As Boolean = False
        ''' <summary>
        ''' Defaults to True, meaning the screen closes unless the handler says otherwise.
        ''' </summary>
        Public FecharTela As Boolean = True
    End Class

#End Region

#Region "Propriedades Deste Controle"

    Public Property LabelText() As String
        Get
            Return Me.cboProximasAtividades.LabelText
        End Get
        Set(ByVal Value As String)
            Me.cboProximasAtividades.LabelText = Value
        End Set
    End Property

    Public Property LeftControl() As Integer
        Get
            Return Me.cboProximasAtividades.LeftControl
        End Get
        Set(ByVal Value As Integer)
            Me.cboProximasAtividades.LeftControl = Value
        End Set
    End Property

    Public Property BotaoText() As String
        Get
            Return Me.btnEnviar.Text
        End Get
        Set(ByVal Value As String)
            ' Does nothing when the text is unchanged. A blank or whitespace-only value is
            ' replaced by "Enviar".
            If Not Me.btnEnviar.Text.Equals(Value) Then
                If Value.Trim.Equals(String.Empty) Then
                    Value = "Enviar"
                End If
                Me.btnEnviar.Text = Value

                Dim prefWidth As Single
                Using g As System.Drawing.Graphics = Me.CreateGraphics()
                    prefWidth = g.MeasureString(Value, Me.btnEnviar.Font).Width
                End Using
                ' For example, a measured width of 61.4 becomes 61 + 2 = 63 and is raised to the
                ' 75 minimum, giving a button 81 wide. A measured 100.7 gives 102 and a button 108
                ' wide. The button is right-aligned in the client area, and the combo fills the
                ' space up to 2 pixels left of it.
                prefWidth = Int(prefWidth) + 2
                If prefWidth < 75 Then
                    prefWidth = 75
                End If

                Me.btnEnviar.Width = (prefWidth + 6)
                Me.btnEnviar.Left = Me.ClientSize.Width - Me.btnEnviar.Width
                Me.cboProximasAtividades.Width = Me.btnEnviar.Left - 2
            End If
        End Set
    End Property

#End Region

End Class
End Namespace
