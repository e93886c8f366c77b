' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.BaseControlArray (VB6 control arrays),
' which Mono has no runtime copy of. Written from its subclasses in NorteNix VBant/CtrlArray and
' from the designers that use the arrays.
Imports System.ComponentModel

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' Keeps controls under a Short index. Each member's events are handed to the subclass's
    ''' HookUpControlEvents once: at EndInit for members set during BeginInit/EndInit, at once
    ''' for members set outside it.
    ''' </summary>
    Public MustInherit Class BaseControlArray
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly mItems As New SortedList(Of Short, Object)
        Private ReadOnly mHooked As New List(Of Object)
        Private mInitializing As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        ''' <summary>Wires one member's events to the array's events.</summary>
        Protected MustOverride Sub HookUpControlEvents(ByVal o As Object)

        ''' <summary>The type of control this array holds.</summary>
        Protected MustOverride Function GetControlInstanceType() As Type

        Public ReadOnly Property Count() As Short
            Get
                Return CShort(mItems.Count)
            End Get
        End Property

        Protected Function BaseCanExtend(ByVal Target As Object) As Boolean
            Return GetControlInstanceType().IsInstanceOfType(Target)
        End Function

        ''' <summary>Index of a member, -1 if it is none.</summary>
        Protected Function BaseGetIndex(ByVal o As Object) As Short
            Dim i As Integer = mItems.IndexOfValue(o)
            If i < 0 Then Return -1
            Return mItems.Keys(i)
        End Function

        Protected Sub BaseSetIndex(ByVal o As Object, ByVal Index As Short, Optional ByVal fIsDynamic As Boolean = False)
            BaseResetIndex(o)
            mItems(Index) = o
            If Not mInitializing Then Hook(o)
        End Sub

        Protected Function BaseGetItem(ByVal Index As Short) As Object
            Return mItems(Index)
        End Function

        Protected Function BaseShouldSerializeIndex(ByVal o As Object) As Boolean
            Return mItems.ContainsValue(o)
        End Function

        Protected Sub BaseResetIndex(ByVal o As Object)
            Dim i As Integer = mItems.IndexOfValue(o)
            If i >= 0 Then mItems.RemoveAt(i)
        End Sub

        Private Sub Hook(ByVal o As Object)
            If mHooked.Contains(o) Then Return
            mHooked.Add(o)
            HookUpControlEvents(o)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInitializing = False
            For Each o As Object In mItems.Values
                Hook(o)
            Next
        End Sub

    End Class

End Namespace
