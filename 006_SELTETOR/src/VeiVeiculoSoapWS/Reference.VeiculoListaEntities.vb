' Defines three XML-serializable data classes for a SOAP client: a result record, a set of query
' criteria and a record built around adquirente and address fields. Each class keeps every value
' in a private backing field and exposes it through a property. XmlSerializer maps each property
' to an unqualified child element in a fixed Order, and the setter raises PropertyChanged so
' listeners see each assignment. Value-type members that may be absent from the XML get a
' companion Boolean ...Specified property, kept out of the XML itself. XmlSerializer reads that
' flag to decide whether to write the value, and sets it to True when the element arrives. Callers
' must set both the value and its flag before serializing, and the classes share no state.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Web.Services.Protocols

Namespace VeiVeiculoSoapWS
    
    ''' <summary>
    ''' Holds one result item from the service reply. XmlSerializer fills it through the public
    ''' setters, so each element it parses also fires PropertyChanged once. Value-type members come
    ''' paired with a ...Specified flag, while String members use Nothing to stand for an absent
    ''' element. The XmlType namespace applies to the type as a whole, while Form Unqualified makes
    ''' each child element carry no namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoListaResposta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' String members like this one have no Specified companion. XmlSerializer leaves the field
        ''' Nothing when the element is missing, and omits the element on output when the field is
        ''' Nothing.
        ''' </summary>
        Private placaField As String
        
        Private chassiField As String
        
        Private descrMarcaField As String
        
        Private descrCorField As String
        
        ''' <summary>
        ''' Short limits the value to -32768..32767. An element whose text does not fit, such as
        ''' 40000, makes deserialization throw instead of truncating.
        ''' </summary>
        Private anoFabricacaoField As Short
        
        ''' <summary>
        ''' Backing store for anoFabricacaoSpecified. It defaults to False, so a new instance writes
        ''' no anoFabricacao element even though the Short field holds 0.
        ''' </summary>
        Private anoFabricacaoFieldSpecified As Boolean
        
        Private anoModeloField As Short
        
        Private anoModeloFieldSpecified As Boolean
        
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private descrSituacaoField As String
        
        Private nomeProprietarioField As String
        
        Private descrIrregularidadeField As String
        
        ''' <summary>
        ''' Long, so the element text is parsed as a number. An element containing 00012345678 is
        ''' read as 12345678 and written back without the leading zeros.
        ''' </summary>
        Private renavamField As Long
        
        Private renavamFieldSpecified As Boolean
        
        Private descrTipoField As String
        
        Private descrEspecieField As String
        
        Private descrMunicipioField As String
        
        Private exercUltLicenciamentoField As Integer
        
        Private exercUltLicenciamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date cannot be Nothing, so this field is paired with a flag. While the flag is False,
        ''' the field stays at Date.MinValue and says nothing about whether the service sent a date.
        ''' </summary>
        Private dtUltLicenciamentoField As Date
        
        Private dtUltLicenciamentoFieldSpecified As Boolean
        
        Private dtVencLicenciamentoField As Date
        
        Private dtVencLicenciamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values run from 0 upward and fix the element sequence for both reading and
        ''' writing. XmlSerializer rejects a class where some serialized members carry Order and
        ''' others do not, so a property added here needs an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                ' The event is raised after the field is stored, so a handler reading placa sees
                ' the new value. It fires on every assignment, including one that repeats the old
                ' value.
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descrMarca() As String
            Get
                Return Me.descrMarcaField
            End Get
            Set
                Me.descrMarcaField = value
                Me.RaisePropertyChanged("descrMarca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descrCor() As String
            Get
                Return Me.descrCorField
            End Get
            Set
                Me.descrCorField = value
                Me.RaisePropertyChanged("descrCor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property anoFabricacao() As Short
            Get
                Return Me.anoFabricacaoField
            End Get
            Set
                Me.anoFabricacaoField = value
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, but XmlSerializer still pairs it with
        ''' anoFabricacao by its name. On output the element is written only when the flag is True;
        ''' on input the flag becomes True when the element appears. For example, anoFabricacao =
        ''' 1999 with this flag left False produces no anoFabricacao element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same value-plus-flag contract as anoFabricacao, at position 5 in the element
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property anoModelo() As Short
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                Me.anoModeloFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A bare Short number read from the XML; descrSituacao at Order 7 is a separate String
        ''' member that nothing here links to it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descrSituacao() As String
            Get
                Return Me.descrSituacaoField
            End Get
            Set
                Me.descrSituacaoField = value
                Me.RaisePropertyChanged("descrSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nomeProprietario() As String
            Get
                Return Me.nomeProprietarioField
            End Get
            Set
                Me.nomeProprietarioField = value
                Me.RaisePropertyChanged("nomeProprietario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descrIrregularidade() As String
            Get
                Return Me.descrIrregularidadeField
            End Get
            Set
                Me.descrIrregularidadeField = value
                Me.RaisePropertyChanged("descrIrregularidade")
            End Set
        End Property
        
        ''' <summary>
        ''' Meaningful only together with renavamSpecified. A reply that omits the element leaves
        ''' renavam at 0 and renavamSpecified False, so testing the flag, not the value, tells
        ''' absent from zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property renavam() As Long
            Get
                Return Me.renavamField
            End Get
            Set
                Me.renavamField = value
                Me.RaisePropertyChanged("renavam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property renavamSpecified() As Boolean
            Get
                Return Me.renavamFieldSpecified
            End Get
            Set
                Me.renavamFieldSpecified = value
                Me.RaisePropertyChanged("renavamSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property descrTipo() As String
            Get
                Return Me.descrTipoField
            End Get
            Set
                Me.descrTipoField = value
                Me.RaisePropertyChanged("descrTipo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property descrEspecie() As String
            Get
                Return Me.descrEspecieField
            End Get
            Set
                Me.descrEspecieField = value
                Me.RaisePropertyChanged("descrEspecie")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other descr members, this is free text taken as-is from the element, with no
        ''' validation or trimming.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property descrMunicipio() As String
            Get
                Return Me.descrMunicipioField
            End Get
            Set
                Me.descrMunicipioField = value
                Me.RaisePropertyChanged("descrMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, unlike the Short year members above, so its range reaches 2147483647. The
        ''' pairing with exercUltLicenciamentoSpecified works the same way.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property exercUltLicenciamento() As Integer
            Get
                Return Me.exercUltLicenciamentoField
            End Get
            Set
                Me.exercUltLicenciamentoField = value
                Me.RaisePropertyChanged("exercUltLicenciamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exercUltLicenciamentoSpecified() As Boolean
            Get
                Return Me.exercUltLicenciamentoFieldSpecified
            End Get
            Set
                Me.exercUltLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("exercUltLicenciamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dtUltLicenciamento() As Date
            Get
                Return Me.dtUltLicenciamentoField
            End Get
            Set
                Me.dtUltLicenciamentoField = value
                Me.RaisePropertyChanged("dtUltLicenciamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer sets this to True when a dtUltLicenciamento element is read. When it is
        ''' False, dtUltLicenciamento still holds whatever was last assigned, or Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtUltLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtUltLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtUltLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("dtUltLicenciamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dtVencLicenciamento() As Date
            Get
                Return Me.dtVencLicenciamentoField
            End Get
            Set
                Me.dtVencLicenciamentoField = value
                Me.RaisePropertyChanged("dtVencLicenciamento")
            End Set
        End Property
        
        ''' <summary>
        ''' Last flag of the type. dtVencLicenciamento at Order 16 is the final element, so a member
        ''' appended to this class would take Order 17.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtVencLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtVencLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtVencLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("dtVencLicenciamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves all properties of the instance. Handlers receive the property name,
        ''' including the names of the ...Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can announce changes through the same event. Each setter
        ''' passes a string literal, so renaming a property without editing its literal leaves
        ''' listeners hearing the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no Nothing check on the
            ' event is needed here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups criteria fields: placa and chassi as strings, several numeric codes, descrMarca as
    ''' text, and four year bounds. A numeric criterion reaches the XML only when its ...Specified
    ''' flag is True, so any filter can be left out by leaving its flag False. The element form and
    ''' namespace match veiculoListaResposta.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class veiculoCaracteristicaPedido
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' placa and chassi have the same names and element positions 0 and 1 as in
        ''' veiculoListaResposta. The two types are distinct, though, so values must be copied
        ''' member by member between them.
        ''' </summary>
        Private placaField As String
        
        Private chassiField As String
        
        ''' <summary>
        ''' Each Short code below defaults to 0 with its flag False. A fresh instance therefore
        ''' writes only the String members that have been assigned.
        ''' </summary>
        Private codSituacaoField As Short
        
        Private codSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer rather than Short, unlike the other codes in this type; codMunicipio in
        ''' comunicadoVenda uses the same Integer width.
        ''' </summary>
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private codTipoField As Short
        
        Private codTipoFieldSpecified As Boolean
        
        Private codCategoriaField As Short
        
        Private codCategoriaFieldSpecified As Boolean
        
        Private codCorField As Short
        
        Private codCorFieldSpecified As Boolean
        
        Private codEspecieField As Short
        
        Private codEspecieFieldSpecified As Boolean
        
        Private codCombustivelField As Short
        
        Private codCombustivelFieldSpecified As Boolean
        
        Private descrMarcaField As String
        
        ''' <summary>
        ''' The four year bounds are independent Shorts with independent flags. Nothing here checks
        ''' that a lower bound does not exceed its upper bound, so a pair of 2015 and 2010 is
        ''' written unchanged.
        ''' </summary>
        Private anoFabricacaoIniField As Short
        
        Private anoFabricacaoIniFieldSpecified As Boolean
        
        Private anoFabricacaoFimField As Short
        
        Private anoFabricacaoFimFieldSpecified As Boolean
        
        Private anoModeloIniField As Short
        
        Private anoModeloIniFieldSpecified As Boolean
        
        Private anoModeloFimField As Short
        
        Private anoModeloFimFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order restarts at 0 in each type because the sequence is scoped to that type's own
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSituacao() As Short
            Get
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning codSituacao does not touch this flag. Setting codSituacao = 2 alone leaves the
        ''' element out of the serialized XML until codSituacaoSpecified is also set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every flag here, a deserialized instance reports True only if the codMunicipio
        ''' element was present, even when its value was 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codTipo() As Short
            Get
                Return Me.codTipoField
            End Get
            Set
                Me.codTipoField = value
                Me.RaisePropertyChanged("codTipo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codTipoSpecified() As Boolean
            Get
                Return Me.codTipoFieldSpecified
            End Get
            Set
                Me.codTipoFieldSpecified = value
                Me.RaisePropertyChanged("codTipoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codCategoria() As Short
            Get
                Return Me.codCategoriaField
            End Get
            Set
                Me.codCategoriaField = value
                Me.RaisePropertyChanged("codCategoria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCategoriaSpecified() As Boolean
            Get
                Return Me.codCategoriaFieldSpecified
            End Get
            Set
                Me.codCategoriaFieldSpecified = value
                Me.RaisePropertyChanged("codCategoriaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codCor() As Short
            Get
                Return Me.codCorField
            End Get
            Set
                Me.codCorField = value
                Me.RaisePropertyChanged("codCor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCorSpecified() As Boolean
            Get
                Return Me.codCorFieldSpecified
            End Get
            Set
                Me.codCorFieldSpecified = value
                Me.RaisePropertyChanged("codCorSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codEspecie() As Short
            Get
                Return Me.codEspecieField
            End Get
            Set
                Me.codEspecieField = value
                Me.RaisePropertyChanged("codEspecie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codEspecieSpecified() As Boolean
            Get
                Return Me.codEspecieFieldSpecified
            End Get
            Set
                Me.codEspecieFieldSpecified = value
                Me.RaisePropertyChanged("codEspecieSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codCombustivel() As Short
            Get
                Return Me.codCombustivelField
            End Get
            Set
                Me.codCombustivelField = value
                Me.RaisePropertyChanged("codCombustivel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codCombustivelSpecified() As Boolean
            Get
                Return Me.codCombustivelFieldSpecified
            End Get
            Set
                Me.codCombustivelFieldSpecified = value
                Me.RaisePropertyChanged("codCombustivelSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The only text criterion after the two identifiers. As a String it needs no flag and is
        ''' omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property descrMarca() As String
            Get
                Return Me.descrMarcaField
            End Get
            Set
                Me.descrMarcaField = value
                Me.RaisePropertyChanged("descrMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' With both bounds set and flagged, for example 2005 and 2010, the XML carries
        ''' anoFabricacaoIni at Order 10 and anoFabricacaoFim at Order 11. Flagging only the lower
        ''' bound writes just that one element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property anoFabricacaoIni() As Short
            Get
                Return Me.anoFabricacaoIniField
            End Get
            Set
                Me.anoFabricacaoIniField = value
                Me.RaisePropertyChanged("anoFabricacaoIni")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning anoFabricacaoIni leaves this flag False until it is set explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoIniSpecified() As Boolean
            Get
                Return Me.anoFabricacaoIniFieldSpecified
            End Get
            Set
                Me.anoFabricacaoIniFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property anoFabricacaoFim() As Short
            Get
                Return Me.anoFabricacaoFimField
            End Get
            Set
                Me.anoFabricacaoFimField = value
                Me.RaisePropertyChanged("anoFabricacaoFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoFimSpecified() As Boolean
            Get
                Return Me.anoFabricacaoFimFieldSpecified
            End Get
            Set
                Me.anoFabricacaoFimFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property anoModeloIni() As Short
            Get
                Return Me.anoModeloIniField
            End Get
            Set
                Me.anoModeloIniField = value
                Me.RaisePropertyChanged("anoModeloIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloIniSpecified() As Boolean
            Get
                Return Me.anoModeloIniFieldSpecified
            End Get
            Set
                Me.anoModeloIniFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' anoModeloFim at Order 13 closes the element sequence for this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property anoModeloFim() As Short
            Get
                Return Me.anoModeloFimField
            End Get
            Set
                Me.anoModeloFimField = value
                Me.RaisePropertyChanged("anoModeloFim")
            End Set
        End Property
        
        ''' <summary>
        ''' When this flag is False, the upper model-year bound is left out even if anoModeloFim
        ''' holds a nonzero value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloFimSpecified() As Boolean
            Get
                Return Me.anoModeloFimFieldSpecified
            End Get
            Set
                Me.anoModeloFimFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloFimSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The same event and raiser as veiculoListaResposta. Each type declares its own copy
        ''' because the types share no base class beyond Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a single record made up of adquirente, address, numbering and msg members. The members
    ''' and their Order values 0 to 10 follow alphabetical order of the property names. Five numeric
    ''' members carry Specified flags, while the six String members, ending with uf, have none.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class comunicadoVenda
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private adquirenteField As String
        
        ''' <summary>
        ''' Kept as a String, so leading zeros and separators in the element text are preserved, in
        ''' contrast to the Long members below.
        ''' </summary>
        Private cepField As String
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as Long, so the number carries no formatting characters and loses leading zeros.
        ''' For example, 01234567000189 in the XML reads back as 1234567000189.
        ''' </summary>
        Private cpfCgcAdquirenteField As Long
        
        Private cpfCgcAdquirenteFieldSpecified As Boolean
        
        Private enderecoField As String
        
        Private msgField As String
        
        Private municipioField As String
        
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        Private nroRestricaoField As Long
        
        Private nroRestricaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte maps to a signed byte element, so only -128..127 fit. An out-of-range value such
        ''' as 200 in the XML makes deserialization fail.
        ''' </summary>
        Private tipoPessoaField As SByte
        
        Private tipoPessoaFieldSpecified As Boolean
        
        Private ufField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property adquirente() As String
            Get
                Return Me.adquirenteField
            End Get
            Set
                Me.adquirenteField = value
                Me.RaisePropertyChanged("adquirente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cpfCgcAdquirente() As Long
            Get
                Return Me.cpfCgcAdquirenteField
            End Get
            Set
                Me.cpfCgcAdquirenteField = value
                Me.RaisePropertyChanged("cpfCgcAdquirente")
            End Set
        End Property
        
        ''' <summary>
        ''' Left False, this flag keeps cpfCgcAdquirente out of the output entirely, so 0 is never
        ''' written by accident.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCgcAdquirenteSpecified() As Boolean
            Get
                Return Me.cpfCgcAdquirenteFieldSpecified
            End Get
            Set
                Me.cpfCgcAdquirenteFieldSpecified = value
                Me.RaisePropertyChanged("cpfCgcAdquirenteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        ''' <summary>
        ''' msg sits among the data members at Order 5 as an ordinary String. Nothing in the type
        ''' treats it differently from the other fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        ''' <summary>
        ''' nroProcesso and nroRestricao are both Long with flags. A value of 0 with the flag False
        ''' means the element was absent; 0 with the flag True means the element was present with
        ''' value 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroProcesso() As Long
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoSpecified() As Boolean
            Get
                Return Me.nroProcessoFieldSpecified
            End Get
            Set
                Me.nroProcessoFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroRestricao() As Long
            Get
                Return Me.nroRestricaoField
            End Get
            Set
                Me.nroRestricaoField = value
                Me.RaisePropertyChanged("nroRestricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestricaoSpecified() As Boolean
            Get
                Return Me.nroRestricaoFieldSpecified
            End Get
            Set
                Me.nroRestricaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRestricaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoPessoa() As SByte
            Get
                Return Me.tipoPessoaField
            End Get
            Set
                Me.tipoPessoaField = value
                Me.RaisePropertyChanged("tipoPessoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoPessoaSpecified() As Boolean
            Get
                Return Me.tipoPessoaFieldSpecified
            End Get
            Set
                Me.tipoPessoaFieldSpecified = value
                Me.RaisePropertyChanged("tipoPessoaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Final element at Order 10. Being a String, it has no Specified pair and is omitted when
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter of comunicadoVenda, so listeners get one notification per
        ''' assignment, flags included.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
