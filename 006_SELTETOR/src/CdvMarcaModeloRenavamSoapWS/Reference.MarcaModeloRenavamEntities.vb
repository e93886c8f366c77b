Namespace CdvMarcaModeloRenavamSoapWS

    ''' <summary>
    ''' Base of every record exchanged with the service. Each XmlInclude names a subtype so
    ''' XmlSerializer can write and read an xsi:type attribute when a member is declared as appED. A
    ''' new subtype left off this list cannot be serialized through a base-typed member. The base
    ''' type's XML namespace ends with a slash and the subtypes' namespaces do not. Type names are
    ''' matched on the exact namespace text, so neither may be edited alone.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaModeloRenavamED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED))>  _
    Public MustInherit Class appED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing value for ctrDthAtu. A Date that was never assigned holds the type's minimum
        ''' value. The Specified flag, not the date itself, therefore decides whether it is sent.
        ''' The Kind of an assigned Date decides whether a time-zone offset is written.
        ''' </summary>
        Private ctrDthAtuField As Date

        ''' <summary>
        ''' Starts False, so a new record omits ctrDthAtu. When a reply is read, XmlSerializer sets
        ''' it to True if the element was present.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean

        ''' <summary>
        ''' Backing value for ctrDthInc. It follows the same flag rule as ctrDthAtu, through its own
        ''' flag field below.
        ''' </summary>
        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' The four string backing fields that start here are stored exactly as assigned by their
        ''' properties. No trimming, length check or format check takes place.
        ''' </summary>
        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' Long backing fields hold 64-bit integers. ctrUsuAtu and ctrUsuInc each have their own
        ''' flag, so one can be sent without the other.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <summary>
        ''' Backing value for ctrVersao. Nothing in this class increments it, so the value sent is
        ''' whatever the caller last assigned or last read back.
        ''' </summary>
        Private ctrVersaoField As Long

        Private ctrVersaoFieldSpecified As Boolean

        ''' <summary>
        ''' delete has no Specified flag, so the element is always written, as false when never set.
        ''' The service cannot tell "not deleted" from "not sent".
        ''' </summary>
        Private deleteField As Boolean

        ''' <summary>
        ''' Nothing until assigned, because no constructor creates it. Code reading propLista must
        ''' expect Nothing.
        ''' </summary>
        Private propListaField As propLista

        ''' <summary>
        ''' Kept apart from the flat ctr* members above, and no code here copies values between
        ''' them. Setting ctrUsuInc on the record leaves controlePropriedades.ctrUsuInc untouched,
        ''' so both can be sent holding different numbers.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrg

        ''' <summary>
        ''' Once any serialized member of a type has an Order, every serialized member of that type
        ''' needs one. Otherwise XmlSerializer throws when it builds the serializer. The numbers fix
        ''' the element sequence on the wire. Base members are written first, then each subtype's
        ''' members, whose numbering starts again at 0. Renumbering changes the sequence the service
        ''' receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' Returns the stored value even while ctrDthAtuSpecified is False. An unset date
                ' therefore reads as the minimum Date rather than failing.
                Return Me.ctrDthAtuField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' ctrDthAtu already sees the new value. Every setter in these classes keeps this
                ' order.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with ctrDthAtu
        ''' purely by name, so renaming either one silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' Changes only the flag, and ctrDthAtu keeps its value. Clearing the flag and
                ' setting it again resends the old date.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Second element on the wire (Order 1). Assigning a date alone leaves the element out;
        ''' ctrDthIncSpecified must be True as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        ''' <summary>
        ''' Setting this to True without ever assigning ctrDthInc sends the minimum Date value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String members have no flag. Nothing leaves the element out, while an empty string
        ''' writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        ''' <summary>
        ''' Order 3, directly after ctrNroIpAtu. Any text assigned is sent unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        ''' <summary>
        ''' Orders 4 and 5 hold the two organization strings. Both are plain text with no flag, so
        ''' the value alone decides what is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property

        ''' <summary>
        ''' Without its flag, 0 here cannot be told apart from a value that was never received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        ''' <summary>
        ''' Without this flag, ctrUsuAtu is not written even when non-zero. For example, ctrUsuAtu =
        ''' 42 with the flag False sends nothing; setting the flag True sends 42.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 7. It is independent of ctrUsuAtu, because each Long has its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Like the other flagged members, ctrVersao reads back as 0 when absent. Check
        ''' ctrVersaoSpecified before relying on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrVersao() As Long
            Get
                Return Me.ctrVersaoField
            End Get
            Set
                Me.ctrVersaoField = value
                Me.RaisePropertyChanged("ctrVersao")
            End Set
        End Property

        ''' <summary>
        ''' Must be True for a version the caller assigned to reach the service. Assigning ctrVersao
        ''' does not set it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrVersaoSpecified() As Boolean
            Get
                Return Me.ctrVersaoFieldSpecified
            End Get
            Set
                Me.ctrVersaoFieldSpecified = value
                Me.RaisePropertyChanged("ctrVersaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Assigning True only changes this field and raises PropertyChanged. Nothing in this class
        ''' acts on the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                Me.RaisePropertyChanged("delete")
            End Set
        End Property

        ''' <summary>
        ''' propLista is written as a nested element, and Nothing leaves it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                ' Replacing the reference raises PropertyChanged for propLista. Edits made inside
                ' the object already held raise nothing here.
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property

        ''' <summary>
        ''' The audit block of the record, as the base forms show it (inclusion and last update).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Same rule as propLista: Nothing omits the element, and only reassigning the
                ' reference raises the event.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Every setter raises this on every assignment, including assignments that store the value
        ''' already held. Handlers run synchronously on the thread doing the assignment. Controls
        ''' bound through Windows Forms should therefore be fed from the UI thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name passed must match the property name exactly, or binding listeners ignore the
        ''' change. Each setter passes a literal string, so renaming a property means editing that
        ''' string as well.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            ' When XmlSerializer fills a fresh instance, these events fire before anyone can
            ' subscribe.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Registry make record. It can carry a nested modeloED, and through it the model's make,
    ''' generic model and vehicle type.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaModeloRenavamED
        Inherits appED

        ''' <summary>
        ''' The subtype's own members start their Order at 0 and are written after all appED
        ''' members.
        ''' </summary>
        Private codMarcaRenavamField As Long

        ''' <summary>
        ''' Flag for codMarcaRenavam. The Specified flags of the appED members belong to the base
        ''' and are separate from this one.
        ''' </summary>
        Private codMarcaRenavamFieldSpecified As Boolean

        ''' <summary>
        ''' A plain code held directly on this record. The tipoVeiculoED nested under modeloED has
        ''' its own codTipoVeiculo, and nothing keeps the two equal.
        ''' </summary>
        Private codTipoVeiculoField As Long

        Private codTipoVeiculoFieldSpecified As Boolean

        ''' <summary>
        ''' indAlterado, registroValidado and tpSituacao are free strings here. Nothing in this
        ''' class restricts their values.
        ''' </summary>
        Private indAlteradoField As String

        ''' <summary>
        ''' Nothing until assigned. The nested record carries its own appED members too, so a full
        ''' graph repeats the ctr* block at each level.
        ''' </summary>
        Private modeloEDField As modeloED

        Private nomeMarcaRenavamField As String

        ''' <summary>
        ''' Backing value for nroSeqAtuDados. It is sent only when its flag below is True.
        ''' </summary>
        Private nroSeqAtuDadosField As Long

        Private nroSeqAtuDadosFieldSpecified As Boolean

        Private registroValidadoField As String

        ''' <summary>
        ''' Short backing value. Its flag works like the Long flags.
        ''' </summary>
        Private tpParametroPesquisaField As Short

        Private tpParametroPesquisaFieldSpecified As Boolean

        Private tpSituacaoField As String

        ''' <summary>
        ''' Order 0 within this class, so it is the 13th child element: the twelve appED members
        ''' (Order 0 to 11) come first. It is written only while codMarcaRenavamSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMarcaRenavam() As Long
            Get
                Return Me.codMarcaRenavamField
            End Get
            Set
                Me.codMarcaRenavamField = value
                Me.RaisePropertyChanged("codMarcaRenavam")
            End Set
        End Property

        ''' <summary>
        ''' With this flag True, codMarcaRenavam = 0 sends an element holding 0. With it False,
        ''' nothing is sent, whatever the value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMarcaRenavamSpecified() As Boolean
            Get
                Return Me.codMarcaRenavamFieldSpecified
            End Get
            Set
                Me.codMarcaRenavamFieldSpecified = value
                Me.RaisePropertyChanged("codMarcaRenavamSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1. It is sent only while codTipoVeiculoSpecified is True, and an absent element
        ''' reads back as 0.
        ''' </summary>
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
        ''' Order 2, between the two flagged codes and the nested modeloED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAlterado() As String
            Get
                Return Me.indAlteradoField
            End Get
            Set
                Me.indAlteradoField = value
                Me.RaisePropertyChanged("indAlterado")
            End Set
        End Property

        ''' <summary>
        ''' Nested objects are serialized by value, not by reference. An instance assigned to two
        ''' parents is written twice and read back as two separate objects. An object that reaches
        ''' itself through these members makes serialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modeloED() As modeloED
            Get
                Return Me.modeloEDField
            End Get
            Set
                ' Assigning a new modeloED neither detaches handlers from the old one nor
                ' subscribes to the new one. Only this record's own PropertyChanged fires.
                Me.modeloEDField = value
                Me.RaisePropertyChanged("modeloED")
            End Set
        End Property

        ''' <summary>
        ''' Order 4, after modeloED. The nested record's whole content sits between indAlterado and
        ''' this name on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeMarcaRenavam() As String
            Get
                Return Me.nomeMarcaRenavamField
            End Get
            Set
                Me.nomeMarcaRenavamField = value
                Me.RaisePropertyChanged("nomeMarcaRenavam")
            End Set
        End Property

        ''' <summary>
        ''' Order 5. As with the other Long members, value and flag are set separately, and setting
        ''' only the value leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroSeqAtuDados() As Long
            Get
                Return Me.nroSeqAtuDadosField
            End Get
            Set
                Me.nroSeqAtuDadosField = value
                Me.RaisePropertyChanged("nroSeqAtuDados")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSeqAtuDadosSpecified() As Boolean
            Get
                Return Me.nroSeqAtuDadosFieldSpecified
            End Get
            Set
                Me.nroSeqAtuDadosFieldSpecified = value
                Me.RaisePropertyChanged("nroSeqAtuDadosSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 6. Held as text, so checking it against expected values is left to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property registroValidado() As String
            Get
                Return Me.registroValidadoField
            End Get
            Set
                Me.registroValidadoField = value
                Me.RaisePropertyChanged("registroValidado")
            End Set
        End Property

        ''' <summary>
        ''' Short, so values outside -32768..32767 do not fit. The flag must be True for the value
        ''' to be sent.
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
        ''' Separate from modeloED.tpParametroPesquisa. A request carrying this record and its
        ''' nested model can hold two different search values.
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
        ''' Last element of this record (Order 8). The nested types have members with the same name,
        ''' but each tpSituacao is its own field.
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
    ''' Model record linking a make, a generic model and a vehicle type. Any of the three may be
    ''' Nothing, and an absent element reads back as Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloED
        Inherits appED

        Private comecaComField As Boolean

        Private inclusaoField As Boolean

        Private marcaEDField As marcaED

        ''' <summary>
        ''' The nested records are Nothing on a new modeloED. A caller building a request creates
        ''' and assigns each one it needs.
        ''' </summary>
        Private modeloGenericoEDField As modeloGenericoED

        Private nomeModeloField As String

        ''' <summary>
        ''' Backing pair for nroIntModelo. The flag, not the number, decides whether the number is
        ''' written.
        ''' </summary>
        Private nroIntModeloField As Long

        Private nroIntModeloFieldSpecified As Boolean

        Private tipoVeiculoEDField As tipoVeiculoED

        ''' <summary>
        ''' Independent of the tpParametroPesquisa on marcaModeloRenavamED, even when this model is
        ''' nested inside that record.
        ''' </summary>
        Private tpParametroPesquisaField As Short

        Private tpParametroPesquisaFieldSpecified As Boolean

        Private tpSituacaoField As String

        ''' <summary>
        ''' comecaCom and inclusao have no Specified flag, so both are always written and default to
        ''' False.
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

        ''' <summary>
        ''' Order 1, right after comecaCom. A False value is still written.
        ''' </summary>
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
        ''' Order 2. An assigned marcaED is written in full, including its own appED members and its
        ''' own tipoVeiculoED. Nothing leaves the element out.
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
        ''' Order 3. In a reply that lacks it, this reads back as Nothing, so check it before
        ''' reaching nomeModeloGenerico through it.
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

        ''' <summary>
        ''' Free text. Nothing omits it, while an empty string sends an empty element.
        ''' </summary>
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
        ''' Order 5. For example, nroIntModelo = 7 reaches the service only if nroIntModeloSpecified
        ''' is also True.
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
        ''' marcaED also has its own tipoVeiculoED slot. The serializer does not keep the two
        ''' pointing at one object, so after a round trip they are independent copies.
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
        ''' Order 7, after tipoVeiculoED. With the flag True, a value of 0 is sent as a real 0.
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
        ''' Last of modeloED's own members (Order 8), written after the nested vehicle type.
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
    ''' Make record. The nroIntMarca and nroIntMarcaAgrupadorSite values need their flags set to be
    ''' sent. The two name strings are sent only when not Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits appED

        Private nomeMarcaField As String

        Private nomeMarcaAgrupadorSiteField As String

        ''' <summary>
        ''' Backing pair for nroIntMarca. The nroIntMarcaAgrupadorSite pair below works the same
        ''' way.
        ''' </summary>
        Private nroIntMarcaField As Long

        Private nroIntMarcaFieldSpecified As Boolean

        Private nroIntMarcaAgrupadorSiteField As Long

        Private nroIntMarcaAgrupadorSiteFieldSpecified As Boolean

        ''' <summary>
        ''' Vehicle type carried by the make itself. It is separate from the tipoVeiculoED held by
        ''' any modeloED that holds this make.
        ''' </summary>
        Private tipoVeiculoEDField As tipoVeiculoED

        Private tpSituacaoField As String

        ''' <summary>
        ''' Order 0, the first element after this record's appED block.
        ''' </summary>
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
        ''' Order 1. It is sent independently of nomeMarca, so either name can be present alone.
        ''' </summary>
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
        ''' Order 2. With nroIntMarcaSpecified False the number is not written, so a make sent with
        ''' only nomeMarca set carries no number.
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
        ''' Separate flag from nroIntMarca. Setting one flag does not affect the other.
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

        ''' <summary>
        ''' Order 4. An assigned tipoVeiculoED is written with all its members, including its own
        ''' appED block.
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
        ''' Last element of marcaED (Order 5).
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
    ''' Vehicle type record. codTipoVeiculo is sent only while codTipoVeiculoSpecified is True. The
    ''' string members are left out when Nothing.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class tipoVeiculoED
        Inherits appED

        ''' <summary>
        ''' A string, although codTipoVeiculo beside it is a Long. Text assigned here, including
        ''' leading zeros or letters, is sent unchanged.
        ''' </summary>
        Private codCredenciadoField As String

        Private codTipoVeiculoField As Long

        Private codTipoVeiculoFieldSpecified As Boolean

        Private tpSituacaoField As String

        Private txtAbreviaturaField As String

        Private txtDescricaoField As String

        ''' <summary>
        ''' Order 0. Nothing omits it.
        ''' </summary>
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

        ''' <summary>
        ''' Order 1. For example, codTipoVeiculo = 3 with its flag False sends no code.
        ''' </summary>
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
        ''' XmlSerializer sets this to True when a reply includes codTipoVeiculo. Otherwise it stays
        ''' False and the value stays at 0.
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

        ''' <summary>
        ''' Orders 2 to 4 are plain strings written as assigned, each omitted when Nothing.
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

    ''' <summary>
    ''' Generic model record. nroIntModeloGenerico reads back as 0 when the element is absent, so
    ''' check the flag to tell the two cases apart.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloGenericoED
        Inherits appED

        Private nomeModeloGenericoField As String

        Private nroIntModeloGenericoField As Long

        Private nroIntModeloGenericoFieldSpecified As Boolean

        Private tpSituacaoField As String

        ''' <summary>
        ''' Order 0. The name can be sent without the number, and the number without the name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nomeModeloGenerico() As String
            Get
                Return Me.nomeModeloGenericoField
            End Get
            Set
                Me.nomeModeloGenericoField = value
                Me.RaisePropertyChanged("nomeModeloGenerico")
            End Set
        End Property

        ''' <summary>
        ''' Order 1. Assigning 12 here alone sends nothing until nroIntModeloGenericoSpecified is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntModeloGenerico() As Long
            Get
                Return Me.nroIntModeloGenericoField
            End Get
            Set
                Me.nroIntModeloGenericoField = value
                Me.RaisePropertyChanged("nroIntModeloGenerico")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntModeloGenericoSpecified() As Boolean
            Get
                Return Me.nroIntModeloGenericoFieldSpecified
            End Get
            Set
                Me.nroIntModeloGenericoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloGenericoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element (Order 2), after the flagged number.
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
    End Class

    ''' <summary>
    ''' Audit data of a record: when, by which organization and by which operator it was included
    ''' and last updated. ctrDthAtu is sent only while its Specified flag is True.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class does not derive from appED and keeps a single flag, for ctrDthAtu. Its other
        ''' value-typed members are always written.
        ''' </summary>
        Private ctrDthAtuField As Date

        ''' <summary>
        ''' The backing field is named differently from appED's fields. The serializer pairs flags
        ''' by the property name ctrDthAtuSpecified, so only that name matters.
        ''' </summary>
        Private ctrDthAtuSpecifiedField As Boolean

        ''' <summary>
        ''' No flag, so ctrDthInc is always written. An unassigned value goes out as the minimum
        ''' Date.
        ''' </summary>
        Private ctrDthIncField As Date

        ''' <summary>
        ''' The organization strings are written when not Nothing. An empty string sends an empty
        ''' element.
        ''' </summary>
        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' Unlike their appED namesakes, ctrUsuAtu and ctrUsuInc have no flags here. Both are
        ''' always written, with 0 sent when unset.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuIncField As Long

        ''' <summary>
        ''' Order numbers start at 0 again, because this is a type of its own rather than a subtype
        ''' of appED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuSpecifiedField
            End Get
            Set
                Me.ctrDthAtuSpecifiedField = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1. Written in every message, even when it was never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        ''' <summary>
        ''' A separate event. A handler attached to the appED record that holds this block is not
        ''' told when members here change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Separate from appED's helper of the same name, since neither class derives from the
        ''' other. It follows the same rule that the name passed must equal the property name
        ''' exactly.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
