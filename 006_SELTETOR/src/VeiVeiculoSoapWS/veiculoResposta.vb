' Holds one response record whose XML element names describe a vehicle. XmlSerializer fills it
' from XML and writes it back, one element per property, in the sequence fixed by each Order
' value. Each public property wraps a private field: the setter stores the value and then calls
' RaisePropertyChanged, so listeners see every assignment, including those the serializer makes
' while reading. Every numeric and date property has a Boolean ...Specified partner that records
' whether its element was present, because a missing value-type element would otherwise look the
' same as zero. String and nested-object properties have no such flag, and a missing element
' leaves them Nothing.
Namespace VeiVeiculoSoapWS
	
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.vei.soldaren.teltalix.com/")>  _
	Partial Public Class veiculoResposta
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' Each private field holds exactly what its public property returns. No conversion or
		''' validation happens on the way in or out, so any value the type allows can be stored.
		''' </summary>
		Private chassiField As String
		
		''' <summary>
		''' Stays at Date's default, DateTime.MinValue, when the response has no such element. Trust
		''' it only when dtAquisicaoFieldSpecified is True.
		''' </summary>
		Private dtAquisicaoField As Date
		
		''' <summary>
		''' False on a new instance, because Boolean fields start False. XmlSerializer sets it
		''' through dtAquisicaoSpecified when it reads the element, and checks it before writing
		''' one.
		''' </summary>
		Private dtAquisicaoFieldSpecified As Boolean
		
		''' <summary>
		''' Strings need no Specified partner: an absent element leaves Nothing and an empty element
		''' gives an empty string, so the two cases can already be told apart.
		''' </summary>
		Private placaField As String
		
		Private ufPlacaField As String
		
		Private lacrePlacaField As String
		
		''' <summary>
		''' A single string mapped to a single element, so several earlier values can only arrive
		''' inside that one text.
		''' </summary>
		Private placasAnterioresField As String
		
		''' <summary>
		''' Zero here is ambiguous until the flag below is checked. For example, 0 with the flag
		''' False means the element was missing, while 0 with the flag True means 0 was actually
		''' sent.
		''' </summary>
		Private renavamField As Long
		
		Private renavamFieldSpecified As Boolean
		
		''' <summary>
		''' Short covers -32768 to 32767. A larger number in the XML makes deserialization throw
		''' instead of wrapping around.
		''' </summary>
		Private anoFabricacaoField As Short
		
		Private anoFabricacaoFieldSpecified As Boolean
		
		Private anoModeloField As Short
		
		Private anoModeloFieldSpecified As Boolean
		
		Private potenciaField As Short
		
		Private potenciaFieldSpecified As Boolean
		
		Private cilindradaField As Short
		
		Private cilindradaFieldSpecified As Boolean
		
		Private motorField As String
		
		Private eixosField As Short
		
		Private eixosFieldSpecified As Boolean
		
		''' <summary>
		''' The Double fields (cmt, pbt, carga and the valor fields) keep binary floating-point
		''' precision, so a value such as 0.1 is held only approximately.
		''' </summary>
		Private cmtField As Double
		
		Private cmtFieldSpecified As Boolean
		
		Private pbtField As Double
		
		Private pbtFieldSpecified As Boolean
		
		Private lotacaoField As Short
		
		Private lotacaoFieldSpecified As Boolean
		
		Private cargaField As Double
		
		Private cargaFieldSpecified As Boolean
		
		Private codCarroceriaField As Short
		
		Private codCarroceriaFieldSpecified As Boolean
		
		Private descCarroceriaField As String
		
		Private codEspecieField As Short
		
		Private codEspecieFieldSpecified As Boolean
		
		Private descEspecieField As String
		
		''' <summary>
		''' Integer, not Short like the other cod fields, so codes above 32767 fit here. The same
		''' width is used for codMunicipio, codMunicipioRenavam and pointer.
		''' </summary>
		Private codMarcaField As Integer
		
		Private codMarcaFieldSpecified As Boolean
		
		''' <summary>
		''' Most cod fields are followed by a desc string at the next Order number. Nothing in the
		''' class checks that a code and its text agree.
		''' </summary>
		Private descMarcaField As String
		
		Private codCorField As Short
		
		Private codCorFieldSpecified As Boolean
		
		Private descCorField As String
		
		Private codPorteField As Short
		
		Private codPorteFieldSpecified As Boolean
		
		Private descPorteField As String
		
		Private codCategoriaField As Short
		
		Private codCategoriaFieldSpecified As Boolean
		
		Private descCategoriaField As String
		
		Private codTipoField As Short
		
		Private codTipoFieldSpecified As Boolean
		
		Private descTipoField As String
		
		Private codCombustivelField As Short
		
		Private codCombustivelFieldSpecified As Boolean
		
		Private descCombustivelField As String
		
		Private codProcedenciaField As Short
		
		Private codProcedenciaFieldSpecified As Boolean
		
		Private descProcedenciaField As String
		
		Private codSituacaoField As Short
		
		Private codSituacaoFieldSpecified As Boolean
		
		Private descSituacaoField As String
		
		Private codMunicipioField As Integer
		
		Private codMunicipioFieldSpecified As Boolean
		
		''' <summary>
		''' Independent of codMunicipio, with its own Specified flag. The class never copies one
		''' into the other or compares them.
		''' </summary>
		Private codMunicipioRenavamField As Integer
		
		Private codMunicipioRenavamFieldSpecified As Boolean
		
		Private descMunicipioField As String
		
		''' <summary>
		''' Reference-typed fields for nested elements, Order 40 to 47. Each stays Nothing when its
		''' element is absent.
		''' </summary>
		Private proprietarioField As proprietario
		
		Private irregularidadeField As irregularidade
		
		Private furtoField As furto
		
		Private licenciamentoField As licenciamento
		
		Private depositoField As deposito
		
		Private leilaoField As leilao
		
		Private processoDMIField As processoDMI
		
		Private comunicadoVendaField As comunicadoVenda
		
		''' <summary>
		''' Sits at Order 48, after the eight nested objects, so its element follows comunicadoVenda
		''' when written.
		''' </summary>
		Private origemDadosField As String
		
		Private valorIpvaField As Double
		
		Private valorIpvaFieldSpecified As Boolean
		
		Private valorLicenciamentoField As Double
		
		Private valorLicenciamentoFieldSpecified As Boolean
		
		Private valorMultasField As Double
		
		Private valorMultasFieldSpecified As Boolean
		
		Private valorDpvatField As Double
		
		Private valorDpvatFieldSpecified As Boolean
		
		''' <summary>
		''' SByte limits the ind fields to -128 through 127. A wider number in the response makes
		''' the read fail instead of being truncated.
		''' </summary>
		Private indMultaRenainfField As SByte
		
		Private indMultaRenainfFieldSpecified As Boolean
		
		Private indComunicacaoVendaField As SByte
		
		Private indComunicacaoVendaFieldSpecified As Boolean
		
		Private indRestricaoRenajudField As SByte
		
		Private indRestricaoRenajudFieldSpecified As Boolean
		
		Private indRestricaoRfbField As SByte
		
		Private indRestricaoRfbFieldSpecified As Boolean
		
		''' <summary>
		''' The last element in the sequence, at Order 57. Like the other Integer fields, it relies
		''' on its flag to separate an absent element from 0.
		''' </summary>
		Private pointerField As Integer
		
		Private pointerFieldSpecified As Boolean
		
		''' <summary>
		''' Order values run from 0 to 57 with no gaps. Once any member sets Order, every serialized
		''' member must set one or XmlSerializer rejects the type, so a new element property needs
		''' its own Order value.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
		Public Property chassi() As String
			Get
				Return Me.chassiField
			End Get
			Set
				' No equality check: assigning the same string again still raises a notification.
				Me.chassiField = value
				' The field is written before the event is raised, so a handler that reads chassi
				' back sees the new value.
				Me.RaisePropertyChanged("chassi")
			End Set
		End Property
		
		''' <summary>
		''' Unqualified form writes these child element names without the XmlType namespace prefix,
		''' and reading expects them the same way.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
		Public Property dtAquisicao() As Date
			Get
				Return Me.dtAquisicaoField
			End Get
			Set
				' Setting the date does not set dtAquisicaoSpecified. When building XML to send,
				' set that flag as well, or the serializer leaves the date out.
				Me.dtAquisicaoField = value
				Me.RaisePropertyChanged("dtAquisicao")
			End Set
		End Property
		
		''' <summary>
		''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by name, as
		''' the dtAquisicao property plus the Specified suffix, so renaming either side silently
		''' breaks the pairing.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property dtAquisicaoSpecified() As Boolean
			Get
				Return Me.dtAquisicaoFieldSpecified
			End Get
			Set
				Me.dtAquisicaoFieldSpecified = value
				' Raises a separate notification under its own name. A present date read by the
				' serializer therefore produces two notifications, one for the value and one for
				' the flag.
				Me.RaisePropertyChanged("dtAquisicaoSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
		Public Property placa() As String
			Get
				Return Me.placaField
			End Get
			Set
				Me.placaField = value
				Me.RaisePropertyChanged("placa")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
		Public Property ufPlaca() As String
			Get
				Return Me.ufPlacaField
			End Get
			Set
				Me.ufPlacaField = value
				Me.RaisePropertyChanged("ufPlaca")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
		Public Property lacrePlaca() As String
			Get
				Return Me.lacrePlacaField
			End Get
			Set
				Me.lacrePlacaField = value
				Me.RaisePropertyChanged("lacrePlaca")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
		Public Property placasAnteriores() As String
			Get
				Return Me.placasAnterioresField
			End Get
			Set
				Me.placasAnterioresField = value
				Me.RaisePropertyChanged("placasAnteriores")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
		Public Property renavam() As Long
			Get
				Return Me.renavamField
			End Get
			Set
				' Any Long is accepted, negatives included; nothing beyond the type limits it.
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
				' Setting this True while renavam is still 0 makes the serializer write a renavam
				' element containing 0.
				Me.renavamFieldSpecified = value
				Me.RaisePropertyChanged("renavamSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
		Public Property anoFabricacao() As Short
			Get
				Return Me.anoFabricacaoField
			End Get
			Set
				' No relation to anoModelo is enforced. For example, anoFabricacao 5 with
				' anoModelo 3 is stored exactly as given.
				Me.anoFabricacaoField = value
				Me.RaisePropertyChanged("anoFabricacao")
			End Set
		End Property
		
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
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
				' Clearing this flag after a read keeps the anoModelo value in memory but drops
				' the element from the next serialization.
				Me.anoModeloFieldSpecified = value
				Me.RaisePropertyChanged("anoModeloSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
		Public Property potencia() As Short
			Get
				Return Me.potenciaField
			End Get
			Set
				Me.potenciaField = value
				Me.RaisePropertyChanged("potencia")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property potenciaSpecified() As Boolean
			Get
				Return Me.potenciaFieldSpecified
			End Get
			Set
				Me.potenciaFieldSpecified = value
				Me.RaisePropertyChanged("potenciaSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
		Public Property cilindrada() As Short
			Get
				Return Me.cilindradaField
			End Get
			Set
				' A value that fits in Short is taken as-is; the serializer enforces the range
				' only when parsing XML text.
				Me.cilindradaField = value
				Me.RaisePropertyChanged("cilindrada")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property cilindradaSpecified() As Boolean
			Get
				Return Me.cilindradaFieldSpecified
			End Get
			Set
				Me.cilindradaFieldSpecified = value
				Me.RaisePropertyChanged("cilindradaSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
		Public Property motor() As String
			Get
				Return Me.motorField
			End Get
			Set
				' Accepts Nothing. The attribute sets no IsNullable, so a Nothing value is omitted
				' on write instead of being written as a nil element.
				Me.motorField = value
				Me.RaisePropertyChanged("motor")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
		Public Property eixos() As Short
			Get
				Return Me.eixosField
			End Get
			Set
				Me.eixosField = value
				Me.RaisePropertyChanged("eixos")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property eixosSpecified() As Boolean
			Get
				Return Me.eixosFieldSpecified
			End Get
			Set
				' Like every flag setter here, it only records presence and never touches the
				' eixos value itself.
				Me.eixosFieldSpecified = value
				Me.RaisePropertyChanged("eixosSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
		Public Property cmt() As Double
			Get
				Return Me.cmtField
			End Get
			Set
				' Doubles are written and parsed in invariant form, for example 1500.5, whatever
				' the thread culture is. Text using a comma as the decimal separator would not
				' parse.
				Me.cmtField = value
				Me.RaisePropertyChanged("cmt")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property cmtSpecified() As Boolean
			Get
				Return Me.cmtFieldSpecified
			End Get
			Set
				Me.cmtFieldSpecified = value
				Me.RaisePropertyChanged("cmtSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
		Public Property pbt() As Double
			Get
				Return Me.pbtField
			End Get
			Set
				Me.pbtField = value
				' Stored independently of cmt and carga; the class derives none of these from the
				' others.
				Me.RaisePropertyChanged("pbt")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property pbtSpecified() As Boolean
			Get
				Return Me.pbtFieldSpecified
			End Get
			Set
				Me.pbtFieldSpecified = value
				Me.RaisePropertyChanged("pbtSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
		Public Property lotacao() As Short
			Get
				Return Me.lotacaoField
			End Get
			Set
				Me.lotacaoField = value
				Me.RaisePropertyChanged("lotacao")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property lotacaoSpecified() As Boolean
			Get
				Return Me.lotacaoFieldSpecified
			End Get
			Set
				Me.lotacaoFieldSpecified = value
				Me.RaisePropertyChanged("lotacaoSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
		Public Property carga() As Double
			Get
				Return Me.cargaField
			End Get
			Set
				' Stored as sent. Keeping carga consistent with pbt or lotacao is left to the
				' caller.
				Me.cargaField = value
				Me.RaisePropertyChanged("carga")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property cargaSpecified() As Boolean
			Get
				Return Me.cargaFieldSpecified
			End Get
			Set
				Me.cargaFieldSpecified = value
				Me.RaisePropertyChanged("cargaSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
		Public Property codCarroceria() As Short
			Get
				Return Me.codCarroceriaField
			End Get
			Set
				Me.codCarroceriaField = value
				Me.RaisePropertyChanged("codCarroceria")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property codCarroceriaSpecified() As Boolean
			Get
				Return Me.codCarroceriaFieldSpecified
			End Get
			Set
				' A code without its flag is ignored on write. For example, codCarroceria 12 with
				' the flag False produces no element, even though the getter returns 12.
				Me.codCarroceriaFieldSpecified = value
				Me.RaisePropertyChanged("codCarroceriaSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
		Public Property descCarroceria() As String
			Get
				Return Me.descCarroceriaField
			End Get
			Set
				' The description is sent at Order 18 even when codCarroceria is omitted, because
				' strings are written whenever they are not Nothing.
				Me.descCarroceriaField = value
				Me.RaisePropertyChanged("descCarroceria")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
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
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
		Public Property descEspecie() As String
			Get
				Return Me.descEspecieField
			End Get
			Set
				Me.descEspecieField = value
				Me.RaisePropertyChanged("descEspecie")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
		Public Property codMarca() As Integer
			Get
				Return Me.codMarcaField
			End Get
			Set
				' Integer range is checked when parsing XML text, so a code above 2147483647 in
				' the response makes the read fail.
				Me.codMarcaField = value
				Me.RaisePropertyChanged("codMarca")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property codMarcaSpecified() As Boolean
			Get
				Return Me.codMarcaFieldSpecified
			End Get
			Set
				Me.codMarcaFieldSpecified = value
				Me.RaisePropertyChanged("codMarcaSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
		Public Property descMarca() As String
			Get
				Return Me.descMarcaField
			End Get
			Set
				Me.descMarcaField = value
				Me.RaisePropertyChanged("descMarca")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
		Public Property codCor() As Short
			Get
				Return Me.codCorField
			End Get
			Set
				' Writing a code does not clear or update descCor, so the two can drift apart if
				' only one is changed.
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
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
		Public Property descCor() As String
			Get
				Return Me.descCorField
			End Get
			Set
				Me.descCorField = value
				Me.RaisePropertyChanged("descCor")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
		Public Property codPorte() As Short
			Get
				Return Me.codPorteField
			End Get
			Set
				Me.codPorteField = value
				Me.RaisePropertyChanged("codPorte")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property codPorteSpecified() As Boolean
			Get
				Return Me.codPorteFieldSpecified
			End Get
			Set
				Me.codPorteFieldSpecified = value
				Me.RaisePropertyChanged("codPorteSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
		Public Property descPorte() As String
			Get
				Return Me.descPorteField
			End Get
			Set
				Me.descPorteField = value
				Me.RaisePropertyChanged("descPorte")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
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
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
		Public Property descCategoria() As String
			Get
				Return Me.descCategoriaField
			End Get
			Set
				Me.descCategoriaField = value
				Me.RaisePropertyChanged("descCategoria")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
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
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
		Public Property descTipo() As String
			Get
				Return Me.descTipoField
			End Get
			Set
				Me.descTipoField = value
				Me.RaisePropertyChanged("descTipo")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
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
				' Each of these flags defaults to False on a new instance, so an object built by
				' hand sends none of its numeric codes until the flags are set.
				Me.codCombustivelFieldSpecified = value
				Me.RaisePropertyChanged("codCombustivelSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
		Public Property descCombustivel() As String
			Get
				Return Me.descCombustivelField
			End Get
			Set
				Me.descCombustivelField = value
				Me.RaisePropertyChanged("descCombustivel")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
		Public Property codProcedencia() As Short
			Get
				Return Me.codProcedenciaField
			End Get
			Set
				Me.codProcedenciaField = value
				Me.RaisePropertyChanged("codProcedencia")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property codProcedenciaSpecified() As Boolean
			Get
				Return Me.codProcedenciaFieldSpecified
			End Get
			Set
				Me.codProcedenciaFieldSpecified = value
				Me.RaisePropertyChanged("codProcedenciaSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
		Public Property descProcedencia() As String
			Get
				Return Me.descProcedenciaField
			End Get
			Set
				Me.descProcedenciaField = value
				Me.RaisePropertyChanged("descProcedencia")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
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
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
		Public Property descSituacao() As String
			Get
				Return Me.descSituacaoField
			End Get
			Set
				Me.descSituacaoField = value
				Me.RaisePropertyChanged("descSituacao")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
		Public Property codMunicipio() As Integer
			Get
				Return Me.codMunicipioField
			End Get
			Set
				' Integer codes pair with their flags the same way the Short codes do. 0 is a
				' valid stored value, told apart from an absent element only by
				' codMunicipioSpecified.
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
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
		Public Property codMunicipioRenavam() As Integer
			Get
				Return Me.codMunicipioRenavamField
			End Get
			Set
				' Holds its own value only; setting codMunicipio leaves this untouched.
				Me.codMunicipioRenavamField = value
				Me.RaisePropertyChanged("codMunicipioRenavam")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property codMunicipioRenavamSpecified() As Boolean
			Get
				Return Me.codMunicipioRenavamFieldSpecified
			End Get
			Set
				Me.codMunicipioRenavamFieldSpecified = value
				Me.RaisePropertyChanged("codMunicipioRenavamSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
		Public Property descMunicipio() As String
			Get
				Return Me.descMunicipioField
			End Get
			Set
				' Arrives at Order 39, after both municipio codes, not directly after codMunicipio
				' as the other desc fields follow their codes.
				Me.descMunicipioField = value
				Me.RaisePropertyChanged("descMunicipio")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
		Public Property proprietario() As proprietario
			Get
				Return Me.proprietarioField
			End Get
			Set
				' The serializer builds a proprietario while reading and assigns it through this
				' setter. Only this single assignment raises a notification; changes made inside
				' the nested object raise nothing on this class.
				Me.proprietarioField = value
				Me.RaisePropertyChanged("proprietario")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
		Public Property irregularidade() As irregularidade
			Get
				Return Me.irregularidadeField
			End Get
			Set
				Me.irregularidadeField = value
				Me.RaisePropertyChanged("irregularidade")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
		Public Property furto() As furto
			Get
				Return Me.furtoField
			End Get
			Set
				Me.furtoField = value
				Me.RaisePropertyChanged("furto")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
		Public Property licenciamento() As licenciamento
			Get
				Return Me.licenciamentoField
			End Get
			Set
				' Replacing the nested object raises one notification for licenciamento. Listeners
				' bound to its inner values must subscribe to that object themselves, if it offers
				' notifications.
				Me.licenciamentoField = value
				Me.RaisePropertyChanged("licenciamento")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
		Public Property deposito() As deposito
			Get
				Return Me.depositoField
			End Get
			Set
				Me.depositoField = value
				Me.RaisePropertyChanged("deposito")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
		Public Property leilao() As leilao
			Get
				Return Me.leilaoField
			End Get
			Set
				Me.leilaoField = value
				Me.RaisePropertyChanged("leilao")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
		Public Property processoDMI() As processoDMI
			Get
				Return Me.processoDMIField
			End Get
			Set
				Me.processoDMIField = value
				Me.RaisePropertyChanged("processoDMI")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
		Public Property comunicadoVenda() As comunicadoVenda
			Get
				Return Me.comunicadoVendaField
			End Get
			Set
				' Present or absent independently of indComunicacaoVenda; the class keeps no link
				' between the two, so they can disagree.
				Me.comunicadoVendaField = value
				Me.RaisePropertyChanged("comunicadoVenda")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
		Public Property origemDados() As String
			Get
				Return Me.origemDadosField
			End Get
			Set
				' A string following all the nested objects. Nothing reads or interprets it inside
				' this class.
				Me.origemDadosField = value
				Me.RaisePropertyChanged("origemDados")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
		Public Property valorIpva() As Double
			Get
				Return Me.valorIpvaField
			End Get
			Set
				' The getter returns 0 when the element was absent. Summing valorIpva,
				' valorLicenciamento, valorMultas and valorDpvat when only two were sent counts
				' the missing two as 0 unless each Specified flag is checked first.
				Me.valorIpvaField = value
				Me.RaisePropertyChanged("valorIpva")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property valorIpvaSpecified() As Boolean
			Get
				Return Me.valorIpvaFieldSpecified
			End Get
			Set
				Me.valorIpvaFieldSpecified = value
				Me.RaisePropertyChanged("valorIpvaSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
		Public Property valorLicenciamento() As Double
			Get
				Return Me.valorLicenciamentoField
			End Get
			Set
				Me.valorLicenciamentoField = value
				Me.RaisePropertyChanged("valorLicenciamento")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property valorLicenciamentoSpecified() As Boolean
			Get
				Return Me.valorLicenciamentoFieldSpecified
			End Get
			Set
				Me.valorLicenciamentoFieldSpecified = value
				Me.RaisePropertyChanged("valorLicenciamentoSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
		Public Property valorMultas() As Double
			Get
				Return Me.valorMultasField
			End Get
			Set
				' Negative amounts are accepted; the setter applies no range check.
				Me.valorMultasField = value
				Me.RaisePropertyChanged("valorMultas")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property valorMultasSpecified() As Boolean
			Get
				Return Me.valorMultasFieldSpecified
			End Get
			Set
				Me.valorMultasFieldSpecified = value
				Me.RaisePropertyChanged("valorMultasSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
		Public Property valorDpvat() As Double
			Get
				Return Me.valorDpvatField
			End Get
			Set
				Me.valorDpvatField = value
				Me.RaisePropertyChanged("valorDpvat")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property valorDpvatSpecified() As Boolean
			Get
				Return Me.valorDpvatFieldSpecified
			End Get
			Set
				Me.valorDpvatFieldSpecified = value
				Me.RaisePropertyChanged("valorDpvatSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
		Public Property indMultaRenainf() As SByte
			Get
				Return Me.indMultaRenainfField
			End Get
			Set
				' Stored as the raw SByte sent. The class gives no meaning to particular values
				' such as 0 or 1.
				Me.indMultaRenainfField = value
				Me.RaisePropertyChanged("indMultaRenainf")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property indMultaRenainfSpecified() As Boolean
			Get
				Return Me.indMultaRenainfFieldSpecified
			End Get
			Set
				Me.indMultaRenainfFieldSpecified = value
				Me.RaisePropertyChanged("indMultaRenainfSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
		Public Property indComunicacaoVenda() As SByte
			Get
				Return Me.indComunicacaoVendaField
			End Get
			Set
				Me.indComunicacaoVendaField = value
				Me.RaisePropertyChanged("indComunicacaoVenda")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property indComunicacaoVendaSpecified() As Boolean
			Get
				Return Me.indComunicacaoVendaFieldSpecified
			End Get
			Set
				Me.indComunicacaoVendaFieldSpecified = value
				Me.RaisePropertyChanged("indComunicacaoVendaSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
		Public Property indRestricaoRenajud() As SByte
			Get
				Return Me.indRestricaoRenajudField
			End Get
			Set
				Me.indRestricaoRenajudField = value
				Me.RaisePropertyChanged("indRestricaoRenajud")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property indRestricaoRenajudSpecified() As Boolean
			Get
				Return Me.indRestricaoRenajudFieldSpecified
			End Get
			Set
				Me.indRestricaoRenajudFieldSpecified = value
				Me.RaisePropertyChanged("indRestricaoRenajudSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
		Public Property indRestricaoRfb() As SByte
			Get
				Return Me.indRestricaoRfbField
			End Get
			Set
				' Same pattern as the other ind fields: the value and its Specified flag must both
				' be set for the element to be written.
				Me.indRestricaoRfbField = value
				Me.RaisePropertyChanged("indRestricaoRfb")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property indRestricaoRfbSpecified() As Boolean
			Get
				Return Me.indRestricaoRfbFieldSpecified
			End Get
			Set
				Me.indRestricaoRfbFieldSpecified = value
				Me.RaisePropertyChanged("indRestricaoRfbSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
		Public Property pointer() As Integer
			Get
				Return Me.pointerField
			End Get
			Set
				' The element is written only when pointerSpecified is True, like the other
				' numeric elements.
				Me.pointerField = value
				Me.RaisePropertyChanged("pointer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property pointerSpecified() As Boolean
			Get
				Return Me.pointerFieldSpecified
			End Get
			Set
				Me.pointerFieldSpecified = value
				Me.RaisePropertyChanged("pointerSpecified")
			End Set
		End Property
		
		''' <summary>
		''' Every setter in the class raises this event, the Specified flags included, using the
		''' literal property name. A binding keyed on a name must match those strings exactly.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Protected, so other parts of this partial class or a subclass can raise the same
		''' notification. It passes Me as the sender.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			' RaiseEvent does nothing when no handler is attached, so no null check is needed.
			' Handlers run synchronously on the setting thread before the setter returns.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
End Namespace
