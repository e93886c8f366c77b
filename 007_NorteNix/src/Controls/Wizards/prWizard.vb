' Hosts a multi-step wizard: each step in the moListaPassosED list becomes a node in the tvwWizard
' tree, and selecting a node puts that step's control into pnlContainer. Add, insert, remove,
' clear and property-change events from the list keep the tree in sync, and hidden steps are
' parked in moLstPassoInvisivel until shown again. Leaving a step saves it through the panel's
' ControlRemoved handler, and a timer and the parent form's closing can also save the current
' step. Validation results set each step's Status, which drives its node colour. The buttons
' either move between enabled steps, save one step or all steps, or raise events for the host to
' act on.
Imports NorteNix.Controls.Listas

Namespace Controls.Wizards
Public Class prWizard
    Inherits prBaseControl

#Region " Declarações "

    ''' <summary>
    ''' Button events are raised to the host after any internal work, such as saving, that the
    ''' button already does.
    ''' </summary>
    Delegate Sub BotaoImprimirClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Delegate Sub BotaoConcluirClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Delegate Sub BotaoSalvarClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Delegate Sub BotaoCancelarClickEventHandler(ByVal sender As Object, ByVal e As EventArgs)
    Delegate Sub PassoChangedEventHandler(ByVal sender As Object, ByVal e As EventArgs)

    Event BotaoImprimirClick As BotaoImprimirClickEventHandler
    Event BotaoConcluirClick As BotaoConcluirClickEventHandler
    Event BotaoSalvarClick As BotaoSalvarClickEventHandler
    Event BotaoCancelarClick As BotaoCancelarClickEventHandler

    Event PassoChanged As PassoChangedEventHandler

    ''' <summary>
    ''' Name of the step whose control is in the panel, or "" when none is; the save-on-leave,
    ''' autosave and save-on-close paths all read it.
    ''' </summary>
    Private msPassoAtual As String = ""
    ''' <summary>
    ''' Name of the last selected step; BeforeSelect uses it to restore that node's normal colour
    ''' before the highlight moves.
    ''' </summary>
    Private msPassoAux As String = ""
    ''' <summary>
    ''' Node colours by state; CorPasso picks one from Enabled, ReadOnly and Status.
    ''' </summary>
    Private corNaoVisitado As System.Drawing.Color = System.Drawing.Color.Black
    Private corDesabilitado As System.Drawing.Color = System.Drawing.Color.Gray
    Private corVisitado As System.Drawing.Color = System.Drawing.Color.Green
    Private corCorrigir As System.Drawing.Color = System.Drawing.Color.Red
    Private corAlerta As System.Drawing.Color = System.Drawing.Color.Peru
    ''' <summary>
    ''' Captured in Load so that FormClosing of the parent form can be handled here.
    ''' </summary>
    Private WithEvents moFormParent As Form
    Private mbFechandoForm As Boolean = False
    Private mbSalvandoAutomatico As Boolean = False

