' Defines the XML data shapes and wrapped message contracts exchanged with a SOAP service. Each
' data class keeps its values in private fields behind properties. Every setter stores the new
' value and then calls RaisePropertyChanged with the property's own name, so listeners are told
' about each assignment. XmlSerializer decides the wire format. XmlElement Order fixes the element
' sequence, and for Date and Long members a companion Specified flag, which is never written as an
' element, decides whether the value is sent at all. Callers must set both the value and its
' Specified flag. The message contract classes carry arrays of these objects as the body of
' service operations.
Namespace CdvEstoqueSoapWS
    
    ''' <summary>
    ''' Adds filter members on top of estoqueED, which the serializer writes first, before the
    ''' elements ordered 0 to 15 here. Date and Long members come in value/Specified pairs. Setting
    ''' only the value leaves the element out of the request. For example, assigning dtEntradaIni
    ''' without also setting dtEntradaIniSpecified = True sends no such element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoquePesqED
        Inherits estoqueED
        
        ''' <summary>
        ''' Holds Date's default value until assigned, so the default alone cannot mean "not set".
        ''' The Specified flag below carries that distinction.
        ''' </summary>
        Private dtDigitacaoFimField As Date
        
        ''' <summary>
        ''' Read by XmlSerializer through the dtDigitacaoFimSpecified property. When it is False the
        ''' dtDigitacaoFim element is omitted on send. When a response contains the element, the
        ''' serializer sets this flag to True.
        ''' </summary>
        Private dtDigitacaoFimFieldSpecified As Boolean
        
        Private dtDigitacaoIniField As Date
        
        Private dtDigitacaoIniFieldSpecified As Boolean
        
        Private dtEntradaFimField As Date
        
        Private dtEntradaFimFieldSpecified As Boolean
        
        Private dtEntradaIniField As Date
        
        Private dtEntradaIniFieldSpecified As Boolean
        
        Private dtNotaEmissaoFimField As Date
        
        Private dtNotaEmissaoFimFieldSpecified As Boolean
        
        Private dtNotaEmissaoIniField As Date
        
        Private dtNotaEmissaoIniFieldSpecified As Boolean
        
        Private dtSaidaFimField As Date
        
        Private dtSaidaFimFieldSpecified As Boolean
        
        Private dtSaidaIniField As Date
        
        Private dtSaidaIniFieldSpecified As Boolean
        
        Private dtValidacaoRTFimField As Date
        
        Private dtValidacaoRTFimFieldSpecified As Boolean
        
        Private dtValidacaoRTIniField As Date
        
        Private dtValidacaoRTIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified partner: a Nothing value is simply not written as an
        ''' element, while an empty string is written.
        ''' </summary>
        Private estoqueInservivelField As String
        
        Private indBuscaBaixadosField As String
        
        Private indResponsavelTecnicoField As String
        
        ''' <summary>
        ''' Long defaults to 0, so a request that needs a literal 0 must still set
        ''' nroIntCredenciadoPatioSpecified. With the flag False, the value 0 is never sent.
        ''' </summary>
        Private nroIntCredenciadoPatioField As Long
        
        Private nroIntCredenciadoPatioFieldSpecified As Boolean
        
        Private nroSequencialCdvFimField As Long
        
        Private nroSequencialCdvFimFieldSpecified As Boolean
        
        Private nroSequencialCdvIniField As Long
        
        Private nroSequencialCdvIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values follow the Fim-before-Ini name sequence, not any pairing of members. The
        ''' schema expects elements in exactly this numbered sequence, so renumbering breaks
        ''' matching, while moving the property in source does not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dtDigitacaoFim() As Date
            Get
                Return Me.dtDigitacaoFimField
            End Get
            Set
                ' The field is assigned before the notification so that a handler reading the
                ' property inside the event sees the new value.
                Me.dtDigitacaoFimField = value
                Me.RaisePropertyChanged("dtDigitacaoFim")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from becoming its own element. The serializer still links it
        ''' by name to dtDigitacaoFim, so renaming either member breaks that link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoFimSpecified() As Boolean
            Get
                Return Me.dtDigitacaoFimFieldSpecified
            End Get
            Set
                Me.dtDigitacaoFimFieldSpecified = value
                ' The notification fires on every set, even when the value is unchanged, because
                ' the setter does no comparison.
                Me.RaisePropertyChanged("dtDigitacaoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dtDigitacaoIni() As Date
            Get
                Return Me.dtDigitacaoIniField
            End Get
            Set
                Me.dtDigitacaoIniField = value
                Me.RaisePropertyChanged("dtDigitacaoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoIniSpecified() As Boolean
            Get
                Return Me.dtDigitacaoIniFieldSpecified
            End Get
            Set
                Me.dtDigitacaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dtDigitacaoIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dtEntradaFim() As Date
            Get
                Return Me.dtEntradaFimField
            End Get
            Set
                Me.dtEntradaFimField = value
                Me.RaisePropertyChanged("dtEntradaFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEntradaFimSpecified() As Boolean
            Get
                Return Me.dtEntradaFimFieldSpecified
            End Get
            Set
                Me.dtEntradaFimFieldSpecified = value
                Me.RaisePropertyChanged("dtEntradaFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtEntradaIni() As Date
            Get
                Return Me.dtEntradaIniField
            End Get
            Set
                Me.dtEntradaIniField = value
                Me.RaisePropertyChanged("dtEntradaIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEntradaIniSpecified() As Boolean
            Get
                Return Me.dtEntradaIniFieldSpecified
            End Get
            Set
                Me.dtEntradaIniFieldSpecified = value
                Me.RaisePropertyChanged("dtEntradaIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtNotaEmissaoFim() As Date
            Get
                Return Me.dtNotaEmissaoFimField
            End Get
            Set
                Me.dtNotaEmissaoFimField = value
                Me.RaisePropertyChanged("dtNotaEmissaoFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtNotaEmissaoFimSpecified() As Boolean
            Get
                Return Me.dtNotaEmissaoFimFieldSpecified
            End Get
            Set
                Me.dtNotaEmissaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dtNotaEmissaoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtNotaEmissaoIni() As Date
            Get
                Return Me.dtNotaEmissaoIniField
            End Get
            Set
                Me.dtNotaEmissaoIniField = value
                Me.RaisePropertyChanged("dtNotaEmissaoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtNotaEmissaoIniSpecified() As Boolean
            Get
                Return Me.dtNotaEmissaoIniFieldSpecified
            End Get
            Set
                Me.dtNotaEmissaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dtNotaEmissaoIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dtSaidaFim() As Date
            Get
                Return Me.dtSaidaFimField
            End Get
            Set
                Me.dtSaidaFimField = value
                Me.RaisePropertyChanged("dtSaidaFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtSaidaFimSpecified() As Boolean
            Get
                Return Me.dtSaidaFimFieldSpecified
            End Get
            Set
                Me.dtSaidaFimFieldSpecified = value
                Me.RaisePropertyChanged("dtSaidaFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dtSaidaIni() As Date
            Get
                Return Me.dtSaidaIniField
            End Get
            Set
                Me.dtSaidaIniField = value
                Me.RaisePropertyChanged("dtSaidaIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtSaidaIniSpecified() As Boolean
            Get
                Return Me.dtSaidaIniFieldSpecified
            End Get
            Set
                Me.dtSaidaIniFieldSpecified = value
                Me.RaisePropertyChanged("dtSaidaIniSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dtValidacaoRTFim() As Date
            Get
                Return Me.dtValidacaoRTFimField
            End Get
            Set
                Me.dtValidacaoRTFimField = value
                Me.RaisePropertyChanged("dtValidacaoRTFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtValidacaoRTFimSpecified() As Boolean
            Get
                Return Me.dtValidacaoRTFimFieldSpecified
            End Get
            Set
                Me.dtValidacaoRTFimFieldSpecified = value
                Me.RaisePropertyChanged("dtValidacaoRTFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dtValidacaoRTIni() As Date
            Get
                Return Me.dtValidacaoRTIniField
            End Get
            Set
                Me.dtValidacaoRTIniField = value
                Me.RaisePropertyChanged("dtValidacaoRTIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtValidacaoRTIniSpecified() As Boolean
            Get
                Return Me.dtValidacaoRTIniFieldSpecified
            End Get
            Set
                Me.dtValidacaoRTIniFieldSpecified = value
                Me.RaisePropertyChanged("dtValidacaoRTIniSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 starts the run of String and Long members that follow the date pairs. Any new
        ''' element inserted here needs the numbers after it shifted to keep the sequence unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property estoqueInservivel() As String
            Get
                Return Me.estoqueInservivelField
            End Get
            Set
                Me.estoqueInservivelField = value
                Me.RaisePropertyChanged("estoqueInservivel")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indBuscaBaixados() As String
            Get
                Return Me.indBuscaBaixadosField
            End Get
            Set
                Me.indBuscaBaixadosField = value
                Me.RaisePropertyChanged("indBuscaBaixados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property indResponsavelTecnico() As String
            Get
                Return Me.indResponsavelTecnicoField
            End Get
            Set
                Me.indResponsavelTecnicoField = value
                Me.RaisePropertyChanged("indResponsavelTecnico")
            End Set
        End Property
        
        ''' <summary>
        ''' The first Long filter member. Like the dates, it is only sent when
        ''' nroIntCredenciadoPatioSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntCredenciadoPatio() As Long
            Get
                Return Me.nroIntCredenciadoPatioField
            End Get
            Set
                Me.nroIntCredenciadoPatioField = value
                Me.RaisePropertyChanged("nroIntCredenciadoPatio")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' nroSequencialCdvFim (Order 14) precedes nroSequencialCdvIni (Order 15), mirroring the
        ''' Fim/Ini ordering used by the date members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroSequencialCdvFim() As Long
            Get
                Return Me.nroSequencialCdvFimField
            End Get
            Set
                Me.nroSequencialCdvFimField = value
                Me.RaisePropertyChanged("nroSequencialCdvFim")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvFimSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvFimFieldSpecified
            End Get
            Set
                Me.nroSequencialCdvFimFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroSequencialCdvIni() As Long
            Get
                Return Me.nroSequencialCdvIniField
            End Get
            Set
                Me.nroSequencialCdvIniField = value
                Me.RaisePropertyChanged("nroSequencialCdvIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvIniSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvIniFieldSpecified
            End Get
            Set
                Me.nroSequencialCdvIniFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvIniSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Declared under a different XML namespace from estoquePesqED. That namespace must stay as
    ''' written for the type to match the service schema. Its two extra members are written after
    ''' those of estoqueReservaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class estoqueReservaPesqED
        Inherits estoqueReservaED
        
        ''' <summary>
        ''' A String with no Specified partner, so leaving it Nothing keeps the element off the
        ''' wire.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' A Long with no Specified partner, so this element is always written, including 0 when
        ''' never assigned.
        ''' </summary>
        Private nroIntEstoqueField As Long
        
        ''' <summary>
        ''' Order restarts at 0 in this class. XmlSerializer orders members per declaring type, with
        ''' base-class elements written first.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Links one estoqueED and one notaFiscalED, plus its own number and a status string. Both
    ''' nested objects are written as child elements in full, each in its own format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueNotaFiscalED
        Inherits appED
        
        ''' <summary>
        ''' A reference-typed member: Nothing omits the element, so no Specified flag is needed.
        ''' </summary>
        Private estoqueEDField As estoqueED
        
        Private notaFiscalEDField As notaFiscalED
        
        ''' <summary>
        ''' Unlike the two nested objects, this Long needs nroIntEstoqueNotaFiscalSpecified = True
        ''' to be sent.
        ''' </summary>
        Private nroIntEstoqueNotaFiscalField As Long
        
        Private nroIntEstoqueNotaFiscalFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property estoqueED() As estoqueED
            Get
                Return Me.estoqueEDField
            End Get
            Set
                Me.estoqueEDField = value
                Me.RaisePropertyChanged("estoqueED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property notaFiscalED() As notaFiscalED
            Get
                Return Me.notaFiscalEDField
            End Get
            Set
                Me.notaFiscalEDField = value
                Me.RaisePropertyChanged("notaFiscalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntEstoqueNotaFiscal() As Long
            Get
                Return Me.nroIntEstoqueNotaFiscalField
            End Get
            Set
                Me.nroIntEstoqueNotaFiscalField = value
                Me.RaisePropertyChanged("nroIntEstoqueNotaFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True alongside nroIntEstoqueNotaFiscal when sending. Otherwise the
        ''' number, even if assigned, is dropped from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueNotaFiscalSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueNotaFiscalFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueNotaFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueNotaFiscalSpecified")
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
    ''' Describes one inventory record: a String code, a date-time, three Long numbers, two Long
    ''' quantities, and two Strings. Each Date and Long member carries a Specified flag, while the
    ''' Strings rely on Nothing to be omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueInventarioED
        Inherits appED
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Written only when dthInventarioSpecified is True. A response lacking the element leaves
        ''' this at Date's default and the flag False.
        ''' </summary>
        Private dthInventarioField As Date
        
        Private dthInventarioFieldSpecified As Boolean
        
        Private nroIntEstoqueInventarioField As Long
        
        Private nroIntEstoqueInventarioFieldSpecified As Boolean
        
        Private nroIntPecaField As Long
        
        Private nroIntPecaFieldSpecified As Boolean
        
        ''' <summary>
        ''' qtdAcopladas and qtdAvulsas are separate counts with separate Specified flags. Sending
        ''' one does not send the other, and an unsent count stays 0 here.
        ''' </summary>
        Private qtdAcopladasField As Long
        
        Private qtdAcopladasFieldSpecified As Boolean
        
        Private qtdAvulsasField As Long
        
        Private qtdAvulsasFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        Private txtObsField As String
        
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
        Public Property dthInventario() As Date
            Get
                Return Me.dthInventarioField
            End Get
            Set
                Me.dthInventarioField = value
                Me.RaisePropertyChanged("dthInventario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInventarioSpecified() As Boolean
            Get
                Return Me.dthInventarioFieldSpecified
            End Get
            Set
                Me.dthInventarioFieldSpecified = value
                Me.RaisePropertyChanged("dthInventarioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntEstoqueInventario() As Long
            Get
                Return Me.nroIntEstoqueInventarioField
            End Get
            Set
                Me.nroIntEstoqueInventarioField = value
                Me.RaisePropertyChanged("nroIntEstoqueInventario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueInventarioSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueInventarioFieldSpecified
            End Get
            Set
                Me.nroIntEstoqueInventarioFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueInventarioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntPeca() As Long
            Get
                Return Me.nroIntPecaField
            End Get
            Set
                Me.nroIntPecaField = value
                Me.RaisePropertyChanged("nroIntPeca")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPecaSpecified() As Boolean
            Get
                Return Me.nroIntPecaFieldSpecified
            End Get
            Set
                Me.nroIntPecaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPecaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property qtdAcopladas() As Long
            Get
                Return Me.qtdAcopladasField
            End Get
            Set
                Me.qtdAcopladasField = value
                Me.RaisePropertyChanged("qtdAcopladas")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAcopladasSpecified() As Boolean
            Get
                Return Me.qtdAcopladasFieldSpecified
            End Get
            Set
                Me.qtdAcopladasFieldSpecified = value
                Me.RaisePropertyChanged("qtdAcopladasSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property qtdAvulsas() As Long
            Get
                Return Me.qtdAvulsasField
            End Get
            Set
                Me.qtdAvulsasField = value
                Me.RaisePropertyChanged("qtdAvulsas")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdAvulsasSpecified() As Boolean
            Get
                Return Me.qtdAvulsasFieldSpecified
            End Get
            Set
                Me.qtdAvulsasFieldSpecified = value
                Me.RaisePropertyChanged("qtdAvulsasSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element (Order 7). A new member added after it would take Order 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Unlike the other data classes, this one derives directly from Object and implements
    ''' INotifyPropertyChanged itself. That is why it declares its own PropertyChanged event and
    ''' RaisePropertyChanged method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class estoqueReservaVO
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date members need dataInclusaoReservaSpecified; when it is False after deserializing,
        ''' the response had no such element and this holds Date's default.
        ''' </summary>
        Private dataInclusaoReservaField As Date
        
        Private dataInclusaoReservaFieldSpecified As Boolean
        
        Private nroChaveAcessoNFeField As String
        
        ''' <summary>
        ''' Paired with qtdadeItensSpecified, which lets a reader tell a response count of 0 from an
        ''' absent count.
        ''' </summary>
        Private qtdadeItensField As Long
        
        Private qtdadeItensFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dataInclusaoReserva() As Date
            Get
                Return Me.dataInclusaoReservaField
            End Get
            Set
                Me.dataInclusaoReservaField = value
                Me.RaisePropertyChanged("dataInclusaoReserva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInclusaoReservaSpecified() As Boolean
            Get
                Return Me.dataInclusaoReservaFieldSpecified
            End Get
            Set
                Me.dataInclusaoReservaFieldSpecified = value
                Me.RaisePropertyChanged("dataInclusaoReservaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroChaveAcessoNFe() As String
            Get
                Return Me.nroChaveAcessoNFeField
            End Get
            Set
                Me.nroChaveAcessoNFeField = value
                Me.RaisePropertyChanged("nroChaveAcessoNFe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property qtdadeItens() As Long
            Get
                Return Me.qtdadeItensField
            End Get
            Set
                Me.qtdadeItensField = value
                Me.RaisePropertyChanged("qtdadeItens")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdadeItensSpecified() As Boolean
            Get
                Return Me.qtdadeItensFieldSpecified
            End Get
            Set
                Me.qtdadeItensFieldSpecified = value
                Me.RaisePropertyChanged("qtdadeItensSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The single event raised by every setter in this class, with the changed member's name in
        ''' PropertyChangedEventArgs.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise the same notification from their own setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on instances
            ' that nobody observes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapped response body for the listaEstoqueInventario operation. The wrapper element name
    ''' and namespace in MessageContract must match the service's response exactly, or the body will
    ''' not be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaEstoqueInventarioResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaEstoqueInventarioResponse
        
        ''' <summary>
        ''' Each estoqueInventarioVO is carried as a repeated element named "return". The brackets
        ''' are needed because return is a Visual Basic keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueInventarioVO()
        
        ''' <summary>
        ''' A parameterless constructor is needed so the service plumbing can create the object
        ''' before filling [return].
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array reference as is, so later changes to that array are seen
        ''' through [return].
        ''' </summary>
        Public Sub New(ByVal [return] As estoqueInventarioVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapped response for listaPendentesConfirmacao. It shares the pattern of
    ''' listaEstoqueInventarioResponse but carries estoqueReservaVO items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPendentesConfirmacaoResponse", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPendentesConfirmacaoResponse
        
        ''' <summary>
        ''' Each element named "return" becomes one estoqueReservaVO. Inside each item,
        ''' dataInclusaoReservaSpecified and qtdadeItensSpecified show which values were present.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As estoqueReservaVO()
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As estoqueReservaVO())
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapped request for the desmontaEstoque operation. It carries a single body member,
    ''' arg0, holding estoqueED items.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desmontaEstoque", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class desmontaEstoque
        
        ''' <summary>
        ''' The element name arg0 is fixed by XmlElement. Renaming the field in code keeps the wire
        ''' name, but changing the attribute breaks the request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the passed array reference without copying it.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The wrapped request for alteraEstoqueRT. Its shape matches desmontaEstoque, and only the
    ''' wrapper name tells the two operations apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraEstoqueRT", WrapperNamespace:="http://remote.cdv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraEstoqueRT
        
        ''' <summary>
        ''' Carries the estoqueED items as repeated arg0 elements. Per-item Specified flags on
        ''' estoqueED decide which of their values are sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://remote.cdv.teltalix.com/", Order:=0), System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As estoqueED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Mirrors the desmontaEstoque constructor: the array reference is stored directly.
        ''' </summary>
        Public Sub New(ByVal arg0() As estoqueED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
End Namespace
