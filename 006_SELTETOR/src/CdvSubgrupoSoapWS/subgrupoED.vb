' Data class for one subgrupo record exchanged with the SOAP service, serialized by XmlSerializer
' as unqualified child elements in a fixed order. Each property setter stores the value and then
' calls the inherited RaisePropertyChanged with the property's name. Listeners therefore hear of
' every assignment, even when the value is unchanged. The two Long members have Specified
' companions that decide whether their elements appear in the XML at all.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvSubgrupoSoapWS
    
    ''' <summary>
    ''' Derives from appED. XmlSerializer writes the inherited members before the six ordered
    ''' elements declared here, all under the type namespace set on XmlType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class subgrupoED
        Inherits SELTETOR.CdvSubgrupoSoapWS.appED
        
        Private codCredenciadoField As String
        
        Private grupoEDField As SELTETOR.CdvSubgrupoSoapWS.grupoED
        
        ''' <summary>
        ''' Holds 0 until it is set. That 0 is written to the XML only when the matching Specified
        ''' flag is True.
        ''' </summary>
        Private nroIntSubgrupoField As Long
        
        ''' <summary>
        ''' XmlSerializer reads this flag when serializing, to decide whether to write
        ''' nroIntSubgrupo. It sets the flag True when deserializing if the element was present.
        ''' </summary>
        Private nroIntSubgrupoFieldSpecified As Boolean
        
        Private nroSequencialSubgrupoField As Long
        
        Private nroSequencialSubgrupoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtNomeSubgrupoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                ' Raised after the store, so a handler that reads codCredenciado already sees the
                ' new value.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property grupoED() As SELTETOR.CdvSubgrupoSoapWS.grupoED
            Get
                Return Me.grupoEDField
            End Get
            Set
                Me.grupoEDField = value
                Me.RaisePropertyChanged("grupoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places this element after grupoED and before nroSequencialSubgrupo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntSubgrupo() As Long
            Get
                Return Me.nroIntSubgrupoField
            End Get
            Set
                Me.nroIntSubgrupoField = value
                Me.RaisePropertyChanged("nroIntSubgrupo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag off the wire. Assigning nroIntSubgrupo does not set it, so
        ''' both must be assigned for the number to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubgrupoSpecified() As Boolean
            Get
                Return Me.nroIntSubgrupoFieldSpecified
            End Get
            Set
                Me.nroIntSubgrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubgrupoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroSequencialSubgrupo() As Long
            Get
                Return Me.nroSequencialSubgrupoField
            End Get
            Set
                Me.nroSequencialSubgrupoField = value
                Me.RaisePropertyChanged("nroSequencialSubgrupo")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as nroIntSubgrupoSpecified: nroSequencialSubgrupo is emitted only while this
        ''' flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialSubgrupoSpecified() As Boolean
            Get
                Return Me.nroSequencialSubgrupoFieldSpecified
            End Get
            Set
                Me.nroSequencialSubgrupoFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialSubgrupoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtNomeSubgrupo() As String
            Get
                Return Me.txtNomeSubgrupoField
            End Get
            Set
                Me.txtNomeSubgrupoField = value
                Me.RaisePropertyChanged("txtNomeSubgrupo")
            End Set
        End Property
    End Class
End Namespace