#End Region

    Public Sub New()

        ' Essa chamada é necessária pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        Try

        Catch ex As Exception
            ' Any failure is rethrown as a new Exception that keeps the message and carries the
            ' original as InnerException; the same wrapping recurs throughout.
            Throw (New Exception(ex.Message, ex))
        End Try

    End Sub

    ''' <summary>
    ''' Declared WithEvents so its Add_, Insert_, Remove_, Clear_ and ObjetoModificado events drive
    ''' the tree.
    ''' </summary>
    Private WithEvents moListaPassosED As New ListaPassoWizardED
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public Property Passos() As ListaPassoWizardED
        Get
            Return moListaPassosED
        End Get
        Set(ByVal Value As ListaPassoWizardED)
            ' Replaces the contents of the existing list rather than the list itself, so the event
            ' handlers stay attached and the tree is rebuilt through Clear_ and Add_.
            Try
                Dim oPassoED As PassoWizardED
                moListaPassosED.Clear()
                For Each oPassoED In Value
                    moListaPassosED.Add(oPassoED)
                Next
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Private mbReadOnly As Boolean = False
    Property [ReadOnly]() As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal Value As Boolean)
            Try
                ' Runs only on an actual change; each step is then recoloured through
                ' SetaPassoEnabled with its own Enabled value, which can also move the selection
                ' away from the current step.
                If Not Me.mbReadOnly.Equals(Value) Then
                    Me.mbReadOnly = Value
                    Dim oPasso As PassoWizardED
                    For Each oPasso In Me.moListaPassosED
                        Me.SetaPassoEnabled(oPasso.Name, oPasso.Enabled)
                    Next
                End If
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    ''' <summary>
    ''' When True, AddPasso loads and validates each step's control as soon as it is added instead
    ''' of waiting for its first display in the panel.
    ''' </summary>
    Private mbCarregaUCInicializacao As Boolean = False
    Property CarregaUCInicializacao() As Boolean
        Get
            Return mbCarregaUCInicializacao
        End Get
        Set(ByVal Value As Boolean)
            mbCarregaUCInicializacao = Value
        End Set
    End Property

    Private mbSalvarAoFechar As Boolean = True
    Property SalvarAoFechar() As Boolean
        Get
            Return Me.mbSalvarAoFechar
        End Get
        Set(ByVal Value As Boolean)
            Try
                Me.mbSalvarAoFechar = Value
                ' Swaps the caption only when it still holds the other default text, so a custom
                ' caption set through BotaoCancelarText is kept.
                If Me.mbSalvarAoFechar AndAlso Me.btnCancelar.Text.Equals("Cancelar") Then
                    Me.btnCancelar.Text = "Fechar"
                ElseIf Not Me.mbSalvarAoFechar AndAlso Me.btnCancelar.Text.Equals("Fechar") Then
                    Me.btnCancelar.Text = "Cancelar"
                End If
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Property SalvarAutomaticoIntervalo() As Integer
        Get
            ' Reports seconds: an Interval of 30000 ms gives 30, and a stopped timer gives 0.
            Return IIf(Me.tmrSalvarAutomatico.Enabled, Me.tmrSalvarAutomatico.Interval / 1000, 0)
        End Get
        Set(ByVal Value As Integer)
            ' Zero stops autosave; any other value is taken as seconds, so 45 sets Interval to
            ' 45000 ms and starts the timer.
            If Value.Equals(0) Then
                Me.tmrSalvarAutomatico.Enabled = False
            Else
                Me.tmrSalvarAutomatico.Interval = Value * 1000
                Me.tmrSalvarAutomatico.Enabled = True
            End If
        End Set
    End Property

    Private mbSalvarNaTrocaPasso As Boolean = True
    Property SalvarNaTrocaPasso() As Boolean
        Get
            Return mbSalvarNaTrocaPasso
        End Get
        Set(ByVal Value As Boolean)
            mbSalvarNaTrocaPasso = Value
        End Set
    End Property

    Property LarguraMenuNavegacao() As Integer
        Get
            Return Me.SplitContainer1.SplitterDistance
        End Get
        Set(ByVal Value As Integer)
            Me.SplitContainer1.SplitterDistance = Value
        End Set
    End Property

    Private mbBotaoSalvarVisible As Boolean = True
    Property BotaoSalvarVisible() As Boolean
        Get
            Return mbBotaoSalvarVisible
        End Get
        Set(ByVal Value As Boolean)
            Try
                ' The flag is stored before AjustaBotoes runs because the layout reads these
                ' flags, not the buttons' Visible state.
                mbBotaoSalvarVisible = Value
                Me.btnSalvar.Visible = Value
                Me.AjustaBotoes()
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Property BotaoSalvarText() As String
        Get
            Return Me.btnSalvar.Text
        End Get
        Set(ByVal Value As String)
            Try
                Me.btnSalvar.Text = Value
                Me.AjustaBotoes()
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Private mbBotaoImprimirVisible As Boolean = True
    Property BotaoImprimirVisible() As Boolean
        Get
            Return mbBotaoImprimirVisible
        End Get
        Set(ByVal Value As Boolean)
            Try
                mbBotaoImprimirVisible = Value
                Me.btnImprimir.Visible = Value
                Me.AjustaBotoes()
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Property BotaoImprimirText() As String
        Get
            Return Me.btnImprimir.Text
        End Get
        Set(ByVal Value As String)
            Try
                Me.btnImprimir.Text = Value
                Me.AjustaBotoes()
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Private mbBotaoConcluirVisible As Boolean = True
    Property BotaoConcluirVisible() As Boolean
        Get
            Return mbBotaoConcluirVisible
        End Get
        Set(ByVal Value As Boolean)
            Try
                mbBotaoConcluirVisible = Value
                Me.btnConcluir.Visible = Value
                Me.AjustaBotoes()
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Property BotaoConcluirText() As String
        Get
            Return Me.btnConcluir.Text
        End Get
        Set(ByVal Value As String)
            Try
                Me.btnConcluir.Text = Value
                Me.AjustaBotoes()
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Private mbBotaoCancelarVisible As Boolean = True
    Property BotaoCancelarVisible() As Boolean
        Get
            Return mbBotaoCancelarVisible
        End Get
        Set(ByVal Value As Boolean)
            Try
                mbBotaoCancelarVisible = Value
                Me.btnCancelar.Visible = Value
                Me.AjustaBotoes()
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

    Property BotaoCancelarText() As String
        Get
            Return Me.btnCancelar.Text
        End Get
        Set(ByVal Value As String)
            Try
                Me.btnCancelar.Text = Value
                Me.AjustaBotoes()
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

