' A composite control for entering an organ code: a combo box takes the typed code, a search
' button opens a lookup form, and a label shows the organ's name. Typing restarts Timer1, and on
' each tick ProcuraOrgao parses the combo text and assigns CodOrgao. The CodOrgao setter fetches
' the organ through FunSit.BuscaDadosOrgao, fills the CEP, UF and name fields, and raises
' TextChanged and then Selecionado. The flags mbTimer and mbProcurando stop the setter's own write
' to cboOrgao.Text from starting another search. LabelText and LeftControl move the button and
' name label whenever the combo's caption area changes width.
#Region "Imports"

Imports NorteNix.Util.FunGen

#End Region

Namespace Controls.Infracoes
Partial Class SitLocalizaOrgao

#Region "Eventos Publicos"

    ''' <summary>
    ''' Raised at the end of every real change of CodOrgao and carries whether the lookup found the
    ''' organ; it carries False when the code is zero or is not found.
    ''' </summary>
    Public Event Selecionado(ByVal Sender As Object, ByVal e As SelecionadoEventArgs)
    ''' <summary>
    ''' Raised from the CodOrgao setter before the lookup runs, once per actual change of the code
    ''' rather than once per keystroke.
    ''' </summary>
    Public Event TextChanged(ByVal Sender As Object, ByVal e As System.EventArgs)

#End Region

