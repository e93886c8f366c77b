' Combo box control that re-exposes its base class's members through Overloads properties and
' methods, most of which pass straight to MyBase. A few add behaviour: enabling autocomplete picks
' the list items as the source when none is set, the ItemData setter converts to Integer, and
' setContents fills the list from one delimited string. The item list, history settings, value
' lookup by column or property name and permission-aware adds are all handled by the base, so the
' control's state lives there.
Imports System.ComponentModel
Imports NorteNix.Servidor
Imports System.Management

Namespace Controls.Gerais
Public Class prCombo

#Region "Propriedades herdadas"
    Public Overloads Property AutoCompleteMode() As System.Windows.Forms.AutoCompleteMode
        Get
            Return MyBase.AutoCompleteMode
        End Get
        Set(ByVal Value As Windows.Forms.AutoCompleteMode)
            ' Any completion mode with no source would have nothing to complete from, so ListItems
            ' is chosen. A source set earlier is kept, and setting None leaves the source
            ' unchanged.
            If Value <> Windows.Forms.AutoCompleteMode.None _
                AndAlso MyBase.AutoCompleteSource = Windows.Forms.AutoCompleteSource.None Then
                MyBase.AutoCompleteSource = Windows.Forms.AutoCompleteSource.ListItems
            End If
            MyBase.AutoCompleteMode = Value
        End Set
    End Property

    Public Overloads Property AutoCompleteSource() As System.Windows.Forms.AutoCompleteSource
        Get
            Return MyBase.AutoCompleteSource
        End Get
        Set(ByVal Value As Windows.Forms.AutoCompleteSource)
            MyBase.AutoCompleteSource = Value
        End Set
    End Property

    Public Overloads Property Sorted() As Boolean
        Get
            Return MyBase.Sorted
        End Get
        Set(ByVal Value As Boolean)
            MyBase.Sorted = Value
        End Set
    End Property

    Public Overloads Property DropDownStyle() As System.Windows.Forms.ComboBoxStyle
        Get
            Return MyBase.DropDownStyle
        End Get
        Set(ByVal Value As Windows.Forms.ComboBoxStyle)
            MyBase.DropDownStyle = Value
        End Set
    End Property


    Public Overloads Property UsarHistorico() As Boolean
        Get
            Return MyBase.UsarHistorico
        End Get
        Set(ByVal value As Boolean)
            MyBase.UsarHistorico = Value
        End Set
    End Property

    Public Overloads Property NomeChaveHistorico() As String
        Get
            Return MyBase.NomeChaveHistorico
        End Get
        Set(ByVal Value As String)
            MyBase.NomeChaveHistorico = Value
        End Set
    End Property
#End Region

#Region "Métodos e propriedades próprias"

#End Region

#Region "Métodos herdados"

#Region "Itens"
    ''' <summary>
    ''' Each member in this region forwards to the same-named base member with its arguments
    ''' unchanged, except the ItemData setter.
    ''' </summary>
    Public Overloads Sub RemoveItem(ByVal iIndex As Integer)
        MyBase.RemoveItem(iIndex)
    End Sub

    ''' <summary>
    ''' As the Default property, combo(i) reads or writes ItemData for index i.
    ''' </summary>
    Default Overloads Property ItemData(ByVal iIndex As Integer) As Object
        Get
            Return MyBase.ItemData(iIndex)
        End Get
        Set(ByVal Value As Object)
            ' CInt throws for values that cannot become an Integer, such as a non-numeric string.
            ' It rounds fractions to even, so 2.5 is stored as 2 and 3.5 as 4.
            MyBase.ItemData(iIndex) = CInt(Value)
        End Set
    End Property

    Public Overloads Sub Clear()
        MyBase.Clear()
    End Sub

    ''' <summary>
    ''' The default position -1 is passed on unchanged to the base AddItem.
    ''' </summary>
    Overloads Sub AddItem(ByVal objItem As Object, Optional ByVal iIndex As Integer = -1)
        MyBase.AddItem(objItem, iIndex)
    End Sub

    Overloads Sub AddItem(ByVal objItens() As Object)
        MyBase.AddItem(objItens)
    End Sub

    ''' <summary>
    ''' A String argument binds to this overload rather than the Object one, so setContents lands
    ''' here.
    ''' </summary>
    Overloads Sub AddItem(ByVal sItem As String, Optional ByVal iIndex As Integer = -1)
        MyBase.AddItem(sItem, iIndex)
    End Sub

