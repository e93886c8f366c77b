' Holds the state of one menu entry: its captions, tooltip, icon, flags, parent name, button and
' menu controls, and permission. Every change to a stored property goes through
' EventoPropriedadeModificada with an ObjEDEventArgs carrying the property name, old value, new
' value and the item's Nome. Those setters fire only on a real change, except GerarBotao, which
' fires on every assignment. QtdLinhasTituloBotao counts caption lines, and AlturaBotao derives a
' default button height from that count. SetaPermissao feeds PossuiPermissao, InfoPermissao builds
' text from the stored Permissao, and Disponivel combines visibility, permission and read-only
' mode.
Option Strict On
Option Explicit On

Imports NorteNix.Servidor.Permissoes
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Controls.Listas
    Public Class ItemMenu
        Inherits BaseObjED

        ''' <summary>
        ''' An empty mTituloBotao means the button caption falls back to Titulo. A Nothing mIcone
        ''' means no icon is set.
        ''' </summary>
        Private mTitulo As String = "", mTituloBotao As String = "", mToolTip As String = "", mTransacoesAssociadas As String = "", mIcone As Image
        Private mEnabled As Boolean = True, mBeginGroup As Boolean = False, mChecked As Boolean = False, mDefaultDblClick As Boolean = False
        ''' <summary>
        ''' mTemPermissao backs PossuiPermissao and starts True, so an item with no permission
        ''' assigned counts as authorized.
        ''' </summary>
        Private mVisible As Boolean = True, mTemPermissao As Boolean = True, mItemMenuPai As String = ""
        Private mGerarBotao As Boolean = True, moBotao As Button = Nothing
        ''' <summary>
        ''' Stored as Object and cast back to ToolStripMenuItem by the oControle getter.
        ''' </summary>
        Private moControle As Object = Nothing
        ''' <summary>
        ''' A negative value, including this default of -1, means no explicit height is set, so
        ''' AlturaBotao computes one from the caption's line count.
        ''' </summary>
        Private miAlturaBotao As Integer = -1

        Private mbDisponivelEmReadOnly As Boolean = True

        Private mbCheckOnClick As Boolean = False

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Writes straight to the base Name and the fields, so building an item this way raises no
        ''' change events.
        ''' </summary>
        Public Sub New(ByVal nome As String, ByVal titulo As String, ByVal geraBotao As Boolean)
            MyBase.Name = nome
            mTitulo = titulo
            mGerarBotao = geraBotao
        End Sub

        ''' <summary>
        ''' Object-typed overload of the base Name that converts with CStr. It is hidden from the
        ''' designer and the editor, so callers use the String-typed Nome instead.
        ''' </summary>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
        Public Overloads Property Name As Object
            Get
                Return MyBase.Name
            End Get
            Set(ByVal value As Object)
                MyBase.Name = CStr(value)
            End Set
        End Property

        Public Property Nome As String
            Get
                Return MyBase.Name
            End Get
            Set(ByVal value As String)
                MyBase.Name = value
            End Set
        End Property

        Public Property Titulo As String
            Get
                Return mTitulo
            End Get
            Set(ByVal value As String)
                Dim sValorAntigo As String = mTitulo ' guarda o valor antigo
                If mTitulo <> value Then
                    mTitulo = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("Titulo", sValorAntigo, value, Me.Nome))
                End If
            End Set
        End Property

        Public Property TituloBotao As String
            Get
                ' Falls back to Titulo while no button caption is set. For example, with Titulo
                ' "Salvar" and nothing assigned here, the getter returns "Salvar".
                Return If(mTituloBotao = "", _
                           Titulo, mTituloBotao)
            End Get
            Set(ByVal value As String)
                ' Compares against the raw field rather than the getter, so the event's old value
                ' can be "" even when the getter had been returning Titulo.
                Dim sValorAntigo As String = mTituloBotao ' guarda o valor antigo
                If mTituloBotao <> value Then
                    mTituloBotao = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("TituloBotao", sValorAntigo, value, Me.Nome))
                End If
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return mToolTip
            End Get
            Set(ByVal value As String)
                Dim sValorAntigo As String = mToolTip ' guarda o valor antigo
                If mToolTip <> value Then
                    mToolTip = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("ToolTip", sValorAntigo, value, Me.Nome))
                End If
            End Set
        End Property

        Public Property TransacoesAssociadas As String
            Get
                Return mTransacoesAssociadas
            End Get
            Set(ByVal value As String)
                Dim sValorAntigo As String = mTransacoesAssociadas ' guarda o valor antigo
                If mTransacoesAssociadas <> value Then
                    mTransacoesAssociadas = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("TransacoesAssociadas", sValorAntigo, value, Me.Nome))
                End If
            End Set
        End Property

        Public Property Icone As Image
            Get
                Return mIcone
            End Get
            Set(ByVal value As Image)
                Dim oValorAntigo As Image
                ' Four cases are handled. When both values are Nothing, nothing happens. The icon
                ' can be cleared, set from Nothing, or replaced, and a replacement raises an event
                ' only when Equals reports the images differ.
                If Not mIcone Is Nothing And value Is Nothing Then
                    oValorAntigo = mIcone
                    mIcone = Nothing
                    EventoPropriedadeModificada(New ObjEDEventArgs("Icone", oValorAntigo, Nothing, Me.Nome))
                ElseIf mIcone Is Nothing And Not value Is Nothing Then
                    mIcone = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("Icone", Nothing, value, Me.Nome))
                ElseIf Not mIcone Is Nothing And Not value Is Nothing Then
                    If Not mIcone.Equals(value) Then
                        oValorAntigo = mIcone
                        mIcone = value
                        EventoPropriedadeModificada(New ObjEDEventArgs("Icone", oValorAntigo, value, Me.Nome))
                    End If
                End If
            End Set
        End Property

        Public Property Enabled As Boolean
            Get
                Return mEnabled
            End Get
            Set(ByVal value As Boolean)
                If mEnabled <> value Then
                    Dim bValorAntigo As Boolean = mEnabled ' guarda o valor antigo
                    mEnabled = value
                    ' Booleans are boxed with CObj because ObjEDEventArgs stores old and new
                    ' values as Object. The same pattern is used by every Boolean setter below.
                    EventoPropriedadeModificada(New ObjEDEventArgs("Enabled", CObj(bValorAntigo), CObj(value), Me.Nome))
                End If
            End Set
        End Property

        Public Property BeginGroup As Boolean
            Get
                Return mBeginGroup
            End Get
            Set(ByVal value As Boolean)
                If mBeginGroup <> value Then
                    Dim bValorAntigo As Boolean = mBeginGroup ' guarda o valor antigo
                    mBeginGroup = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("BeginGroup", CObj(bValorAntigo), CObj(value), Me.Nome))
                End If
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return mChecked
            End Get
            Set(ByVal value As Boolean)
                If mChecked <> value Then
                    Dim bValorAntigo As Boolean = mChecked ' guarda o valor antigo
                    mChecked = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("Checked", CObj(bValorAntigo), CObj(value), Me.Nome))
                End If
            End Set
        End Property

        Public Property DefaultDblClick As Boolean
            Get
                Return mDefaultDblClick
            End Get
            Set(ByVal value As Boolean)
                If mDefaultDblClick <> value Then
                    Dim bValorAntigo As Boolean = mDefaultDblClick ' guarda o valor antigo
                    mDefaultDblClick = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("DefaultDblClick", CObj(bValorAntigo), CObj(value), Me.Nome))
                End If
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                If mVisible <> value Then
                    Dim bValorAntigo As Boolean = mVisible ' guarda o valor antigo
                    mVisible = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("Visible", CObj(bValorAntigo), CObj(value), Me.Nome))
                End If
            End Set
        End Property

        Public Property PossuiPermissao As Boolean
            Get
                Return mTemPermissao
            End Get
            Set(ByVal value As Boolean)
                If mTemPermissao <> value Then
                    Dim bValorAntigo As Boolean = mTemPermissao ' guarda o valor antigo
                    mTemPermissao = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("PossuiPermissao", CObj(bValorAntigo), CObj(value), Me.Nome))
                End If
            End Set
        End Property

        Public Property ItemMenuPai As String
            Get
                Return mItemMenuPai
            End Get
            Set(ByVal value As String)
                Dim sValorAntigo As String = mItemMenuPai
                If mItemMenuPai <> value Then
                    mItemMenuPai = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("ItemMenuPai", sValorAntigo, value, Me.Nome))
                    ' ajuste automatico
                    If mItemMenuPai <> "" Then
                        ' This goes through the GerarBotao setter, so its own event is raised
                        ' right after the ItemMenuPai event. Setting the parent back to "" leaves
                        ' GerarBotao False.
                        GerarBotao = False ' se tem um item de menu pai para esse item de menu, não pode estar gerando botao, só no menu é q aparece
                    End If
                End If
            End Set
        End Property

        Public Property GerarBotao As Boolean
            Get
                Return mGerarBotao
            End Get
            Set(ByVal value As Boolean)
                mGerarBotao = value
                ' Raises on every assignment, even when the value is unchanged. The old value is
                ' reported as Not value rather than the previous field.
                EventoPropriedadeModificada(New ObjEDEventArgs("GerarBotao", CObj(Not value), CObj(value), Me.Nome))
            End Set
        End Property

        ''' <summary>
        ''' Counts caption lines by treating "&lt;br&gt;" (four casings), CRLF, LF and CR as breaks.
        ''' For "Salvar&lt;br&gt;Tudo", the text becomes "Salvar" &amp; vbCr &amp; "Tudo", splits
        ''' into 2 parts, and the result is 2. A caption without breaks, including an empty one,
        ''' gives 1.
        ''' </summary>
        Friend Function QtdLinhasTituloBotao() As Integer
            Dim iQtd = 0
            Dim sTxtBotao As String = Me.TituloBotao _
                                .Replace("<br>", vbCrLf) _
                                .Replace("<Br>", vbCrLf) _
                                .Replace("<BR>", vbCrLf) _
                                .Replace("<bR>", vbCrLf)
            ' CRLF must be collapsed before LF is replaced. In the other order each CRLF would
            ' become two CRs and count as two breaks.
            sTxtBotao = sTxtBotao.Replace(vbCrLf, vbCr)
            sTxtBotao = sTxtBotao.Replace(vbLf, vbCr)

            If sTxtBotao.Contains(vbCr) Then
                iQtd = sTxtBotao.Split(CChar(vbCr)).Length - 1
            End If
            If iQtd < 0 Then iQtd = 0
            Return iQtd + 1
        End Function

        Public Property AlturaBotao As Integer
            Get
                Dim iQtdLinhasAumenta = 0
                If miAlturaBotao < 0 Then
                    ' The line count is only needed when no explicit height is stored.
                    iQtdLinhasAumenta = QtdLinhasTituloBotao() - 1
                End If
                ' The default height is 23 plus 17 per extra caption line. Two lines give 23 + 17
                ' = 40, three give 57. Any stored non-negative height is returned as is.
                Return CInt(IIf(miAlturaBotao < 0, _
                    23 + (17 * iQtdLinhasAumenta), miAlturaBotao))
            End Get
            Set(ByVal value As Integer)
                ' Assigning a negative value switches back to the computed height. No change event
                ' is raised here.
                miAlturaBotao = value
            End Set
        End Property

        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
        Public Property oBotao As Button
            Get
                Return moBotao
            End Get
            Set(ByVal value As Button)
                moBotao = value
            End Set
        End Property

        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)> _
        Public Property oControle As ToolStripMenuItem
            Get
                Return CType(moControle, ToolStripMenuItem)
            End Get
            Set(ByVal value As ToolStripMenuItem)
                moControle = value
            End Set
        End Property

        Private moPermissao As Permissao = Nothing

        ' Atribui permissão ao item
        Public Sub SetaPermissao(ByVal oPermissao As Permissao)
            ' oPermissao must not be Nothing, since Autorizado is read from it at once. The value
            ' goes through the PossuiPermissao setter, so a change is reported by event.
            moPermissao = oPermissao
            Me.PossuiPermissao = moPermissao.Autorizado
        End Sub

        Public Function InfoPermissao() As String
            ' retorna uma string que contem HTML explicando o motivo pelo qual o usuario NAO TEM PERMISSAO de acesso!
            Dim oItemQ As ItemMenu = CType(Me, ItemMenu)
            ' Removes every "..." from the title and appends ": ". "Excluir..." becomes "Excluir:
            ' ".
            Dim sTitulo As String = oItemQ.Titulo.Replace("...", "") & ": "

            ' With no Permissao assigned, a visible item gets the always-authorized text and a
            ' hidden item gets "". Otherwise the text comes from the stored Permissao's ToString.
            If moPermissao Is Nothing Then
                If Me.mVisible Then

                    Return sTitulo & Permissao.TextSempreAutorizado
                Else
                    Return ""
                End If
            Else
                Return sTitulo & moPermissao.ToString
            End If
        End Function

        ' para compatibilidade com o cliente antes da mudança que permite ter permissão e estar invisível ou visível mas sem permissão
        <Bindable(False), BrowsableAttribute(False), EditorBrowsable(EditorBrowsableState.Never), _
          DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public Property SemPermissao As Boolean
            Get
                Return Not Me.PossuiPermissao
            End Get
            Set(ByVal value As Boolean)
                ' Both inverted views write through PossuiPermissao and Visible, so their change
                ' events still fire. They are excluded from designer serialization, so only the
                ' direct properties are persisted.
                Me.PossuiPermissao = Not value
            End Set
        End Property

        ' para compatibilidade com o cliente antes da mudança que permite ter permissão e estar invisível ou visível mas sem permissão
        <Bindable(False), BrowsableAttribute(False), EditorBrowsable(EditorBrowsableState.Never), _
          DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)> _
        Public Property NotVisible As Boolean
            Get
                Return Not Me.Visible
            End Get
            Set(ByVal value As Boolean)
                Me.Visible = Not value
            End Set
        End Property

        Public Property DisponivelEmReadOnly As Boolean
            Get
                Return Me.mbDisponivelEmReadOnly
            End Get
            Set(value As Boolean)
                If Me.mbDisponivelEmReadOnly <> value Then
                    Dim oValorAntigo As Boolean = Me.mbDisponivelEmReadOnly
                    Me.mbDisponivelEmReadOnly = value
                    EventoPropriedadeModificada(New ObjEDEventArgs("DisponivelEmReadOnly", CObj(oValorAntigo), CObj(value), Me.Nome))
                End If
            End Set
        End Property

        Friend Function Disponivel(ByVal bListaReadOnly As Boolean) As Boolean
            ' An item is available only if it is visible and permitted. In a read-only list it
            ' must also have DisponivelEmReadOnly set. For example, Visible True, PossuiPermissao
            ' True and DisponivelEmReadOnly False give True in an editable list but False in a
            ' read-only one.
            Return Visible And PossuiPermissao And ((Me.DisponivelEmReadOnly And bListaReadOnly) Or Not bListaReadOnly)
        End Function

        Friend Property CheckOnClick() As Boolean
            Get
                Return Me.mbCheckOnClick
            End Get
            Set(value As Boolean)
                ' Unlike the other flags, this one raises no change event.
                Me.mbCheckOnClick = value
            End Set
        End Property

        Public Event AtualizaLista()

    End Class
End Namespace
