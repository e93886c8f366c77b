' Defines six XML-serializable data classes that act as parts of SOAP messages. Each class keeps
' its values in private fields and exposes them through properties whose setters raise
' PropertyChanged. XmlSerializer reads the attributes on those properties to set element order and
' namespace when it writes or reads a message. Each value-type member that may be missing from the
' XML has a Boolean ...Specified property. That flag decides whether the element is written, and
' the serializer sets it when the element is read. Callers must set the value and its flag
' together before sending, and check the flag after receiving. No class checks its input or refers
' to another class here.
Namespace CdvVeiculoSoapWS
    
    ''' <summary>
    ''' This is the largest of the six types. Its strings pass through unchanged, while tipoPessoa,
    ''' tipoIdent, codMunicipio and codMunicipioRenavam are value types, each paired with a
    ''' Specified flag. XmlType sets the namespace of the type itself, and Form Unqualified on every
    ''' element writes the child elements with no namespace qualifier. DebuggerStepThrough makes the
    ''' debugger step over these accessors, and DesignerCategory("code") keeps the class opening as
    ''' code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class proprietario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private nomeField As String
        
        ''' <summary>
        ''' Backing store for tipoPessoa. SByte maps to the XML byte type, so it can only hold
        ''' values from -128 to 127.
        ''' </summary>
        Private tipoPessoaField As SByte
        
        ''' <summary>
        ''' This flag is False by default. A newly constructed object therefore leaves tipoPessoa
        ''' out of the XML, even after tipoPessoa has been assigned. Only the tipoPessoaSpecified
        ''' setter or the serializer changes this flag.
        ''' </summary>
        Private tipoPessoaFieldSpecified As Boolean
        
        Private cpfCnpjField As String
        
        ''' <summary>
        ''' Backing store for tipoIdent. Short maps to the XML short type, and this field is gated
        ''' by tipoIdentFieldSpecified in the same way as tipoPessoa.
        ''' </summary>
        Private tipoIdentField As Short
        
        Private tipoIdentFieldSpecified As Boolean
        
        Private descIdentField As String
        
        Private nroIdentField As String
        
        Private orgaoIdentField As String
        
        Private ufIdentField As String
        
        Private enderecoField As String
        
        Private cepField As String
        
        ''' <summary>
        ''' Integer backing store for codMunicipio. It defaults to 0, which is only sent when
        ''' codMunicipioFieldSpecified is True.
        ''' </summary>
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        ''' <summary>
        ''' This Integer is separate from codMunicipio and has its own flag. Setting one of the two
        ''' pairs never touches the other.
        ''' </summary>
        Private codMunicipioRenavamField As Integer
        
        Private codMunicipioRenavamFieldSpecified As Boolean
        
        Private municipioField As String
        
        Private msgField As String
        
        Private codLogradouroField As String
        
        Private numeroField As String
        
        Private complementoField As String
        
        Private bairroField As String
        
        Private ufEnderecoField As String
        
        ''' <summary>
        ''' Order values 0 to 18 fix the element sequence of this type. Once any member uses Order,
        ''' XmlSerializer requires an explicit Order on every element member, so a new property
        ''' needs its own unused number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                ' The setter stores the value before it notifies, so a handler that reads nome
                ' inside the event already sees the new value. The event fires on every
                ' assignment, even when the value is unchanged.
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property tipoPessoa() As SByte
            Get
                Return Me.tipoPessoaField
            End Get
            Set
                ' Assigning tipoPessoa does not set tipoPessoaSpecified. Without that flag, a
                ' value such as 1 is silently left out of the outgoing XML.
                Me.tipoPessoaField = value
                Me.RaisePropertyChanged("tipoPessoa")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer recognises the
        ''' &lt;member&gt;Specified name pattern and consults the flag to decide whether to write
        ''' tipoPessoa. When reading, it sets the flag to True if the element is present.
        ''' </summary>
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
        ''' cpfCnpj is a reference type, so XmlSerializer skips the element when the value is
        ''' Nothing. That is why the string properties need no Specified flag: Nothing means the
        ''' element was absent, and an empty string means it was present but empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfCnpj() As String
            Get
                Return Me.cpfCnpjField
            End Get
            Set
                Me.cpfCnpjField = value
                Me.RaisePropertyChanged("cpfCnpj")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tipoIdent() As Short
            Get
                Return Me.tipoIdentField
            End Get
            Set
                ' As with tipoPessoa, storing a tipoIdent value here leaves tipoIdentSpecified
                ' unchanged.
                Me.tipoIdentField = value
                Me.RaisePropertyChanged("tipoIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates the tipoIdent element. After a read, False means the element was absent and
        ''' tipoIdent holds 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoIdentSpecified() As Boolean
            Get
                Return Me.tipoIdentFieldSpecified
            End Get
            Set
                Me.tipoIdentFieldSpecified = value
                Me.RaisePropertyChanged("tipoIdentSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descIdent() As String
            Get
                Return Me.descIdentField
            End Get
            Set
                Me.descIdentField = value
                Me.RaisePropertyChanged("descIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIdent() As String
            Get
                Return Me.nroIdentField
            End Get
            Set
                Me.nroIdentField = value
                Me.RaisePropertyChanged("nroIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property orgaoIdent() As String
            Get
                Return Me.orgaoIdentField
            End Get
            Set
                Me.orgaoIdentField = value
                Me.RaisePropertyChanged("orgaoIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ufIdent() As String
            Get
                Return Me.ufIdentField
            End Get
            Set
                Me.ufIdentField = value
                Me.RaisePropertyChanged("ufIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: codMunicipio = 0 with codMunicipioSpecified = True writes an element
        ''' containing 0. The same 0 with the flag False writes no element at all. On a read, a
        ''' missing element leaves 0 here with the flag False, so only the flag tells the two cases
        ''' apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' The flag is independent of the value. Setting it to True without assigning codMunicipio
        ''' sends the default 0.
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
        
        ''' <summary>
        ''' Order 11 follows codMunicipio directly. Both integers travel as separate elements, each
        ''' gated by its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property codMunicipioRenavam() As Integer
            Get
                Return Me.codMunicipioRenavamField
            End Get
            Set
                Me.codMunicipioRenavamField = value
                Me.RaisePropertyChanged("codMunicipioRenavam")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates codMunicipioRenavam only. It must be set on its own even when
        ''' codMunicipioSpecified is already True.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' Order 13 puts msg between municipio and codLogradouro rather than at the end. A reader
        ''' that depends on element position must follow this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        ''' <summary>
        ''' codLogradouro is held as a String, unlike codMunicipio. It therefore needs no Specified
        ''' flag, and an absent element reads as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property codLogradouro() As String
            Get
                Return Me.codLogradouroField
            End Get
            Set
                Me.codLogradouroField = value
                Me.RaisePropertyChanged("codLogradouro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property numero() As String
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
                Me.RaisePropertyChanged("bairro")
            End Set
        End Property
        
        ''' <summary>
        ''' ufEndereco carries Order 18, the highest order in this type, and is written last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property ufEndereco() As String
            Get
                Return Me.ufEnderecoField
            End Get
            Set
                Me.ufEnderecoField = value
                Me.RaisePropertyChanged("ufEndereco")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attach to this event. While none are attached, the RaiseEvent in
        ''' RaisePropertyChanged does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This Sub is Protected, so a subclass can raise notifications for its own members. It
        ''' passes Me as the sender and forwards the given name verbatim, without checking that the
        ''' name matches a property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Elements are written in the order codIrregularidade, descIrregularidade, msg. Only the Short
    ''' code has a Specified flag, and the two strings are left out when they are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class irregularidade
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Short default is 0. That value is only sent when codIrregularidadeFieldSpecified is
        ''' True.
        ''' </summary>
        Private codIrregularidadeField As Short
        
        Private codIrregularidadeFieldSpecified As Boolean
        
        Private descIrregularidadeField As String
        
        Private msgField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIrregularidade() As Short
            Get
                Return Me.codIrregularidadeField
            End Get
            Set
                ' The value is stored before notification, and the flag below is left untouched.
                ' To send a code, the caller must also set codIrregularidadeSpecified to True.
                Me.codIrregularidadeField = value
                Me.RaisePropertyChanged("codIrregularidade")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer reads this flag to decide whether to write codIrregularidade, and sets it
        ''' when the element appears on input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIrregularidadeSpecified() As Boolean
            Get
                Return Me.codIrregularidadeFieldSpecified
            End Get
            Set
                Me.codIrregularidadeFieldSpecified = value
                Me.RaisePropertyChanged("codIrregularidadeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descIrregularidade() As String
            Get
                Return Me.descIrregularidadeField
            End Get
            Set
                Me.descIrregularidadeField = value
                Me.RaisePropertyChanged("descIrregularidade")
            End Set
        End Property
        
        ''' <summary>
        ''' msg sits at Order 2, after the code and the description.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        ''' <summary>
        ''' The event and its raiser follow the same pattern as in proprietario. The event is only
        ''' raised by the property setters, not when the fields are first initialised.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Elements are written in the order descFurto, indFurto, msg. indFurto is an SByte gated by
    ''' indFurtoSpecified, and the two strings are left out when they are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class furto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private descFurtoField As String
        
        ''' <summary>
        ''' SByte holds values from -128 to 127 and maps to the XML byte type. Its default of 0 is
        ''' only sent when the flag is set.
        ''' </summary>
        Private indFurtoField As SByte
        
        Private indFurtoFieldSpecified As Boolean
        
        Private msgField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descFurto() As String
            Get
                Return Me.descFurtoField
            End Get
            Set
                Me.descFurtoField = value
                Me.RaisePropertyChanged("descFurto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property indFurto() As SByte
            Get
                Return Me.indFurtoField
            End Get
            Set
                ' Storing indFurto does not mark it as specified. After a read, check
                ' indFurtoSpecified before treating 0 as a value that was actually received.
                Me.indFurtoField = value
                Me.RaisePropertyChanged("indFurto")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the message. The serializer still uses it, through the
        ''' Specified name pattern, as the switch for the indFurto element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indFurtoSpecified() As Boolean
            Get
                Return Me.indFurtoFieldSpecified
            End Get
            Set
                Me.indFurtoFieldSpecified = value
                Me.RaisePropertyChanged("indFurtoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' All three non-string members of this type are value types, so each has its own Specified
    ''' flag. Any subset of the two dates and the Short can be present in a message, so a reader
    ''' must check each flag separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class licenciamento
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date cannot be Nothing, so it defaults to the Date type's minimum value.
        ''' dtLicenciamentoFieldSpecified is the only record of whether a real date was received.
        ''' </summary>
        Private dtLicenciamentoField As Date
        
        Private dtLicenciamentoFieldSpecified As Boolean
        
        Private dtVencLicenciamentoField As Date
        
        Private dtVencLicenciamentoFieldSpecified As Boolean
        
        Private exercLicenciamentoField As Short
        
        Private exercLicenciamentoFieldSpecified As Boolean
        
        Private msgField As String
        
        ''' <summary>
        ''' No DataType is given, so XmlSerializer writes this Date in the XML dateTime format,
        ''' including the time part.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dtLicenciamento() As Date
            Get
                Return Me.dtLicenciamentoField
            End Get
            Set
                Me.dtLicenciamentoField = value
                Me.RaisePropertyChanged("dtLicenciamento")
            End Set
        End Property
        
        ''' <summary>
        ''' When this flag is False, no dtLicenciamento element is written, whatever the Date holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtLicenciamentoSpecified() As Boolean
            Get
                Return Me.dtLicenciamentoFieldSpecified
            End Get
            Set
                Me.dtLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("dtLicenciamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dtVencLicenciamento is serialized in the same way as dtLicenciamento, but it has its own
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dtVencLicenciamento() As Date
            Get
                Return Me.dtVencLicenciamentoField
            End Get
            Set
                Me.dtVencLicenciamentoField = value
                Me.RaisePropertyChanged("dtVencLicenciamento")
            End Set
        End Property
        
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
        ''' Short maps to the XML short type. At Order 2 this element follows both dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property exercLicenciamento() As Short
            Get
                Return Me.exercLicenciamentoField
            End Get
            Set
                Me.exercLicenciamentoField = value
                Me.RaisePropertyChanged("exercLicenciamento")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is independent of the date flags. Setting it alone sends exercLicenciamento
        ''' without either date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exercLicenciamentoSpecified() As Boolean
            Get
                Return Me.exercLicenciamentoFieldSpecified
            End Get
            Set
                Me.exercLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("exercLicenciamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' msg comes last, at Order 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' In this type, msg sits at Order 1, before nroProcesso at Order 2. This sequence differs from
    ''' irregularidade, furto and licenciamento, where msg follows the value members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class deposito
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private descProcessoField As String
        
        Private msgField As String
        
        ''' <summary>
        ''' nroProcesso is a Long, which maps to the XML long type and is the widest integer in this
        ''' namespace. It is gated by nroProcessoFieldSpecified.
        ''' </summary>
        Private nroProcessoField As Long
        
        Private nroProcessoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descProcesso() As String
            Get
                Return Me.descProcessoField
            End Get
            Set
                Me.descProcessoField = value
                Me.RaisePropertyChanged("descProcesso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a number here does not mark it as specified. Without nroProcessoSpecified set
        ''' to True, the element is left out of the outgoing XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroProcesso() As Long
            Get
                Return Me.nroProcessoField
            End Get
            Set
                Me.nroProcessoField = value
                Me.RaisePropertyChanged("nroProcesso")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer sets this flag to True when it reads a nroProcesso element. If the flag
        ''' is False after a read, the 0 in nroProcesso is only the default.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the smallest type: two strings and no value-type members, so it has no Specified
    ''' flags. Each element is skipped when its property is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
    Public Class leilao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private descLeilaoField As String
        
        Private msgField As String
        
        ''' <summary>
        ''' Order 0 writes descLeilao before msg.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descLeilao() As String
            Get
                Return Me.descLeilaoField
            End Get
            Set
                Me.descLeilaoField = value
                Me.RaisePropertyChanged("descLeilao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                Me.msgField = value
                Me.RaisePropertyChanged("msg")
            End Set
        End Property
        
        ''' <summary>
        ''' As in the other classes, setters raise this event on every assignment, and it stays
        ''' silent while no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in is forwarded unchanged, so a handler receives exactly the string
        ''' written in each setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
