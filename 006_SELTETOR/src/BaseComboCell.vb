' Grid cell panel wrapping one prCombo-based drop-down that fills the top of the panel and exposes
' its list, value, text and display and value members. When the cell's row comes from the
' CdvTVGNFItens grid, the column's TabIndex picks the combo's behaviour. Columns 3, 4, 5 and 7
' become read-only lists whose value changes go to the row's TpVeiculoChanged, MarcaChanged,
' ModeloChanged or ComponenteChanged. Column 6 becomes an editable four-character field. Those
' handlers reach the row through the combo's parent's parent and stay silent while the row is
' building details.
Option Strict Off
Option Explicit On

Imports NorteNix
Imports NorteNix.Controls
Imports System.Windows.Forms

Public MustInherit Class BaseComboCell
    Inherits Panel

    ''' <summary>
    ''' Holds this cell's own row. ParentRow, Lock and BaseComboCtrl all read that row.
    ''' </summary>
    Private m_ParentRow As CdvTVGRow
    Private m_ParentCol As CdvTVGColumn
    ''' <summary>
    ''' Mirrors the last value given to Lock; HabilitaAno(False) sets ReadOnly without touching it.
    ''' </summary>
    Private m_bLocked As Boolean
    ''' <summary>
    ''' Shared by every cell: MarcaChanged and ModeloChanged pass its current value to whichever row
    ''' fired, rather than a per-row vehicle type.
    ''' </summary>
    Public Shared m_TpVeiculoED As CdvTipoVeiculoSoapWS.tipoVeiculoED
    Public Shared m_MarcaEDReduz As CdvMarcaSoapWS.marcaVO
    Public Shared m_ModeloEDReduz As CdvModeloSoapWS.modeloVO

