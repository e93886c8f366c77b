' Stand-in for the VB6 control arrays LabelArray, ButtonArray, GroupBoxArray and PanelArray of
' Microsoft.VisualBasic.Compatibility.VB6, which Mono has no runtime copy of. Only the members the
' NorteNix designers and forms use (SetIndex, GetIndex, Item, Count, ButtonArray.Click).
Imports System.ComponentModel
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class LabelArray
        Inherits BaseControlArray

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Public Sub SetIndex(ByVal o As Label, ByVal Index As Short)
            BaseSetIndex(o, Index)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As Label
            Get
                Return CType(BaseGetItem(Index), Label)
            End Get
        End Property

        ''' <summary>
        ''' Empty in this stub, so a LabelArray raises no events of its members, unlike the
        ''' library's LabelArray, which forwards events such as Click with the member as sender.
        ''' </summary>
        Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
        End Sub

        Protected Overrides Function GetControlInstanceType() As Type
            Return GetType(Label)
        End Function
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray

        ''' <summary>Raised with the member button as sender.</summary>
        Public Event Click As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Public Function GetIndex(ByVal o As Button) As Short
            Return BaseGetIndex(o)
        End Function

        Public Sub SetIndex(ByVal o As Button, ByVal Index As Short)
            BaseSetIndex(o, Index)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As Button
            Get
                Return CType(BaseGetItem(Index), Button)
            End Get
        End Property

        Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
            AddHandler CType(o, Button).Click, AddressOf HandleClick
        End Sub

        Private Sub HandleClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Protected Overrides Function GetControlInstanceType() As Type
            Return GetType(Button)
        End Function
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Public Sub SetIndex(ByVal o As GroupBox, ByVal Index As Short)
            BaseSetIndex(o, Index)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As GroupBox
            Get
                Return CType(BaseGetItem(Index), GroupBox)
            End Get
        End Property

        ''' <summary>
        ''' Empty too here and in PanelArray below: members' events are not forwarded, unlike the
        ''' library's arrays.
        ''' </summary>
        Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
        End Sub

        Protected Overrides Function GetControlInstanceType() As Type
            Return GetType(GroupBox)
        End Function
    End Class

    Public Class PanelArray
        Inherits BaseControlArray

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Public Sub SetIndex(ByVal o As Panel, ByVal Index As Short)
            BaseSetIndex(o, Index)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As Panel
            Get
                Return CType(BaseGetItem(Index), Panel)
            End Get
        End Property

        Protected Overrides Sub HookUpControlEvents(ByVal o As Object)
        End Sub

        Protected Overrides Function GetControlInstanceType() As Type
            Return GetType(Panel)
        End Function
    End Class

End Namespace
