' Edits a protocol reference as a pair of child controls: a type combo whose items carry a
' TiposDeProtocolo number after the bar, and a masked number box. Choosing a type, directly or
' through TipoDeProtocolo, runs cboTipo_TextChanged, which sets the number box mask and raises
' Changed. Typing in the number box also raises Changed. The Exibir* and DesprezaForcarEmail
' setters rebuild the combo list, NroProtocolo zero-pads input to the width of the current type's
' mask, and IsValid checks the padded digits by type. A permission given through SetaPermissao can
' pin the control read-only, and the resize handler switches between a stacked and a one-line
' layout depending on height.
Option Explicit On 
Imports NorteNix.Util

Namespace Controls.Gerais
Public Class prProtocolo
    Implements IprControleComPermissao

    Public Event Changed(ByVal Sender As Object, ByVal e As EventArgs)

    Enum TiposDeProtocolo
        Protocolo = 0
        ProtocoloSPD = 1
        ProtocoloSPI = 2
        ProtocoloGPD = 3
        ProtocoloEmailCRD = 4
    End Enum

    Private mbReadOnly As Boolean = False
    Private mbTipoEmailCRD As Boolean = False
    Private mbTipoSPD As Boolean = True
    Private mbTipoSPI As Boolean = True
    Private mbTipoGPD As Boolean = True
    Private mbDesprezaForcarEmail As Boolean = False
    Private mbExibirNroAposSelecionarTipo As Boolean = False
    Private msNroProtocolo As String = ""
    Private mTipoDeProtocolo As TiposDeProtocolo = TiposDeProtocolo.Protocolo
    Private moPermissoes As Servidor.Permissoes.Permissao = Nothing

    Private mbResize As Boolean = False


    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Items are added as "text|value" strings, so reading column 1 makes cboTipo.Value the
        ' number after the bar, which lines up with the TiposDeProtocolo values.
        cboTipo.ValueCol = 1
    End Sub

