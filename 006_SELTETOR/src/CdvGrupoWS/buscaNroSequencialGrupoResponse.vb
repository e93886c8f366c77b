' Holds the Long value returned in the grupo XML namespace, together with a flag that tells
' whether the value was present. The property is written as [return] because return is a Visual
' Basic keyword, but the element name in the XML stays return. Every setter raises PropertyChanged
' with the property's name.
Namespace CdvGrupoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://grupo.cdv.teltalix.com/")>  _
    Public Class buscaNroSequencialGrupoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private returnField As Long
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads a return element, and it writes return
        ''' only while this is True. So a result of 0 with this flag False means no value arrived.
        ''' </summary>
        Private returnFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                Return Me.returnField
            End Get
            Set(ByVal value As Long)
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property returnSpecified() As Boolean
            Get
                Return Me.returnFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.returnFieldSpecified = value
                Me.RaisePropertyChanged("returnSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
