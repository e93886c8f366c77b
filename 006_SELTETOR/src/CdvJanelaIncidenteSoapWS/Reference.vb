Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace CdvJanelaIncidenteSoapWS
    
    ''' <summary>
    ''' Elements of this class are written after the inherited appED elements, whose Order values
    ''' run from 0 to 10. Order here restarts at 0 and sets the sequence only within this class. The
    ''' element sequence must agree with the service's schema, so changing any Order value changes
    ''' the XML that is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://cdv.teltalix.com")>  _
    Public Class janelaIncidenteED
        Inherits appED
        
        ''' <summary>
        ''' String members have no Specified flag. A Nothing string omits the element, and any other
        ''' value is written.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' When dtOcorrenciaSpecified is set True but this field was never assigned, the Date
        ''' default value is sent, because the flag is the only thing the serializer checks before
        ''' writing.
        ''' </summary>
        Private dtOcorrenciaField As Date
        
        ''' <summary>
        ''' Every Date and Long member has a Specified flag that starts False. The serializer writes
        ''' the element only when the flag is True, and sets the flag on reading when the element is
        ''' present. Assigning a value does not set the flag. For example, setting nroIntIncidente =
        ''' 42 while leaving nroIntIncidenteSpecified False sends no nroIntIncidente element at all.
        ''' A response without the element reads back as 0 with the flag False, and an absent Date
        ''' reads back as the Date default.
        ''' </summary>
        Private dtOcorrenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' dthFinalField and its flag are assigned through separate setters, and neither setter
        ''' changes the other, so a caller sends dthFinal only after setting both.
        ''' </summary>
        Private dthFinalField As Date
        
        Private dthFinalFieldSpecified As Boolean
        
        Private dthInicialField As Date
        
        Private dthInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long is 64-bit, so incident numbers beyond the Integer range are kept whole here. The
        ''' element is still sent only while nroIncidenteUsdFieldSpecified is True.
        ''' </summary>
        Private nroIncidenteUsdField As Long
        
        Private nroIncidenteUsdFieldSpecified As Boolean
        
        Private nroIntIncidenteField As Long
        
        Private nroIntIncidenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like descricaoField, this has no flag. The only way to leave tpSituacao out of the XML
        ''' is to set it to Nothing.
        ''' </summary>
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Unqualified form writes the child element without a namespace prefix. This must stay as
        ''' it is for the service to recognise the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property descricao() As String
            Get
                ' The getter only returns the stored value; reading a property never raises
                ' PropertyChanged, only the setters do.
                Return Me.descricaoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' descricao sees the new value; swapping these two lines would hand listeners the
                ' old one.
                Me.descricaoField = value
                ' The name string must match the property name exactly, or Windows Forms bindings
                ' listening on this property will not refresh. A renamed property needs this
                ' string changed too.
                MyBase.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime string that reflects its Kind: a Utc value
        ''' gets a Z suffix, a Local value gets the machine's offset and an Unspecified value gets
        ''' no zone, so the same clock time can reach the service in three forms.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dtOcorrencia() As Date
            Get
                Return Me.dtOcorrenciaField
            End Get
            Set
                Me.dtOcorrenciaField = value
                MyBase.RaisePropertyChanged("dtOcorrencia")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer pairs this flag with dtOcorrencia by the naming convention member plus
        ''' Specified. XmlIgnore keeps the flag itself out of the XML. Renaming either member breaks
        ''' the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtOcorrenciaSpecified() As Boolean
            Get
                Return Me.dtOcorrenciaFieldSpecified
            End Get
            Set
                Me.dtOcorrenciaFieldSpecified = value
                MyBase.RaisePropertyChanged("dtOcorrenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places dthFinal before dthInicial (Order 3) in the written XML; swapping the two
        ''' Order values would reverse these elements on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthFinal() As Date
            Get
                Return Me.dthFinalField
            End Get
            Set
                Me.dthFinalField = value
                MyBase.RaisePropertyChanged("dthFinal")
            End Set
        End Property
        
        ''' <summary>
        ''' After a call, this flag is the only way to tell an absent dthFinal from one that carried
        ''' the Date default value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalSpecified() As Boolean
            Get
                Return Me.dthFinalFieldSpecified
            End Get
            Set
                Me.dthFinalFieldSpecified = value
                MyBase.RaisePropertyChanged("dthFinalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Once any member of a class has an Order, the serializer requires one on every element
        ''' member; a new property added here without Order makes creating the serializer throw an
        ''' InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthInicial() As Date
            Get
                Return Me.dthInicialField
            End Get
            Set
                Me.dthInicialField = value
                MyBase.RaisePropertyChanged("dthInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicialSpecified() As Boolean
            Get
                Return Me.dthInicialFieldSpecified
            End Get
            Set
                Me.dthInicialFieldSpecified = value
                MyBase.RaisePropertyChanged("dthInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A response whose nroIncidenteUsd text is not a valid 64-bit integer makes
        ''' deserialization throw, rather than leaving the value at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIncidenteUsd() As Long
            Get
                Return Me.nroIncidenteUsdField
            End Get
            Set
                Me.nroIncidenteUsdField = value
                MyBase.RaisePropertyChanged("nroIncidenteUsd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIncidenteUsdSpecified() As Boolean
            Get
                Return Me.nroIncidenteUsdFieldSpecified
            End Get
            Set
                Me.nroIncidenteUsdFieldSpecified = value
                MyBase.RaisePropertyChanged("nroIncidenteUsdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked trace: nroIntIncidente = 7 with its flag True writes a nroIntIncidente element
        ''' holding 7 after whichever Order 0 to 4 elements of this class are present, or directly
        ''' after the appED elements if none of them are.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntIncidente() As Long
            Get
                Return Me.nroIntIncidenteField
            End Get
            Set
                Me.nroIntIncidenteField = value
                MyBase.RaisePropertyChanged("nroIntIncidente")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this flag back to False drops the element from the next request, while the
        ''' stored number stays as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntIncidenteSpecified() As Boolean
            Get
                Return Me.nroIntIncidenteFieldSpecified
            End Get
            Set
                Me.nroIntIncidenteFieldSpecified = value
                MyBase.RaisePropertyChanged("nroIntIncidenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 makes tpSituacao the last element of a serialized janelaIncidenteED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                MyBase.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlInclude lets the serializer accept a janelaIncidenteED wherever appED is declared,
    ''' writing its xsi:type. A further subclass needs its own XmlInclude here, or serializing it
    ''' through an appED reference fails.
    ''' </summary>
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(janelaIncidenteED)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.teltalix.com/")>  _
    Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because appED is MustInherit, the serializer cannot create it directly. XML read where
        ''' appED is declared must carry an xsi:type naming janelaIncidenteED, the one subclass
        ''' registered through XmlInclude.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four ctr string fields have no flags, and each is written only when it is not
        ''' Nothing.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' ctrUsuAtuField and ctrUsuIncField are Long values paired with flags, so they reach the
        ''' XML only while those flags are True.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' A response that omits ctrVersao reads back as 0 with the flag False. That cannot be told
        ''' apart from a real 0 unless ctrVersaoSpecified is checked.
        ''' </summary>
        Private ctrVersaoField As Long
        
        Private ctrVersaoFieldSpecified As Boolean
        
        Private deleteField As Boolean
        
        ''' <summary>
        ''' This holds a reference to the caller's propLista object. Changing that object's own
        ''' properties raises propLista's event, not this one, which fires only when the reference
        ''' itself is replaced.
        ''' </summary>
        Private propListaField As propLista
        
        ''' <summary>
        ''' Order 0 makes ctrDthAtu the first element written for any appED. Its flag decides
        ''' whether the XML opens with it or with the next member that is present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' Me.RaisePropertyChanged here and MyBase.RaisePropertyChanged in
                ' janelaIncidenteED reach the same method, so a janelaIncidenteED reports base and
                ' derived changes through one PropertyChanged event.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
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
        Public Property ctrDthInc() As Date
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
        
        ''' <summary>
        ''' Orders 2 to 5 interleave the Atu and Inc strings pairwise: ctrNroIpAtu, ctrNroIpInc,
        ''' ctrOrgAtu, then ctrOrgInc.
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
        
        ''' <summary>
        ''' Orders 6 and 7 give ctrUsuAtu, then ctrUsuInc. Each is skipped when its own flag is
        ''' False, and skipping one does not move the other.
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
        
        ''' <summary>
        ''' Worked trace: ctrVersao = 3 with ctrVersaoSpecified True and every other member at its
        ''' default writes only ctrVersao holding 3, then delete holding false. Nothing strings,
        ''' unflagged numbers and dates, and a Nothing propLista are all left out.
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
        ''' delete has no Specified flag, so it is always written, as False when never set.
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
        ''' When this is Nothing, the propLista element is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                ' Assigning Nothing removes the propLista element from the next request; the
                ' propLista object held before is not altered.
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field, which RaisePropertyChanged
        ''' reads. XmlSerializer handles only public properties and fields, so attached handlers
        ''' never appear in the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copying the handler to a local before the test means a handler removed on another thread
        ''' between the test and the call cannot cause a Nothing delegate to be invoked. The event
        ''' fires on every assignment, even when the value is unchanged. Setting a value and its
        ''' Specified flag therefore raises two separate notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter. The field is
                ' already assigned at this point, so an exception thrown by a handler escapes the
                ' setter while the new value is kept.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' propLista writes its elements in a fixed order: inicio, then one element per ordem entry,
    ''' then tamanho. It travels as the propLista child of an appED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.teltalix.com/")>  _
    Public Class propLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' inicio and tamanho have no Specified flags, so both are always written, as 0 when never
        ''' set.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' The setter stores the array itself, so replacing an entry in place, for example ordem(0)
        ''' = x, raises no PropertyChanged; only assigning a new array does.
        ''' </summary>
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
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
        ''' IsNullable makes a Nothing entry in the array be written as an ordem element marked
        ''' xsi:nil rather than skipped. Each item becomes its own ordem element, with no wrapper
        ''' element around them. When the array itself is Nothing, no ordem elements are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                ' This returns the stored array, not a copy, so a caller that edits its entries
                ' changes what the next request sends.
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked trace: inicio = 10, an ordem array of two entries and tamanho = 20 write inicio,
        ''' ordem, ordem, tamanho, in that order, because Order 2 puts tamanho after every ordem
        ''' element.
        ''' </summary>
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
        
        ''' <summary>
        ''' This event is separate from appED's, so a handler subscribed to an appED does not
        ''' observe changes made inside its propLista.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' propLista, ordem and incidenteRestED share no base class, so each declares its own event
        ''' and raiser with the same copy-then-invoke pattern.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Each ordem is one entry of propLista.ordem and writes two elements, asc, then propriedade,
    ''' each assigned through a setter that raises PropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.teltalix.com/")>  _
    Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ascField As Boolean
        
        ''' <summary>
        ''' propriedadeField has no flag. When it is Nothing, the propriedade element is omitted and
        ''' the ordem element carries only asc.
        ''' </summary>
        Private propriedadeField As String
        
        ''' <summary>
        ''' asc has no Specified flag and is always written, as False by default.
        ''' </summary>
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
        
        ''' <summary>
        ''' This raises the event of this ordem object only. A change to an entry inside a propLista
        ''' array reaches only handlers attached to that entry, not those on the propLista or its
        ''' appED.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' This class does not derive from appED. It has none of the ctr members, delete or propLista,
    ''' and cannot be passed where appED is declared. Its Date and Long members follow the same
    ''' Specified rule as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.cdv.teltalix.com/")>  _
    Public Class incidenteRestED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' codIncidenteField is sent only while its flag is True. When reading, an absent
        ''' codIncidente leaves 0 here and the flag False.
        ''' </summary>
        Private codIncidenteField As Long
        
        Private codIncidenteFieldSpecified As Boolean
        
        Private dthAberturaField As Date
        
        Private dthAberturaFieldSpecified As Boolean
        
        Private dthFechamentoField As Date
        
        Private dthFechamentoFieldSpecified As Boolean
        
        Private dthResolucaoField As Date
        
        Private dthResolucaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The string fields itemConfiguracao, message and titulo have no flags. They are omitted
        ''' when Nothing and read back as Nothing when absent.
        ''' </summary>
        Private itemConfiguracaoField As String
        
        Private messageField As String
        
        Private tituloField As String
        
        ''' <summary>
        ''' Orders 0 to 6 fix the element sequence: codIncidente, dthAbertura, dthFechamento,
        ''' dthResolucao, itemConfiguracao, message, titulo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIncidente() As Long
            Get
                Return Me.codIncidenteField
            End Get
            Set
                Me.codIncidenteField = value
                Me.RaisePropertyChanged("codIncidente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIncidenteSpecified() As Boolean
            Get
                Return Me.codIncidenteFieldSpecified
            End Get
            Set
                Me.codIncidenteFieldSpecified = value
                Me.RaisePropertyChanged("codIncidenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthAbertura, dthFechamento and dthResolucao each need their own Specified flag set True
        ''' to be written; setting one flag leaves the other two dates omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthAbertura() As Date
            Get
                Return Me.dthAberturaField
            End Get
            Set
                Me.dthAberturaField = value
                Me.RaisePropertyChanged("dthAbertura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAberturaSpecified() As Boolean
            Get
                Return Me.dthAberturaFieldSpecified
            End Get
            Set
                Me.dthAberturaFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthFechamento() As Date
            Get
                Return Me.dthFechamentoField
            End Get
            Set
                Me.dthFechamentoField = value
                Me.RaisePropertyChanged("dthFechamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFechamentoSpecified() As Boolean
            Get
                Return Me.dthFechamentoFieldSpecified
            End Get
            Set
                Me.dthFechamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthFechamentoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthResolucao() As Date
            Get
                Return Me.dthResolucaoField
            End Get
            Set
                Me.dthResolucaoField = value
                Me.RaisePropertyChanged("dthResolucao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthResolucaoSpecified() As Boolean
            Get
                Return Me.dthResolucaoFieldSpecified
            End Get
            Set
                Me.dthResolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dthResolucaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property itemConfiguracao() As String
            Get
                Return Me.itemConfiguracaoField
            End Get
            Set
                Me.itemConfiguracaoField = value
                Me.RaisePropertyChanged("itemConfiguracao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
                Me.RaisePropertyChanged("message")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 makes titulo the last element of an incidenteRestED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property titulo() As String
            Get
                Return Me.tituloField
            End Get
            Set
                Me.tituloField = value
                Me.RaisePropertyChanged("titulo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' During deserialization the serializer assigns values through these setters, so this runs
        ''' for each element read. A freshly created instance has no handlers attached yet, so
        ''' nothing is notified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
