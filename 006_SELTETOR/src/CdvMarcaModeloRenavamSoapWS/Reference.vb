' Defines XML-serializable data holders for a remote SOAP service. One search object holds two
' Date bounds and a Long, and ordem and propLista have the same shape as the types of the same
' names in CdvLogSoapWS. Each setter stores its value and then raises PropertyChanged with its own
' property name. In the search object, each value is paired with a Specified flag that
' XmlSerializer checks, so a value reaches the XML only when its flag is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvMarcaModeloRenavamSoapWS
    
    ''' <summary>
    ''' The XML namespace here is cdv.teltalix.com. This differs from the remote.cdv.teltalix.com
    ''' namespace that ordem and propLista use below, so the two cannot share one XmlType namespace
    ''' setting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class pesquisaMarcaModeloRenavamVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date and Long cannot be Nothing, so the Boolean partner of each value field is the only
        ''' way to tell "not sent" apart from a real value such as 0 or Date.MinValue.
        ''' </summary>
        Private dataPeriodoFimField As Date
        
        ''' <summary>
        ''' XmlSerializer finds each flag by its name, the value property's name followed by
        ''' Specified, and XmlIgnore keeps the flag itself out of the XML. Renaming either side
        ''' breaks the pairing, and the value element would then always be written.
        ''' </summary>
        Private dataPeriodoFimFieldSpecified As Boolean
        
        Private dataPeriodoIniField As Date
        
        Private dataPeriodoIniFieldSpecified As Boolean
        
        Private matriculaField As Long
        
        Private matriculaFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dataPeriodoFim() As Date
            Get
                Return Me.dataPeriodoFimField
            End Get
            Set
                Me.dataPeriodoFimField = value
                ' Assigning a date does not set dataPeriodoFimSpecified. With the flag still
                ' False, no dataPeriodoFim element is written, so the caller must also set the
                ' flag to True.
                Me.RaisePropertyChanged("dataPeriodoFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataPeriodoFimSpecified() As Boolean
            Get
                Return Me.dataPeriodoFimFieldSpecified
            End Get
            Set
                Me.dataPeriodoFimFieldSpecified = value
                Me.RaisePropertyChanged("dataPeriodoFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dataPeriodoIni() As Date
            Get
                Return Me.dataPeriodoIniField
            End Get
            Set
                Me.dataPeriodoIniField = value
                ' Order 1 places dataPeriodoIni after dataPeriodoFim in the XML, which is the
                ' reverse of the field order above.
                Me.RaisePropertyChanged("dataPeriodoIni")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataPeriodoIniSpecified() As Boolean
            Get
                Return Me.dataPeriodoIniFieldSpecified
            End Get
            Set
                ' When reading XML, the serializer sets this flag to True for an element it finds,
                ' so a False flag after deserialization means the element was absent.
                Me.dataPeriodoIniFieldSpecified = value
                Me.RaisePropertyChanged("dataPeriodoIniSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property matricula() As Long
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
                ' For example, matricula = 12345 with matriculaSpecified False sends no matricula
                ' element. After setting matriculaSpecified = True, the output contains
                ' <matricula>12345</matricula>.
                Me.RaisePropertyChanged("matricula")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property matriculaSpecified() As Boolean
            Get
                Return Me.matriculaFieldSpecified
            End Get
            Set
                Me.matriculaFieldSpecified = value
                Me.RaisePropertyChanged("matriculaSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the Nothing test and the invoke on the same handler list, even
            ' if handlers are removed in between.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This ordem is a separate .NET type from CdvLogSoapWS.ordem even though its XML shape is
        ''' the same. An instance cannot be passed to the other client without copying its fields
        ''' into a new object.
        ''' </summary>
        Private ascField As Boolean
        
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                Me.ascField = value
                Me.RaisePropertyChanged("asc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                ' As with every setter in this file, PropertyChanged fires even when the value
                ' does not change.
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Neither inicio nor tamanho has a Specified flag, so both are always written, and each
        ''' appears as 0 when unset.
        ''' </summary>
        Private inicioField As Integer
        
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                ' Each item is written as its own ordem element with no wrapper. An empty array
                ' writes no ordem elements, and a Nothing item becomes an xsi:nil element.
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same copy-then-test pattern as the other classes, so a handler removed
            ' concurrently cannot cause a NullReferenceException here.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
