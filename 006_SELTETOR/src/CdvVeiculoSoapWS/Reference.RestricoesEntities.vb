' Declares the XML-serializable request data for a SOAP vehicle service. Four wrapper classes each
' carry a single argument as an element named arg0. A three-level hierarchy (teltalixED,
' restricoesED, restricoesArq3ED) describes the argument of pesquisaRestricoes. The System.Xml
' XmlSerializer writes these objects as unqualified elements in the namespace given by XmlType,
' ordering each class's members by their Order values. Value-type members are paired with
' XmlIgnore'd ...Specified flags that decide whether the element is written, so callers must set
' both the value and its flag. Every setter raises INotifyPropertyChanged through a
' RaisePropertyChanged method, which the derived classes inherit from teltalixED.
Namespace CdvVeiculoSoapWS
    
    ''' <summary>
    ''' Each class in the namespace carries this attribute set: DebuggerStepThrough makes the
    ''' debugger step over the accessors, DesignerCategory "code" keeps designers from opening the
    ''' class as a component, and XmlType puts the type in the service namespace while Form
    ''' Unqualified leaves its child elements without a namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class listaPessoasPosseVeiculo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The one argument of the request. While it is Nothing the serializer writes no arg0
        ''' element, because the XmlElement attribute does not set IsNullable.
        ''' </summary>
        Private arg0Field As veiculoPesqArq3ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads arg0
                ' already sees the new object. There is no equality check, so assigning the same
                ' reference twice raises PropertyChanged twice.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with the hidden field PropertyChangedEvent.
        ''' RaisePropertyChanged reads that field directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed by another thread
            ' between the Nothing test and the call cannot turn the invocation into a
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. An exception thrown by a
                ' handler propagates out of the property setter after the field has already
                ' changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaTotalVeiculosPorProprietario
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as listaPessoasPosseVeiculo. The three wrappers share no base class, so a
        ''' change to how arg0 is stored or notified has to be repeated in each one.
        ''' </summary>
        Private arg0Field As veiculoPesqArq3ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Passes the literal property name, so renaming the property without updating this
                ' string leaves listeners filtering on the old name.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same snapshot-then-test guard as the first wrapper. Handlers receive this
            ' consultaTotalVeiculosPorProprietario instance as the sender.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class consultaVeiculo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The third wrapper whose arg0 is this same type. Only the class name differs from the two
        ''' wrappers above.
        ''' </summary>
        Private arg0Field As veiculoPesqArq3ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoPesqArq3ED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender passed is Me, so a listener attached to several wrappers can tell
                ' which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class pesquisaRestricoes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Here arg0 is a restricoesArq3ED. Its teltalixED and restricoesED members are written
        ''' inside arg0 before dadosSessao.
        ''' </summary>
        Private arg0Field As restricoesArq3ED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As restricoesArq3ED
            Get
                ' Returns the stored reference, so a caller that changes members of the returned
                ' object alters the request directly. Those changes raise PropertyChanged on the
                ' restricoesArq3ED, not on this wrapper.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Unlike the other three wrappers, arg0 here is typed restricoesArq3ED. Assigning
                ' it replaces the whole object and raises one event, named arg0.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy guard as in the other wrappers, kept separately because
            ' pesquisaRestricoes has its own event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/")>  _
    Public Class restricoesArq3ED
        Inherits restricoesED
        
        ''' <summary>
        ''' The serializer writes the members inherited from teltalixED and restricoesED before the
        ''' ones declared here. dadosSessao therefore follows totalReg in the request even though
        ''' its Order is 0, because Order only ranks members within one class.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Nothing is a valid value here. With no IsNullable on the XmlElement, a Nothing
                ' session produces no dadosSessao element.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' RaisePropertyChanged is the method inherited from teltalixED, so listeners on the
                ' base PropertyChanged event also see changes to dadosSessao.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricoesArq3ED))>  _
    Public Class restricoesED
        Inherits teltalixED
        
        ''' <summary>
        ''' codigo and the other value-type fields below each pair with a ...FieldSpecified Boolean.
        ''' Both start at their defaults (0 and False), so a fresh object sends none of these
        ''' numeric elements until the flags are set.
        ''' </summary>
        Private codigoField As Short
        
        ''' <summary>
        ''' Read by the serializer through codigoSpecified. False suppresses the codigo element on
        ''' write. On read the serializer sets it True when the element is present, so a received 0
        ''' can be told apart from an absent value.
        ''' </summary>
        Private codigoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as a Long, so leading zeros in the number are not kept: a value entered as 0123 is
        ''' stored and sent as 123.
        ''' </summary>
        Private cpfCnpjField As Long
        
        Private cpfCnpjFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified flag. Nothing omits the element, while an empty string
        ''' is written as an empty element, so the two reach the service differently.
        ''' </summary>
        Private denominacaoField As String
        
        Private descricaoField As String
        
        Private nomeField As String
        
        Private numeroField As Long
        
        Private numeroFieldSpecified As Boolean
        
        Private observacoesField As String
        
        ''' <summary>
        ''' pointer, qtdeReg, regInicial and totalReg are Integer, limited to -2147483648 through
        ''' 2147483647. Each has its own flag, so sending one of them does not send the others.
        ''' </summary>
        Private pointerField As Integer
        
        Private pointerFieldSpecified As Boolean
        
        Private qtdeRegField As Integer
        
        Private qtdeRegFieldSpecified As Boolean
        
        Private regInicialField As Integer
        
        Private regInicialFieldSpecified As Boolean
        
        Private textoComplementarField As String
        
        ''' <summary>
        ''' tipoPessoa and tipoRegistro use Short like codigo, covering -32768 through 32767.
        ''' Converting a larger Integer into them raises an OverflowException under Visual Basic's
        ''' default overflow checking.
        ''' </summary>
        Private tipoPessoaField As Short
        
        Private tipoPessoaFieldSpecified As Boolean
        
        Private tipoRegistroField As Short
        
        Private tipoRegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' totalReg has Order 13, the last within restricoesED. Any new serialized member must also
        ''' get an Order, because XmlSerializer rejects a class in which only some members are
        ''' sequenced.
        ''' </summary>
        Private totalRegField As Integer
        
        Private totalRegFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codigo() As Short
            Get
                Return Me.codigoField
            End Get
            Set
                ' Setting codigo does not touch codigoSpecified. After codigo = 7 alone the
                ' element is still left out, so callers must also set codigoSpecified = True, and
                ' each assignment raises its own PropertyChanged.
                Me.codigoField = value
                Me.RaisePropertyChanged("codigo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML. The serializer links it to
                ' codigo only by the name codigo plus Specified, so renaming either property
                ' breaks the pairing.
                Return Me.codigoFieldSpecified
            End Get
            Set
                Me.codigoFieldSpecified = value
                Me.RaisePropertyChanged("codigoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cpfCnpj() As Long
            Get
                ' Written at position 1, after codigo. With cpfCnpjSpecified False the serializer
                ' skips it even if a nonzero number is stored.
                Return Me.cpfCnpjField
            End Get
            Set
                Me.cpfCnpjField = value
                Me.RaisePropertyChanged("cpfCnpj")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjSpecified() As Boolean
            Get
                Return Me.cpfCnpjFieldSpecified
            End Get
            Set
                ' Clearing the flag back to False hides cpfCnpj again without resetting the stored
                ' number, which reappears if the flag is later set.
                Me.cpfCnpjFieldSpecified = value
                Me.RaisePropertyChanged("cpfCnpjSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property denominacao() As String
            Get
                ' denominacao, descricao and nome are written in that order (Order 2 to 4)
                ' whenever they are not Nothing.
                Return Me.denominacaoField
            End Get
            Set
                Me.denominacaoField = value
                Me.RaisePropertyChanged("denominacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property numero() As Long
            Get
                ' numero is a Long like cpfCnpj and is sent only once numeroSpecified is True.
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set
                Me.numeroFieldSpecified = value
                Me.RaisePropertyChanged("numeroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property observacoes() As String
            Get
                ' observacoes sits at Order 6, between numero and pointer. The Order value, not
                ' declaration order, fixes where each element appears.
                Return Me.observacoesField
            End Get
            Set
                Me.observacoesField = value
                Me.RaisePropertyChanged("observacoes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property pointer() As Integer
            Get
                Return Me.pointerField
            End Get
            Set
                Me.pointerField = value
                Me.RaisePropertyChanged("pointer")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property qtdeReg() As Integer
            Get
                Return Me.qtdeRegField
            End Get
            Set
                ' qtdeReg and regInicial each need their own flag. Setting qtdeReg = 50 with
                ' qtdeRegSpecified True but regInicialSpecified False sends only the qtdeReg
                ' element.
                Me.qtdeRegField = value
                Me.RaisePropertyChanged("qtdeReg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdeRegSpecified() As Boolean
            Get
                Return Me.qtdeRegFieldSpecified
            End Get
            Set
                Me.qtdeRegFieldSpecified = value
                Me.RaisePropertyChanged("qtdeRegSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property regInicial() As Integer
            Get
                Return Me.regInicialField
            End Get
            Set
                Me.regInicialField = value
                Me.RaisePropertyChanged("regInicial")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regInicialSpecified() As Boolean
            Get
                Return Me.regInicialFieldSpecified
            End Get
            Set
                Me.regInicialFieldSpecified = value
                Me.RaisePropertyChanged("regInicialSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property textoComplementar() As String
            Get
                ' textoComplementar at Order 10 is the last string member. The remaining members
                ' through totalReg are Short or Integer values gated by flags.
                Return Me.textoComplementarField
            End Get
            Set
                Me.textoComplementarField = value
                Me.RaisePropertyChanged("textoComplementar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property tipoPessoa() As Short
            Get
                Return Me.tipoPessoaField
            End Get
            Set
                ' A tipoPessoa of 0 is sent only when tipoPessoaSpecified is True. With the flag
                ' False the service receives no tipoPessoa element rather than a zero.
                Me.tipoPessoaField = value
                Me.RaisePropertyChanged("tipoPessoa")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tipoRegistro() As Short
            Get
                Return Me.tipoRegistroField
            End Get
            Set
                ' tipoRegistro follows tipoPessoa at Order 12 and, like it, is omitted unless its
                ' own flag is set.
                Me.tipoRegistroField = value
                Me.RaisePropertyChanged("tipoRegistro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoRegistroSpecified() As Boolean
            Get
                Return Me.tipoRegistroFieldSpecified
            End Get
            Set
                Me.tipoRegistroFieldSpecified = value
                Me.RaisePropertyChanged("tipoRegistroSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property totalReg() As Integer
            Get
                Return Me.totalRegField
            End Get
            Set
                ' totalReg is stored and announced like the other members. Whether it is written
                ' depends only on totalRegSpecified, not on the value being nonzero.
                Me.totalRegField = value
                Me.RaisePropertyChanged("totalReg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totalRegSpecified() As Boolean
            Get
                Return Me.totalRegFieldSpecified
            End Get
            Set
                ' The serializer assigns this flag through the setter while reading a response, so
                ' after deserialization each flag is True only for the elements actually present.
                Me.totalRegFieldSpecified = value
                Me.RaisePropertyChanged("totalRegSpecified")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.vei.soldaren.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricoesED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(restricoesArq3ED))>  _
    Public Class teltalixED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base of restricoesED and restricoesArq3ED. Both are listed in XmlInclude, so either may
        ''' stand where a teltalixED is expected and is then written with an xsi:type. An unassigned
        ''' Date holds 0001-01-01, and the ctrDth*Specified flags keep that default out of the
        ''' request.
        ''' </summary>
        Private ctrDthAltField As Date
        
        Private ctrDthAltFieldSpecified As Boolean
        
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three IP strings have no flags. Each is written only while it holds a non-Nothing
        ''' value.
        ''' </summary>
        Private ctrNroIpAltField As String
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' ctrOpeAlt, ctrOpeInc, ctrUsuAtu and ctrUsuInc are Integer values with their own flags,
        ''' so each of the four can be sent or left out independently.
        ''' </summary>
        Private ctrOpeAltField As Integer
        
        Private ctrOpeAltFieldSpecified As Boolean
        
        Private ctrOpeIncField As Integer
        
        Private ctrOpeIncFieldSpecified As Boolean
        
        Private ctrUsuAtuField As Integer
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Integer
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' indMaxLinhas has no Specified flag, so it is written on every request. A fresh object
        ''' sends it as false.
        ''' </summary>
        Private indMaxLinhasField As Boolean
        
        ''' <summary>
        ''' An array of Object. Each item is written as its own lista element directly inside the
        ''' parent, with no wrapping element, and is tagged with xsi:type for its runtime type. With
        ''' IsNullable True, a Nothing item becomes an element marked xsi:nil.
        ''' </summary>
        Private listaField() As Object
        
        ''' <summary>
        ''' nroRequisicao is a Long with its own flag, handled the same way as cpfCnpj in
        ''' restricoesED.
        ''' </summary>
        Private nroRequisicaoField As Long
        
        Private nroRequisicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' operacao is UShort (0 through 65535) and has no flag, so it is always written. An unset
        ''' object sends 0, and converting a negative value into it raises an OverflowException.
        ''' </summary>
        Private operacaoField As UShort
        
        ''' <summary>
        ''' Order 14 makes sessionED the last base-class element, so in a restricoesArq3ED it comes
        ''' immediately before codigo.
        ''' </summary>
        Private sessionEDField As sessionED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAlt() As Date
            Get
                Return Me.ctrDthAltField
            End Get
            Set
                ' Storing a Date does not set ctrDthAltSpecified. The value and its flag are
                ' assigned, and announced, separately.
                Me.ctrDthAltField = value
                Me.RaisePropertyChanged("ctrDthAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAltSpecified() As Boolean
            Get
                Return Me.ctrDthAltFieldSpecified
            End Get
            Set
                Me.ctrDthAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAltSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpAlt() As String
            Get
                Return Me.ctrNroIpAltField
            End Get
            Set
                ' Any string, including an empty one, is written as given. Only Nothing leaves the
                ' ctrNroIpAlt element out.
                Me.ctrNroIpAltField = value
                Me.RaisePropertyChanged("ctrNroIpAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrOpeAlt() As Integer
            Get
                ' Written at Order 6, after the three IP strings, and only while
                ' ctrOpeAltSpecified is True.
                Return Me.ctrOpeAltField
            End Get
            Set
                Me.ctrOpeAltField = value
                Me.RaisePropertyChanged("ctrOpeAlt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeAltSpecified() As Boolean
            Get
                Return Me.ctrOpeAltFieldSpecified
            End Get
            Set
                Me.ctrOpeAltFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeAltSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrOpeInc() As Integer
            Get
                Return Me.ctrOpeIncField
            End Get
            Set
                Me.ctrOpeIncField = value
                Me.RaisePropertyChanged("ctrOpeInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrOpeIncSpecified() As Boolean
            Get
                Return Me.ctrOpeIncFieldSpecified
            End Get
            Set
                Me.ctrOpeIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrOpeIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property ctrUsuAtu() As Integer
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ctrUsuInc() As Integer
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMaxLinhas() As Boolean
            Get
                Return Me.indMaxLinhasField
            End Get
            Set
                ' Because indMaxLinhas has no flag, assigning False here still sends an element,
                ' unlike the flagged members.
                Me.indMaxLinhasField = value
                Me.RaisePropertyChanged("indMaxLinhas")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property lista() As Object()
            Get
                ' Returns the array itself, so callers can change items in place. Such changes
                ' raise no PropertyChanged, because only assigning a new array goes through the
                ' setter.
                Return Me.listaField
            End Get
            Set
                ' Stores the caller's array reference as is, so later edits to that array by the
                ' caller also change what is sent.
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroRequisicao() As Long
            Get
                Return Me.nroRequisicaoField
            End Get
            Set
                ' nroRequisicao is written at Order 12 only while nroRequisicaoSpecified is True.
                Me.nroRequisicaoField = value
                Me.RaisePropertyChanged("nroRequisicao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRequisicaoSpecified() As Boolean
            Get
                Return Me.nroRequisicaoFieldSpecified
            End Get
            Set
                Me.nroRequisicaoFieldSpecified = value
                Me.RaisePropertyChanged("nroRequisicaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property operacao() As UShort
            Get
                Return Me.operacaoField
            End Get
            Set
                ' Every value assigned here is sent, including 0, since operacao is not paired
                ' with a Specified flag.
                Me.operacaoField = value
                Me.RaisePropertyChanged("operacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property sessionED() As sessionED
            Get
                Return Me.sessionEDField
            End Get
            Set
                ' The sessionED here and dadosSessao on a restricoesArq3ED are independent. If
                ' both are set, two session elements are sent: one at the end of the base members
                ' and one after totalReg.
                Me.sessionEDField = value
                Me.RaisePropertyChanged("sessionED")
            End Set
        End Property
        
        ''' <summary>
        ''' restricoesED and restricoesArq3ED declare no event of their own. Their setters notify
        ''' through this one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me is the actual object, so when a restricoesED or restricoesArq3ED setter calls
            ' this method, the sender passed to handlers is that derived instance.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' One PropertyChangedEventArgs is created per call. Listeners tell members apart
                ' only by the propertyName string each setter passes.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