#Region " Rotinas Gerais "

#End Region

#Region " Rotinas Passos "

    ''' <summary>
    ''' List event handlers pass errors to Util.FunGen.TrataErro instead of rethrowing them to the
    ''' list's caller.
    ''' </summary>
    Private Sub moListaPassosED_Add_(ByVal oObjED As PassoWizardED) Handles moListaPassosED.Add_
        Try
            Me.AddPasso(oObjED)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moListaPassosED_Clear_() Handles moListaPassosED.Clear_
        Try
            Me.tvwWizard.Nodes.Clear()
            ' Hidden steps are dropped too, so nothing can be shown again after a clear.
            Me.moLstPassoInvisivel.Clear()
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub moListaPassosED_Insert_(ByVal iIndex As Integer, ByVal oObjED As PassoWizardED) Handles moListaPassosED.Insert_
        Try
            Me.AddPasso(oObjED, iIndex)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a tree node keyed and tagged by the step and places it at iIndex, or at the end when
    ''' iIndex is -1.
    ''' </summary>
    Private Sub AddPasso(ByVal oPassoED As PassoWizardED, Optional ByVal iIndex As Integer = -1)
        Try
            ' Gives the step's control a back-reference to this wizard.
            oPassoED.Controle.ucPrWizard = Me

            Dim NewNode As New TreeNode
            NewNode.Name = oPassoED.Name
            NewNode.Text = oPassoED.Text
            NewNode.Tag = oPassoED
            If iIndex > -1 Then
                Me.tvwWizard.Nodes.Insert(iIndex, NewNode)
            Else
                'adicionando no final
                Me.tvwWizard.Nodes.Add(NewNode)
                ' The first appended step is selected, which runs BeforeSelect and AfterSelect and
                ' loads its control into the panel.
                If tvwWizard.Nodes.Count = 1 Then tvwWizard.SelectedNode = NewNode
            End If

            If mbCarregaUCInicializacao Then
                CType(oPassoED.Controle, NorteNix.Controls.Wizards.IprWizard).Carregar()
                ' Validation right after loading sets the step's Status, so errors can show before
                ' the user opens the step.
                Me.ValidaControle(oPassoED)
            End If

            If Me.mbReadOnly Then
                ' In a read-only wizard a new step is coloured as disabled; if it is the selected
                ' one, SetaPassoEnabled also tries to move the selection.
                Me.SetaPassoEnabled(oPassoED.Name, False)
            End If

        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' sender is the step that changed, read late-bound by name; e.Propriedade names the changed
    ''' property and e.ValorNovo carries its new value.
    ''' </summary>
    Private Sub moListaPassosED_ObjetoModificado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.ObjEDEventArgs) Handles moListaPassosED.ObjetoModificado
        Try
            'obs: Valor Antigo = e.ValorAntigo
            Select Case e.Propriedade.ToUpper
                Case "TEXT"
                    ' A step is either in the tree or parked as hidden, so the text is updated on
                    ' whichever node currently exists.
                    If Me.tvwWizard.Nodes.ContainsKey(sender.name) Then
                        Me.tvwWizard.Nodes.Item(sender.Name).Text = e.ValorNovo
                    ElseIf Me.moLstPassoInvisivel.ContainsKey(sender.name) Then
                        CType(Me.moLstPassoInvisivel(sender.Name), PassoInvisivel).Node.Text = e.ValorNovo
                    End If
                Case "VISIBLE"
                    Me.SetaPassoInvisivel(sender.name, e.ValorNovo)
                Case "ENABLED"
                    Me.SetaPassoEnabled(sender.name, e.ValorNovo)
                Case "STATUS"
                    Me.SetaStatusPasso(sender.name)
                Case "READONLY"
                    ' A change in a step's ReadOnly only alters its colour, so it goes through the
                    ' same path as Enabled with the step's current Enabled value.
                    Me.SetaPassoEnabled(sender.name, CType(sender, PassoWizardED).Enabled)
            End Select
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the back colour to the tree's own colour, which removes the highlight AfterSelect
    ''' applied, and sets the fore colour from the step's state.
    ''' </summary>
    Private Sub SetaStatusPasso(ByVal sNodeName As String)
        Try
            If Me.tvwWizard.Nodes.ContainsKey(sNodeName) Then
                Me.tvwWizard.Nodes.Item(sNodeName).BackColor = Me.tvwWizard.BackColor
                Me.tvwWizard.Nodes(sNodeName).ForeColor = Me.CorPasso(Me.moListaPassosED.Item(sNodeName))
            ElseIf Me.moLstPassoInvisivel.ContainsKey(sNodeName) Then
                CType(Me.moLstPassoInvisivel(sNodeName), PassoInvisivel).Node.ForeColor = Me.CorPasso(Me.moListaPassosED.Item(sNodeName))
            End If
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Removes the node from the tree, or the parked entry when the step is hidden.
    ''' </summary>
    Private Sub moListaPassosED_Remove_(ByVal iIndex As Integer, ByVal sName As String) Handles moListaPassosED.Remove_
        Try
            If Me.tvwWizard.Nodes.ContainsKey(sName) Then
                Me.tvwWizard.Nodes(sName).Remove()
            ElseIf Me.moLstPassoInvisivel.ContainsKey(sName) Then
                Me.moLstPassoInvisivel.Remove(sName)
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#Region " Rotinas Passos Ativos/Inativos - ENABLED "

    ''' <summary>
    ''' Precedence: a disabled step or a read-only wizard gives gray, then a read-only step gives
    ''' gray, and only then does Status choose the colour. A Status outside the four cases falls
    ''' through and returns the default Color.
    ''' </summary>
    Private Function CorPasso(ByVal oPasso As PassoWizardED) As System.Drawing.Color
        Try
            ' And is not short-circuiting, so both sides are evaluated.
            If oPasso.Enabled And Not Me.mbReadOnly Then
                If oPasso.ReadOnly Then
                    Return corDesabilitado
                Else
                    Select Case oPasso.Status
                        Case SituacoesPassoWizard.Visitado
                            Return corVisitado
                        Case SituacoesPassoWizard.NaoVisitado
                            Return corNaoVisitado
                        Case SituacoesPassoWizard.Corrigir
                            Return corCorrigir
                        Case SituacoesPassoWizard.Alerta
                            Return corAlerta
                    End Select
                End If
            Else
                Return corDesabilitado
            End If
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Function

    ''' <summary>
    ''' For a visible step this recolours the node and keeps the selection on an enabled step when
    ''' possible; for a hidden step it only recolours the parked node.
    ''' </summary>
    Private Sub SetaPassoEnabled(ByVal sNodeName As String, ByVal bEnabled As Boolean)
        Try
            If Me.tvwWizard.Nodes.ContainsKey(sNodeName) Then
                Me.tvwWizard.Nodes.Item(sNodeName).ForeColor = Me.CorPasso(Me.moListaPassosED.Item(sNodeName))
                ' Disabling the selected step first tries the next enabled step forward; if none
                ' exists the selection stays on the disabled node, so PassoAtual returns Nothing
                ' and the search goes backward.
                If Not bEnabled AndAlso Not Me.tvwWizard.SelectedNode Is Nothing AndAlso Me.tvwWizard.SelectedNode.Name = sNodeName Then
                    'Acao de conclur do um passo vai chamar o passo seguite caso esteja desabilitado
                    'apos salva o proximo passo
                    btnAvancar_Click(Nothing, Nothing)
                    'caso não encontre mais próximos vamos no sentido contrário do processo
                    If Me.PassoAtual Is Nothing Then
                        Me.btnVoltar_Click(Nothing, Nothing)
                    End If
                    'Caso esteja tudo fechado e não tenha passo então reinicia vamos deixar nada selecionato.
                    If Me.PassoAtual Is Nothing Then
                        Me.tvwWizard.SelectedNode = Nothing
                        Me.pnlContainer.Controls.Clear()
                        Me.msPassoAtual = ""
                    End If
                ElseIf bEnabled And Me.PassoAtual Is Nothing Then
                    tvwWizard.SelectedNode = Me.tvwWizard.Nodes(sNodeName)
                End If
            Else
                If Me.moLstPassoInvisivel.ContainsKey(sNodeName) Then
                    CType(Me.moLstPassoInvisivel(sNodeName), PassoInvisivel).Node.ForeColor = Me.CorPasso(Me.moListaPassosED.Item(sNodeName))
                End If
            End If
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Sub

