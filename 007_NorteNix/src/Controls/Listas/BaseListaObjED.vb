Imports System.ComponentModel
Imports NorteNix.Util

Namespace Controls.Listas
    ''' <summary>
    ''' List of BaseObjED items that can be read by position or by Name. Positions start at 1
    ''' unless SetaBaseIndiceZERO(True) was called. Every change is announced by an event, and a
    ''' property change of any item held is passed on as ObjetoModificado.
    ''' </summary>
    Public MustInherit Class BaseListaObjED(Of T As BaseObjED)
        Implements IEnumerable(Of T)

        ''' <summary>
        ''' Items in the order added or inserted; a position p given to the members maps to
        ''' moItens(p - Base).
        ''' </summary>
        Private moItens As New List(Of T)
        ''' <summary>
        ''' False means positions count from 1; the same flag serves every indexed member, and
        ''' changing it moves no item.
        ''' </summary>
        Protected mbBaseIndiceZERO As Boolean = False

        Public Event Add_(ByVal oObjED As T)
        Public Event Insert_(ByVal iIndex As Integer, ByVal oObjED As T)
        Public Event Remove_(ByVal iIndex As Integer, ByVal sName As String)
        Public Event Clear_()
        Public Event ObjetoModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs)

        ''' <summary>
        ''' Clone calls this for each item to get an empty object of the derived kind before copying
        ''' into it.
        ''' </summary>
        Public MustOverride Function NovoObj() As T
        ''' <summary>
        ''' Clone calls this to get an empty list of the derived type, so the copy keeps the
        ''' subclass.
        ''' </summary>
        Public MustOverride Function NovaLista() As BaseListaObjED(Of T)

        ''' <summary>
        ''' Only the reading of positions changes: with base 1, Item(1) is the first item; after
        ''' SetaBaseIndiceZERO(True), Item(1) is the second.
        ''' </summary>
        Public Sub SetaBaseIndiceZERO(ByVal bBaseZERO As Boolean)
            mbBaseIndiceZERO = bBaseZERO
        End Sub

        Private ReadOnly Property Base() As Integer
            Get
                Return If(mbBaseIndiceZERO, 0, 1)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return moItens.Count
            End Get
        End Property

        ''' <summary>
        ''' With base 1, Item(3) reads moItens(2); 0, or anything past Count, makes List throw.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal iIndex As Integer) As T
            Get
                Return moItens(iIndex - Base)
            End Get
        End Property

        ''' <summary>
        ''' Names compare without regard to case; Nothing when no item has that name.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal sName As String) As T
            Get
                Dim i As Integer = IndiceInterno(sName)
                Return If(i < 0, Nothing, moItens(i))
            End Get
        End Property

        Private Function IndiceInterno(ByVal sName As String) As Integer
            ' FindIndex returns the first match, so with duplicate names only the first is found;
            ' -1 when none matches.
            Return moItens.FindIndex(Function(o) String.Equals(o.Name, sName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Function Contains(ByVal sName As String) As Boolean
            Return IndiceInterno(sName) >= 0
        End Function

        ''' <summary>
        ''' Duplicates are allowed; the item's change notice is hooked so it comes back out as
        ''' ObjetoModificado.
        ''' </summary>
        Public Sub Add(ByVal oObjED As T)
            moItens.Add(oObjED)
            AddHandler oObjED.PropriedadeModificada, AddressOf ItemModificado
            RaiseEvent Add_(oObjED)
        End Sub

        Public Sub AddRange(ByVal aObjED() As T)
            For Each oObjED As T In aObjED
                Add(oObjED)
            Next
        End Sub

        ''' <summary>
        ''' iIndex is in the list's base; with base 1 and 3 items, Insert(4, x) appends. The event
        ''' carries iIndex as given, not the internal index.
        ''' </summary>
        Public Sub Insert(ByVal iIndex As Integer, ByVal oObjED As T)
            moItens.Insert(iIndex - Base, oObjED)
            AddHandler oObjED.PropriedadeModificada, AddressOf ItemModificado
            RaiseEvent Insert_(iIndex, oObjED)
        End Sub

        Public Sub Remove(ByVal iIndex As Integer)
            ' The item is read first so its handler can be detached and its Name reported after it
            ' leaves the list.
            Dim oObjED As T = moItens(iIndex - Base)
            ' Detached before removal, so a removed item's later changes no longer reach
            ' ObjetoModificado.
            RemoveHandler oObjED.PropriedadeModificada, AddressOf ItemModificado
            moItens.RemoveAt(iIndex - Base)
            RaiseEvent Remove_(iIndex, oObjED.Name)
        End Sub

        Public Sub Remove(ByVal sName As String)
            Dim i As Integer = IndiceInterno(sName)
            ' Converts the internal index back to the list's base before calling the positional
            ' Remove, which subtracts Base again; an unknown name does nothing.
            If i >= 0 Then Remove(i + Base)
        End Sub

        ''' <summary>
        ''' Every handler is detached, then a single Clear_ is raised, not one Remove_ per item.
        ''' </summary>
        Public Sub Clear()
            For Each oObjED As T In moItens
                RemoveHandler oObjED.PropriedadeModificada, AddressOf ItemModificado
            Next
            moItens.Clear()
            RaiseEvent Clear_()
        End Sub

        ''' <summary>
        ''' New list of the same kind and index base, holding a copy of each item made by
        ''' FunGen.ClonarObjeto.
        ''' </summary>
        Public Function Clone() As BaseListaObjED(Of T)
            ' NovoObj, FunGen.ClonarObjeto and Add are used per item, so the clone holds new
            ' objects and listens to their own change notices.
            Dim oClone As BaseListaObjED(Of T) = NovaLista()
            For Each oObjED As T In moItens
                Dim oNovo As Object = NovoObj()
                FunGen.ClonarObjeto(oNovo, oObjED)
                ' Add is used rather than touching the clone's list directly, so the clone raises
                ' Add_ for each copy.
                oClone.Add(CType(oNovo, T))
            Next
            Return oClone
        End Function

        ''' <summary>
        ''' Passes the item as sender, so a listener can tell which item changed.
        ''' </summary>
        Private Sub ItemModificado(ByVal sender As Object, ByVal e As ObjEDEventArgs)
            RaiseEvent ObjetoModificado(sender, e)
        End Sub

        ''' <summary>
        ''' Enumerates in stored order whatever the index base.
        ''' </summary>
        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return moItens.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return moItens.GetEnumerator()
        End Function

    End Class
End Namespace
