' Wraps one estoqueED value as the arg0 element of a message in the grupo XML namespace. It raises
' PropertyChanged each time arg0 is assigned so bound views pick up the change, and the Long reply
' comes back in buscaNroSequencialGrupoResponse.
Namespace CdvGrupoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class buscaNroSequencialGrupo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to the caller's estoqueED, not a copy, so later changes to that object
        ''' appear when this wrapper is serialized.
        ''' </summary>
        Private arg0Field As estoqueED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As estoqueED)
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
