' Defines the XML data contracts exchanged with a vehicle web service, in the shapes that
' System.Xml.Serialization.XmlSerializer reads and writes. The paired classes
' altera/alteraResponse and consultaSimples/consultaSimplesResponse wrap one veiculoED as arg0
' going out or as return coming back, and consultaAnoPorMarcaResponse returns a veiculoPesqArq3ED.
' Every property setter stores the value and then raises PropertyChanged, so data-bound views see
' both caller edits and values that deserialization assigns. Value-type members are paired with a
' Specified flag that decides whether the element appears in the XML at all. Element order follows
' each member's Order value, and a derived class's elements follow those of its base.
Namespace CdvVeiculoWS

    ''' <summary>
    ''' XmlInclude lists the derived types the serializer must know about, so a property declared as
    ''' baseOrgED can carry any of them and be written with an xsi:type marker. A new subclass that
    ''' can travel in such a property also has to be listed here, or serialization fails for it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloGenericoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(modeloED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(tipoVeiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(marcaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(veiculoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(baseOrgCdvED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class baseOrgED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for ctrDthAtu; as a Long it can't be Nothing, so whether it is sent
        ''' depends on ctrDthAtuFieldSpecified, not on its value.
        ''' </summary>
        Private ctrDthAtuField As Long

        ''' <summary>
        ''' Companion flag for ctrDthAtuField; False (the default) keeps the element out of the XML
        ''' even when the number is nonzero.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean

        ''' <summary>
        ''' Nested control data, serialized as a child element; a Nothing reference is simply
        ''' omitted from the XML.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedadesOrgVer

        ''' <summary>
        ''' Session data carried with every request built on this base; Nothing means no dadosSessao
        ''' element is written.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' Order 0 puts this element first among baseOrgED's own elements, and renumbering would
        ''' change the element sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Long
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. By XmlSerializer's naming convention, ctrDthAtu
        ''' is written only while this is True, and deserialization sets it True when the element is
        ''' present. For example, ctrDthAtu = 5 with this left False sends no ctrDthAtu element at
        ''' all.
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

        ''' <summary>
        ''' Replacing the whole object raises PropertyChanged here, but edits made inside the nested
        ''' object raise only that object's own event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrgVer
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Order 2 makes dadosSessao the last of the base elements, ahead of any elements a derived
        ''' class adds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' VB gives this event a hidden backing delegate named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this after storing its value, with no check for equality, so
        ''' assigning the same value again still notifies subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler that unsubscribes on another
            ' thread between the test and the call can't leave a null delegate to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the notification is skipped.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Holds the control values for a record, all sent inside the controlePropriedades element; its
    ''' three value-type members each carry a Specified flag, and its four strings do not.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/")>  _
    Public Class controlePropriedadesOrgVer
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' As a Date, this has no empty state, so ctrDthIncFieldSpecified alone decides whether it
        ''' is sent.
        ''' </summary>
        Private ctrDthIncField As Date

        ''' <summary>
        ''' Defaults to False, so a freshly created object omits ctrDthInc until the caller sets
        ''' this flag.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean

        ''' <summary>
        ''' String fields need no Specified flag, because a Nothing string is left out of the XML
        ''' while an empty string is still written as an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrOrgAtuField As String

        Private ctrOrgIncField As String

        ''' <summary>
        ''' Like the other numeric fields, zero and "not sent" look the same here; the matching
        ''' Specified flag tells them apart.
        ''' </summary>
        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        ''' <summary>
        ''' The Date is written in the XML dateTime format; it appears only while ctrDthIncSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' Set automatically during deserialization when ctrDthInc is present in the reply, so a
        ''' False here after a call means the element was missing.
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
        ''' Orders 1 to 4 put the four string elements between ctrDthInc and the two numeric
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' Sent only when ctrUsuAtuSpecified is True; otherwise the service receives no ctrUsuAtu
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' Must be set alongside ctrUsuAtu by callers building a request, or the value stays
        ''' unsent.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' Each class here declares its own event and raiser rather than sharing one base, except
        ''' veiculoPesqArq3ED, which relies on the members it inherits.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that derived classes such as veiculoPesqArq3ED can raise the event from
        ''' their own setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for the altera operation; its single element, named return, holds the
    ''' veiculoED the service sends back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As veiculoED

        ''' <summary>
        ''' The square brackets let the VB keyword Return serve as a property name, and the element
        ''' name in the XML is the lowercase return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The event name passed is "return", matching the element and property name
                ' without brackets.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for the altera operation; the vehicle to send goes in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' If this is Nothing, the arg0 element is omitted rather than sent as an empty element.
        ''' </summary>
        Private arg0Field As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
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
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for consultaSimples, holding the veiculoED that comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Request wrapper for consultaSimples; the vehicle to look up travels in arg0, as it does for
    ''' altera.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As veiculoED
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
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Reply wrapper for consultaAnoPorMarca, which returns a veiculoPesqArq3ED rather than a
    ''' single veiculoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaAnoPorMarcaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' If the reply has no return element, this stays Nothing, so callers must check it before
        ''' reading it.
        ''' </summary>
        Private returnField As veiculoPesqArq3ED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoPesqArq3ED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Adds search inputs and result lists to veiculoArq3ED. RaisePropertyChanged and the
    ''' PropertyChanged event come from that base chain, so these setters notify the same
    ''' subscribers as the inherited properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://veiculo.cdv.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class veiculoPesqArq3ED
        Inherits veiculoArq3ED

        ''' <summary>
        ''' Because this is a Boolean, False and "not sent" can only be told apart through
        ''' baseEstadualFieldSpecified.
        ''' </summary>
        Private baseEstadualField As Boolean

        ''' <summary>
        ''' Must be True for baseEstadual to be written, even when the value is True.
        ''' </summary>
        Private baseEstadualFieldSpecified As Boolean

        Private cpfPessoaPosseField As String

        ''' <summary>
        ''' A Short value whose element is written only while criterioConsultaFieldSpecified is
        ''' True.
        ''' </summary>
        Private criterioConsultaField As Short

        Private criterioConsultaFieldSpecified As Boolean

        ''' <summary>
        ''' Array of vehicles; a derived-type element such as this can itself hold veiculoPesqArq3ED
        ''' items, since that class extends veiculoArq3ED.
        ''' </summary>
        Private listaField() As veiculoArq3ED

        ''' <summary>
        ''' Each entry is a Nullable(Of Integer), so a single position can be empty without
        ''' shortening the array.
        ''' </summary>
        Private listaMarcaField() As Global.System.Nullable(Of Integer)

        ''' <summary>
        ''' Serialized as a single child element after the two lists; a Nothing value is omitted.
        ''' </summary>
        Private propListaEDField As propListaED

        ''' <summary>
        ''' Orders 0 to 5 number only this class's elements, and the serializer writes them after
        ''' all the elements inherited from veiculoArq3ED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property baseEstadual() As Boolean
            Get
                Return Me.baseEstadualField
            End Get
            Set
                Me.baseEstadualField = value
                Me.RaisePropertyChanged("baseEstadual")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property baseEstadualSpecified() As Boolean
            Get
                Return Me.baseEstadualFieldSpecified
            End Get
            Set
                Me.baseEstadualFieldSpecified = value
                Me.RaisePropertyChanged("baseEstadualSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cpfPessoaPosse() As String
            Get
                Return Me.cpfPessoaPosseField
            End Get
            Set
                Me.cpfPessoaPosseField = value
                Me.RaisePropertyChanged("cpfPessoaPosse")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property criterioConsulta() As Short
            Get
                Return Me.criterioConsultaField
            End Get
            Set
                Me.criterioConsultaField = value
                Me.RaisePropertyChanged("criterioConsulta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property criterioConsultaSpecified() As Boolean
            Get
                Return Me.criterioConsultaFieldSpecified
            End Get
            Set
                Me.criterioConsultaFieldSpecified = value
                Me.RaisePropertyChanged("criterioConsultaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes each item as a repeated sibling lista element, with no
        ''' wrapping element. Two vehicles give two lista elements in a row. With IsNullable True, a
        ''' Nothing item is written as lista with xsi:nil="true", while a Nothing array writes no
        ''' lista elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>  _
        Public Property lista() As veiculoArq3ED()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property

        ''' <summary>
        ''' Each Integer is written as its own listaMarca element. A Nothing entry is written as
        ''' xsi:nil rather than dropped, so {3, Nothing, 7} still yields three elements in that
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaMarca", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=4)>  _
        Public Property listaMarca() As Global.System.Nullable(Of Integer)()
            Get
                Return Me.listaMarcaField
            End Get
            Set
                Me.listaMarcaField = value
                Me.RaisePropertyChanged("listaMarca")
            End Set
        End Property

        ''' <summary>
        ''' The property and its type share the name propListaED, so inside this class a bare
        ''' propListaED means the property, not the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property propListaED() As propListaED
            Get
                Return Me.propListaEDField
            End Get
            Set
                ' Like the other setters in this class, this notifies through the inherited
                ' RaisePropertyChanged rather than through a raiser declared here.
                Me.propListaEDField = value
                Me.RaisePropertyChanged("propListaED")
            End Set
        End Property
    End Class
End Namespace
