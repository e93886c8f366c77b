' Base form that shows a record's control data, an inclusion line and an update line, each with
' date-time and client/operator, and fits its height to which lines are filled. A derived form
' passes a control object to DadosControle, which fills the four text boxes by late binding on the
' object's type name and then calls AjustaTela. If it is never set, the first Activated event runs
' AjustaTela instead. AjustaTela records what it removed in miReducaoTela and miReducaoPnl and
' restores it before the next shrink, while RodapeHeight resizes the form along with the footer
' and SetRetorno/GetRetorno pass a result object back to the caller.
Imports NorteNix.Util
Imports NorteNix.Controls.Gerais
Namespace MDI.Forms

Public Class BaseDadosControle

    ''' <summary>
    ''' True once DadosControle has run or Activated has adjusted once, so Activated never adjusts
    ''' the layout a second time.
    ''' </summary>
    Private mbActivate As Boolean = False
    Private moObjRetorno As Object = Nothing
    ''' <summary>
    ''' Pixels removed from the form and from the panel by the last AjustaTela; zero means nothing
    ''' is currently removed.
    ''' </summary>
    Private miReducaoTela As Integer = 0
    Private miReducaoPnl As Integer = 0

    'Pay Attention. Toda alteração que o usuário fizer com nome da tipologia
    '               acarretara em erro de desenvolvimento.

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try
            ' Only while designing: fills all four fields so the panel shows at its full layout in
            ' the designer.
            If FunGen.DesignMode Then
                txtDataHoraInc.Text = "99/99/9999 - 99:99:99"
                txtCliOperInc.Text = "TELTALIX/9999999999"
                txtDataHoraAtu.Text = "99/99/9999 - 99:99:99"
                txtCliOperAtu.Text = "TELTALIX/9999999999"
            End If
        Catch ex As Exception
            ' Wraps the error, keeping its message and the original as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    Private Sub AjustaTela()

        Try

            Dim abtmpAtuVisivel, abtmpIncVisivel As Boolean
            Dim aiSomaPnlDCnt As Integer = 0

            abtmpIncVisivel = txtDataHoraInc.Text <> ""
            abtmpAtuVisivel = txtDataHoraAtu.Text <> ""

            ' Undo the previous shrink first, so a repeated call starts from full height and
            ' reductions never add up; the update fields are made visible again too.
            If miReducaoTela <> 0 Then
                Me.Height = Me.Height + miReducaoTela
                pnlDadosControle.Height = pnlDadosControle.Height + miReducaoPnl
                pnlDadosControle.Visible = True
                txtDataHoraAtu.Visible = True
                txtCliOperAtu.Visible = True
                miReducaoTela = 0
                miReducaoPnl = 0
            End If

            ' The window is shrunk from its height before any earlier shrink, which is undone first. Both
            ' empty: the panel hides and Height drops by 61. Only the update line empty: panel 61
            ' -> 41 and Height drops by 20. Inclusion empty but update filled hides nothing.
            If (abtmpIncVisivel = False And abtmpAtuVisivel = False) Then
                pnlDadosControle.Visible = False
                aiSomaPnlDCnt = pnlDadosControle.Height
                Me.Height = Me.Height - aiSomaPnlDCnt
                miReducaoTela = aiSomaPnlDCnt
            ElseIf (abtmpIncVisivel = True And abtmpAtuVisivel = False) Then
                ' The update line's text box height is the amount removed from both the panel and
                ' the form.
                aiSomaPnlDCnt = txtDataHoraAtu.Height
                txtDataHoraAtu.Visible = False
                txtCliOperAtu.Visible = False
                pnlDadosControle.Height = pnlDadosControle.Height - aiSomaPnlDCnt
                Me.Height = Me.Height - aiSomaPnlDCnt
                miReducaoTela = aiSomaPnlDCnt
                miReducaoPnl = aiSomaPnlDCnt
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    <System.ComponentModel.Browsable(False) _
    , System.ComponentModel.Bindable(False) _
    , System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden) _
    , System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Protected WriteOnly Property DadosControle() As Object

        Set(ByVal Value As Object)

            Try

                If FunGen.DesignMode = True Then Exit Property

                ' Clearing first means an unrecognised type or Nothing leaves all four fields
                ' empty.
                txtDataHoraInc.Text = ""
                txtCliOperInc.Text = ""
                txtDataHoraAtu.Text = ""
                txtCliOperAtu.Text = ""

                ' Set before any exit so the later Activated event will not call AjustaTela; with
                ' Nothing the setter leaves here without adjusting, so the panel keeps its current
                ' size with empty fields.
                mbActivate = True

                If Value Is Nothing Then Exit Property

                ' Dispatch is by the runtime type name, case-insensitive, and members are read by
                ' late binding; any other type falls through with all fields empty, so AjustaTela
                ' hides the whole panel.
                Select Case Value.GetType.Name.ToUpper
                    Case "CONTROLEPROPUNISYS"
                        txtDataHoraInc.Text = FunGen.ForData(Value.ctrSamdInc, False) & " - " & _
                                              FunGen.ForHora(Value.ctrHmsInc, False)
                        txtCliOperInc.Text = Value.ctrCliInc & "/" & Value.ctrOpeInc.ToString
                        ' When date, time, client and operator of the update equal the inclusion,
                        ' the Specified flag is cleared on the passed object itself, so the update
                        ' line stays empty and AjustaTela removes it.
                        If (Value.ctrSamdInc = Value.ctrSamdAtu And _
                            Value.ctrHmsInc = Value.ctrHmsAtu) And _
                            (Value.ctrCliInc = Value.ctrCliAtu) And _
                            (Value.ctrOpeInc = Value.ctrOpeAtu) Then
                            Value.ctrSamdAtuSpecified = False
                        End If

                        If Value.ctrSamdAtuSpecified Then
                            txtDataHoraAtu.Text = FunGen.ForData(Value.ctrSamdAtu, False) & " - " & _
                                                  FunGen.ForHora(Value.ctrHmsAtu, False)
                            txtCliOperAtu.Text = Value.ctrCliAtu & "/" & Value.ctrOpeAtu.ToString
                        End If

                    ' Same rule for this type, with one date-time value instead of separate date
                    ' and time.
                    Case "CONTROLEPROPRIEDADESORG"
                        txtDataHoraInc.Text = CDate(Value.ctrDthInc).ToString("dd/MM/yyyy - HH:mm:ss")
                        txtCliOperInc.Text = Value.ctrOrgInc & "/" & Value.ctrUsuInc.ToString
                        If (Value.ctrDthInc = Value.ctrDthAtu) And _
                            (Value.ctrOrgInc = Value.ctrOrgAtu) And _
                            (Value.ctrUsuInc = Value.ctrUsuAtu) Then
                            Value.ctrDthAtuSpecified = False
                        End If

                        If Value.ctrDthAtuSpecified Then
                            txtDataHoraAtu.Text = CDate(Value.ctrDthAtu).ToString("dd/MM/yyyy - HH:mm:ss")
                            txtCliOperAtu.Text = Value.ctrOrgAtu & "/" & Value.ctrUsuAtu.ToString
                        End If

                End Select

                AjustaTela()

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Set

    End Property
    Public Property RodapeHeight() As Integer
        Get
            Return pnlRodape.Height
        End Get
        Set(ByVal Value As Integer)
            Try
                ' Example: a footer of 30 set to 50 gives aiDif 20, so the form grows by 20 and
                ' the area above the footer keeps its size; errors go to FunGen.TrataErro instead
                ' of being rethrown.
                If Value <> pnlRodape.Height Then
                    Dim aiDif As Integer = Value - pnlRodape.Height
                    Me.Height = Me.Height + aiDif
                    pnlRodape.Height = Value
                End If
            Catch ex As Exception
                FunGen.TrataErro(ex)
            End Try
        End Set
    End Property
    Private Sub Base_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        Try

            If FunGen.DesignMode Then
                Exit Sub
            End If

            ' Runs AjustaTela once for forms whose DadosControle was never set, using whatever
            ' text the boxes hold at that moment.
            If mbActivate = False Then
                mbActivate = True
                AjustaTela()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try

    End Sub

    Private Sub pnlForm_DockChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlForm.DockChanged
        Try
            ' In the designer, any change of docking is put back to Fill.
            If FunGen.DesignMode Then
                pnlForm.Dock = DockStyle.Fill
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    <System.ComponentModel.Browsable(False) _
    , System.ComponentModel.Bindable(False) _
    , System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden) _
    , System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always)> _
    Public ReadOnly Property PainelDadosControle() As System.Windows.Forms.Panel
        Get
            ' Each read builds a new Panel holding clones of the control-data fields; every child
            ' of pnlDadosControle must be a prMask or the loop's cast fails. Only Location is
            ' copied, not the panel's size.
            Dim loPainel As New Panel
            Dim loTxt As prMask
            For Each loTxt2 As prMask In pnlDadosControle.Controls
                loTxt = FunGen.ClonarObjeto(loTxt2)
                loPainel.Controls.Add(loTxt)
            Next
            loPainel.Location = pnlDadosControle.Location

            Return loPainel

        End Get

    End Property
    ''' <summary>
    ''' Returns Nothing until a derived form calls SetRetorno.
    ''' </summary>
    Public Function GetRetorno() As Object

        Return moObjRetorno

    End Function
    ''' <summary>
    ''' Called by derived forms to hand a result to the code that later reads GetRetorno.
    ''' </summary>
    Protected Sub SetRetorno(ByVal objRetorno As Object)

        moObjRetorno = objRetorno

    End Sub

End Class
End Namespace