#End Region

#Region " Rotinas Passos Visiveis/Invisiveis VISIBLE "

    ''' <summary>
    ''' Hidden steps keyed by name; each PassoInvisivel keeps the removed node and the name of the
    ''' sibling that followed it.
    ''' </summary>
    Private moLstPassoInvisivel As New System.Collections.Hashtable
    Private Sub SetaPassoInvisivel(ByVal sNodeName As String, ByVal bVisible As Boolean)
        Try
            If bVisible Then
                ' Showing requires the step to be parked here, and hiding requires it to be in the
                ' tree; the opposite case is not checked before the Hashtable or Nodes lookup.
                Dim sNameNext As String = CType(Me.moLstPassoInvisivel(sNodeName), PassoInvisivel).NodeNext
                If sNameNext.Equals(String.Empty) Then
                    Me.tvwWizard.Nodes.Add(CType(Me.moLstPassoInvisivel(sNodeName), PassoInvisivel).Node)
                Else
                    ' Reinserts before the remembered sibling. With steps A, B, C, hiding B stores
                    ' "C"; showing B inserts at the index of C, which is 1, restoring A, B, C. An
                    ' empty name means the step was last, so it is appended.
                    Me.tvwWizard.Nodes.Insert(Me.tvwWizard.Nodes.IndexOfKey(CType(Me.moLstPassoInvisivel(sNodeName), PassoInvisivel).NodeNext), CType(Me.moLstPassoInvisivel(sNodeName), PassoInvisivel).Node)
                End If
                Me.moLstPassoInvisivel.Remove(sNodeName)
            Else
                ' A last node has no NextNode, so it is parked without a following name.
                If Me.tvwWizard.Nodes(sNodeName).NextNode Is Nothing Then
                    Me.moLstPassoInvisivel.Add(sNodeName, New PassoInvisivel(Me.tvwWizard.Nodes(sNodeName)))
                Else
                    Me.moLstPassoInvisivel.Add(sNodeName, New PassoInvisivel(Me.tvwWizard.Nodes(sNodeName), Me.tvwWizard.Nodes(sNodeName).NextNode.Name))
                End If
                Me.tvwWizard.Nodes(sNodeName).Remove()
            End If
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Sub

