Imports NorteNix.Infra.UI
Imports NorteNix.Infra.Error
Public Class QuantidadeCell
    Inherits Panel

#Region " Campos "
    Private m_ControlCheckValue As CheckValueCtrl = Nothing
    Private m_ControlTextValue As TextValueCtrl = Nothing
    Private m_ParentRow As CdvTVGRow
    Private m_ParentCol As CdvTVGColumn
    Private m_iTipoControle As TVGTipoQuantidade
    Private m_Checkable As Boolean = True
#End Region

#Region " Propriedades "

    Private Sub SetValueControl()
        Try
            If m_iTipoControle = TVGTipoQuantidade.CheckBox Then
                If Not m_ControlTextValue Is Nothing Then
                    m_ControlTextValue = Nothing
                End If
                m_ControlCheckValue = New CheckValueCtrl(Me, ParentCol.Index)
            ElseIf m_iTipoControle = TVGTipoQuantidade.TextBox Then
                If Not m_ControlCheckValue Is Nothing Then
                    m_ControlCheckValue = Nothing
                End If
                m_ControlTextValue = New TextValueCtrl(Me, ParentCol.Index)
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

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
    Public Property Style() As TVGTipoQuantidade
        Get
            Return m_iTipoControle
        End Get
        Set(ByVal value As TVGTipoQuantidade)
            m_iTipoControle = value
            SetValueControl()
        End Set
    End Property
    Public Property Value() As Int32
        Get
            If Not m_ControlCheckValue Is Nothing Then
                If m_ControlCheckValue.Checked Then
                    Return 1
                Else
                    Return 0
                End If
            ElseIf Not m_ControlTextValue Is Nothing Then
                If IsNumeric(m_ControlTextValue.Text) Then
                    Return CInt(m_ControlTextValue.Text)
                End If
                Return 0
            Else
                Return 0
            End If
        End Get
        Set(ByVal value As Int32)
            If Not m_ControlCheckValue Is Nothing Then
                m_ControlCheckValue.Checked = (value > 0)
            ElseIf Not m_ControlTextValue Is Nothing Then
                m_ControlTextValue.Text = CStr(value)
            End If
        End Set
    End Property
    Public ReadOnly Property Checkable() As Boolean
        Get
            Return m_Checkable
        End Get
    End Property
    Public Property Checked() As Boolean
        Get
            If Not m_ControlCheckValue Is Nothing Then
                Return m_ControlCheckValue.Checked
            Else
                Return False
            End If
        End Get
        Set(ByVal value As Boolean)
            If Not m_ControlCheckValue Is Nothing Then
                m_ControlCheckValue.Checked = value
            End If
        End Set
    End Property
#End Region

#Region " Construtores "
    Public Sub New(ByVal ParentRow As CdvTVGRow, ByVal ParentCol As CdvTVGColumn, ByVal iTipoControle As TVGTipoQuantidade)
        Try
            With Me
                .Name = "QuantidadeCell_" + ParentRow.Index.ToString()
                .Top = 0
                .Left = ParentCol.Left
                .Height = ParentRow.Height
                .Width = ParentCol.Width - IIf(ParentCol.Index = ParentRow.Owner.ErrorCol, 24, 0)
                m_iTipoControle = iTipoControle

                If m_iTipoControle = TVGTipoQuantidade.CheckBox Then
                    m_ControlCheckValue = New CheckValueCtrl(Me, ParentCol.Index)
                    If ParentRow.ParentRow Is Nothing Or Not ParentRow.Acoplada Then
                        .Visible = False
                        m_Checkable = False
                    End If
                ElseIf m_iTipoControle = TVGTipoQuantidade.TextBox Then
                    m_ControlTextValue = New TextValueCtrl(Me, ParentCol.Index)
                End If

                .Parent = ParentRow
            End With
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

#Region " Métodos Públicos "
    Public Sub Lock(ByVal bLock As Boolean)
        Try
            If Not m_ControlCheckValue Is Nothing Then
                m_ControlCheckValue.Enabled = Not bLock
            ElseIf Not m_ControlTextValue Is Nothing Then
                m_ControlTextValue.LockedTxt = bLock
                If Not bLock Then
                    m_ControlTextValue.BackColor = Color.White
                Else
                    m_ControlTextValue.BackColor = SystemColors.Control
                End If
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
#End Region

    Public Property Valor() As Integer
        Get
            If Me.Controls IsNot Nothing Then
                Dim txtQuantidade As TextValueCtrl = Me.Controls(0)
                If Not String.IsNullOrEmpty(txtQuantidade.Text) Then
                    Return CInt(txtQuantidade.Text)
                End If
            End If
            Return 0
        End Get
        Set(ByVal value As Integer)
            If Me.Controls IsNot Nothing Then
                Dim txtQuantidade As TextValueCtrl = Me.Controls(0)
                txtQuantidade.Text = CStr(value)
            End If
        End Set
    End Property
    Private Class CheckValueCtrl
        Inherits CheckBox
        Public Sub New(ByVal ParentCell As QuantidadeCell, ByVal iRowIndex As Integer)
            Try
                With Me
                    .Name = "CheckValueCtrl_" + iRowIndex.ToString("D6")
                    .Top = 0
                    .Height = ParentCell.Height
                    .AutoSize = False
                    .Width = 13
                    .Left = (ParentCell.Width / 2) - (.Width / 2)
                    .Parent = ParentCell
                End With
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
    End Class

    Private Class TextValueCtrl
        Inherits TextBox
        Public WriteOnly Property LockedTxt() As Boolean
            Set(ByVal value As Boolean)
                Me.Enabled = Not value
                Me.ReadOnly = value
            End Set
        End Property
        Public Sub New(ByVal ParentCell As QuantidadeCell, ByVal iRowIndex As Integer)
            Try
                With Me
                    .Name = "QuantidadeValueCtrl_" + iRowIndex.ToString("D6")
                    .BorderStyle = BorderStyle.Fixed3D
                    .Top = (ParentCell.Height - .Height) / 2
                    .Left = 0
                    .Width = ParentCell.Width
                    .Height = ParentCell.Height
                    .TextAlign() = HorizontalAlignment.Center
                    .AutoSize = False
                    .Dock = DockStyle.Fill
                    .MaxLength = 4
                    .Text = 0
                    .BackColor = ParentCell.BackColor
                    .LockedTxt = True
                    .Parent = ParentCell
                End With
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
    End Class
End Class
