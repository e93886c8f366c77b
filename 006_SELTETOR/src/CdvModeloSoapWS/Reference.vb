' XmlSerializer data classes for CdvModeloSoapWS. A modeloED points to a marcaED, a
' modeloGenericoED and a tipoVeiculoED, and marcaED points to its own tipoVeiculoED, so one
' modeloED serializes as a nested element tree. Every setter stores its value and then calls the
' inherited RaisePropertyChanged with the property name. Elements are written in each property's
' Order. Long and Short properties have an XmlIgnore Specified flag that decides whether their
' element is written at all, so callers set both. This marcaED is a separate type from
' CdvMarcaSoapWS.marcaED, and one cannot be passed where the other is expected.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvModeloSoapWS
    
    ''' <summary>
    ''' Elements are unqualified and written in Order from comecaCom (0) to tpSituacao (8), while
    ''' the type itself sits in the namespace given by XmlType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloED
        Inherits appED
        
        ''' <summary>
        ''' comecaCom and inclusao have no Specified flag, so XmlSerializer always writes them,
        ''' including when the value is False.
        ''' </summary>
        Private comecaComField As Boolean
        
        Private inclusaoField As Boolean
        
        Private marcaEDField As marcaED
        
        Private modeloGenericoEDField As modeloGenericoED
        
        Private nomeModeloField As String
        
        Private nroIntModeloField As Long
        
        ''' <summary>
        ''' Paired with nroIntModeloField: XmlSerializer writes the nroIntModelo element only when
        ''' this is True, and sets it to True when it reads that element.
        ''' </summary>
        Private nroIntModeloFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        ''' <summary>
        ''' Short holds -32768 to 32767. Narrowing a larger number into it throws OverflowException.
        ''' </summary>
        Private tpParametroPesquisaField As Short
        
        Private tpParametroPesquisaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' The field is assigned before RaisePropertyChanged, so a listener reading comecaCom
        ''' already sees the new value. The notification is raised even when the value is unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property comecaCom() As Boolean
            Get
                Return Me.comecaComField
            End Get
            Set
                Me.comecaComField = value
                Me.RaisePropertyChanged("comecaCom")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property inclusao() As Boolean
            Get
                Return Me.inclusaoField
            End Get
            Set
                Me.inclusaoField = value
                Me.RaisePropertyChanged("inclusao")
            End Set
        End Property
        
        ''' <summary>
        ''' Stores a reference to a separate marcaED object, so later edits to that object appear
        ''' when this modeloED is serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property marcaED() As marcaED
            Get
                Return Me.marcaEDField
            End Get
            Set
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modeloGenericoED() As modeloGenericoED
            Get
                Return Me.modeloGenericoEDField
            End Get
            Set
                Me.modeloGenericoEDField = value
                Me.RaisePropertyChanged("modeloGenericoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting nroIntModelo to 15 alone leaves nroIntModeloSpecified False, and the XML has no
        ''' nroIntModelo element. The flag must also be set to True for 15 to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag off the wire. XmlSerializer pairs it with nroIntModelo by the
        ''' name plus 'Specified', so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set
                ' Raises its own notification, separate from the one for nroIntModelo, so setting
                ' both produces two events.
                Me.nroIntModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same type as marcaED.tipoVeiculoED, but the two references are independent and may point
        ''' to different objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' Setting tpParametroPesquisa to 0 with its flag False writes nothing, while with the flag
        ''' True it writes a 0 element. Only the flag tells the two cases apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpParametroPesquisa() As Short
            Get
                Return Me.tpParametroPesquisaField
            End Get
            Set
                Me.tpParametroPesquisaField = value
                Me.RaisePropertyChanged("tpParametroPesquisa")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for tpParametroPesquisa; it follows the same name-based pairing as
        ''' nroIntModeloSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpParametroPesquisaSpecified() As Boolean
            Get
                Return Me.tpParametroPesquisaFieldSpecified
            End Get
            Set
                Me.tpParametroPesquisaFieldSpecified = value
                Me.RaisePropertyChanged("tpParametroPesquisaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String properties have no Specified flag. XmlSerializer leaves a Nothing string out of
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
    ''' Used inside modeloED; its four elements run from nomeMarca (Order 0) to tpSituacao (Order
    ''' 3).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits appED
        
        Private nomeMarcaField As String
        
        Private nroIntMarcaField As Long
        
        ''' <summary>
        ''' Controls whether nroIntMarca is written, in the same way as the other Specified flags.
        ''' </summary>
        Private nroIntMarcaFieldSpecified As Boolean
        
        Private tipoVeiculoEDField As tipoVeiculoED
        
        Private tpSituacaoField As String
        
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
        ''' After deserialization, an absent element also leaves this at 0, so check
        ''' nroIntMarcaSpecified before treating 0 as a value that was sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property
        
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
        ''' Serialized as a full nested tipoVeiculoED element tree, not as a single code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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
    ''' Holds only strings and one Long, so this is where the modeloED tree stops nesting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits appED
        
        ''' <summary>
        ''' codCredenciado appears only here in this file, so a modeloED reaches it through a
        ''' tipoVeiculoED: either modeloED.tipoVeiculoED or modeloED.marcaED.tipoVeiculoED.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codTipoVeiculoField As Long
        
        ''' <summary>
        ''' Controls whether codTipoVeiculo is written; XmlSerializer sets it when it reads the
        ''' element.
        ''' </summary>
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
        ''' A deserialized codTipoVeiculo of 0 with this flag False means the element was absent.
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
        
        ''' <summary>
        ''' Last element, at Order 4. A new serialized property needs its own Order value, because
        ''' XmlSerializer rejects a type where only some serialized members carry Order.
        ''' </summary>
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