#End Region

#End Region

#Region " Painel "

    ''' <summary>
    ''' Runs when AfterSelect adds a step's control: the control fills the panel, is loaded only on
    ''' its first display, and Save is disabled for read-only steps.
    ''' </summary>
    Private Sub pnlContainer_ControlAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles pnlContainer.ControlAdded
        Try
            e.Control.Dock = DockStyle.Fill
            With CType(e.Control, NorteNix.Controls.Wizards.IprWizard)
                If Not .Carregado Then
                    .Carregar()
                End If
            End With
            ' PassoAtual already points at the new step here because the tree selection changed
            ' before the control was added.
            Me.btnSalvar.Enabled = Not Me.PassoAtual.ReadOnly
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' AfterSelect clears the panel before it overwrites msPassoAtual, so here the name still
    ''' refers to the step being left, and that step is saved when SalvarNaTrocaPasso is on.
    ''' </summary>
    Private Sub pnlContainer_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles pnlContainer.ControlRemoved
        Try
            If Not Me.msPassoAtual.Equals("") AndAlso Me.mbSalvarNaTrocaPasso AndAlso Not Util.FunGen.DesignMode AndAlso Not msPassoAtual.Equals(String.Empty) Then
                If Me.SalvarControle(Me.moListaPassosED(msPassoAtual)) Then
                    ' Only a successful save marks the step as Visitado.
                    Me.moListaPassosED.Item(msPassoAtual).Status = SituacoesPassoWizard.Visitado
                End If
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " tvwWizard "

    ''' <summary>
    ''' Order matters: clearing the panel saves the old step through ControlRemoved, then
    ''' msPassoAtual is updated, and adding the new control loads it through ControlAdded.
    ''' </summary>
    Private Sub tvwWizard_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwWizard.AfterSelect
        Try

            e.Node.BackColor = SystemColors.Highlight
            e.Node.ForeColor = SystemColors.HighlightText
            Me.pnlContainer.Controls.Clear()
            'pega valor antes da alteração para desmarcar o cor verde.
            Me.msPassoAtual = e.Node.Name
            ' The control is sized to the panel before it is added; ControlAdded then docks it to
            ' fill.
            Me.moListaPassosED(e.Node.Name).Controle.Size = Me.pnlContainer.Size
            Me.pnlContainer.Controls.Add(Me.moListaPassosED(e.Node.Name).Controle)
            ' Focus is set later by tmrFoco, after the control has been laid out; read-only
            ' wizards skip it.
            Me.tmrFoco.Enabled = Not mbReadOnly
            Me.moListaPassosED.Item(e.Node.Name).Visitado = True
            ' Back and Next are enabled by whether an adjacent node exists, not by whether it is
            ' enabled; the click handlers skip disabled steps.
            Me.btnVoltar.Enabled = Not (Me.tvwWizard.SelectedNode.PrevNode Is Nothing)
            Me.btnAvancar.Enabled = Not (Me.tvwWizard.SelectedNode.NextNode Is Nothing)
            RaiseEvent PassoChanged(Me, New EventArgs)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        Finally
            ' Runs even on failure, so the next BeforeSelect recolours whichever step was last
            ' made current.
            Me.msPassoAux = Me.msPassoAtual
        End Try
    End Sub

    ''' <summary>
    ''' Restores the colour of the step being left, then blocks selection of disabled steps; the
    ''' recolouring happens even when the selection is cancelled.
    ''' </summary>
    Private Sub tvwWizard_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tvwWizard.BeforeSelect
        Try
            If Not Me.msPassoAux.Equals(String.Empty) Then
                Me.SetaStatusPasso(Me.msPassoAux)
            End If
            e.Cancel = Not Me.moListaPassosED.Item(e.Node.Name).Enabled
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#Region " Rotinas Gerais "

    ''' <summary>
    ''' Nothing in design mode, when no node is selected, or when the selected step is disabled, so
    ''' callers can treat Nothing as "no usable current step".
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public Property PassoAtual() As PassoWizardED
        Get
            If Not Util.FunGen.DesignMode Then
                If Me.tvwWizard.SelectedNode Is Nothing Then
                    Return Nothing
                ElseIf Not Me.moListaPassosED.Item(Me.tvwWizard.SelectedNode.Name).Enabled Then
                    Return Nothing
                Else
                    Return Me.moListaPassosED.Item(Me.tvwWizard.SelectedNode.Name)
                End If
            End If
        End Get
        Set(ByVal Value As PassoWizardED)
            Try
                If Not Util.FunGen.DesignMode Then
                    ' Nothing clears the selection and the panel without selecting another step.
                    If Value Is Nothing Then
                        Me.tvwWizard.SelectedNode = Nothing
                        Me.pnlContainer.Controls.Clear()
                        Me.msPassoAtual = ""
                    ElseIf Me.tvwWizard.Nodes.ContainsKey(Value.Name) Then
                        If Not Me.moListaPassosED.Item(Value.Name).Enabled Then
                            Throw (New Exception("O passo informado está desabilitado e não pode ser configurado como o passo atual."))
                        Else
                            ' Selecting the node runs BeforeSelect and AfterSelect, which save the
                            ' old step and load this one.
                            Me.tvwWizard.SelectedNode = Me.tvwWizard.Nodes.Item(Value.Name)
                        End If
                    Else
                        ' Hidden and unknown steps fail with different messages, as do disabled
                        ' ones above.
                        If Me.moLstPassoInvisivel.ContainsKey(Value.Name) Then
                            Throw (New Exception("O passo informado está invisível e não pode ser configurado como o passo atual."))
                        Else
                            Throw (New Exception("O passo informado não existe."))
                        End If
                    End If
                End If
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Set
    End Property

#End Region

#End Region

#Region " Botões "

#Region " Rotinas Gerais "

    ''' <summary>
    ''' Lays out the optional buttons left to right from btnAvancar with 81 pixels per slot,
    ''' skipping hidden ones. With btnAvancar.Left = 100 and Print hidden, Save goes to 181, Finish
    ''' to 262, Cancel to 343 and Help to 424.
    ''' </summary>
    Private Sub AjustaBotoes()
        Try
            Dim iX As Integer = Me.btnAvancar.Left + 81
            If Me.BotaoSalvarVisible Then
                Me.btnSalvar.Left = iX
                iX = iX + 81
            End If
            If Me.BotaoImprimirVisible Then
                Me.btnImprimir.Left = iX
                iX = iX + 81
            End If
            If Me.BotaoConcluirVisible Then
                Me.btnConcluir.Left = iX
                iX = iX + 81
            End If
            If Me.BotaoCancelarVisible Then
                Me.btnCancelar.Left = iX
                iX = iX + 81
            End If
            btnAjuda.Left = iX
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Selects the nearest enabled step before the current one; if there is none the selection does
    ''' not change. SetaPassoEnabled also calls this directly with Nothing arguments.
    ''' </summary>
    Private Sub btnVoltar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVoltar.Click
        Try
            If Me.tvwWizard.SelectedNode IsNot Nothing Then
                For j As Integer = Me.tvwWizard.SelectedNode.Index - 1 To 0 Step -1
                    If Me.moListaPassosED.Item(Me.tvwWizard.Nodes(j).Name).Enabled Then
                        Me.tvwWizard.SelectedNode = Me.tvwWizard.Nodes(j)
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Selects the nearest enabled step after the current one, skipping disabled steps; if there is
    ''' none the selection does not change.
    ''' </summary>
    Private Sub btnAvancar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAvancar.Click
        Try
            If Me.tvwWizard.SelectedNode IsNot Nothing Then
                For j As Integer = Me.tvwWizard.SelectedNode.Index + 1 To Me.tvwWizard.Nodes.Count - 1
                    If Me.moListaPassosED.Item(Me.tvwWizard.Nodes(j).Name).Enabled Then
                        Me.tvwWizard.SelectedNode = Me.tvwWizard.Nodes(j)
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Saves only the current step and shows a message on success; BotaoSalvarClick is raised
    ''' whether or not the save succeeded.
    ''' </summary>
    Private Sub btnSalvar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        Try
            If Me.PassoAtual.Enabled And Me.PassoAtual.Visible AndAlso Me.SalvarControle(Me.PassoAtual) Then
                MsgBox("Informações salvas com sucesso.", MsgBoxStyle.Information)
            End If
            RaiseEvent BotaoSalvarClick(Me, New EventArgs)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#Region " Salvar em Um Botão "

    ''' <summary>
    ''' Saves every enabled, visible step and returns False when a required, editable step fails.
    ''' With three steps where only the second is required and fails validation, bFalha becomes True
    ''' and the result is False; a failure in an optional step is ignored.
    ''' </summary>
    Public Overridable Function OnSalvar() As Boolean
        ' LOGICONAO (True) marks a failure and LOGICOSIM (False) leaves bFalha unchanged, so once
        ' set, bFalha stays True.
        Const LOGICONAO = True
        Const LOGICOSIM = False
        Dim bValidado As Boolean
        Try
            Dim oPasso As PassoWizardED
            Dim bFalha As Boolean = False
            For Each oPasso In Me.moListaPassosED
                If oPasso.Enabled And oPasso.Visible Then
                    ' While the autosave flag is set, steps whose control has never been loaded
                    ' are skipped instead of loaded.
                    If Me.mbSalvandoAutomatico AndAlso Not CType(oPasso.Controle, NorteNix.Controls.Wizards.IprWizard).Carregado Then Continue For
                    ' Otherwise editable steps that were never opened are loaded here so they can
                    ' be validated and saved.
                    If Not (Me.mbReadOnly Or oPasso.ReadOnly) AndAlso Not CType(oPasso.Controle, NorteNix.Controls.Wizards.IprWizard).Carregado Then CType(oPasso.Controle, NorteNix.Controls.Wizards.IprWizard).Carregar()
                    ' And does not short-circuit, so SalvarControle runs for every such step,
                    ' optional ones included, before the required and read-only checks are
                    ' applied.
                    If Not SalvarControle(oPasso) And oPasso.PassoObrigatorio And Not (Me.mbReadOnly Or oPasso.ReadOnly) Then
                        bFalha = bFalha Or LOGICONAO
                    Else
                        bFalha = bFalha Or LOGICOSIM
                    End If
                End If
            Next
            bValidado = Not bFalha
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
        Return bValidado
    End Function

    ''' <summary>
    ''' With ValidarAntesDeSalvar the control's Salvar runs only when validation passes and its
    ''' result is returned; without it Salvar always runs and the validation result is returned. A
    ''' read-only step or an unloaded control falls through and returns False, the Boolean default.
    ''' </summary>
    Private Function SalvarControle(ByVal oPassoED As PassoWizardED) As Boolean
        Try
            If Not (Me.mbReadOnly Or oPassoED.ReadOnly) Then
                With CType(oPassoED.Controle, NorteNix.Controls.Wizards.IprWizard)
                    If .Carregado Then
                        Dim bValidou As Boolean = Me.ValidaControle(oPassoED)
                        If oPassoED.ValidarAntesDeSalvar Then
                            If bValidou Then
                                Return .Salvar()
                            Else
                                Return False
                            End If
                        Else
                            .Salvar()
                            Return bValidou
                        End If
                    End If
                End With
            End If
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Function

    ''' <summary>
    ''' Runs the control's Validar and records the outcome: success turns off automatic validation
    ''' and promotes a visited Alerta step to Visitado; failure sets Corrigir. A read-only wizard or
    ''' step falls through and returns False.
    ''' </summary>
    Private Function ValidaControle(ByVal oPassoED As PassoWizardED) As Boolean
        Try
            If Not (Me.mbReadOnly Or oPassoED.ReadOnly) Then
                If CType(oPassoED.Controle, NorteNix.Controls.Wizards.IprWizard).Validar Then
                    oPassoED.Controle.errValidador.ValidacaoAutomatica = False
                    If oPassoED.Status = SituacoesPassoWizard.Alerta And oPassoED.Visitado Then
                        oPassoED.Status = SituacoesPassoWizard.Visitado
                    End If
                    Return True
                Else
                    ' Automatic validation is not turned back on while the parent form is closing.
                    If Not Me.mbFechandoForm Then
                        oPassoED.Controle.errValidador.ValidacaoAutomatica = True
                    End If
                    oPassoED.Status = SituacoesPassoWizard.Corrigir
                    Return False
                End If
            End If
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Function

#End Region

#Region " Salvar em Método "

    ''' <summary>
    ''' Public entry point for saving all steps; overrides of OnSalvar change its behaviour.
    ''' </summary>
    Public Function Salvar() As Boolean
        Try
            Return Me.OnSalvar()
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Passes the parent form to Util.FunGen.MostraInfoPermissoes.
    ''' </summary>
    Private Sub btnAjuda_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAjuda.Click
        Try
            'Diferente de ficha , os passos se modificam então.
            'O pai e quem decide quais passos o mostraão as telas.
            Util.FunGen.MostraInfoPermissoes((Me.ParentForm))
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnImprimir.Click
        Try
            RaiseEvent BotaoImprimirClick(Me, e)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Finish saves all steps and raises BotaoConcluirClick only on success; otherwise it opens the
    ''' first step whose validator holds errors and focuses its first error.
    ''' </summary>
    Private Sub btnConcluir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConcluir.Click
        Try
            If Me.Salvar() Then
                RaiseEvent BotaoConcluirClick(Me, e)
            Else
                For Each oPasso As PassoWizardED In Me.moListaPassosED
                    If oPasso.Controle.errValidador.Count() > 0 Then
                        'Não importaria o tamanho da lista de erro ja e suficente para saber que tem problema
                        Me.PassoAtual = oPasso
                        oPasso.Controle.errValidador.Focus(0)
                        Exit For
                    End If
                Next
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Cancel does no saving itself and only raises BotaoCancelarClick for the host.
    ''' </summary>
    Private Sub btnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Try
            RaiseEvent BotaoCancelarClick(Me, e)
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " prWizard "

    Private Sub PRWizard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' CheckForIllegalCrossThreadCalls is a Shared property, so this affects every control
            ' in the process, not just this wizard.
            Control.CheckForIllegalCrossThreadCalls = False
            If Not Util.FunGen.DesignMode Then
                ' Assigning the WithEvents field attaches the FormClosing handler below; it is
                ' skipped in design mode.
                moFormParent = Me.ParentForm
            End If
        Catch ex As Exception
            Throw (New Exception(ex.Message, ex))
        End Try
    End Sub

    ''' <summary>
    ''' Autosave saves only the step shown in the panel; the flag is set for the duration and reset
    ''' in Finally even if the save throws.
    ''' </summary>
    Private Sub tmrSalvarAutomatico_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSalvarAutomatico.Tick
        Try
            Me.mbSalvandoAutomatico = True

            If Not Util.FunGen.DesignMode AndAlso Not msPassoAtual.Equals(String.Empty) Then
                Me.SalvarControle(Me.moListaPassosED(Me.msPassoAtual))
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        Finally
            Me.mbSalvandoAutomatico = False
        End Try
    End Sub

    ''' <summary>
    ''' Closing turns off automatic validation on every step and stops autosave, then saves the
    ''' current step when SalvarAoFechar is on. The save result is not used and the close is never
    ''' cancelled.
    ''' </summary>
    Private Sub moFormParent_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles moFormParent.FormClosing
        Try
            Me.mbFechandoForm = True
            Dim oPasso As PassoWizardED
            For Each oPasso In Me.moListaPassosED
                oPasso.Controle.errValidador.ValidacaoAutomatica = False
            Next

            Me.tmrSalvarAutomatico.Stop()
            Me.tmrSalvarAutomatico.Enabled = False
            If mbSalvarAoFechar AndAlso Not Util.FunGen.DesignMode AndAlso Not msPassoAtual.Equals(String.Empty) Then
                Me.SalvarControle(Me.moListaPassosED(Me.msPassoAtual))
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' One-shot: the timer disables itself and then focuses the hosted step control, if the panel
    ''' holds exactly one control.
    ''' </summary>
    Private Sub tmrFoco_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrFoco.Tick
        Try
            Me.tmrFoco.Enabled = False
            If pnlContainer.Controls.Count = 1 Then pnlContainer.Controls(0).Focus()
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
End Namespace
