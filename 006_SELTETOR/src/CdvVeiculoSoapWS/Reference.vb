' Describes the vehicle, model, brand and vehicle-type records exchanged with a SOAP service, and
' how XmlSerializer turns them into XML in the service's namespace. A veiculoED holds a modeloED,
' which holds a marcaED, a modeloGenericoED and a tipoVeiculoED, and marcaED holds another
' tipoVeiculoED, so serializing a vehicle walks that whole tree. All four classes derive from
' appED, and each public property setter stores its value and then calls RaisePropertyChanged with
' the property name. Long and Short members cannot be Nothing, so each is paired with an
' XmlIgnore'd Specified flag that decides whether the element is written and records whether it
' was read.
Option Strict On
Option Explicit On


Namespace CdvVeiculoSoapWS
''' <summary>
''' Vehicle record. XmlInclude registers veiculoPesqED, so the serializer can write or read that
''' subtype, marked with xsi:type, anywhere a veiculoED is declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoPesqED)),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
Public Class veiculoED
    Inherits appED
    
    ''' <summary>
    ''' A Long cannot hold Nothing, so a missing year is shown by the paired Specified flag and not
    ''' by a special value.
    ''' </summary>
    Private anoFabricacaoField As Long
    
    ''' <summary>
    ''' Backing flag for anoFabricacaoSpecified. It starts False, so a new veiculoED sends no
    ''' manufacture year until a caller sets the flag.
    ''' </summary>
    Private anoFabricacaoFieldSpecified As Boolean
    
    Private anoModeloField As Long
    
    Private anoModeloFieldSpecified As Boolean
    
    Private codSituacaoField As Long
    
    Private codSituacaoFieldSpecified As Boolean
    
    Private codSituacaoVeiculoField As Long
    
    Private codSituacaoVeiculoFieldSpecified As Boolean
    
    Private indAutorizadoCalmetecField As String
    
    Private indRestricaoMotorField As String
    
    ''' <summary>
    ''' Nullable Integer items allow single entries to be missing. IsNullable on the property writes
    ''' them as nil elements instead of dropping them.
    ''' </summary>
    Private listaMarcasField() As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nested model record. When modelo is set, the whole modeloED graph is serialized inside the
    ''' vehicle element.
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
    
    ''' <summary>
    ''' XmlSerializer writes this element only when anoFabricacaoSpecified is True. For example,
    ''' anoFabricacao = 2015 with the flag left False sends no anoFabricacao element at all, so both
    ''' must be set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property anoFabricacao() As Long
        Get
            Return Me.anoFabricacaoField
        End Get
        Set
            Me.anoFabricacaoField = value
            ' Every setter in these classes stores the value first and then calls
            ' RaisePropertyChanged with the property's name. It makes that call even when the new
            ' value equals the old one.
            Me.RaisePropertyChanged("anoFabricacao")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself off the wire. After a response is read, the flag is True
    ''' only if the element was present, which separates a real 0 from a missing year.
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
    ''' anoModelo follows the same rule: for example, anoModelo = 2016 with anoModeloSpecified False
    ''' is not sent.
    ''' </summary>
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
    ''' codSituacao and codSituacaoVeiculo are two independent Long elements, each with its own
    ''' Specified flag. Setting one flag does not send the other value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property codSituacao() As Long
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
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property codSituacaoVeiculo() As Long
        Get
            Return Me.codSituacaoVeiculoField
        End Get
        Set
            Me.codSituacaoVeiculoField = value
            Me.RaisePropertyChanged("codSituacaoVeiculo")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' String members have no Specified flag. A value of Nothing leaves the element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property indAutorizadoCalmetec() As String
        Get
            Return Me.indAutorizadoCalmetecField
        End Get
        Set
            Me.indAutorizadoCalmetecField = value
            Me.RaisePropertyChanged("indAutorizadoCalmetec")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property indRestricaoMotor() As String
        Get
            Return Me.indRestricaoMotorField
        End Get
        Set
            Me.indRestricaoMotorField = value
            Me.RaisePropertyChanged("indRestricaoMotor")
        End Set
    End Property
    
    ''' <summary>
    ''' Each array item becomes its own listaMarcas element, with no wrapper. For example, {1,
    ''' Nothing, 3} is written as three listaMarcas elements with the second marked xsi:nil, and it
    ''' reads back as three items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("listaMarcas", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=6)>  _
    Public Property listaMarcas() As System.Nullable(Of Integer)()
        Get
            Return Me.listaMarcasField
        End Get
        Set
            Me.listaMarcasField = value
            Me.RaisePropertyChanged("listaMarcas")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 7 places the nested model after the two indicator strings and the brand list, and
    ''' before nroIntVeiculo.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property modelo() As modeloED
        Get
            Return Me.modeloField
        End Get
        Set
            Me.modeloField = value
            Me.RaisePropertyChanged("modelo")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the year fields, nroIntVeiculo reaches the service only when nroIntVeiculoSpecified is
    ''' set. A default-constructed veiculoED therefore sends no vehicle number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property nroIntVeiculo() As Long
        Get
            Return Me.nroIntVeiculoField
        End Get
        Set
            Me.nroIntVeiculoField = value
            Me.RaisePropertyChanged("nroIntVeiculo")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntVeiculoSpecified() As Boolean
        Get
            Return Me.nroIntVeiculoFieldSpecified
        End Get
        Set
            Me.nroIntVeiculoFieldSpecified = value
            Me.RaisePropertyChanged("nroIntVeiculoSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 9, with Order 10 on the next member, keeps txtCertidaoBaixa ahead of
    ''' txtCertidaoBaixaEmitida in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property txtCertidaoBaixa() As String
        Get
            Return Me.txtCertidaoBaixaField
        End Get
        Set
            Me.txtCertidaoBaixaField = value
            Me.RaisePropertyChanged("txtCertidaoBaixa")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
    Public Property txtChassi() As String
        Get
            Return Me.txtChassiField
        End Get
        Set
            Me.txtChassiField = value
            Me.RaisePropertyChanged("txtChassi")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
    Public Property txtCor() As String
        Get
            Return Me.txtCorField
        End Get
        Set
            Me.txtCorField = value
            Me.RaisePropertyChanged("txtCor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
    Public Property txtObs() As String
        Get
            Return Me.txtObsField
        End Get
        Set
            Me.txtObsField = value
            Me.RaisePropertyChanged("txtObs")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
    Public Property txtPlaca() As String
        Get
            Return Me.txtPlacaField
        End Get
        Set
            Me.txtPlacaField = value
            Me.RaisePropertyChanged("txtPlaca")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 15 is the last element of veiculoED. Once any member has an Order, XmlSerializer
    ''' requires one on every serialized member, so a new member needs its own distinct value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
    Public Property txtRenavam() As String
        Get
            Return Me.txtRenavamField
        End Get
        Set
            Me.txtRenavamField = value
            Me.RaisePropertyChanged("txtRenavam")
        End Set
    End Property
End Class

''' <summary>
''' Model record held in veiculoED.modelo. It also links a brand, a generic model and a vehicle
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
Public Class modeloED
    Inherits appED
    
    ''' <summary>
    ''' comecaCom and inclusao are plain Booleans with no Specified flag, so they are always
    ''' written; a value of False is sent as false and not left out.
    ''' </summary>
    Private comecaComField As Boolean
    
    Private inclusaoField As Boolean
    
    Private marcaEDField As marcaED
    
    Private modeloGenericoEDField As modeloGenericoED
    
    Private nomeModeloField As String
    
    Private nroIntModeloField As Long
    
    Private nroIntModeloFieldSpecified As Boolean
    
    Private tipoVeiculoEDField As tipoVeiculoED
    
    ''' <summary>
    ''' Stored as a Short, not a Long, and paired with tpParametroPesquisaFieldSpecified like the
    ''' other value-type members.
    ''' </summary>
    Private tpParametroPesquisaField As Short
    
    Private tpParametroPesquisaFieldSpecified As Boolean
    
    Private tpSituacaoField As String
    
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
    ''' marcaED carries its own tipoVeiculoED, as this class does, so one model can hold two
    ''' vehicle-type objects. XmlSerializer writes each one in full and keeps no shared references,
    ''' so a shared instance comes back as two separate objects.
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
    
    ''' <summary>
    ''' Holds a modeloGenericoED object. A value of Nothing leaves the element out of the model's
    ''' XML.
    ''' </summary>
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
    ''' Controls whether nroIntModelo is written. For example, nroIntModelo = 12 is sent only after
    ''' nroIntModeloSpecified is set to True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroIntModeloSpecified() As Boolean
        Get
            Return Me.nroIntModeloFieldSpecified
        End Get
        Set
            Me.nroIntModeloFieldSpecified = value
            Me.RaisePropertyChanged("nroIntModeloSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 6 places tipoVeiculoED after nroIntModelo. The Specified flag between them has no
    ''' Order because it is not serialized.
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
    ''' Unless this flag is set, tpParametroPesquisa is never written, even when its value is
    ''' nonzero.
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
    ''' tpSituacao also appears on marcaED and tipoVeiculoED as a string, and each copy is
    ''' serialized under its own parent element.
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
''' Brand record held in modeloED.marcaED. Its nroIntMarca follows the same Specified rule as the
''' other Long members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
Public Class marcaED
    Inherits appED
    
    Private nomeMarcaField As String
    
    Private nroIntMarcaField As Long
    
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
    
    ''' <summary>
    ''' As with nroIntModelo, an unset flag keeps nroIntMarca off the wire. Reading a response sets
    ''' the flag to True only when the element arrives.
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
''' This is SELTETOR.CdvVeiculoSoapWS.tipoVeiculoED. It is a different CLR type from
''' SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED, which TipoVeiculoSoapClient uses, even though the
''' names match. Moving data between them means copying it member by member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.example")>  _
Public Class tipoVeiculoED
    Inherits appED
    
    ''' <summary>
    ''' First element of tipoVeiculoED, written whenever it is not Nothing.
    ''' </summary>
    Private codCredenciadoField As String
    
    ''' <summary>
    ''' codTipoVeiculo is sent only when codTipoVeiculoSpecified is True. After a read, a False flag
    ''' means the service sent no code at all, not a code of 0.
    ''' </summary>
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
    
    ''' <summary>
    ''' Order values 0 to 4 cover the five serialized members of this class. The Specified flag has
    ''' no Order because the serializer ignores it.
    ''' </summary>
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
