' Defines the XML-serializable data types exchanged with a SOAP service: an abstract base carrying
' control fields and a list descriptor, that list descriptor with its ordering entries, and a
' standalone component record. XmlSerializer drives the data path, mapping each public property to
' an unqualified child element in the sequence fixed by its Order value, while boolean companion
' properties marked XmlIgnore decide whether value-type elements are written at all. Every
' property setter stores its value and then raises PropertyChanged with that property's own name,
' so observers see each assignment. Option Strict and Option Explicit force explicit conversions
' and declarations throughout.
Option Strict On
Option Explicit On

Imports System


Namespace CdvComponenteSoapWS
    
    ''' <summary>
    ''' Being MustInherit, appED is never instantiated directly; the XmlInclude list tells
    ''' XmlSerializer which derived types may appear where an appED is expected, so it can write and
    ''' read them with an xsi:type marker. A derived type used in a message but absent from this
    ''' list makes serialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteExcludenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(pecaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(componenteED)),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.agency.example/")>  _
    Public MustInherit Class appED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-type members such as this DateTime default to their zero value, so the paired
        ''' Specified flag, not the value itself, records whether the element is present.
        ''' </summary>
        Private ctrDthAtuField As System.DateTime
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As System.DateTime
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified companion: XmlSerializer omits the element when the
        ''' reference is Nothing and writes it, even when empty, otherwise.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        Private deleteField As Boolean
        
        Private propListaField As propLista
        
        ''' <summary>
        ''' Order values 0 through 10 fix the element sequence on the wire; XmlSerializer requires
        ''' Order on every element member of a class once any member uses it, so a new property
        ''' added here needs the next number, 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As System.DateTime
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this by its name suffix: when False, ctrDthAtu is left out of the
        ''' output, and on reading it is set True only if the element arrived. Assigning ctrDthAtu
        ''' alone leaves this False, so the value is dropped unless both are set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As System.DateTime
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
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
        ''' Same pairing for the Long members: for example, ctrUsuAtu = 42 with ctrUsuAtuSpecified
        ''' left False produces no ctrUsuAtu element, and a deserialized copy holds 0 with the flag
        ''' False.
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
        ''' delete has no Specified flag, so it is always emitted, as false unless set; a receiver
        ''' cannot tell an explicit false from an untouched value.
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
        ''' Written as a nested element; when Nothing the element is omitted, since IsNullable is
        ''' not set here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared in each class rather than inherited, so every type implements
        ''' INotifyPropertyChanged on its own; types derived from appED raise it through the
        ''' protected helper below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter above; RaiseEvent does nothing when no handler is attached, and
        ''' the event fires on every assignment even when the new value equals the old one.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Referenced by appED.propLista; groups two integers and a sequence of ordem entries, written
    ''' in the order inicio, ordem, tamanho as their Order values fix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.agency.example/")>  _
    Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private inicioField As Integer
        
        ''' <summary>
        ''' XmlSerializer builds a new array when reading; changing an element through the returned
        ''' reference raises no PropertyChanged, only replacing the whole array does.
        ''' </summary>
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        ''' <summary>
        ''' inicio and tamanho are plain Integers with no Specified flag, so 0 is written for each
        ''' when they are left unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        ''' <summary>
        ''' No XmlArray wrapper is declared, so each entry becomes a repeated sibling ordem element
        ''' directly inside propLista; IsNullable True writes a Nothing entry as an ordem element
        ''' marked xsi:nil rather than skipping it, and a Nothing array writes no ordem elements at
        ''' all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                Me.tamanhoField = value
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One ordering entry pairing a property name string with the asc flag; asc has no Specified
    ''' companion, so it is always written, as false by default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.agency.example/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ascField As Boolean
        
        Private propriedadeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                Me.ascField = value
                Me.RaisePropertyChanged("asc")
            End Set
        End Property
        
        ''' <summary>
        ''' propriedade is free text; nothing here checks it against real property names, and
        ''' Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Standalone record, not derived from appED and absent from its XmlInclude list, and declared
    ''' under a different XML namespace from the three classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.agency.example")>  _
    Public Class componenteVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each Long in this class pairs with a Specified flag, mirroring appED; the flags start
        ''' False, so a freshly built record sends only its strings that are not Nothing.
        ''' </summary>
        Private codTipoVeiculoField As Long
        
        Private codTipoVeiculoFieldSpecified As Boolean
        
        Private descricaoTipoVeiculoField As String
        
        ''' <summary>
        ''' Indicator values are kept as strings, so no conversion or validation happens here;
        ''' whatever text is assigned is serialized verbatim.
        ''' </summary>
        Private indDesmonteObrigatorioField As String
        
        Private indExigeRTField As String
        
        Private indPrazoInclusaoField As String
        
        Private indRespeitaBloqueioField As String
        
        Private nomeComponenteField As String
        
        Private nomeReduzidoField As String
        
        Private nroAgrupadorComponenteField As Long
        
        Private nroAgrupadorComponenteFieldSpecified As Boolean
        
        Private nroIntComponenteField As Long
        
        Private nroIntComponenteFieldSpecified As Boolean
        
        Private qtdMaxPermitidaField As Long
        
        Private qtdMaxPermitidaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbering restarts at 0 for each class, running here to 10 across the eleven
        ''' element members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' For example, codTipoVeiculo = 3 with this flag still False writes no codTipoVeiculo
        ''' element; set it True to send the 3.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricaoTipoVeiculo() As String
            Get
                Return Me.descricaoTipoVeiculoField
            End Get
            Set
                Me.descricaoTipoVeiculoField = value
                Me.RaisePropertyChanged("descricaoTipoVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDesmonteObrigatorio() As String
            Get
                Return Me.indDesmonteObrigatorioField
            End Get
            Set
                Me.indDesmonteObrigatorioField = value
                Me.RaisePropertyChanged("indDesmonteObrigatorio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indExigeRT() As String
            Get
                Return Me.indExigeRTField
            End Get
            Set
                Me.indExigeRTField = value
                Me.RaisePropertyChanged("indExigeRT")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indPrazoInclusao() As String
            Get
                Return Me.indPrazoInclusaoField
            End Get
            Set
                Me.indPrazoInclusaoField = value
                Me.RaisePropertyChanged("indPrazoInclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indRespeitaBloqueio() As String
            Get
                Return Me.indRespeitaBloqueioField
            End Get
            Set
                Me.indRespeitaBloqueioField = value
                Me.RaisePropertyChanged("indRespeitaBloqueio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeComponente() As String
            Get
                Return Me.nomeComponenteField
            End Get
            Set
                Me.nomeComponenteField = value
                Me.RaisePropertyChanged("nomeComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroAgrupadorComponente() As Long
            Get
                Return Me.nroAgrupadorComponenteField
            End Get
            Set
                Me.nroAgrupadorComponenteField = value
                Me.RaisePropertyChanged("nroAgrupadorComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAgrupadorComponenteSpecified() As Boolean
            Get
                Return Me.nroAgrupadorComponenteFieldSpecified
            End Get
            Set
                Me.nroAgrupadorComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroAgrupadorComponenteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntComponente() As Long
            Get
                Return Me.nroIntComponenteField
            End Get
            Set
                Me.nroIntComponenteField = value
                Me.RaisePropertyChanged("nroIntComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntComponenteSpecified() As Boolean
            Get
                Return Me.nroIntComponenteFieldSpecified
            End Get
            Set
                Me.nroIntComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntComponenteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property qtdMaxPermitida() As Long
            Get
                Return Me.qtdMaxPermitidaField
            End Get
            Set
                Me.qtdMaxPermitidaField = value
                Me.RaisePropertyChanged("qtdMaxPermitida")
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this False omits qtdMaxPermitida entirely, which differs on the wire from
        ''' sending an explicit 0 with the flag True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdMaxPermitidaSpecified() As Boolean
            Get
                Return Me.qtdMaxPermitidaFieldSpecified
            End Get
            Set
                Me.qtdMaxPermitidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdMaxPermitidaSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The string each setter passes must match its property name exactly, or handlers keyed by
        ''' name will not match the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
