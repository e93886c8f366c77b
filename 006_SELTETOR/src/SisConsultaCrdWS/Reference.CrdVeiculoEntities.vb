' Holds the XML-serializable data objects for two service calls, and the event-argument types that
' return their asynchronous results. crdVeiculoED is the main reply. It nests
' crdVeiculoDepositoED, crdVeiculoDmiED and crdVeiculoLeilaoED and adds three Boolean flags.
' consultaVeiculoDepositoResponse wraps it under a return element, while consultaVeiculoDeposito
' and chamadaPermiteCadastrarProcessos each wrap a single arg0 request object. Value-type members
' that may be missing from the XML come with an XmlIgnore'd Specified companion, which
' XmlSerializer reads when writing and sets when reading, so callers must set both. Apart from
' storing values, the only logic is in the event-argument accessors, which rethrow a stored
' failure before casting from the results array.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SisConsultaCrdWS
    
    ''' <summary>
    ''' Serialized as the leilao element of crdVeiculoED. XmlType puts the schema type in the
    ''' service namespace, while the Unqualified form on each member writes child elements with no
    ''' namespace. No member sets an explicit element name, so renaming a property changes the
    ''' element name on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class crdVeiculoLeilaoED
        
        ''' <summary>
        ''' When this is Nothing, XmlSerializer leaves the dadosSessao element out of the written
        ''' XML, because the member is not marked nullable.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Kept as text rather than a date or time type, so the serializer passes the received
        ''' string through unparsed and any format checking falls to the caller.
        ''' </summary>
        Private horarioField As String
        
        Private localField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so nroEditalFieldSpecified tracks separately whether nroEdital
        ''' is present in the XML. crdVeiculoDmiED declares its own nroEdital as a String with no
        ''' such flag.
        ''' </summary>
        Private nroEditalField As Long
        
        ''' <summary>
        ''' Backs nroEditalSpecified. When False, the serializer omits nroEdital even if it holds a
        ''' nonzero number. When reading, it becomes True only if the element was present, so
        ''' nroEdital = 0 with this flag False means missing, not zero.
        ''' </summary>
        Private nroEditalFieldSpecified As Boolean
        
        ''' <summary>
        ''' The samd-prefixed members are plain strings, written exactly as given; nothing in this
        ''' class parses or validates them.
        ''' </summary>
        Private samdField As String
        
        Private samdAberturaField As String
        
        Private samdEditalAvisoField As String
        
        Private samdEditalNotificacaoField As String
        
        Private situacaoVeiculoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property horario() As String
            Get
                Return Me.horarioField
            End Get
            Set
                Me.horarioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property local() As String
            Get
                Return Me.localField
            End Get
            Set
                Me.localField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroEdital() As Long
            Get
                Return Me.nroEditalField
            End Get
            Set
                ' Assigning nroEdital does not touch nroEditalSpecified. For example, setting
                ' nroEdital = 42 while the flag keeps its default False sends no nroEdital element
                ' at all.
                Me.nroEditalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroEditalSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML; its only effect is to steer
                ' whether nroEdital is emitted or was received.
                Return Me.nroEditalFieldSpecified
            End Get
            Set
                Me.nroEditalFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samd() As String
            Get
                Return Me.samdField
            End Get
            Set
                Me.samdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdAbertura() As String
            Get
                Return Me.samdAberturaField
            End Get
            Set
                Me.samdAberturaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdEditalAviso() As String
            Get
                Return Me.samdEditalAvisoField
            End Get
            Set
                Me.samdEditalAvisoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdEditalNotificacao() As String
            Get
                Return Me.samdEditalNotificacaoField
            End Get
            Set
                Me.samdEditalNotificacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property situacaoVeiculo() As String
            Get
                Return Me.situacaoVeiculoField
            End Get
            Set
                Me.situacaoVeiculoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class crdVeiculoDmiED
        
        ''' <summary>
        ''' Fields of the dmi element nested in crdVeiculoED. Its string members need no Specified
        ''' flag, because a Nothing string is simply left out of the XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This is a String here but a Long in crdVeiculoLeilaoED. Copying between the two needs an
        ''' explicit conversion, and non-numeric text will fail a numeric conversion.
        ''' </summary>
        Private nroEditalField As String
        
        Private samdAberturaField As String
        
        ''' <summary>
        ''' samdDestinacao appears only in this type, so it has no counterpart to copy from
        ''' crdVeiculoLeilaoED.
        ''' </summary>
        Private samdDestinacaoField As String
        
        Private samdEditalNotificacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroEdital() As String
            Get
                Return Me.nroEditalField
            End Get
            Set
                ' Nothing and an empty string differ on the wire: an empty string is written as an
                ' empty element, while Nothing leaves the element out.
                Me.nroEditalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdAbertura() As String
            Get
                Return Me.samdAberturaField
            End Get
            Set
                Me.samdAberturaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdDestinacao() As String
            Get
                Return Me.samdDestinacaoField
            End Get
            Set
                Me.samdDestinacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdEditalNotificacao() As String
            Get
                Return Me.samdEditalNotificacaoField
            End Get
            Set
                Me.samdEditalNotificacaoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class crdVeiculoDepositoED
        
        ''' <summary>
        ''' Fields of the deposito element nested in crdVeiculoED. The string members from bairro to
        ''' telefone are stored and sent exactly as given, with no length or format checks in this
        ''' class.
        ''' </summary>
        Private bairroField As String
        
        Private cepField As String
        
        Private codigoField As String
        
        Private complementoField As String
        
        ''' <summary>
        ''' The sessionED reference sits among the address-like strings only by declaration order;
        ''' it is serialized as its own dadosSessao child element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private enderecoField As String
        
        Private municipioField As String
        
        Private nomeField As String
        
        ''' <summary>
        ''' requisicaoBaixaPesquisa in SisRequisicaoBaixaSoapWS declares nroProcesso as a Long with
        ''' a Specified flag. Moving a value between the two types therefore needs a conversion, and
        ''' non-numeric text here cannot be carried over.
        ''' </summary>
        Private nroProcessoField As String
        
        Private samdEntradaField As String
        
        Private telefoneField As String
        
        ''' <summary>
        ''' A Double carries binary floating-point rounding; for example, 0.1 + 0.2 gives
        ''' 0.30000000000000004. Sums built from these values should be rounded before display or
        ''' equality checks.
        ''' </summary>
        Private valorDevidoDiariasField As Double
        
        ''' <summary>
        ''' When False, valorDevidoDiarias is not written. After reading, a 0 with this flag False
        ''' means the element was missing, not that it held zero.
        ''' </summary>
        Private valorDevidoDiariasFieldSpecified As Boolean
        
        Private valorDevidoRemocaoField As Double
        
        ''' <summary>
        ''' Same role as valorDevidoDiariasFieldSpecified, but for valorDevidoRemocao; the two flags
        ''' are independent, so either value can be sent alone.
        ''' </summary>
        Private valorDevidoRemocaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codigo() As String
            Get
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroProcesso() As String
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdEntrada() As String
            Get
                Return Me.samdEntradaField
            End Get
            Set
                Me.samdEntradaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property telefone() As String
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property valorDevidoDiarias() As Double
            Get
                Return Me.valorDevidoDiariasField
            End Get
            Set
                ' Storing a value here leaves valorDevidoDiariasSpecified unchanged. Set both, or
                ' the number is dropped during serialization.
                Me.valorDevidoDiariasField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorDevidoDiariasSpecified() As Boolean
            Get
                Return Me.valorDevidoDiariasFieldSpecified
            End Get
            Set
                Me.valorDevidoDiariasFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property valorDevidoRemocao() As Double
            Get
                Return Me.valorDevidoRemocaoField
            End Get
            Set
                ' Likewise, this setter does not set valorDevidoRemocaoSpecified on its own.
                Me.valorDevidoRemocaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorDevidoRemocaoSpecified() As Boolean
            Get
                Return Me.valorDevidoRemocaoFieldSpecified
            End Get
            Set
                Me.valorDevidoRemocaoFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class crdVeiculoED
        
        ''' <summary>
        ''' Top-level vehicle record carried by consultaVeiculoDepositoResponse and read through
        ''' consultaVeiculoDepositoCompletedEventArgs.Result. chassi and placa are plain strings
        ''' sent as given.
        ''' </summary>
        Private chassiField As String
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Nothing in this class keeps the deposito, dmi and leilao objects in step with the
        ''' emDeposito, emDmi and emLeilao flags. A reader should therefore check both the flag and
        ''' whether the nested object is Nothing.
        ''' </summary>
        Private depositoField As crdVeiculoDepositoED
        
        Private dmiField As crdVeiculoDmiED
        
        ''' <summary>
        ''' Paired with emDepositoFieldSpecified. When that flag is False, a False here and a
        ''' missing element look the same to the caller.
        ''' </summary>
        Private emDepositoField As Boolean
        
        Private emDepositoFieldSpecified As Boolean
        
        Private emDmiField As Boolean
        
        ''' <summary>
        ''' When read, emDmi stays False if the element was missing; emDmiFieldSpecified tells that
        ''' case apart.
        ''' </summary>
        Private emDmiFieldSpecified As Boolean
        
        Private emLeilaoField As Boolean
        
        ''' <summary>
        ''' Same pattern for emLeilao: this Specified flag decides whether the value is written and
        ''' records whether it was received.
        ''' </summary>
        Private emLeilaoFieldSpecified As Boolean
        
        Private leilaoField As crdVeiculoLeilaoED
        
        Private placaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property deposito() As crdVeiculoDepositoED
            Get
                Return Me.depositoField
            End Get
            Set
                Me.depositoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dmi() As crdVeiculoDmiED
            Get
                Return Me.dmiField
            End Get
            Set
                Me.dmiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property emDeposito() As Boolean
            Get
                Return Me.emDepositoField
            End Get
            Set
                ' Assigning True here does not emit it unless emDepositoSpecified is also set to
                ' True.
                Me.emDepositoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emDepositoSpecified() As Boolean
            Get
                Return Me.emDepositoFieldSpecified
            End Get
            Set
                Me.emDepositoFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property emDmi() As Boolean
            Get
                Return Me.emDmiField
            End Get
            Set
                Me.emDmiField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emDmiSpecified() As Boolean
            Get
                Return Me.emDmiFieldSpecified
            End Get
            Set
                Me.emDmiFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property emLeilao() As Boolean
            Get
                Return Me.emLeilaoField
            End Get
            Set
                Me.emLeilaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property emLeilaoSpecified() As Boolean
            Get
                Return Me.emLeilaoFieldSpecified
            End Get
            Set
                Me.emLeilaoFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property leilao() As crdVeiculoLeilaoED
            Get
                Return Me.leilaoField
            End Get
            Set
                Me.leilaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class consultaVeiculoDepositoResponse
        
        ''' <summary>
        ''' Wraps the reply element. The property is written as [return] because Return is a Visual
        ''' Basic keyword, yet it serializes as an element named return.
        ''' </summary>
        Private returnField As crdVeiculoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As crdVeiculoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class consultaVeiculoDeposito
        
        ''' <summary>
        ''' Request wrapper whose single arg0 element carries the crdVeiculoPesqED object. A Nothing
        ''' arg0 produces a request with no arg0 element.
        ''' </summary>
        Private arg0Field As crdVeiculoPesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As crdVeiculoPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class chamadaPermiteCadastrarProcessosResponse
        
        ''' <summary>
        ''' Boolean answer of chamadaPermiteCadastrarProcessos. Because False is also the default,
        ''' returnFieldSpecified is what tells a real False from a missing answer.
        ''' </summary>
        Private returnField As Boolean
        
        Private returnFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property returnSpecified() As Boolean
            Get
                Return Me.returnFieldSpecified
            End Get
            Set
                Me.returnFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class ligacaoED
        
        ''' <summary>
        ''' Request record sent as arg0 of chamadaPermiteCadastrarProcessos. Its Short and Long
        ''' members (alteracao, codLigacao, ligUtilizada, qtdVeiculo, tipo) each pair with a
        ''' Specified flag; the string members need none.
        ''' </summary>
        Private alteracaoField As Short
        
        Private alteracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' codCliente and codCrd are strings, so they pass through with no numeric conversion, and
        ''' leading zeros in them are kept.
        ''' </summary>
        Private codClienteField As String
        
        Private codCrdField As String
        
        ''' <summary>
        ''' A Long can hold about plus or minus 9.2e18. The flag beside it, not a sentinel such as
        ''' 0, decides whether codLigacao is sent.
        ''' </summary>
        Private codLigacaoField As Long
        
        Private codLigacaoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' dataLig, dtSamdAnt and hmsEntrada are strings, so this class does no date or time
        ''' parsing and no time-zone handling.
        ''' </summary>
        Private dataLigField As String
        
        Private dtSamdAntField As String
        
        Private hmsEntradaField As String
        
        ''' <summary>
        ''' A Short holds -32768 to 32767. Assigning a larger Integer, such as 40000, throws
        ''' OverflowException under Visual Basic's default checked conversion.
        ''' </summary>
        Private ligUtilizadaField As Short
        
        Private ligUtilizadaFieldSpecified As Boolean
        
        Private placaAparenteField As String
        
        Private placaVeiculoField As String
        
        ''' <summary>
        ''' Paired with qtdVeiculoFieldSpecified; a count of 0 is only sent when that flag is True.
        ''' </summary>
        Private qtdVeiculoField As Long
        
        Private qtdVeiculoFieldSpecified As Boolean
        
        Private samdEntradaField As String
        
        ''' <summary>
        ''' A raw Short code. No enumeration here limits which values can be assigned or received.
        ''' </summary>
        Private tipoField As Short
        
        Private tipoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property alteracao() As Short
            Get
                Return Me.alteracaoField
            End Get
            Set
                ' Setting alteracao leaves alteracaoSpecified False unless it is set too; for
                ' example, alteracao = 1 with the flag False is never sent.
                Me.alteracaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property alteracaoSpecified() As Boolean
            Get
                Return Me.alteracaoFieldSpecified
            End Get
            Set
                Me.alteracaoFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCliente() As String
            Get
                Return Me.codClienteField
            End Get
            Set
                Me.codClienteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codCrd() As String
            Get
                Return Me.codCrdField
            End Get
            Set
                Me.codCrdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codLigacao() As Long
            Get
                Return Me.codLigacaoField
            End Get
            Set
                Me.codLigacaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codLigacaoSpecified() As Boolean
            Get
                Return Me.codLigacaoFieldSpecified
            End Get
            Set
                Me.codLigacaoFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dataLig() As String
            Get
                Return Me.dataLigField
            End Get
            Set
                Me.dataLigField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dtSamdAnt() As String
            Get
                Return Me.dtSamdAntField
            End Get
            Set
                Me.dtSamdAntField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property hmsEntrada() As String
            Get
                Return Me.hmsEntradaField
            End Get
            Set
                Me.hmsEntradaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ligUtilizada() As Short
            Get
                Return Me.ligUtilizadaField
            End Get
            Set
                Me.ligUtilizadaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ligUtilizadaSpecified() As Boolean
            Get
                Return Me.ligUtilizadaFieldSpecified
            End Get
            Set
                Me.ligUtilizadaFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placaAparente() As String
            Get
                Return Me.placaAparenteField
            End Get
            Set
                Me.placaAparenteField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placaVeiculo() As String
            Get
                Return Me.placaVeiculoField
            End Get
            Set
                Me.placaVeiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qtdVeiculo() As Long
            Get
                Return Me.qtdVeiculoField
            End Get
            Set
                Me.qtdVeiculoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdVeiculoSpecified() As Boolean
            Get
                Return Me.qtdVeiculoFieldSpecified
            End Get
            Set
                Me.qtdVeiculoFieldSpecified = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property samdEntrada() As String
            Get
                Return Me.samdEntradaField
            End Get
            Set
                Me.samdEntradaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipo() As Short
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoSpecified() As Boolean
            Get
                Return Me.tipoFieldSpecified
            End Get
            Set
                Me.tipoFieldSpecified = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://webservices.crd.procergs.com/")>  _
    Public Class chamadaPermiteCadastrarProcessos
        
        ''' <summary>
        ''' The ligacaoED is serialized as the arg0 child of the chamadaPermiteCadastrarProcessos
        ''' request element.
        ''' </summary>
        Private arg0Field As ligacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property arg0() As ligacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaVeiculoDepositoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw results array from the asynchronous call; Result reads only slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in this assembly builds these arguments. exception,
        ''' cancelled and userState go to AsyncCompletedEventArgs, which exposes them as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As crdVeiculoED
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error if
                ' the call failed, or an InvalidOperationException if it was cancelled. The cast
                ' below therefore runs only for a completed, successful call.
                Me.RaiseExceptionIfNecessary
                ' A Nothing in slot 0 comes back as Nothing; a value of any other type makes CType
                ' throw InvalidCastException.
                Return CType(Me.results(0),crdVeiculoED)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class chamadaPermiteCadastrarProcessosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the Boolean answer and slot 1 its Specified flag, as read by the two
        ''' properties below.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property [return]() As Boolean
            Get
                ' Same guard as in the other event arguments: a failed or cancelled call throws
                ' here instead of returning a value.
                Me.RaiseExceptionIfNecessary
                ' Converting a Nothing slot to Boolean yields False, so returnSpecified is needed
                ' to tell that case from a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property returnSpecified() As Boolean
            Get
                ' Also guarded, so reading only the flag of a failed call throws as well.
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is read independently of slot 0; the array needs at least two entries, or
                ' this throws IndexOutOfRangeException.
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
    End Class
End Namespace
