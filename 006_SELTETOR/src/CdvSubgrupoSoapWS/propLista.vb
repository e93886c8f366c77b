' Holds the list-control values carried by appED: two Integer fields and an array of ordem
' entries. Each setter raises this class's own PropertyChanged event.
Imports System.Xml.Serialization

Namespace CdvSubgrupoSoapWS


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
Public Class propLista
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' inicio and tamanho have no Specified flags, so both are always written, as 0 if never
    ''' assigned.
    ''' </summary>
    Private inicioField As Integer
    
    Private ordemField() As ordem
    
    Private tamanhoField As Integer
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property inicio() As Integer
        Get
            Return Me.inicioField
        End Get
        Set
            Me.inicioField = value
            Me.RaisePropertyChanged("inicio")
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry becomes a repeated ordem element with no wrapper. A Nothing array writes nothing,
    ''' and a Nothing entry is written as xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
    Public Property ordem() As ordem()
        Get
            Return Me.ordemField
        End Get
        Set
            Me.ordemField = value
            Me.RaisePropertyChanged("ordem")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property tamanho() As Integer
        Get
            Return Me.tamanhoField
        End Get
        Set
            Me.tamanhoField = value
            Me.RaisePropertyChanged("tamanho")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This event is separate from appED's, so a handler on the owning entity does not hear changes
    ''' made here.
    ''' </summary>
    Protected Overloads Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