#Region "Propriedades Privadas"

    Private m_iTipoOrgao As Util.Infracoes.TiposDeOrgao = -1
    Private m_lCodOrgao As Integer = 0
    Private m_lCEPMunic As Integer = 0
    Private m_bSelecionado As Boolean = False
    Private m_bReadOnly As Boolean = False
    Private m_bTabStopBotao As Boolean = True
    Private m_sUF As String = ""
    ''' <summary>
    ''' Caret position predicted by KeyDown and reapplied after the timer's search rewrites the
    ''' text; -1 means nothing is pending.
    ''' </summary>
    Private miSelStart As Integer = -1
    ''' <summary>
    ''' True while Timer1_Tick runs, so text changes made by the search do not restart the timer.
    ''' </summary>
    Private mbTimer As Boolean = False
    Private mbProcurando As Boolean = False

    ''' <summary>
    ''' Combo whose history is written only inside SalvaHistorico: any other call to
    ''' AtualizaHistorico does nothing, because the flag is False outside that method.
    ''' </summary>
    Private Class ComboOrgao
        Inherits NorteNix.Controls.Gerais.prCombo
        Private mbSalvarHistorico As Boolean = False


        ''' <summary>
        ''' Opens the flag for a single base AtualizaHistorico call; CodOrgao calls this after a
        ''' lookup succeeds, so codes that resolve to an organ are recorded from there.
        ''' </summary>
        Public Sub SalvaHistorico()
            mbSalvarHistorico = True
            AtualizaHistorico()
            mbSalvarHistorico = False
        End Sub

        Protected Overrides Sub AtualizaHistorico()
            If mbSalvarHistorico Then
                MyBase.AtualizaHistorico()
            End If
        End Sub
    End Class

#End Region

    Public NotInheritable Class SelecionadoEventArgs : Inherits EventArgs

        Public bSelect As Boolean

        Public Sub New(ByVal bSelect As Boolean)
            MyBase.New()
            Me.bSelect = bSelect
        End Sub
    End Class


    Public Sub New()
        InitializeComponent()

        Me.TipoOrgao = Util.Infracoes.TiposDeOrgao.OAT

        If Not Util.FunGen.DesignMode Then
            lblNomeOrgao.Text = ""
        End If

        AjustaTopLblNome()
    End Sub

#Region "Propriedades Públicas"

    Public Property TipoOrgao() As Util.Infracoes.TiposDeOrgao

        Get
            Return m_iTipoOrgao
        End Get

        Set(ByVal Value As Util.Infracoes.TiposDeOrgao)
            m_iTipoOrgao = Value
            ' OAT codes take up to 6 characters and any other type up to 4, and each type keeps
            ' its own history key. Changing the type does not re-run the lookup for the current
            ' code.
            If m_iTipoOrgao = Util.Infracoes.TiposDeOrgao.OAT Then
                cboOrgao.MaxLength = 6
                cboOrgao.NomeChaveHistorico = "HSITOAT"

            Else
                cboOrgao.MaxLength = 4
                cboOrgao.NomeChaveHistorico = "HSITOTR"

            End If

        End Set

    End Property
    Public Property CodOrgao() As Integer
        Get
            Return m_lCodOrgao
        End Get
        Set(ByVal Value As Integer)

            ' Errors are re-raised with this property's name appended to the source; by then
            ' m_lCodOrgao already holds the new value.
            On Error GoTo Trata_Erro

            ' Assigning the current code is a no-op, so no events fire and the label is not
            ' refreshed.
            If m_lCodOrgao = Value Then Exit Property

            m_lCodOrgao = Value

            Dim objOrgaoED As Util.Infracoes.ED.OrgaoED
            RaiseEvent TextChanged(Me, New System.EventArgs)

            ' Cleared first so that an unknown or zero code leaves no stale CEP, UF or selected
            ' state.
            m_lCEPMunic = 0
            m_sUF = ""
            m_bSelecionado = False

            If m_lCodOrgao > 0 Then
                ' Writes the code back into the combo as text; when this runs from the timer,
                ' mbTimer keeps it from restarting the search.
                cboOrgao.Text = m_lCodOrgao
                objOrgaoED = Util.Infracoes.FunSit.BuscaDadosOrgao(m_iTipoOrgao, m_lCodOrgao)

                ' A missing result, or one with CodOrgao 0, counts as not found: the name is
                ' blanked, the typed text is kept, and Selecionado reports False.
                If Not objOrgaoED Is Nothing AndAlso objOrgaoED.CodOrgao > 0 Then
                    m_bSelecionado = True
                    m_lCEPMunic = objOrgaoED.CodMunicCep
                    m_sUF = objOrgaoED.UF
                    lblNomeOrgao.Text = objOrgaoED.NomeOrgao
                    AjustaTopLblNome()
                    cboOrgao.SalvaHistorico()
                Else
                    lblNomeOrgao.Text = ""
                End If
            Else
                cboOrgao.Text = ""
                lblNomeOrgao.Text = ""
            End If

            RaiseEvent Selecionado(Me, New SelecionadoEventArgs(m_bSelecionado))


            Exit Property

Trata_Erro:

            Err.Raise(Err.Number, Err.Source & " > prLocalizaOrgao.CodOrgao (Property Let)", Err.Description)
        End Set
    End Property
    Public ReadOnly Property NomeOrgao() As String
        Get
            Return lblNomeOrgao.Text
        End Get
    End Property
    Public ReadOnly Property CEPMunic() As Integer
        Get
            Return m_lCEPMunic
        End Get
    End Property
    Public ReadOnly Property UFOrgao() As String
        Get
            Return m_sUF
        End Get
    End Property
    Public ReadOnly Property IsSelected() As Boolean
        Get
            Return m_bSelecionado
        End Get
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return m_bReadOnly
        End Get
        Set(ByVal Value As Boolean)
            If m_bReadOnly <> Value Then
                m_bReadOnly = Value
                If m_bReadOnly Then
                    cboOrgao.ReadOnly = True
                    cmdLocalizar.Enabled = False
                Else
                    cboOrgao.ReadOnly = False
                    cmdLocalizar.Enabled = True
                End If
            End If
        End Set
    End Property

    Public Property TabStopBotao() As Boolean
        Get
            TabStopBotao = m_bTabStopBotao
        End Get
        Set(ByVal Value As Boolean)
            If m_bTabStopBotao <> Value Then
                m_bTabStopBotao = Value
                cmdLocalizar.TabStop = Value
            End If
        End Set
    End Property

    Public Property LabelText() As String
        Get
            Return cboOrgao.LabelText
        End Get
        Set(ByVal Value As String)
            ' An empty caption removes the caption area. Otherwise the area grows to the measured
            ' text width plus 5 pixels but never shrinks. Example: a caption 80 pixels wide with
            ' LeftControl 60 gives 80 > 55, so LeftControl becomes 85.
            If Value <> cboOrgao.LabelText Then
                cboOrgao.LabelText = Value
                If Value = "" Then
                    LeftControl = 0
                Else
                    Dim lTamCrtlSemLabelAdcional As Integer
                    Using g As System.Drawing.Graphics = Me.CreateGraphics()
                        lTamCrtlSemLabelAdcional = g.MeasureString(Value, cboOrgao.Font).Width
                    End Using
                    If lTamCrtlSemLabelAdcional > cboOrgao.LeftControl - 5 Then
                        LeftControl = lTamCrtlSemLabelAdcional + 5
                    End If
                End If
            End If
        End Set
    End Property


    Public Property LeftControl() As Integer
        Get
            Return cboOrgao.LeftControl
        End Get
        Set(ByVal Value As Integer)
            If Value <> cboOrgao.LeftControl Then
                Dim lTamCtrl As Integer
                ' Keeps the edit part's width fixed while the caption area changes. Example: Width
                ' 150 and LeftControl 50 leave 100; setting 80 makes Width 180, puts the button at
                ' 181, and puts the label 6 pixels past the button's right edge.
                lTamCtrl = cboOrgao.Width - cboOrgao.LeftControl
                cboOrgao.LeftControl = Value
                cboOrgao.Width = lTamCtrl + Value
                cmdLocalizar.Left = cboOrgao.Width + 1
                lblNomeOrgao.Left = cmdLocalizar.Left + cmdLocalizar.Width + 6
                ' A height of 0 leaves the label's height unbounded, while its width is capped at
                ' the space left in the control.
                lblNomeOrgao.MaximumSize = New System.Drawing.Size(Me.Width - lblNomeOrgao.Left, 0)

            End If
        End Set
    End Property

#End Region


#Region "Métodos Privados"

    Private Sub cmdLocalizar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLocalizar.Click

        Dim oForm As NorteNix.Util.Forms.LocalizaOatOtr
        Dim iRet As Integer
        Try
            oForm = New NorteNix.Util.Forms.LocalizaOatOtr
            ' Empty text passes 0 to the form. Non-numeric text makes CInt throw, which goes to
            ' TrataErro without opening the form.
            If cboOrgao.Text <> "" Then
                iRet = CInt(cboOrgao.Text)
            Else
                iRet = 0
            End If
            iRet = oForm.CarregaForm(Me.m_iTipoOrgao, iRet)

            If iRet > 0 Then
                Me.CodOrgao = iRet
            End If

        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        End Try
    End Sub

    Protected Overrides Sub OnLeave(ByVal e As System.EventArgs)
        ' Stopping here drops a pending search, so text typed within the last interval before
        ' focus leaves is not looked up by the timer.
        Timer1.Stop()
        MyBase.OnLeave(e)
    End Sub

    Private Sub cboOrgao_KeyDown(ByVal sender As Object, _
                                 ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboOrgao.KeyDown

        miSelStart = cboOrgao.SelectionStart
        ' Predicts where the caret will be after the key: one left for Backspace and one right for
        ' any other key, arrows and Delete included. Example: with the caret at 3, typing a digit
        ' gives 4.
        If e.KeyCode = Keys.Back Then
            miSelStart -= 1
        Else
            miSelStart += 1
        End If
    End Sub

    Private Sub cboOrgao_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles cboOrgao.TextChanged
        If mbTimer Then Exit Sub

        ' Each change restarts the delay, so the search runs once typing pauses, and only when the
        ' user is editing the combo itself.
        Timer1.Stop()
        If HasFocus() AndAlso Object.ReferenceEquals(ActiveControl, cboOrgao) Then
            Timer1.Start()
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Timer1.Tick
        Try

            ' Set before searching and cleared in Finally, even when the search throws.
            mbTimer = True
            Timer1.Stop()
            ProcuraOrgao()
            ' The setter rewrites the text, which moves the caret. The predicted position is
            ' restored only when it lies from 1 to the text's length; otherwise it stays pending.
            ' Example: "1234" with miSelStart 4 puts the caret at the end.
            If miSelStart > 0 And miSelStart <= cboOrgao.Text.Length Then
                cboOrgao.SelectionStart = miSelStart
                miSelStart = -1
            End If
        Catch ex As Exception
            Util.FunGen.TrataErro(ex)
        Finally
            mbTimer = False
        End Try
    End Sub

    Private Sub ProcuraOrgao()
        Try
            ' Blocks re-entry while CodOrgao is being assigned from here.
            If mbProcurando Then
                Exit Sub
            End If

            mbProcurando = True

            ' Empty text sets the code to 0, which clears the name and reports no selection.
            ' Non-numeric text makes CInt throw, and the exception is rewrapped for Timer1_Tick to
            ' handle.
            If Me.cboOrgao.Text <> "" Then
                Me.CodOrgao = CInt(Me.cboOrgao.Text)
            Else
                Me.CodOrgao = 0
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        Finally
            mbProcurando = False
        End Try
    End Sub


#End Region


    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)
        ' Skipped when no width remains to the right of the label's left edge.
        If Me.Width - lblNomeOrgao.Left > 0 Then
            lblNomeOrgao.MaximumSize = New System.Drawing.Size(Me.Width - lblNomeOrgao.Left, 0)
            AjustaTopLblNome()
        End If
    End Sub

    Private Sub AjustaTopLblNome()
        ' A label taller than 20 pixels, such as wrapped text, starts at the top; a shorter one is
        ' moved down 4 pixels.
        If lblNomeOrgao.Height > 20 Then
            lblNomeOrgao.Top = 0
        Else
            lblNomeOrgao.Top = 4
        End If
    End Sub

End Class
End Namespace