#End Region

    Public Overloads Property MaxLength() As Integer
        Get
            Return MyBase.MaxLength
        End Get
        Set(ByVal Value As Integer)
            MyBase.MaxLength = Value
        End Set
    End Property

    Public Overloads Property ValueCol() As Integer
        Get
            Return MyBase.ValueCol
        End Get
        Set(ByVal value As Integer)
            MyBase.ValueCol = value
        End Set
    End Property

    Public Overloads Property ColDelim() As String
        Get
            Return MyBase.ColDelim
        End Get
        Set(ByVal value As String)
            MyBase.ColDelim = value
        End Set
    End Property

    ''' <summary>
    ''' Content serialization makes the designer write each item into the form's generated code, so
    ''' items entered at design time persist.
    ''' </summary>
    <System.ComponentModel.Browsable(True), _
     System.ComponentModel.Bindable(True), _
     System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Always), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Overloads ReadOnly Property Items() As System.Windows.Forms.ComboBox.ObjectCollection
        Get
            Return MyBase.Items
        End Get
    End Property

    ''' <summary>
    ''' Both the two-character "??" sequence and CRLF become item separators. Example: "A??B" &amp;
    ''' vbCrLf &amp; "C" &amp; vbCrLf yields items A, B and C, and the trailing empty piece is
    ''' skipped. Empty pieces elsewhere, such as in "A????B", are added as empty items.
    ''' </summary>
    Public Overloads Sub setContents(ByVal contents As String)
        Dim aItems() As String
        Dim i As Int16
        contents = contents.Replace("??", "§").Replace(vbCrLf, "§")
        ' Splits on the single marker, so a "§" already present in the input also separates items.
        aItems = contents.Split("§")
        For i = 0 To aItems.Length - 1
            ' necessario para uso com uso de contents contendo delimitador de fim
            ' no final
            If i = aItems.Length - 1 And aItems(i) = "" Then Exit For
            AddItem(aItems(i))
        Next
    End Sub

    Public Overloads Function NewIndex() As Integer
        Return MyBase.NewIndex()
    End Function

    Public Overloads Property SomenteMaiusculas() As Boolean
        Get
            Return MyBase.SomenteMaiusculas
        End Get
        Set(ByVal Value As Boolean)
            MyBase.SomenteMaiusculas = Value
        End Set
    End Property

    ''' <summary>
    ''' The permission, given either as an object or as window, transaction and function names, goes
    ''' to the base along with the insert position, which defaults to -1.
    ''' </summary>
    Public Overloads Sub AddItemComPerm(ByVal objItem As Object, ByVal objPerm As Servidor.Permissoes.Permissao, Optional ByVal iIndex As Integer = -1)
        MyBase.AddItemComPerm(objItem, objPerm, iIndex)
    End Sub

    Public Overloads Sub AddItemComPerm(ByVal objItem As Object, ByVal sWindow As String, ByVal sTransacao As String, ByVal sFuncao As String, Optional ByVal iIndex As Integer = -1)
        MyBase.AddItemComPerm(objItem, sWindow, sTransacao, sFuncao, iIndex)
    End Sub


    Public Overloads Property DisplayMember() As String
        Get
            Return MyBase.DisplayMember
        End Get
        Set(ByVal Value As String)
            MyBase.DisplayMember = Value
        End Set
    End Property

    Public Overloads Property ValueMember() As String
        Get
            Return MyBase.ValueMember
        End Get
        Set(ByVal Value As String)
            MyBase.ValueMember = Value
        End Set
    End Property

    ''' <summary>
    ''' Value is reachable by column index or, in the next overload, by property name, and both
    ''' reads and writes go to the base.
    ''' </summary>
    Public Overloads Property Value(ByVal iCol As Integer) As Object
        Get
            Return MyBase.Value(iCol)
        End Get
        Set(ByVal value As Object)
            MyBase.Value(iCol) = value
        End Set
    End Property

    Public Overloads Property Value(ByVal sPropriedade As String) As Object
        Get
            Return MyBase.Value(sPropriedade)
        End Get
        Set(ByVal value As Object)
            MyBase.Value(sPropriedade) = value
        End Set
    End Property

#End Region

#Region "Métodos e propriedades próprios"

#End Region

End Class
End Namespace
