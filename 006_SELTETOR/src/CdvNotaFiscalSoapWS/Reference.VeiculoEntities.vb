' Two XML record types, veiculoED and credenciadoPatioED, carry data to and from a SOAP service,
' and both derive from appED. Each public property wraps one private field. Its getter returns the
' field unchanged, and its setter stores the value and then calls the inherited
' RaisePropertyChanged with the property's own name. XmlSerializer writes and reads the properties
' as unqualified child elements, in the sequence given by their Order values. Each Long member is
' paired with a Boolean ...Specified flag that decides whether its element appears, so a caller
' building a request must set both the value and the flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvNotaFiscalSoapWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class veiculoED
        Inherits SELTETOR.CdvNotaFiscalSoapWS.appED
        
        ''' <summary>
        ''' A Long cannot be Nothing, so after a read a 0 here looks the same whether the element
        ''' carried 0 or was missing. The paired flag below is what tells those two cases apart.
        ''' </summary>
        Private anoFabricacaoField As Long
        
        ''' <summary>
        ''' XmlSerializer links this flag to anoFabricacao through the &lt;member&gt;Specified
        ''' naming rule. It starts False, so a new instance writes no anoFabricacao element, even
        ''' after a year is assigned, until this flag is also set True.
        ''' </summary>
        Private anoFabricacaoFieldSpecified As Boolean
        
        Private anoModeloField As Long
        
        Private anoModeloFieldSpecified As Boolean
        
        Private codSituacaoField As Long
        
        Private codSituacaoFieldSpecified As Boolean
        
        Private codSituacaoVeiculoField As Long
        
        Private codSituacaoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner. A Nothing value is left out of the written XML,
        ''' while an empty string still produces an empty element.
        ''' </summary>
        Private indAutorizadoCalmetecField As String
        
        Private indRestricaoMotorField As String
        
        ''' <summary>
        ''' The items are Nullable so that the array can hold gaps. The listaMarcas property shows
        ''' how each item, including a Nothing item, maps to XML.
        ''' </summary>
        Private listaMarcasField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' A nested object that is written as a child element holding its own members. When it is
        ''' Nothing the element is left out.
        ''' </summary>
        Private modeloField As modeloED
        
        Private nroIntVeiculoField As Long
        
        Private nroIntVeiculoFieldSpecified As Boolean
        
        Private txtCertidaoBaixaField As String
        
        Private txtCertidaoBaixaEmitidaField As String
        
        Private txtChassiField As String
        
        Private txtCorField As String
        
        Private txtObsField As String
        
        Private txtPlacaField As String
        
        Private txtRenavamField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoFabricacao() As Long
            Get
                ' Order:=0 places this element first among this class's own elements.
                ' XmlSerializer rejects a class in which only some serialized members carry an
                ' Order, so any new property here needs its own unique Order value.
                Return Me.anoFabricacaoField
            End Get
            Set
                ' The field is stored before the notification call, so code run from
                ' RaisePropertyChanged that reads anoFabricacao already sees the new value.
                Me.anoFabricacaoField = value
                ' There is no equality check, so assigning the value the property already holds
                ' still makes this call.
                Me.RaisePropertyChanged("anoFabricacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoFabricacaoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML. XmlSerializer only consults it
                ' when writing and sets it when reading.
                Return Me.anoFabricacaoFieldSpecified
            End Get
            Set
                ' Setting the value and setting this flag are separate steps. For example,
                ' anoFabricacao = 2015 with this flag False sends no element, while the flag True
                ' with no value assigned sends 0.
                Me.anoFabricacaoFieldSpecified = value
                Me.RaisePropertyChanged("anoFabricacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoModelo() As Long
            Get
                Return Me.anoModeloField
            End Get
            Set
                Me.anoModeloField = value
                Me.RaisePropertyChanged("anoModelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoModeloSpecified() As Boolean
            Get
                ' After a read this is True only when the incoming XML contained an anoModelo
                ' element, even one whose value was 0.
                Return Me.anoModeloFieldSpecified
            End Get
            Set
                ' Clearing this flag drops anoModelo from the next write without changing the
                ' stored year.
                Me.anoModeloFieldSpecified = value
                Me.RaisePropertyChanged("anoModeloSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSituacao() As Long
            Get
                ' Order:=2 places codSituacao after anoModelo and before codSituacaoVeiculo.
                ' Renumbering these values changes the element sequence that the service receives.
                Return Me.codSituacaoField
            End Get
            Set
                Me.codSituacaoField = value
                Me.RaisePropertyChanged("codSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoSpecified() As Boolean
            Get
                Return Me.codSituacaoFieldSpecified
            End Get
            Set
                ' Like every flag in this file, it raises its own change name, separate from the
                ' name raised for codSituacao itself.
                Me.codSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codSituacaoVeiculo() As Long
            Get
                ' This value is written only when codSituacaoVeiculoSpecified is True, and that
                ' flag is a different one from codSituacaoSpecified.
                Return Me.codSituacaoVeiculoField
            End Get
            Set
                Me.codSituacaoVeiculoField = value
                Me.RaisePropertyChanged("codSituacaoVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSituacaoVeiculoSpecified() As Boolean
            Get
                Return Me.codSituacaoVeiculoFieldSpecified
            End Get
            Set
                Me.codSituacaoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("codSituacaoVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indAutorizadoCalmetec() As String
            Get
                ' The string is returned exactly as received. No trimming or validation happens
                ' here.
                Return Me.indAutorizadoCalmetecField
            End Get
            Set
                Me.indAutorizadoCalmetecField = value
                Me.RaisePropertyChanged("indAutorizadoCalmetec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indRestricaoMotor() As String
            Get
                ' A Nothing value omits the indRestricaoMotor element entirely.
                Return Me.indRestricaoMotorField
            End Get
            Set
                Me.indRestricaoMotorField = value
                Me.RaisePropertyChanged("indRestricaoMotor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaMarcas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
        Public Property listaMarcas() As System.Nullable(Of Integer)()
            Get
                ' XmlElement on an array writes each item as its own repeated listaMarcas element,
                ' with no wrapping element. Because IsNullable is True, a Nothing item becomes an
                ' empty element marked xsi:nil. For example, {4, Nothing, 7} yields three
                ' listaMarcas elements, with the middle one nil. A Nothing array writes no
                ' listaMarcas elements.
                Return Me.listaMarcasField
            End Get
            Set
                ' Only the array reference is stored. Later edits to the caller's array change
                ' what gets serialized, yet they raise no notification.
                Me.listaMarcasField = value
                Me.RaisePropertyChanged("listaMarcas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property modelo() As modeloED
            Get
                ' The same modeloED instance is returned, so callers that change its members are
                ' editing this record's data directly.
                Return Me.modeloField
            End Get
            Set
                ' Replacing the whole modeloED object raises the notification here. Changing
                ' members inside the existing modeloED object does not run this setter.
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntVeiculo() As Long
            Get
                ' This is the only veiculoED value that sits between the object-valued modelo and
                ' the run of string elements, and its Order is 8.
                Return Me.nroIntVeiculoField
            End Get
            Set
                Me.nroIntVeiculoField = value
                Me.RaisePropertyChanged("nroIntVeiculo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntVeiculoSpecified() As Boolean
            Get
                ' As with the other flags, it is False by default, so nroIntVeiculo is omitted
                ' until a caller opts in.
                Return Me.nroIntVeiculoFieldSpecified
            End Get
            Set
                Me.nroIntVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntVeiculoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property txtCertidaoBaixa() As String
            Get
                ' txtCertidaoBaixa and txtCertidaoBaixaEmitida are independent strings. Setting
                ' one never changes the other.
                Return Me.txtCertidaoBaixaField
            End Get
            Set
                Me.txtCertidaoBaixaField = value
                Me.RaisePropertyChanged("txtCertidaoBaixa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtCertidaoBaixaEmitida() As String
            Get
                Return Me.txtCertidaoBaixaEmitidaField
            End Get
            Set
                Me.txtCertidaoBaixaEmitidaField = value
                Me.RaisePropertyChanged("txtCertidaoBaixaEmitida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtChassi() As String
            Get
                ' The text passes through unchanged in both directions. The type imposes no length
                ' or format on it.
                Return Me.txtChassiField
            End Get
            Set
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtCor() As String
            Get
                ' Order:=12 places txtCor after txtChassi and before txtObs in the written XML.
                Return Me.txtCorField
            End Get
            Set
                Me.txtCorField = value
                Me.RaisePropertyChanged("txtCor")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtObs() As String
            Get
                ' An empty string and Nothing are written differently. The first gives an empty
                ' txtObs element, and the second gives none.
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtPlaca() As String
            Get
                ' Order:=14 is the second-to-last veiculoED element, placed just before
                ' txtRenavam.
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property txtRenavam() As String
            Get
                ' txtRenavam is held as String, unlike the Long members, so any leading zeros in
                ' the text survive a read and write.
                Return Me.txtRenavamField
            End Get
            Set
                ' This is the last element of veiculoED (Order:=15). A new property appended here
                ' needs Order:=16 or higher.
                Me.txtRenavamField = value
                Me.RaisePropertyChanged("txtRenavam")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class credenciadoPatioED
        Inherits SELTETOR.CdvNotaFiscalSoapWS.appED
        
        ''' <summary>
        ''' This is the first element of credenciadoPatioED (Order:=0) and a string, so it needs no
        ''' Specified flag.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codLogradouroField As Long
        
        ''' <summary>
        ''' This flag is paired with codLogradouroField. With it left False, codLogradouro is never
        ''' sent, whatever value the field holds.
        ''' </summary>
        Private codLogradouroFieldSpecified As Boolean
        
        Private codMunicipioField As Long
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private nomeMunicipioField As String
        
        ''' <summary>
        ''' Held as a Long, so leading zeros in the incoming text are lost. For example, "01234567"
        ''' is read as 1234567 and written back as "1234567".
        ''' </summary>
        Private nroCepField As Long
        
        Private nroCepFieldSpecified As Boolean
        
        Private nroIntCredenciadoPatioField As Long
        
        Private nroIntCredenciadoPatioFieldSpecified As Boolean
        
        ''' <summary>
        ''' A String, unlike the other nro... members, so this value keeps its text exactly as given
        ''' and has no Specified flag.
        ''' </summary>
        Private nroNumeroField As String
        
        Private nroPatioField As Long
        
        Private nroPatioFieldSpecified As Boolean
        
        Private tpPatioField As String
        
        Private tpSituacaoField As String
        
        Private txtBairroField As String
        
        Private txtComplementoField As String
        
        Private txtDescricaoPatioField As String
        
        Private txtLogradouroField As String
        
        Private txtUfField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codLogradouro() As Long
            Get
                ' This returns the stored number even when codLogradouroSpecified is False, so
                ' readers should check the flag before trusting a 0.
                Return Me.codLogradouroField
            End Get
            Set
                Me.codLogradouroField = value
                Me.RaisePropertyChanged("codLogradouro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codLogradouroSpecified() As Boolean
            Get
                Return Me.codLogradouroFieldSpecified
            End Get
            Set
                ' Toggling the flag raises codLogradouroSpecified, not codLogradouro, so a
                ' listener watching only the value misses inclusion changes.
                Me.codLogradouroFieldSpecified = value
                Me.RaisePropertyChanged("codLogradouroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipio() As Long
            Get
                ' This holds a numeric code, while nomeMunicipio holds text. The two are separate
                ' elements, and nothing here keeps them consistent.
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroCep() As Long
            Get
                Return Me.nroCepField
            End Get
            Set
                ' The stored value is the integer alone. Any formatting such as separators is not
                ' kept.
                Me.nroCepField = value
                Me.RaisePropertyChanged("nroCep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCepSpecified() As Boolean
            Get
                Return Me.nroCepFieldSpecified
            End Get
            Set
                ' nroCep is written only while this flag is True, and a read sets it True when the
                ' element is present.
                Me.nroCepFieldSpecified = value
                Me.RaisePropertyChanged("nroCepSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCredenciadoPatio() As Long
            Get
                ' After a read, 0 with nroIntCredenciadoPatioSpecified False means the element was
                ' absent, while 0 with the flag True means the XML carried 0.
                Return Me.nroIntCredenciadoPatioField
            End Get
            Set
                Me.nroIntCredenciadoPatioField = value
                Me.RaisePropertyChanged("nroIntCredenciadoPatio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCredenciadoPatioSpecified() As Boolean
            Get
                Return Me.nroIntCredenciadoPatioFieldSpecified
            End Get
            Set
                Me.nroIntCredenciadoPatioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCredenciadoPatioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroNumero() As String
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroPatio() As Long
            Get
                ' Order:=7 places nroPatio between nroNumero and tpPatio.
                Return Me.nroPatioField
            End Get
            Set
                Me.nroPatioField = value
                Me.RaisePropertyChanged("nroPatio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroPatioSpecified() As Boolean
            Get
                Return Me.nroPatioFieldSpecified
            End Get
            Set
                ' This flag governs only nroPatio. The neighbouring string members tpPatio and
                ' tpSituacao are controlled by being Nothing or not.
                Me.nroPatioFieldSpecified = value
                Me.RaisePropertyChanged("nroPatioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpPatio() As String
            Get
                ' Any string is accepted. No allowed set of values is enforced in this class.
                Return Me.tpPatioField
            End Get
            Set
                Me.tpPatioField = value
                Me.RaisePropertyChanged("tpPatio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtBairro() As String
            Get
                ' txtBairro, txtComplemento, txtDescricaoPatio and txtLogradouro follow the same
                ' rule: Nothing omits the element, and any other string is sent as is.
                Return Me.txtBairroField
            End Get
            Set
                Me.txtBairroField = value
                Me.RaisePropertyChanged("txtBairro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtComplemento() As String
            Get
                Return Me.txtComplementoField
            End Get
            Set
                Me.txtComplementoField = value
                Me.RaisePropertyChanged("txtComplemento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtDescricaoPatio() As String
            Get
                Return Me.txtDescricaoPatioField
            End Get
            Set
                Me.txtDescricaoPatioField = value
                Me.RaisePropertyChanged("txtDescricaoPatio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtLogradouro() As String
            Get
                ' Text that is independent of codLogradouro. Setting one does not update the
                ' other.
                Return Me.txtLogradouroField
            End Get
            Set
                Me.txtLogradouroField = value
                Me.RaisePropertyChanged("txtLogradouro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtUf() As String
            Get
                ' This is the last element of credenciadoPatioED (Order:=14), so any added
                ' property must take a higher Order.
                Return Me.txtUfField
            End Get
            Set
                ' As everywhere in this file, the value is stored before RaisePropertyChanged
                ' runs, and the call happens even when the value is unchanged.
                Me.txtUfField = value
                Me.RaisePropertyChanged("txtUf")
            End Set
        End Property
    End Class
    
End Namespace