#Region "Properties"
    ''' <summary>
    ''' With no item selected, the last value given to the setter is returned. Setting ProtocoloSPI
    ''' while the SPI item is hidden therefore still reads back as SPI; otherwise the selected
    ''' item's value wins.
    ''' </summary>
    Public Property TipoDeProtocolo() As TiposDeProtocolo
        Get
            If cboTipo.SelectedIndex = -1 Then
                Return mTipoDeProtocolo
            Else
                Return CType(cboTipo.Value, TiposDeProtocolo)
            End If
        End Get
        Set(ByVal value As TiposDeProtocolo)
            Dim iLoop As Short
            mTipoDeProtocolo = value
            ' Each item is selected in turn and compared, and the index is left at -1 when nothing
            ' matches. Every trial selection fires SelectedIndexChanged, so this loop can run
            ' cboTipo_TextChanged and raise Changed several times.
            cboTipo.SelectedIndex = -1
            For iLoop = 0 To cboTipo.Items.Count - 1
                cboTipo.SelectedIndex = iLoop
                If cboTipo.Value = value Then
                    Exit For
                Else
                    cboTipo.SelectedIndex = -1
                End If
            Next
        End Set
    End Property
    Public Property NroProtocolo() As String
        Get
            Return txtNro.Text
        End Get
        Set(ByVal value As String)
            ' Val reads only the leading number, so empty, zero or non-numeric text clears the box
            ' instead of storing zeros.
            If Val(value) = 0.0# Then
                txtNro.Text = ""
            Else
                ' Pads to the digit count of the mask that cboTipo_TextChanged sets for the
                ' current type: 10 for SPD, 13 for SPI, 12 for GPD and 11 for e-mail CRD. For
                ' example, "1232004" as SPD becomes "0001232004". With no recognised type, the
                ' text is stored as given.
                Select Case TipoDeProtocolo
                    Case TiposDeProtocolo.ProtocoloSPD
                        value = Format(Val(value), "0000000000")
                    Case TiposDeProtocolo.ProtocoloSPI
                        value = Format(Val(value), "0000000000000")
                    Case TiposDeProtocolo.ProtocoloGPD
                        value = Format(Val(value), "000000000000")
                    Case TiposDeProtocolo.ProtocoloEmailCRD
                        value = Format(Val(value), "00000000000")
                End Select
                txtNro.Text = value
            End If
        End Set
    End Property
    Public Overloads Property [ReadOnly]() As Boolean
        Get
            Return mbReadOnly
        End Get
        Set(ByVal value As Boolean)
            ' A permission that is not authorized forces read-only whatever value is passed;
            ' without a permission the value is taken as is.
            If moPermissoes Is Nothing Then
                mbReadOnly = value
            Else
                If moPermissoes.Autorizado Then
                    mbReadOnly = value
                Else
                    mbReadOnly = True
                End If
            End If
            ' cboTipo_TextChanged sets txtNro.ReadOnly itself on each type change, so the state
            ' set here holds for the number box only until the next change of type.
            cboTipo.ReadOnly = mbReadOnly
            txtNro.ReadOnly = mbReadOnly
        End Set
    End Property
    Public Property ExibirTipoEmailCRD() As Boolean
        Get
            Return mbTipoEmailCRD
        End Get
        Set(ByVal Value As Boolean)
            ' The list is rebuilt only on an actual change, so setting the same value again leaves
            ' the list and its selection untouched; the other display flags below follow the same
            ' rule.
            If Value <> Me.mbTipoEmailCRD Then
                Me.mbTipoEmailCRD = Value
                MontarComboTipos()
            End If
        End Set
    End Property
    Public Property ExibirTipoSPD() As Boolean
        Get
            Return mbTipoSPD
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mbTipoSPD Then
                mbTipoSPD = Value
                MontarComboTipos()
            End If
        End Set
    End Property
    Public Property ExibirTipoSPI() As Boolean
        Get
            Return mbTipoSPI
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mbTipoSPI Then
                mbTipoSPI = Value
                MontarComboTipos()
            End If
        End Set
    End Property
    Public Property ExibirTipoGPD() As Boolean
        Get
            Return mbTipoGPD
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mbTipoGPD Then
                mbTipoGPD = Value
                MontarComboTipos()
            End If
        End Set
    End Property
    Public Property DesprezaForcarEmail() As Boolean
        Get
            Return mbDesprezaForcarEmail
        End Get
        Set(ByVal Value As Boolean)
            If Value <> mbDesprezaForcarEmail Then
                mbDesprezaForcarEmail = Value
                MontarComboTipos()
            End If
        End Set
    End Property
    Public Property ExibirNroAposSelecionarTipo() As Boolean
        Get
            Return mbExibirNroAposSelecionarTipo
        End Get
        Set(ByVal Value As Boolean)
            ' Unlike the other flags, this one does not rebuild the combo; it is read only when
            ' cboTipo_TextChanged runs with no real type chosen.
            mbExibirNroAposSelecionarTipo = Value
        End Set
    End Property
#End Region

#Region "Functions"
    ''' <summary>
    ''' Each branch works on the number zero-padded to its type's width, so missing leading digits
    ''' are tolerated.
    ''' </summary>
    Public Function IsValid() As Boolean
        Try
            Dim sAux As String
            Dim Result As Boolean = True
            If Me.TipoDeProtocolo = TiposDeProtocolo.ProtocoloSPD Then
                ' SPD: the first six digits must not all be zero, and the last four, read as a
                ' year, must lie from 1997 to the current year. For example, "0001232004" passes
                ' and "0001231995" fails.
                sAux = Format(Val(txtNro.Text), "0000000000")
                If Val(Strings.Left(sAux, 6)) = 0 Then
                    Result = False
                ElseIf Val(Strings.Right(sAux, 4)) < 1997 Then
                    Result = False
                ElseIf Val(Strings.Right(sAux, 4)) > Year(Today) Then
                    Result = False
                End If
            ElseIf Me.TipoDeProtocolo = TiposDeProtocolo.ProtocoloSPI Then
                ' SPI: the last digit must equal the digit FunGen.CalculaDigito11 returns for the
                ' first twelve, and the first six digits must not all be zero.
                sAux = Format(Val(txtNro.Text), "0000000000000")
                If FunGen.CalculaDigito11(Strings.Left(sAux, 12)) <> Val(Strings.Right(sAux, 1)) Then
                    Result = False
                ElseIf Val(Strings.Left(sAux, 6)) = 0 Then
                    Result = False
                End If
            ElseIf Me.TipoDeProtocolo = TiposDeProtocolo.ProtocoloGPD Then
                ' GPD: the last digit is checked against FunGen.CalculaDigito11 of the first
                ' eleven, the first four must be a year from 2004 to the current one, and the
                ' seven digits after them must not all be zero.
                sAux = Format(Val(txtNro.Text), "000000000000")
                If FunGen.CalculaDigito11(Strings.Left(sAux, 11)) <> Val(Strings.Right(sAux, 1)) Then
                    Result = False
                ElseIf Val(Strings.Left(sAux, 4)) < 2004 Or Val(Strings.Left(sAux, 4)) > Year(Today) Then
                    Result = False
                ElseIf Val(Mid(sAux, 5, 7)) = 0 Then
                    Result = False
                End If
            ElseIf Me.TipoDeProtocolo = TiposDeProtocolo.ProtocoloEmailCRD Then
                ' E-mail CRD numbers are accepted without checks; any other type, including
                ' Protocolo, is invalid.
                Result = True
            Else
                Result = False
            End If
            Return Result
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    ''' <summary>
    ''' Clears the list and refills it from the display flags in the fixed order SPD, SPI, GPD,
    ''' e-mail CRD. The e-mail item also appears, whatever ExibirTipoEmailCRD says, when the shared
    ''' interface object exists and its UsarTipoEMailCRDprProtocolo flag is set, unless
    ''' DesprezaForcarEmail is true.
    ''' </summary>
    Private Sub MontarComboTipos()
        Try
            Dim bForcarEmail As Boolean = False
            Call cboTipo.Clear()
            If mbTipoSPD Then cboTipo.AddItem("SPD|1", -1)
            If mbTipoSPI Then cboTipo.AddItem("SPI|2", -1)
            If mbTipoGPD Then cboTipo.AddItem("GPD|3", -1)
            If Not FunGen.getInterface Is Nothing AndAlso _
                FunGen.getInterface.UsarTipoEMailCRDprProtocolo Then
                    If mbDesprezaForcarEmail Then
                        bForcarEmail = False
                    Else
                        bForcarEmail = True
                    End If
            End If
            If Me.mbTipoEmailCRD Or bForcarEmail Then
                cboTipo.AddItem("E-mail CRD|4", -1)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
    Public Overloads Sub SetaPermissao(ByVal oPermissoes As Servidor.Permissoes.Permissao) Implements IprControleComPermissao.SetaPermissao
        moPermissoes = oPermissoes
        ' moPermissoes is dereferenced here, so a Nothing argument throws. Going through the
        ' ReadOnly setter means later attempts to clear ReadOnly are overridden while the
        ' permission is unauthorized.
        If Not moPermissoes.Autorizado Then Me.ReadOnly = True
    End Sub
    Public Overloads Sub SetaPermissao(ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String)
        ' Builds a Transacao from the window, transaction and function names and hands it to the
        ' overload above.
        SetaPermissao(New Servidor.Permissoes.Transacao(sWindow, sTransacao, sFuncao))
    End Sub
    Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
        If moPermissoes Is Nothing Then Return ""
        ' The text includes whatever the type combo currently shows.
        Return "Campo Protocolo " + Me.cboTipo.Text + ": " + moPermissoes.ToString
    End Function
#End Region

    Private Sub cboTipo_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTipo.TextChanged
        Try
            txtNro.Visible = True
            ' Uses the TipoDeProtocolo getter, so with no selection the stored type decides the
            ' mask. Each mask holds exactly as many digits as NroProtocolo pads to.
            Select Case TipoDeProtocolo
                Case TiposDeProtocolo.ProtocoloSPD
                    txtNro.ReadOnly = False
                    txtNro.Tipo = TipoDigitacao.Mascarado
                    txtNro.Mask = "000000/0000"
                Case TiposDeProtocolo.ProtocoloSPI
                    txtNro.ReadOnly = False
                    txtNro.Tipo = TipoDigitacao.Mascarado
                    txtNro.Mask = "000000-00.00/00-0"
                Case TiposDeProtocolo.ProtocoloGPD
                    txtNro.ReadOnly = False
                    txtNro.Tipo = TipoDigitacao.Mascarado
                    txtNro.Mask = "0000/0000000-0"
                Case TiposDeProtocolo.ProtocoloEmailCRD
                    txtNro.ReadOnly = False
                    txtNro.Tipo = TipoDigitacao.Mascarado
                    txtNro.Mask = "00000-0000/00"
                ' Reached for Protocolo: the number box is cleared and locked. At run time it is
                ' also hidden when ExibirNroAposSelecionarTipo is set, and it reappears through
                ' the Visible = True above once a real type is chosen.
                Case Else
                    txtNro.ReadOnly = True
                    txtNro.Text = ""
                    If Not FunGen.DesignMode Then
                        If mbExibirNroAposSelecionarTipo Then
                            txtNro.Visible = False
                        End If
                    End If
            End Select
            RaiseEvent Changed(Me, eventArgs)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
    Private Sub cboTipo_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboTipo.SelectedIndexChanged
        ' Routes selection changes through the text handler, so a change that raises both events
        ' runs it, and raises Changed, twice.
        cboTipo_TextChanged(cboTipo, New System.EventArgs())
    End Sub

    Private Sub txtNro_Change(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles txtNro.TextChanged
        RaiseEvent Changed(Me, e)
    End Sub

    Private Sub prProtocolo_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Resize
        ' Setting Width or Height below raises Resize again; this flag, cleared in Finally, stops
        ' that re-entry.
        If mbResize = True Then Exit Sub
        mbResize = True
        Try
            Dim iWidthCbo As Integer
            Dim iHeightAll As Integer
            ' A control taller than 30 gets a stacked layout: the number box sits at the bottom at
            ' full width with its label on the left. The control grows to at least the combo
            ' width, and to at least both heights plus 5.
            If Me.Height > 30 Then
                iWidthCbo = Me.cboTipo.Width
                If Me.Width < iWidthCbo Then Me.Width = iWidthCbo
                iHeightAll = Me.cboTipo.Height + Me.txtNro.Height + 5
                If Me.Height < iHeightAll Then Me.Height = iHeightAll
                Me.txtNro.Top = Me.Height - Me.txtNro.Height
                Me.txtNro.Left = Me.cboTipo.Left
                Me.txtNro.LabelText = "Nº do Protocolo:"
                Me.txtNro.Width = Me.Width
                Me.txtNro.LeftControl = Me.cboTipo.LeftControl
                Me.txtNro.LabelAlign = HorizontalAlignment.Left
            Else
                ' One-line layout: the minimum width is combo width + 30 + (combo width - combo
                ' LeftControl) + 5. For example, a 150-wide combo with LeftControl 60 needs 150 +
                ' 30 + 90 + 5 = 275. The number box takes the remaining width on the right,
                ' keeping a 5 gap, with a 30-wide right-aligned label.
                iWidthCbo = (Me.cboTipo.Width + 30 + (Me.cboTipo.Width - Me.cboTipo.LeftControl)) + 5
                If Me.Width < iWidthCbo Then Me.Width = iWidthCbo

                Me.Height = Me.cboTipo.Height
                Me.txtNro.Top = Me.cboTipo.Top
                Me.txtNro.LabelText = "Nº:"
                Me.txtNro.Width = Me.Width - Me.cboTipo.Width - 5
                Me.txtNro.Left = Me.Width - Me.txtNro.Width
                Me.txtNro.LeftControl = 30
                Me.txtNro.LabelAlign = HorizontalAlignment.Right
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        Finally
            mbResize = False
        End Try
    End Sub

End Class
End Namespace
