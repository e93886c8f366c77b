' Defines the records exchanged with a SOAP service: an origin-document evaluation, an
' organization and registration pair, an invoice item with its plate or chassis text, and a
' stock-entry record that nests other records. XmlSerializer maps each public property to an
' unqualified child element, in the sequence set by its Order value. The hidden Specified flags
' tell the serializer whether to write, or whether it read, the paired value-type element. Every
' setter stores the value and then fires PropertyChanged with the property's own name. Stock
' entries can form a tree through their origin reference and their child array.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvNotaFiscalSoapWS
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class documentoOrigemVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the properties below. Nothing else in these classes writes them, so
        ''' each change goes through a setter and raises its notification. String fields start as
        ''' Nothing, and a Nothing string is left out of the XML instead of being written as an
        ''' empty element.
        ''' </summary>
        Private avaliacaoObservacaoField As String
        
        Private historicoObservacaoField As String
        
        Private indAprovadoField As String
        
        ''' <summary>
        ''' A Long cannot be Nothing, so whether this value is present on the wire is carried by the
        ''' flag on the next field. While that flag is False the element is skipped, even when the
        ''' number is nonzero.
        ''' </summary>
        Private matriculaAvaliadorField As Long
        
        ''' <summary>
        ''' XmlSerializer reads this flag when writing, to decide whether to emit
        ''' matriculaAvaliador. When reading, it sets the flag True if the element was present in
        ''' the incoming XML.
        ''' </summary>
        Private matriculaAvaliadorFieldSpecified As Boolean
        
        Private nomeArquivoField As String
        
        ''' <summary>
        ''' nroIntDocProcVpd has no Specified partner, so its element is always written; a newly
        ''' created object sends 0 here.
        ''' </summary>
        Private nroIntDocProcVpdField As Long
        
        Private nroIntNotaFiscalItemField As Long
        
        ''' <summary>
        ''' Same presence rule as matriculaAvaliadorFieldSpecified, applied to nroIntNotaFiscalItem.
        ''' </summary>
        Private nroIntNotaFiscalItemFieldSpecified As Boolean
        
        Private nroProcessoVpdField As Long
        
        ''' <summary>
        ''' Same presence rule, applied to nroProcessoVpd; the number and its flag must be set
        ''' together by the caller.
        ''' </summary>
        Private nroProcessoVpdFieldSpecified As Boolean
        
        Private organizacaoAvaliadorField As String
        
        ''' <summary>
        ''' tipoOrigem has no Specified partner, so it is always serialized, with 0 when it was
        ''' never assigned.
        ''' </summary>
        Private tipoOrigemField As Integer
        
        Private txtChassiField As String
        
        Private txtPlacaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliacaoObservacao() As String
            Get
                Return Me.avaliacaoObservacaoField
            End Get
            Set
                ' The setter performs no equality check, so assigning the current value again
                ' still fires PropertyChanged.
                Me.avaliacaoObservacaoField = value
                ' The name passed here must match the property name exactly, or listeners that
                ' filter by property name will never see the change.
                Me.RaisePropertyChanged("avaliacaoObservacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property historicoObservacao() As String
            Get
                Return Me.historicoObservacaoField
            End Get
            Set
                Me.historicoObservacaoField = value
                Me.RaisePropertyChanged("historicoObservacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indAprovado() As String
            Get
                Return Me.indAprovadoField
            End Get
            Set
                Me.indAprovadoField = value
                Me.RaisePropertyChanged("indAprovado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property matriculaAvaliador() As Long
            Get
                Return Me.matriculaAvaliadorField
            End Get
            Set
                ' Assigning the number does not touch matriculaAvaliadorSpecified. For example,
                ' setting 12345 while the flag stays False produces XML with no matriculaAvaliador
                ' element at all.
                Me.matriculaAvaliadorField = value
                Me.RaisePropertyChanged("matriculaAvaliador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property matriculaAvaliadorSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself off the wire. The serializer finds it by the
                ' name pattern of the value property followed by Specified, so renaming either
                ' property breaks the pairing.
                Return Me.matriculaAvaliadorFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the Specified name, separate
                ' from the notification for the value it governs.
                Me.matriculaAvaliadorFieldSpecified = value
                Me.RaisePropertyChanged("matriculaAvaliadorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeArquivo() As String
            Get
                Return Me.nomeArquivoField
            End Get
            Set
                Me.nomeArquivoField = value
                Me.RaisePropertyChanged("nomeArquivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntDocProcVpd() As Long
            Get
                Return Me.nroIntDocProcVpdField
            End Get
            Set
                ' Any Long is accepted with no range check, and because there is no flag this
                ' element is emitted even when it is 0.
                Me.nroIntDocProcVpdField = value
                Me.RaisePropertyChanged("nroIntDocProcVpd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntNotaFiscalItem() As Long
            Get
                Return Me.nroIntNotaFiscalItemField
            End Get
            Set
                ' Like the other flagged numbers, this value reaches the wire only once
                ' nroIntNotaFiscalItemSpecified is also True.
                Me.nroIntNotaFiscalItemField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalItemSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalItemFieldSpecified
            End Get
            Set
                ' The serializer sets this True when nroIntNotaFiscalItem arrives in a response,
                ' so a False flag after reading means the element was absent, not that it was 0.
                Me.nroIntNotaFiscalItemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItemSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroProcessoVpd() As Long
            Get
                Return Me.nroProcessoVpdField
            End Get
            Set
                ' Worked case: value 42 with nroProcessoVpdSpecified True writes an element
                ' containing 42. With the flag False, no element is written, and a reader that
                ' maps the missing element to 0 cannot tell 0 from unset.
                Me.nroProcessoVpdField = value
                Me.RaisePropertyChanged("nroProcessoVpd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoVpdSpecified() As Boolean
            Get
                Return Me.nroProcessoVpdFieldSpecified
            End Get
            Set
                ' The flag stays False on a new object, so nroProcessoVpd is left out until this
                ' is set.
                Me.nroProcessoVpdFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoVpdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property organizacaoAvaliador() As String
            Get
                Return Me.organizacaoAvaliadorField
            End Get
            Set
                Me.organizacaoAvaliadorField = value
                Me.RaisePropertyChanged("organizacaoAvaliador")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tipoOrigem() As Integer
            Get
                Return Me.tipoOrigemField
            End Get
            Set
                ' No range or enumeration check happens here; any Integer is stored and serialized
                ' as given.
                Me.tipoOrigemField = value
                Me.RaisePropertyChanged("tipoOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtChassi() As String
            Get
                Return Me.txtChassiField
            End Get
            Set
                Me.txtChassiField = value
                Me.RaisePropertyChanged("txtChassi")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                ' txtPlaca is the last element in the sequence (Order 11), and each element keeps
                ' its place even when earlier ones are omitted.
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A VB RaiseEvent does nothing when no handler is attached, so setters work before any
            ' subscription. Handlers run synchronously inside the setter, so an exception they
            ' throw surfaces from the property assignment after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class organizacaoMatriculaVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' matricula has no Specified flag and is always written, so 0 goes out when it is unset.
        ''' organizacao is omitted when it is Nothing.
        ''' </summary>
        Private matriculaField As Long
        
        Private organizacaoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property matricula() As Long
            Get
                Return Me.matriculaField
            End Get
            Set
                ' Same store-then-notify pattern as the other setters, with no validation of the
                ' registration number.
                Me.matriculaField = value
                Me.RaisePropertyChanged("matricula")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property organizacao() As String
            Get
                Return Me.organizacaoField
            End Get
            Set
                ' Storing Nothing here removes the organizacao element from the next
                ' serialization.
                Me.organizacaoField = value
                Me.RaisePropertyChanged("organizacao")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notifies subscribers with the property name passed by the setter; an empty handler
            ' list is not an error.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class notaFiscalItemPlacaChassiVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' codTipoItem and placaChassi are free text with no format check; a Nothing value omits
        ''' the element.
        ''' </summary>
        Private codTipoItemField As String
        
        ''' <summary>
        ''' In this class nroIntNotaFiscalItem has no Specified flag, unlike the field of the same
        ''' name in documentoOrigemVO, so here it is always serialized, with 0 when unset.
        ''' </summary>
        Private nroIntNotaFiscalItemField As Long
        
        Private placaChassiField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codTipoItem() As String
            Get
                Return Me.codTipoItemField
            End Get
            Set
                Me.codTipoItemField = value
                Me.RaisePropertyChanged("codTipoItem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntNotaFiscalItem() As Long
            Get
                Return Me.nroIntNotaFiscalItemField
            End Get
            Set
                ' This setter does not link the value to any documentoOrigemVO; matching the two
                ' records by item number is left to the caller.
                Me.nroIntNotaFiscalItemField = value
                Me.RaisePropertyChanged("nroIntNotaFiscalItem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property placaChassi() As String
            Get
                Return Me.placaChassiField
            End Get
            Set
                ' A single string holds either a plate or a chassis value, and nothing here
                ' records which kind it is.
                Me.placaChassiField = value
                Me.RaisePropertyChanged("placaChassi")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the same notification pattern used by the other record classes in this
            ' namespace.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueEntradaED
        Inherits SELTETOR.CdvNotaFiscalSoapWS.appED
        
        ''' <summary>
        ''' This class declares no PropertyChanged event or RaisePropertyChanged method of its own,
        ''' so every setter here calls the member inherited from appED.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' The next field is the presence flag for codSitPecaEstoque; the number is written only
        ''' while that flag is True.
        ''' </summary>
        Private codSitPecaEstoqueField As Long
        
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested record references. A Nothing reference omits the whole child element, and a
        ''' non-Nothing one is written inline as a full nested element.
        ''' </summary>
        Private componenteField As SELTETOR.CdvNotaFiscalSoapWS.componenteED
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue, so dthInclusaoFieldSpecified is what keeps an
        ''' unassigned timestamp off the wire.
        ''' </summary>
        Private dthInclusaoField As Date
        
        Private dthInclusaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Points to another stock entry of the same type, which is serialized inline. A chain that
        ''' loops back to an entry already being written makes XmlSerializer throw rather than write
        ''' a reference.
        ''' </summary>
        Private estoqueEntradaOrigemField As SELTETOR.CdvNotaFiscalSoapWS.estoqueEntradaED
        
        Private indAcopladaField As String
        
        Private indAtualizaPaiField As String
        
        Private indEstrangeiroField As String
        
        Private indNotaFiscalInativadaField As String
        
        Private indPendenteValidacaoCalmetecField As String
        
        ''' <summary>
        ''' Array of child entries, each of which can hold its own children and origin, so the whole
        ''' subtree travels in one message.
        ''' </summary>
        Private listaFilhosField() As SELTETOR.CdvNotaFiscalSoapWS.estoqueEntradaED
        
        Private modeloField As SELTETOR.CdvNotaFiscalSoapWS.modeloED
        
        Private modeloAnoField As SELTETOR.CdvNotaFiscalSoapWS.modeloAnoED
        
        Private notaFiscalEntradaField As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
        
        Private nroGrupoComponenteField As Long
        
        Private nroGrupoComponenteFieldSpecified As Boolean
        
        Private nroIntEstoqueEntradaField As Long
        
        Private nroIntEstoqueEntradaFieldSpecified As Boolean
        
        ''' <summary>
        ''' qtdInformada and qtdSaida each have their own flag, and no rule ties the two quantities
        ''' together.
        ''' </summary>
        Private qtdInformadaField As Long
        
        Private qtdInformadaFieldSpecified As Boolean
        
        Private qtdSaidaField As Long
        
        Private qtdSaidaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Unlike tipoOrigem in documentoOrigemVO, this Integer has a Specified flag, so it can be
        ''' left out of the XML.
        ''' </summary>
        Private tpTelaCadastroField As Integer
        
        Private tpTelaCadastroFieldSpecified As Boolean
        
        Private txtObsField As String
        
        Private veiculoField As SELTETOR.CdvNotaFiscalSoapWS.veiculoED
        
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
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                ' Setting the situation code does not set codSitPecaEstoqueSpecified; both are
                ' needed for the value to be sent.
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property componente() As SELTETOR.CdvNotaFiscalSoapWS.componenteED
            Get
                Return Me.componenteField
            End Get
            Set
                ' The reference is stored as given, so a later change made to that componenteED
                ' object is seen through this entry without any notification from it.
                Me.componenteField = value
                Me.RaisePropertyChanged("componente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                ' Assigning a timestamp without also setting dthInclusaoSpecified to True leaves
                ' it unsent.
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property estoqueEntradaOrigem() As SELTETOR.CdvNotaFiscalSoapWS.estoqueEntradaED
            Get
                Return Me.estoqueEntradaOrigemField
            End Get
            Set
                ' Assigning Me, or an entry whose own origin chain leads back here, creates the
                ' loop that fails serialization.
                Me.estoqueEntradaOrigemField = value
                Me.RaisePropertyChanged("estoqueEntradaOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAcoplada() As String
            Get
                Return Me.indAcopladaField
            End Get
            Set
                Me.indAcopladaField = value
                Me.RaisePropertyChanged("indAcoplada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAtualizaPai() As String
            Get
                Return Me.indAtualizaPaiField
            End Get
            Set
                Me.indAtualizaPaiField = value
                Me.RaisePropertyChanged("indAtualizaPai")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indEstrangeiro() As String
            Get
                Return Me.indEstrangeiroField
            End Get
            Set
                Me.indEstrangeiroField = value
                Me.RaisePropertyChanged("indEstrangeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indPendenteValidacaoCalmetec() As String
            Get
                Return Me.indPendenteValidacaoCalmetecField
            End Get
            Set
                Me.indPendenteValidacaoCalmetecField = value
                Me.RaisePropertyChanged("indPendenteValidacaoCalmetec")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaFilhos() As SELTETOR.CdvNotaFiscalSoapWS.estoqueEntradaED()
            Get
                Return Me.listaFilhosField
            End Get
            Set
                ' The array is stored by reference. Replacing an element inside it raises nothing,
                ' and only assigning a new array fires PropertyChanged. On the wire each child
                ' becomes a sibling element named listaFilhos with no wrapper, and IsNullable
                ' writes a Nothing slot as an element marked nil.
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property modelo() As SELTETOR.CdvNotaFiscalSoapWS.modeloED
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property modeloAno() As SELTETOR.CdvNotaFiscalSoapWS.modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property notaFiscalEntrada() As SELTETOR.CdvNotaFiscalSoapWS.notaFiscalED
            Get
                Return Me.notaFiscalEntradaField
            End Get
            Set
                Me.notaFiscalEntradaField = value
                Me.RaisePropertyChanged("notaFiscalEntrada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroGrupoComponente() As Long
            Get
                Return Me.nroGrupoComponenteField
            End Get
            Set
                ' nroGrupoComponente is sent only while its flag is True.
                Me.nroGrupoComponenteField = value
                Me.RaisePropertyChanged("nroGrupoComponente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroGrupoComponenteSpecified() As Boolean
            Get
                Return Me.nroGrupoComponenteFieldSpecified
            End Get
            Set
                Me.nroGrupoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroGrupoComponenteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntEstoqueEntrada() As Long
            Get
                Return Me.nroIntEstoqueEntradaField
            End Get
            Set
                ' Identifier of the stock entry, sent only while nroIntEstoqueEntradaSpecified is
                ' True; a response that omits it leaves that flag False.
                Me.nroIntEstoqueEntradaField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntrada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueEntradaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueEntradaFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property qtdInformada() As Long
            Get
                Return Me.qtdInformadaField
            End Get
            Set
                ' The value is stored unchecked, so negative or zero quantities pass through to
                ' the service unchanged.
                Me.qtdInformadaField = value
                Me.RaisePropertyChanged("qtdInformada")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInformadaSpecified() As Boolean
            Get
                Return Me.qtdInformadaFieldSpecified
            End Get
            Set
                Me.qtdInformadaFieldSpecified = value
                Me.RaisePropertyChanged("qtdInformadaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property qtdSaida() As Long
            Get
                Return Me.qtdSaidaField
            End Get
            Set
                ' Like qtdInformada, this value needs its Specified flag set to reach the wire,
                ' and nothing compares it against the informed quantity.
                Me.qtdSaidaField = value
                Me.RaisePropertyChanged("qtdSaida")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdSaidaSpecified() As Boolean
            Get
                Return Me.qtdSaidaFieldSpecified
            End Get
            Set
                Me.qtdSaidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdSaidaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' tpSituacao is free text and is omitted when Nothing.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property tpTelaCadastro() As Integer
            Get
                Return Me.tpTelaCadastroField
            End Get
            Set
                ' Stored without a range check, and emitted only with tpTelaCadastroSpecified
                ' True.
                Me.tpTelaCadastroField = value
                Me.RaisePropertyChanged("tpTelaCadastro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpTelaCadastroSpecified() As Boolean
            Get
                Return Me.tpTelaCadastroFieldSpecified
            End Get
            Set
                Me.tpTelaCadastroFieldSpecified = value
                Me.RaisePropertyChanged("tpTelaCadastroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                ' Free-text note, written as-is; XmlSerializer escapes any markup characters it
                ' contains.
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property veiculo() As SELTETOR.CdvNotaFiscalSoapWS.veiculoED
            Get
                Return Me.veiculoField
            End Get
            Set
                ' The last element of the sequence (Order 21). A Nothing vehicle omits it, while
                ' any earlier elements are still written in their order.
                Me.veiculoField = value
                Me.RaisePropertyChanged("veiculo")
            End Set
        End Property
    End Class
    
End Namespace
