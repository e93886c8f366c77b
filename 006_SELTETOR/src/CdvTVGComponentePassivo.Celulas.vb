' Builds the cell panels that make up one row of the component grid: combo cells for the vehicle
' type, make, model, year and component columns, a tree-style label cell, an icon, check box
' cells, numeric quantity cells and free-text cells. Each cell is a Panel placed by its column's
' Left and Width from the owner's g_Columns. Each cell hosts a single inner control at
' Controls(0), and the cell's properties read and write that control. Inner controls report back
' to the row through sender.Parent.Parent, which is late bound because Option Strict is Off,
' calling CellChecked, CellEdited or ValidaQtdeMaxInformada. The combo filling methods take items
' either from the local static lists or from the CCdvGen service lists, depending on
' ListasEstaticas.CarregamentoCompleto.
Option Strict Off
Option Explicit On
Imports NorteNix.Controls.Gerais
Imports NorteNix.Util

Imports NorteNix.Util.FunGen

Partial Public Class CdvTVGComponentePassivo
    Inherits System.Windows.Forms.UserControl

    Partial Public Class TVGRow
        Inherits System.Windows.Forms.Panel
        Implements ICdvTVGRow

        Partial Public Class ComboCell
            Inherits System.Windows.Forms.Panel

            ''' <summary>
            ''' Refills the component combo. The combo is cleared first, so when bStatus is False it
            ''' is left empty and read-only. When bStatus is True it is filled, cleaned of the
            ''' chassis entry and unlocked. The vehicle type comes from TpVeiculoED.codTipoVeiculo,
            ''' and the remaining flags are passed through unchanged to the list builders.
            ''' </summary>
            Public Sub HabilitaComponente(ByVal bStatus As Boolean, ByVal bCargaLocal As Boolean, ByVal bIgnoraRestricaoMotor As Boolean, _
                                          Optional ByVal TpVeiculoED As CdvTipoVeiculoSoapWS.tipoVeiculoED = Nothing, Optional ByVal bOcultaControlados As Boolean = False, _
                                          Optional bIgnoraRestPlaca As Boolean = False)
                Try


                    Dim cmb As CtrlCombo = DirectCast(Me.Controls(0), CtrlCombo)
                    Dim iPos, iPos2 As Integer
                    Dim bDtLegada As Boolean = False

                    ' The legacy-date flag only applies when the row carries a fiscal note. It is
                    ' taken from that note's emission date; otherwise it stays False for the list
                    ' builders.
                    If CType(Me.Parent, TVGRow).m_notaFiscalED IsNot Nothing Then
                        bDtLegada = CCdvGen.BloqueioDataLegado(CType(Me.Parent, TVGRow).m_notaFiscalED.dthEmissao, 0)
                    End If

                    cmb.Clear()

                    If bStatus Then
                        ' The service list is used unless both conditions hold: the caller asked
                        ' for a local load and the static lists are fully loaded. For example,
                        ' bCargaLocal True with the lists still loading still goes to the service.
                        If Not bCargaLocal Or Not ListasEstaticas.CarregamentoCompleto Then
                            ' Requests only active components (tpSituacao.Ativos) for the row's
                            ' vehicle type, wrapping the code in a component-service tipoVeiculoED
                            ' with the Specified flag set so the value is sent.
                            cmb.AddItem(CCdvGen.montaListaComponente(New CdvComponenteSoapWS.tipoVeiculoED() With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = TpVeiculoED.codTipoVeiculo}, _
                                                                     tpSituacao.Ativos, True, bIgnoraRestricaoMotor, bDtLegada, bOcultaControlados, bIgnoraRestPlaca))
                            ' Binds display and value to the component name and internal number,
                            ' the same fields the local builder is expected to fill.
                            cmb.DisplayMember = "nomeComponente"
                            cmb.ValueMember = "nroIntComponente"
                        Else
                            CCdvGen.montaComboComponente_Local(cmb, True, TpVeiculoED.codTipoVeiculo, bDtLegada, bOcultaControlados)
                        End If

                        'Excecao.. retira chassi do combo
                        iPos = cmb.IndexOfText("Conj. Chassi/Monobloco")
                        ' Both captions are looked up, but at most one item is removed. The longer
                        ' caption wins: if "Conj. Chassi/Monobloco" is found, a separate "Conj.
                        ' Chassi" entry stays in the list.
                        iPos2 = cmb.IndexOfText("Conj. Chassi")

                        If iPos >= 0 Then
                            cmb.RemoveItem(iPos)
                        ElseIf iPos2 >= 0 Then
                            cmb.RemoveItem(iPos2)
                        End If

                        cmb.ReadOnly = False
                    Else
                        cmb.ReadOnly = True
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Refills the make combo the same way as the component combo: clear, then fill and
            ''' unlock when bStatus is True, or leave empty and read-only otherwise. Here the choice
            ''' of source depends only on whether the static lists are complete.
            ''' </summary>
            Public Sub HabilitaMarca(ByVal bStatus As Boolean, Optional ByVal TpVeiculoED As CdvTipoVeiculoSoapWS.tipoVeiculoED = Nothing)
                Try
                    Dim cmb As CtrlCombo = DirectCast(Me.Controls(0), CtrlCombo)

                    cmb.Clear()

                    If bStatus Then

                        If ListasEstaticas.CarregamentoCompleto Then
                            CCdvGen.montaComboMarca_Local(cmb, True, TpVeiculoED.codTipoVeiculo)
                        Else
                            ' On the service path an empty marcaVO is added before the real makes
                            ' and binding is set. The service list then follows the empty entry.
                            cmb.AddItem(New CdvMarcaSoapWS.marcaVO(), -1)
                            cmb.DisplayMember = "nomeMarca"
                            cmb.ValueMember = "nroIntMarca"
                            ' Makes are asked for the row's vehicle type with tpSituacao.Ativos,
                            ' so inactive makes are not offered.
                            cmb.AddItem(CCdvGen.montaListaMarca(New CdvMarcaSoapWS.tipoVeiculoED() With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = TpVeiculoED.codTipoVeiculo}, tpSituacao.Ativos))
                        End If

                        cmb.ReadOnly = False
                    Else
                        cmb.ReadOnly = True
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Refills the model combo for a make and vehicle type. Both default to 0 and are
            ''' passed as-is into the local or service query, so a caller must supply real values to
            ''' get a meaningful list.
            ''' </summary>
            Public Sub HabilitaModelo(ByVal bStatus As Boolean, Optional ByVal iNroIntMarca As Integer = 0, Optional ByVal iCodTpVeiculo As Integer = 0)
                Try

                    Dim cmb As CtrlCombo = DirectCast(Me.Controls(0), CtrlCombo)

                    cmb.Clear()

                    If bStatus Then

                        If ListasEstaticas.CarregamentoCompleto Then
                            CCdvGen.montaComboModelo_Local(cmb, True, iCodTpVeiculo, iNroIntMarca)
                        Else
                            ' As in HabilitaMarca, the service path puts an empty modeloVO ahead
                            ' of the returned models.
                            cmb.AddItem(New CdvModeloSoapWS.modeloVO(), -1)

                            cmb.DisplayMember = "nomeModelo"
                            cmb.ValueMember = "nroIntModelo"
                            cmb.AddItem(CCdvGen.montaListaModelo(New CdvMarcaSoapWS.marcaED() With {.nroIntMarcaSpecified = True, .nroIntMarca = iNroIntMarca, _
                                                    .tipoVeiculoED = New CdvMarcaSoapWS.tipoVeiculoED() With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = iCodTpVeiculo}}, tpSituacao.Todos))
                        End If
                        cmb.ReadOnly = False
                    Else
                        cmb.ReadOnly = True
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Fills the year combo for one model. There is no local-cache branch: years always
            ''' come from CCdvGen.montaComboAno, whatever the state of the static lists.
            ''' </summary>
            Public Sub HabilitaAno(ByVal bStatus As Boolean, Optional ByVal iNroIntModelo As Integer = 0)
                Try
                    Dim cmb As CtrlCombo = DirectCast(Me.Controls(0), CtrlCombo)
                    cmb.Clear()

                    If bStatus Then
                        CCdvGen.montaComboAno(cmb, New CdvMarcaModeloRenavamSoapWS.modeloED() With {.nroIntModeloSpecified = True, .nroIntModelo = iNroIntModelo}, True)
                        cmb.ReadOnly = False
                    Else
                        cmb.ReadOnly = True
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Combo control used inside a ComboCell. It wires per-column selection events, key
            ''' handling and the owner's shared mouse-wheel handler.
            ''' </summary>
            Public Class CtrlCombo
                Inherits prCombo
                Private controleInterno As Control

                ''' <summary>
                ''' Takes the cell's width (a combo keeps its own height, so it is not docked) and
                ''' forwards its column's change to the row through the ComboCell handlers
                ''' (sender.Parent is the cell, sender.Parent.Parent the row).
                ''' </summary>
                Public Sub New(ByVal Parent As ComboCell, ByVal iCol As Integer)
                    Try
                        MyBase.Top = 0
                        MyBase.Left = 0
                        MyBase.Height = Parent.Height
                        MyBase.Width = Parent.Width

                        ' Only these five columns get a SelectedValueChanged handler. Any other
                        ' iCol gets only the KeyDown and mouse-wheel handlers. The year column
                        ' alone also handles Leave.
                        Select Case iCol
                            Case c_coluna_TIPOVEICULO
                                AddHandler Me.SelectedValueChanged, AddressOf TipoChanged
                            Case c_coluna_MARCA
                                AddHandler Me.SelectedValueChanged, AddressOf MarcaChanged
                            Case c_coluna_MODELO
                                AddHandler Me.SelectedValueChanged, AddressOf ModeloChanged
                            Case c_coluna_ANO
                                AddHandler Me.SelectedValueChanged, AddressOf ModeloAnoChanged
                                AddHandler Me.Leave, AddressOf handlerComboAnoLeave
                            Case c_coluna_COMPONENTE
                                AddHandler Me.SelectedValueChanged, AddressOf ComponenteChanged
                        End Select
                        AddHandler Me.KeyDown, AddressOf handlerComboKeyDown

                        ' The MouseWheel subscription goes through a Control-typed field pointing
                        ' at this same combo. It is routed to the static handler on
                        ' CdvTVGComponentePassivo, so every combo in the grid shares one wheel
                        ' behaviour.
                        controleInterno = Me
                        AddHandler controleInterno.MouseWheel, AddressOf CdvTVGComponentePassivo.comboMouseWheelHandler

                        ' The combo joins the cell only after its size and handlers are set.
                        MyBase.Parent = Parent
                    Catch ex As System.Exception
                        Throw New System.Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Clears the items and sets ReadOnly directly from bStatus. Here True locks the
                ''' combo, the opposite sense of bStatus in the Habilita methods.
                ''' </summary>
                Public Sub Limpa(ByVal bStatus As Boolean)
                    MyBase.Clear()
                    Me.ReadOnly = bStatus
                End Sub

                Public Sub montaComboMarca(ByVal tipoVeiculoED As CdvMarcaSoapWS.tipoVeiculoED)
                    Try
                        If tipoVeiculoED IsNot Nothing Then
                            CCdvGen.montaComboMarca(Me, tipoVeiculoED, True, tpSituacao.Todos)
                        Else
                            MyBase.Text = String.Empty
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Replaces the list with a single year and locks it. For nroAno N, one veiculoED
                ''' with anoModelo N is both shown and used as value, it is selected, and ReadOnly
                ''' stops the user from changing it.
                ''' </summary>
                Public Sub addAno(ByVal nroAno As Integer)
                    Try
                        MyBase.Clear()
                        Dim veiculoED As New CdvVeiculoSoapWS.veiculoED()
                        veiculoED.anoModelo = nroAno
                        MyBase.DisplayMember = "anoModelo"
                        MyBase.ValueMember = "anoModelo"
                        MyBase.AddItem(veiculoED, -1)
                        MyBase.SelectedItem = veiculoED
                        Me.ReadOnly = True
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub
            End Class
        End Class

        ''' <summary>
        ''' Cell for the tree column showing the component's name. Its label is indented by the
        ''' row's TreeViewTab.
        ''' </summary>
        Public Class TreeViewCell
            Inherits System.Windows.Forms.Panel

            Public Sub New(ByVal Parent As TVGRow, ByVal iCol As Integer, Optional ByVal bSpaceHolder As Boolean = False)
                Try
                    ' The cell is parented before the label is built, because TreeViewLabel
                    ' reaches the row through Parent.Parent.
                    Me.Parent = Parent
                    ' The name is "TV_" followed by the owner's ContaLinhas value at creation
                    ' time.
                    Me.Name = "TV_" & Parent.m_Owner.ContaLinhas
                    Me.Top = 0
                    Me.Height = Parent.Height
                    Me.Left = Parent.m_Owner.g_Columns(iCol).Left
                    If Not bSpaceHolder = True Then
                        ' A real cell is narrower than its column by c_ErrorTab, while a space
                        ' holder takes the full column width.
                        Me.Width = Parent.m_Owner.g_Columns(iCol).Width - c_ErrorTab
                        ' Rows without a parent row show the full component name; child rows show
                        ' the short name (nomeReduzido).
                        If Parent.LinhaPai Is Nothing Then
                            Dim lbl As New TreeViewLabel(Me, Parent.m_componenteED.nomeComponente)
                        Else
                            Dim lbl1 As New TreeViewLabel(Me, Parent.m_componenteED.nomeReduzido)
                        End If
                    Else
                        Me.Width = Parent.m_Owner.g_Columns(iCol).Width
                        ' The space holder still gets a label, with empty text, so the cell's
                        ' structure matches a real one.
                        Dim lbl As New TreeViewLabel(Me, "")
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Label filling the tree cell, offset to the right by the row's indentation.
            ''' </summary>
            Private Class TreeViewLabel
                Inherits Label
                Public Sub New(ByVal Parent As TreeViewCell, ByVal sText As String)
                    Try
                        Me.Parent = Parent
                        Me.Top = 0
                        Me.Height = Parent.Height
                        ' Implicit conversion to TVGRow, allowed by Option Strict Off. The cell
                        ' must already be inside a row, or Pai is Nothing and the next lines fail.
                        Dim Pai As TVGRow = Parent.Parent
                        Me.Left = Pai.TreeViewTab
                        ' The indentation is subtracted from the width so the label ends at the
                        ' cell's right edge. For example, a 200-wide cell with TreeViewTab 30
                        ' gives a label at Left 30 with Width 170.
                        Me.Width = Parent.Width - Pai.TreeViewTab
                        Me.TextAlign = Drawing.ContentAlignment.MiddleLeft
                        Me.AutoEllipsis = True
                        Me.AutoSize = False
                        ' Anchoring right as well as left makes the label stretch with the cell
                        ' when the column is resized. AutoEllipsis cuts long names with "...".
                        Me.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
                        ' Rows flagged DerivadaPrincipal draw their name in blue; other rows keep
                        ' the default colour.
                        If Pai.DerivadaPrincipal Then Me.ForeColor = Drawing.Color.Blue

                        Me.Text = sText
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

            End Class

        End Class

        ''' <summary>
        ''' Fixed 20 by 20 panel that draws an image as its background at horizontal offset iLeft
        ''' inside a tree cell.
        ''' </summary>
        Public Class TreeViewIcon
            Inherits System.Windows.Forms.Panel

            Public Sub New(ByVal Parent As TreeViewCell, ByVal iLeft As Integer, ByVal imgIcon As Image)
                Try
                    Me.Top = 0
                    Me.Left = iLeft
                    Me.Height = 20
                    Me.Width = 20
                    Me.BackgroundImage = imgIcon
                    Me.Parent = Parent
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

        End Class

        ''' <summary>
        ''' Cell for a check-box column. It holds a single centred CheckBoxCtrl and exposes its
        ''' state and column.
        ''' </summary>
        Public Class CheckBoxCell
            Inherits System.Windows.Forms.Panel

            Public Sub New(ByVal Parent As TVGRow, ByVal iCol As Integer)
                Try
                    Me.Parent = Parent
                    Me.Top = 0
                    Me.Height = Parent.Height
                    Me.Left = Parent.m_Owner.g_Columns(iCol).Left
                    Me.Width = Parent.m_Owner.g_Columns(iCol).Width

                    ' Empty text makes CheckBoxCtrl take its centred, 13-pixel-wide layout.
                    Dim cb As CheckBoxCtrl = New CheckBoxCtrl(Me, "", iCol)

                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Reads and writes the inner check box at Controls(0). Setting it raises
            ''' CheckStateChanged on a change, which reaches the row's CellChecked as a user click
            ''' would.
            ''' </summary>
            Friend Property Checked() As Boolean
                Get
                    If Me.Controls IsNot Nothing Then
                        Dim cb As CheckBoxCtrl = DirectCast(Me.Controls(0), CheckBoxCtrl)
                        Return cb.Checked
                    Else
                        Return False
                    End If
                End Get
                Set(ByVal value As Boolean)
                    Dim cb As CheckBoxCtrl = DirectCast(Me.Controls(0), CheckBoxCtrl)
                    cb.Checked = value
                End Set
            End Property

            Friend ReadOnly Property Coluna() As Integer
                Get
                    Dim cb As CheckBoxCtrl = DirectCast(Me.Controls(0), CheckBoxCtrl)
                    Return cb.Coluna
                End Get
            End Property

            ''' <summary>
            ''' Check box that remembers its column. It tells the row about every state change
            ''' through the row's CellChecked method.
            ''' </summary>
            Public Class CheckBoxCtrl
                Inherits System.Windows.Forms.CheckBox


                Private m_iColuna As Integer

                Public Sub New(ByVal Parent As CheckBoxCell, ByVal sText As String, ByVal iCol As Integer)
                    Try
                        Me.Parent = Parent
                        Me.Top = 0
                        Me.Height = Parent.Height
                        Me.AutoSize = False

                        ' With a caption the box spans the whole cell, left aligned. Without one
                        ' it is reduced to the 13-pixel glyph and centred.
                        If Not String.IsNullOrEmpty(sText) Then
                            Me.Text = sText
                            Me.TextAlign = Drawing.ContentAlignment.MiddleLeft
                            Me.Left = 0
                            Me.Width = Parent.Width
                        Else
                            Me.Width = 13
                            ' Centre offset computed in Double and converted back to Integer under
                            ' Option Strict Off, which rounds half to even. For example, width 50
                            ' gives 25 - 6.5 = 18.5, stored as 18.
                            Me.Left = (Parent.Width / 2) - (Me.Width / 2)
                        End If

                        m_iColuna = iCol

                        ' CheckStateChanged is attached last, so setup in the constructor does not
                        ' notify the row.
                        AddHandler CheckStateChanged, AddressOf handleCheck
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                Private Sub handleCheck(ByVal sender As Object, ByVal e As System.EventArgs)
                    Try
                        ' Late-bound walk from the box to its cell (sender.Parent) and to the row
                        ' (sender.Parent.Parent). Nothing is sent if the cell is not yet in a row.
                        If sender.Parent.Parent IsNot Nothing Then
                            Dim Pai As TVGRow = sender.Parent.Parent
                            Pai.CellChecked(sender.parent, e)
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Re-centres the box after the cell's width changes, using the same half-width
                ''' arithmetic and rounding as the constructor.
                ''' </summary>
                Public Sub Center()
                    Try
                        If Parent IsNot Nothing Then
                            Me.Left = (Parent.Width / 2) - (Me.Width / 2)
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                Friend ReadOnly Property Coluna() As Integer
                    Get
                        Return m_iColuna
                    End Get
                End Property
            End Class

        End Class

        ''' <summary>
        ''' Cell for a numeric quantity column. It hosts a ValueCtrl and exposes its text as an
        ''' Integer through Valor.
        ''' </summary>
        Public Class ValueBoxCell
            Inherits System.Windows.Forms.Panel


            Public Sub New(ByVal ParentCell As TVGRow, ByVal iCol As Integer)
                Try
                    Me.Top = 0
                    Me.Height = ParentCell.Height
                    Me.Left = ParentCell.m_Owner.g_Columns(iCol).Left
                    Me.Width = ParentCell.m_Owner.g_Columns(iCol).Width
                    ' Parenting happens after sizing. ValueCtrl then reads
                    ' ParentCell.Parent.BackColor, so the cell must already be in the row.
                    Me.Parent = ParentCell
                    Dim tc As ValueCtrl = New ValueCtrl(Me, "", iCol)
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            Public Property Valor() As Integer
                Get
                    If Me.Controls IsNot Nothing Then
                        Dim tc As ValueCtrl = DirectCast(Me.Controls(0), ValueCtrl)
                        Dim iValor As Integer
                        If Not String.IsNullOrEmpty(tc.Text) AndAlso Integer.TryParse(tc.Text, iValor) Then
                            ' Empty or non-integer text reads as 0. Typed input is digits only and at most 4
                            ' characters (MaxLength), so typed values range from 0 to 9999.
                            Return iValor
                        Else
                            Return 0
                        End If
                    Else
                        Return 0
                    End If
                End Get
                Set(ByVal value As Integer)
                    ' The text is written as CStr(value). This raises TextChanged and so
                    ' CellEdited on the row. The 4-character MaxLength only limits typing, so
                    ' larger values set here are kept.
                    If Me.Controls IsNot Nothing Then
                        Dim tc As ValueCtrl = DirectCast(Me.Controls(0), ValueCtrl)
                        tc.Text = CStr(value)
                    End If
                End Set
            End Property

            Friend ReadOnly Property Coluna() As Integer
                Get
                    Dim tc As ValueCtrl = DirectCast(Me.Controls(0), ValueCtrl)
                    Return tc.Coluna
                End Get
            End Property

            ''' <summary>
            ''' Digit-only text box, centred and limited to 4 characters. Entering it or clicking it
            ''' selects all text, and leaving it is vetoed when the row reports an invalid quantity.
            ''' </summary>
            Public Class ValueCtrl
                Inherits System.Windows.Forms.TextBox

                Private m_iColuna As Integer

                Public Sub New(ByVal ParentCell As ValueBoxCell, ByVal sText As String, ByVal iCol As Integer)
                    Try
                        Me.Parent = ParentCell
                        Me.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
                        Me.Height = ParentCell.Height
                        ' Height was just set to the cell's height, so this works out to 0. Dock
                        ' Fill below then sizes the box to the whole cell anyway.
                        Me.Top = (ParentCell.Height - Me.Height) / 2
                        Me.Left = 0
                        Me.Width = ParentCell.Width

                        Me.TextAlign = Windows.Forms.HorizontalAlignment.Center
                        Me.AutoSize = False
                        Me.Dock = DockStyle.Fill
                        Me.MaxLength = 4
                        ' The Integer 0 is implicitly converted to the text "0". The handlers are
                        ' attached afterwards, so this initial value does not raise CellEdited.
                        Me.Text = 0
                        m_iColuna = iCol
                        ' Takes the row's background colour, reached through the cell's Parent, so
                        ' the box blends with its row.
                        Me.BackColor = ParentCell.Parent.BackColor
                        'PARA TODAS
                        AddHandler Me.Validating, AddressOf handleValidating
                        AddHandler Me.KeyPress, AddressOf handleKeyPress
                        AddHandler Me.TextChanged, AddressOf handleTextChanged
                        ' EVENTO MOUSEDOWN E ENTER PARA SELECIONAR TODO TEXTO
                        AddHandler Me.MouseDown, AddressOf handleMouseDownEnder
                        AddHandler Me.Enter, AddressOf handleMouseDownEnder


                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' Shared by MouseDown and Enter, so clicking or tabbing into the box selects the
                ''' whole value and the next keystroke replaces it.
                ''' </summary>
                Private Sub handleMouseDownEnder(ByVal sender As Object, ByVal e As System.EventArgs)
                    'Seleciona todo o texto pra ficar facil de ser sobescrito
                    Try

                        If sender IsNot Nothing AndAlso TypeOf sender Is TextBox Then
                            Dim tb As TextBox = sender
                            tb.SelectAll()
                        End If
                    Catch ex As Exception
                        ' Errors in these UI handlers are reported through TrataErro rather than
                        ' rethrown, so a failure here does not escape the event.
                        NorteNix.Util.FunGen.TrataErro(ex)
                    End Try
                End Sub

                Private Sub handleTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                    Try

                        ' Late-bound call to the row's CellEdited with the cell as sender, made on
                        ' every text change, including changes made in code through Valor.
                        sender.Parent.Parent.CellEdited(sender.Parent, e)
                    Catch ex As Exception
                        NorteNix.Util.FunGen.TrataErro(ex)
                    End Try
                End Sub

                Private Sub handleKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
                    Try
                        ' Digits pass through unchanged. Enter is turned into a Tab keystroke so
                        ' focus moves to the next control. Backspace is allowed. Every other
                        ' character is swallowed by setting Handled.
                        If Not IsNumeric(e.KeyChar) Then
                            If e.KeyChar = ChrW(13) Then
                                System.Windows.Forms.SendKeys.Send("{TAB}")
                            ElseIf Not e.KeyChar = ChrW(8) Then
                                e.Handled = True
                            End If
                        End If
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                Private Sub handleValidating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
                    Try
                        ' Setting Cancel when the row's ValidaQtdeMaxInformada returns False keeps
                        ' focus in the box until the quantity is accepted.
                        Dim pai As TVGRow = sender.parent.parent
                        'verificar quantidade máxima permitida e solicitada
                        e.Cancel = Not pai.ValidaQtdeMaxInformada()
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

                Friend ReadOnly Property Coluna() As Integer
                    Get
                        Return m_iColuna
                    End Get
                End Property
            End Class
        End Class

        Partial Public Class TextBoxCell
            Inherits System.Windows.Forms.Panel


            Public Sub New(ByVal ParentCell As TVGRow, ByVal iCol As Integer)
                Try
                    Me.Top = 0
                    Me.Height = ParentCell.Height
                    Me.Left = ParentCell.m_Owner.g_Columns(iCol).Left
                    ' The fiscal-note column is narrower by c_ErrorTab, the same reduction the
                    ' tree cell uses. Other text columns take the full column width.
                    If iCol = c_coluna_NF Then 'coluna de nota fiscal
                        Me.Width = ParentCell.m_Owner.g_Columns(iCol).Width - c_ErrorTab
                    Else
                        Me.Width = ParentCell.m_Owner.g_Columns(iCol).Width
                    End If

                    Me.Parent = ParentCell
                    Dim tc As TextCtrl = New TextCtrl(Me, "", iCol)

                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub

            Public Property Valor() As String
                Get
                    If Me.Controls IsNot Nothing Then
                        Dim tc As TextCtrl = DirectCast(Me.Controls(0), TextCtrl)
                        Return tc.Text
                    Else
                        Return String.Empty
                    End If
                End Get
                Set(ByVal value As String)
                    If Me.Controls IsNot Nothing Then
                        Dim tc As TextCtrl = DirectCast(Me.Controls(0), TextCtrl)
                        tc.Text = value
                    End If
                End Set
            End Property

            ''' <summary>
            ''' Locks or unlocks the inner text box. When locked it shows a Control background with
            ''' Highlight text; unlocking restores the standard Window colours.
            ''' </summary>
            Public Property Travado() As Boolean
                Get
                    Return TryCast(Me.Controls(0), TextCtrl).ReadOnly
                End Get
                Set(ByVal value As Boolean)
                    TryCast(Me.Controls(0), TextCtrl).ReadOnly = value
                    If value Then
                        TryCast(Me.Controls(0), TextCtrl).BackColor = SystemColors.Control
                        TryCast(Me.Controls(0), TextCtrl).ForeColor = SystemColors.Highlight
                    Else
                        TryCast(Me.Controls(0), TextCtrl).BackColor = SystemColors.Window
                        TryCast(Me.Controls(0), TextCtrl).ForeColor = SystemColors.WindowText
                    End If
                End Set
            End Property

            Partial Public Class TextCtrl
                Inherits System.Windows.Forms.TextBox
                Private m_iColuna As Integer

                ''' <summary>
                ''' Text box for free-text columns. Its length limit, casing and TextChanged handler
                ''' depend on the column.
                ''' </summary>
                Public Sub New(ByVal ParentCell As TextBoxCell, ByVal sText As String, ByVal iCol As Integer)
                    Try
                        Me.Parent = ParentCell
                        Me.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
                        Me.Height = ParentCell.Height
                        Me.Top = (ParentCell.Height - Me.Height) / 2
                        Me.Left = Me.Parent.Left ' não sei pq isso não me foi muito claro logo
                        Me.Width = ParentCell.Width

                        Me.TextAlign = Windows.Forms.HorizontalAlignment.Center
                        Me.AutoSize = False
                        ' Dock Fill makes the box cover the whole cell, so the Top, Left and Width
                        ' set above have no effect on the final layout.
                        Me.Dock = DockStyle.Fill
                        ' The barcode column allows up to 20 characters and gets its own KeyPress
                        ' filter. The fiscal-note column allows 8. Other columns keep the TextBox
                        ' default.
                        If iCol = colCodBarra Then 'coluna de Codigo Barras
                            Me.MaxLength = 20
                            AddHandler Me.KeyPress, AddressOf handleKeyPressCodBarras
                        ElseIf iCol = c_coluna_NF Then 'coluna de Nota Fiscal
                            Me.MaxLength = 8
                        End If
                        m_iColuna = iCol
                        Me.BackColor = ParentCell.Parent.BackColor
                        ' Each column gets exactly one TextChanged handler: barcode, fiscal note,
                        ' or the general handleTextChanged.
                        If iCol = colCodBarra Then 'coluna de Codigo de Barras
                            AddHandler Me.TextChanged, AddressOf handleCodBarrasChanged
                        ElseIf iCol = c_coluna_NF Then 'coluna de Nota Fiscal
                            AddHandler Me.TextChanged, AddressOf handleNFChanged
                            ' The fiscal-note column forces upper case as the user types.
                            Me.CharacterCasing = Windows.Forms.CharacterCasing.Upper
                        Else
                            AddHandler Me.TextChanged, AddressOf handleTextChanged
                        End If

                        ' EVENTO MOUSEDOWN E ENTER PARA SELECIONAR TODO TEXTO
                        AddHandler Me.MouseDown, AddressOf handleMouseDownEnder
                        AddHandler Me.Enter, AddressOf handleMouseDownEnder

                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                End Sub

            End Class
        End Class


    End Class

End Class
