' Declares two XML-serializable records that derive from appED. marcaED holds a tipoVeiculoED
' through its tipoVeiculoED property, so a serialized marcaED carries the nested record as a child
' element. Each setter stores its value and then calls RaisePropertyChanged, inherited from appED,
' with the property's name. The Long members pair with XmlIgnore'd Specified flags that decide
' whether the number is written.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvMarcaSoapWS
    
    ''' <summary>
    ''' Element order follows the Order values, not declaration order: nomeMarca (0),
    ''' nomeMarcaAgrupadorSite (1), nroIntMarca (2), nroIntMarcaAgrupadorSite (3), tipoVeiculoED
    ''' (4), tpSituacao (5). Adding or moving a member means renumbering so the sequence still
    ''' matches the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits appED
        
        Private nroIntMarcaField As Long
        
        Private nomeMarcaField As String
        
        ''' <summary>
        ''' This is the Specified flag for nroIntMarca. XmlSerializer writes nroIntMarca only when
        ''' this is True and sets it to True after reading the element, so zero and absent stay
        ''' distinguishable.
        ''' </summary>
        Private nroIntMarcaFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
        Private nroIntMarcaAgrupadorSiteField As Long
        
        Private nroIntMarcaAgrupadorSiteFieldSpecified As Boolean
        
        Private nomeMarcaAgrupadorSiteField As String
        
        ''' <summary>
        ''' This has Order 2 even though it is declared first, so it is written third.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True along with nroIntMarca before sending. For example, nroIntMarca = 7
        ''' with this left False produces no nroIntMarca element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaSpecified() As Boolean
            Get
                Return Me.nroIntMarcaFieldSpecified
            End Get
            Set
                Me.nroIntMarcaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntMarcaAgrupadorSite is another Long, so it pairs with
        ''' nroIntMarcaAgrupadorSiteSpecified in the same way as nroIntMarca.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntMarcaAgrupadorSite() As Long
            Get
                Return Me.nroIntMarcaAgrupadorSiteField
            End Get
            Set
                Me.nroIntMarcaAgrupadorSiteField = value
                Me.RaisePropertyChanged("nroIntMarcaAgrupadorSite")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMarcaAgrupadorSiteSpecified() As Boolean
            Get
                Return Me.nroIntMarcaAgrupadorSiteFieldSpecified
            End Get
            Set
                Me.nroIntMarcaAgrupadorSiteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMarcaAgrupadorSiteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nomeMarcaAgrupadorSite() As String
            Get
                Return Me.nomeMarcaAgrupadorSiteField
            End Get
            Set
                Me.nomeMarcaAgrupadorSiteField = value
                Me.RaisePropertyChanged("nomeMarcaAgrupadorSite")
            End Set
        End Property
        
        ''' <summary>
        ''' This holds a reference to a nested record. Nothing leaves the element out; otherwise the
        ''' whole tipoVeiculoED is serialized inside this element, with its own ordered children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        ''' <summary>
        ''' tpSituacao is the last element at Order 5, and it is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Here the Order values 0 to 4 match declaration order. Only codTipoVeiculo has a Specified
    ''' flag; the string members are simply omitted when they are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits appED
        
        Private codCredenciadoField As String
        
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtAbreviaturaField As String
        
        Private txtDescricaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTipoVeiculo() As Long
            Get
                Return Me.codTipoVeiculoField
            End Get
            Set
                Me.codTipoVeiculoField = value
                Me.RaisePropertyChanged("codTipoVeiculo")
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same pairing as nroIntMarcaSpecified: set it to True when assigning
        ''' codTipoVeiculo, otherwise the code is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoVeiculoSpecified() As Boolean
            Get
                Return Me.codTipoVeiculoFieldSpecified
            End Get
            Set
                Me.codTipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoVeiculoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property txtAbreviatura() As String
            Get
                Return Me.txtAbreviaturaField
            End Get
            Set
                Me.txtAbreviaturaField = value
                Me.RaisePropertyChanged("txtAbreviatura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property txtDescricao() As String
            Get
                Return Me.txtDescricaoField
            End Get
            Set
                Me.txtDescricaoField = value
                Me.RaisePropertyChanged("txtDescricao")
            End Set
        End Property
    End Class
    
End Namespace
