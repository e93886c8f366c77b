' Dropdown base for vehicle domain lists. The constructor fills the combo through MontaItems,
' which reads a cached list from getLista; subclasses choose the list by overriding Tipo or
' getLista. A blank entry with code 0 always sits at index 0, so IsValid and Codigo treat index 0
' or no selection as "no value". Codigo maps a numeric code to a combo position by matching the
' description text.
Imports NorteNix.Util.Veiculos
Imports NorteNix.MDI.GDD.ManutBD
Imports System.ComponentModel
Namespace Controls.Veiculos
Public Class BaseVei

    ''' <summary>
    ''' A value of -1 selects no domain; subclasses override Tipo instead of setting this field.
    ''' </summary>
    Private miTipo As NorteNix.Util.Veiculos.VeiDominios = -1

    Private moLista As List(Of ItemDominioED)
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        TipoTexto = TipoDigitacao.QualquerCaracter
        ComboBox1.DisplayMember = "Descricao"
        'Add any initialization after the InitializeComponent() call.
        MontaItems()
        ComboBox1.AutoCompleteMode = AutoCompleteMode.Append
        ComboBox1.AutoCompleteSource = AutoCompleteSource.ListItems
    End Sub

    Private Sub MontaItems()

        ' With no list (no database handler or no domain name), the combo is left untouched.
        If getLista() Is Nothing Then Return
        Try
            Me.Clear()
            Dim oItem As New ItemDominioED
            oItem.Codigo = 0
            oItem.Descricao = ""
            AddItem(oItem)
            ' Inactive items stay in the cached list but are not added to the combo.
            For Each OI As ItemDominioED In getLista()
                If OI.Ativo Then
                    AddItem(OI)
                End If
            Next
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Protected Overridable Function getLista() As List(Of ItemDominioED)
        ' Only a non-Nothing result is cached, so a failed lookup is tried again on the next call.
        If moLista Is Nothing AndAlso FunVei.getTrataBD() IsNot Nothing Then
            Dim sNomeDominio As String = FunVei.getNomeDominio(Me.Tipo)
            If Not sNomeDominio = "" Then
                moLista = FunVei.getTrataBD().RetornaListaDominio(sNomeDominio)
            End If
        End If
        Return moLista
    End Function

    Function IsValid() As Boolean
        Return (ComboBox1.SelectedIndex > 0)
    End Function

    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), EditorBrowsable(EditorBrowsableState.Always), Bindable(False), Browsable(False)> _
    Public Shadows Property Codigo() As Short
        Get
            If ComboBox1.SelectedItem Is Nothing Then
                Return 0
            Else
                Return ComboBox1.SelectedItem.Codigo
            End If
        End Get
        Set(ByVal Value As Short)
            ' For example, an inactive code finds a description, but FindStringExact then returns
            ' -1 because that item was never added, so nothing is selected. Code 0 also ends at
            ' -1, since the blank entry is not in the list.
            Dim sDescricao = ""
            If getLista() IsNot Nothing Then
                For Each oDom As ItemDominioED In getLista()
                    If oDom.Codigo = Value Then
                        sDescricao = oDom.Descricao
                    End If
                Next
            End If

            If sDescricao = "" Then
                ComboBox1.SelectedIndex = -1
            Else
                Dim idx As Integer = ComboBox1.FindStringExact(sDescricao)
                ComboBox1.SelectedIndex = idx
            End If

        End Set
    End Property

    ''' <summary>
    ''' This read-only shadow hides the setter when the control is used through a BaseVei reference.
    ''' </summary>
    Shadows ReadOnly Property Text() As String
        Get
            Return MyBase.Text
        End Get
    End Property

    Protected Overridable ReadOnly Property Tipo() As NorteNix.Util.Veiculos.VeiDominios
        Get
            Return miTipo
        End Get
    End Property
End Class
End Namespace