#Region "Propriedades Públicas"

    Public ReadOnly Property ParentRow() As CdvTVGRow
        Get
            Return m_ParentRow
        End Get
    End Property

    Public ReadOnly Property ParentCol() As CdvTVGColumn
        Get
            Return m_ParentCol
        End Get
    End Property

    ''' <summary>
    ''' No null check here; the combo is created in the constructor, so it exists once construction
    ''' has succeeded.
    ''' </summary>
    Public ReadOnly Property Items() As System.Windows.Forms.ComboBox.ObjectCollection
        Get
            Return Me.m_Control.Items
        End Get
    End Property

    Public Property Value() As Object
        Get
            If Not (m_Control Is Nothing) Then
                Return m_Control.Value
            End If
            Return Nothing
        End Get
        Set(ByVal value As Object)
            If Not (m_Control Is Nothing) Then
                m_Control.Value = value
            End If
        End Set
    End Property

    Public ReadOnly Property SelectedItem() As Object
        Get
            If Not (m_Control Is Nothing) Then
                Return m_Control.SelectedItem
            End If
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' Typed Object so it can return Nothing when there is no combo; the setter converts to
    ''' Integer, so a non-numeric value throws.
    ''' </summary>
    Public Property SelectedIndex() As Object
        Get
            If Not (m_Control Is Nothing) Then
                Return m_Control.SelectedIndex
            End If
            Return Nothing
        End Get
        Set(ByVal value As Object)
            If Not (m_Control Is Nothing) Then
                m_Control.SelectedIndex = CType(value, Integer)
            End If
        End Set
    End Property

    Public Property DisplayMember() As String
        Get
            If Not (m_Control Is Nothing) Then
                Return m_Control.DisplayMember
            End If
            Return String.Empty
        End Get
        Set(ByVal value As String)
            If Not (m_Control Is Nothing) Then
                m_Control.DisplayMember = value
            End If
        End Set
    End Property

    Public Property ValueMember() As String
        Get
            If Not (m_Control Is Nothing) Then
                Return m_Control.ValueMember
            End If
            Return String.Empty
        End Get
        Set(ByVal value As String)
            If Not (m_Control Is Nothing) Then
                m_Control.ValueMember = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Setting goes through Lock, which also updates the flag returned here.
    ''' </summary>
    Public Property Locked() As Boolean
        Get
            Return m_bLocked
        End Get

        Set(ByVal value As Boolean)
            Lock(value)
        End Set
    End Property
#End Region

#Region "Objeto Base Ctrl"

    ''' <summary>
    ''' Created in the constructor and parented to this panel as its only child, which is why
    ''' HabilitaAno can fetch it as Controls(0).
    ''' </summary>
    Private WithEvents m_Control As BaseComboCtrl = Nothing

    Public Delegate Sub SelectionChangeCommittedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SelectionChangeCommitted As SelectionChangeCommittedEventHandler

    Public Delegate Sub SelectedValueChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SelectedValueChanged As SelectedValueChangedEventHandler

    Public Delegate Sub SelectedIndexChangedEventHandler(ByVal sender As Object, ByVal e As System.EventArgs)
    Public Event SelectedIndexChanged As SelectedIndexChangedEventHandler

    Private Class BaseComboCtrl
        Inherits NorteNix.Controls.Gerais.prCombo

        ''' <summary>
        ''' sColIndex receives the column's TabIndex; with the default 0 a CdvTVGNFItens combo
        ''' becomes a read-only list with no handler.
        ''' </summary>
        Public Sub New(ByVal ParentCell As BaseComboCell, ByVal iRowIndex As Integer, Optional ByVal sColIndex As Integer = 0)
            MyBase.New()

            Try
                ' Row index 12 gives BaseComboCtrl_000012.
                Me.Name = "BaseComboCtrl_" & iRowIndex.ToString("D6")

                ' Sorted, with suggest-style autocomplete drawn from the list items, so typing
                ' proposes matching entries in alphabetical order.
                Me.Sorted = True

                Me.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
                Me.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems

                Me.Top = 0
                Me.Left = ParentCell.Left
                Me.Height = ParentCell.Height - 5
                Me.Width = ParentCell.Width

                ' Top docking overrides the Top, Left and Width set above; the combo keeps its own
                ' height (docked to fill, its resize to that height looped).
                Me.Dock = DockStyle.Top

                ' Reads the cell's row assigned just before this constructor runs. Grids other
                ' than "CdvTVGNFItens" keep the prCombo defaults and get no handlers.
                If Not (ParentCell.m_ParentRow Is Nothing) Then

                    Select Case ParentCell.m_ParentRow.CdvTVGOriginario
                        Case "CdvTVGNFItens"

                            ' Every column except 6 becomes a non-editable list; only columns 3,
                            ' 4, 5 and 7 also get a SelectedValueChanged handler.
                            If sColIndex <> 6 Then

                                Me.DropDownStyle = ComboBoxStyle.DropDownList
                                Me.ReadOnly = True
                                'Valido Transação no Componente
                                If sColIndex = 3 Then

                                    ' Each handler is Shared and attached per combo, so one method
                                    ' serves every row and finds its row through the sender.
                                    AddHandler Me.SelectedValueChanged, AddressOf TpVeiculoChanged

                                ElseIf sColIndex = 4 Then

                                    AddHandler Me.SelectedValueChanged, AddressOf MarcaChanged

                                ElseIf sColIndex = 5 Then

                                    AddHandler Me.SelectedValueChanged, AddressOf ModeloChanged

                                ElseIf sColIndex = 7 Then

                                    AddHandler Me.SelectedValueChanged, AddressOf ComponenteChanged

                                End If

                            Else

                                ' Column 6 stays typeable, but is limited to four characters with
                                ' the Financeiro input type.
                                Me.DropDownStyle = ComboBoxStyle.DropDown
                                Me.Tipo = NorteNix.Controls.TipoDigitacao.Financeiro
                                Me.MaxLength = 4

                            End If

                    End Select
                End If

                ' Parented last so sizing and style are in place before it joins the panel.
                Me.Parent = ParentCell

            Catch exc As Exception
                Throw New Exception(exc.Message, exc)
            End Try

        End Sub
    End Class

#End Region

#Region "Métodos"

    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn)
        MyBase.New()
        Try
            ' Row index 12 gives BaseComboCell_000012; the size set next is copied by the combo
            ' built below, so it must come first.
            Me.Name = "BaseComboCell_" & ParentRow.Index.ToString("D6")
            Me.Top = 0
            Me.Height = ParentRow.Height
            Me.Left = ParentCol.Left
            Me.Width = ParentCol.Width

            m_ParentCol = ParentCol
            m_ParentRow = ParentRow

            ' The column's TabIndex, not its Index, is what BaseComboCtrl uses to choose
            ' column-specific behaviour.
            m_Control = New BaseComboCtrl(Me, ParentRow.Index, ParentCol.TabIndex)

            ' The row becomes this panel's parent, which is what lets sender.Parent.Parent in the
            ' handlers resolve to the row.
            Me.Parent = ParentRow

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    Public Sub Clear()
        Try
            If Not (m_Control Is Nothing) Then
                m_Control.Clear()
            End If
        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    Public Sub AddItem(ByVal oItem As Object)
        Try
            If Not (m_Control Is Nothing) Then
                m_Control.AddItem(oItem, -1)
            End If

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    ''' <summary>
    ''' Retorna ou determina o valor exibido no controle para o usuário.
    ''' </summary>
    Public Property ValueText() As Object
        Get
            If Not (m_Control Is Nothing) Then
                Return m_Control.Text
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As Object)
            If Not (m_Control Is Nothing) Then
                m_Control.Text = CType(value, String)
            End If
        End Set
    End Property

    Public Sub Desmarca()

        ' Clears both the selection and the typed text, so an editable combo shows nothing either.
        If Not (m_Control Is Nothing) Then
            m_Control.SelectedItem = Nothing
            m_Control.Text = String.Empty
        End If

    End Sub

    ''' <summary>
    ''' Enabled is only toggled while the cell's row is building details. ReadOnly is always set.
    ''' </summary>
    Private Sub Lock(ByVal valor As Boolean)

        If m_ParentRow.MontandoDetalhes Then
            Me.Enabled = Not valor
        End If
        If Not (m_Control Is Nothing) Then
            m_Control.ReadOnly = valor
            ' A non-empty text is saved, the text is set to a single space, and then the saved
            ' text is written back through SelectedText, which replaces the current selection.
            If Not String.IsNullOrEmpty(m_Control.Text) Then
                Dim sSelectedText As String = m_Control.Text
                m_Control.Text = " "
                m_Control.SelectedText = sSelectedText
            End If
        End If

        m_bLocked = valor

    End Sub

#End Region

#Region "Handlers de Transação"

    Private Shared Sub TpVeiculoChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' sender is the BaseComboCtrl, its Parent the cell and that cell's Parent the row;
            ' under Option Strict Off these member calls are resolved at run time.
            If Not (sender.Parent.Parent Is Nothing) Then
                ' Changes made while the row is building its details are ignored, so filling
                ' combos in code does not cascade into the row.
                If Not (TryCast(sender.parent.parent, CdvTVGRow).MontandoDetalhes) Then

                    Dim crow As CdvTVGRow = CType(sender.Parent.Parent, CdvTVGRow)
                    ' An empty value converts to 0, so only a positive code such as 3 reaches the
                    ' row; the Specified flag marks the code as present in the SOAP object.
                    Dim iCod As Integer = CType(CType(sender, BaseComboCtrl).Value, Integer)

                    If iCod > 0 Then
                        Dim tipoVeiculoED As New CdvTipoVeiculoSoapWS.tipoVeiculoED

                        tipoVeiculoED.codTipoVeiculoSpecified = True
                        tipoVeiculoED.codTipoVeiculo = iCod

                        crow.TpVeiculoChanged(tipoVeiculoED)
                    End If
                End If
            End If

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    Private Shared Sub MarcaChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not (sender.Parent.Parent Is Nothing) Then
                If Not (TryCast(sender.parent.parent, CdvTVGRow).MontandoDetalhes) Then

                    Dim crow As CdvTVGRow = CType(sender.Parent.Parent, CdvTVGRow)
                    ' The selected item must be a marcaVO; a Nothing selection is passed on as
                    ' Nothing.
                    Dim marca As CdvMarcaSoapWS.marcaVO = CType(CType(sender, BaseComboCtrl).SelectedItem, CdvMarcaSoapWS.marcaVO)

                    ' The shared vehicle type, not one read from this row, goes along with the
                    ' brand.
                    crow.MarcaChanged(m_TpVeiculoED, marca)

                End If
            End If

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    Private Shared Sub ModeloChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not (sender.Parent.Parent Is Nothing) Then
                If Not (TryCast(sender.parent.parent, CdvTVGRow).MontandoDetalhes) Then

                    Dim crow As CdvTVGRow = CType(sender.Parent.Parent, CdvTVGRow)
                    ' The selected item must be a modeloVO; the shared vehicle type again
                    ' accompanies it.
                    Dim modelo As CdvModeloSoapWS.modeloVO = CType(CType(sender, BaseComboCtrl).SelectedItem, CdvModeloSoapWS.modeloVO)

                    crow.ModeloChanged(m_TpVeiculoED, modelo)

                End If
            End If

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    Private Shared Sub ComponenteChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Not (sender.Parent.Parent Is Nothing) Then
                If Not (TryCast(sender.parent.parent, CdvTVGRow).MontandoDetalhes) Then

                    Dim crow As CdvTVGRow = CType(sender.Parent.Parent, CdvTVGRow)

                    ' The cell, not the inner combo, is passed as sender.
                    crow.ComponenteChanged(sender.parent, e)

                End If
            End If

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    ''' <summary>
    ''' modeloED must be supplied when bStatus is True, since its nroIntModelo is read to build the
    ''' year query.
    ''' </summary>
    Public Sub HabilitaAno(ByVal bStatus As Boolean, Optional ByVal modeloED As CdvModeloSoapWS.modeloVO = Nothing)
        Try

            Dim mCombo As BaseComboCtrl
            mCombo = CType(Me.Controls(0), BaseComboCtrl)

            ' The list is emptied in both cases, so disabling also drops any previously loaded
            ' years.
            mCombo.Clear()

            If bStatus Then
                CCdvGen.montaComboAno(mCombo, New CdvMarcaModeloRenavamSoapWS.modeloED With {.nroIntModeloSpecified = True, .nroIntModelo = modeloED.nroIntModelo}, True)
                ' Unlocking goes through Locked so ReadOnly and the stored flag change together;
                ' the False branch sets ReadOnly only and leaves the Locked flag as it was.
                Me.Locked = False
            Else
                mCombo.ReadOnly = True
            End If

        Catch exc As Exception
            Throw New Exception(exc.Message, exc)
        End Try
    End Sub

    Public Sub SetDropDownStyle(ByVal style As ComboBoxStyle)
        ' No null check: the combo is expected to exist after construction.
        m_Control.DropDownStyle = style
    End Sub

#End Region

End Class
