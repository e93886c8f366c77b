' Holds the XML-serializable message types of the CdvEstoqueWS namespace: request wrappers whose
' arguments are exposed as arg0, arg1 and arg2, and Response wrappers that expose a single return
' element. A caller fills a request object's properties, XmlSerializer writes them as unqualified
' child elements in the sequence given by each Order value, and the reply is read back into the
' matching Response type's return property. Every property setter stores the value and then raises
' PropertyChanged with that property's name, so bound views refresh on any assignment, including
' those made while deserializing. estoquePesqED is the only type here that extends another model
' type, and it uses a different XML namespace; its dates are sent only when the paired Specified
' flag is set. Option Strict Off lets implicit narrowing conversions and late-bound calls compile
' in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CdvEstoqueWS
    
    ''' <summary>
    ''' Request message with two arguments: a list of estoqueEntradaED items and one more
    ''' estoqueEntradaED. DebuggerStepThrough makes the debugger step over these accessors, so put
    ''' breakpoints directly inside them when tracing a value.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class validaInserviveis
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for arg0; XmlElementAttribute with an explicit name on an array makes the
        ''' serializer emit one arg0 element per item with no wrapping element, so three items
        ''' become three sibling arg0 elements and a null or empty array emits none.
        ''' </summary>
        Private arg0Field() As estoqueEntradaED
        
        ''' <summary>
        ''' Single value written after all the arg0 elements because its Order is 1; a null
        ''' reference leaves the element out.
        ''' </summary>
        Private arg1Field As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED()
            Get
                ' Returns the same array instance held in the field, so changing its items in
                ' place raises no PropertyChanged.
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the field is stored, so a handler that reads arg0 sees the new
                ' array; it fires even when the same reference is assigned again.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As estoqueEntradaED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' The string must match the property name exactly, because listeners compare
                ' PropertyChangedEventArgs.PropertyName against it; renaming the property without
                ' updating this text silently breaks notifications.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged; each setter of this type fires it through
        ''' RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so unbound messages can be
            ' filled and serialized without any subscriber.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper holding an Integer return element; buscaSequencialCdv below carries the
    ''' matching request argument.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class buscaSequencialCdvResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value type, so a reply with no return element leaves 0 here, which cannot be told apart
        ''' from a returned 0.
        ''' </summary>
        Private returnField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Integer
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The brackets around return in the declaration only escape the VB keyword; the
                ' XML element and the notification name are both plain return.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper carrying one estoqueEntradaED as arg0.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class buscaSequencialCdv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing leaves arg0 out of the request entirely, since this element has no IsNullable
        ''' setting.
        ''' </summary>
        Private arg0Field As estoqueEntradaED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueEntradaED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper whose return element is deserialized into a full estoqueED object.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class consultaEstoqueNroSequencialCdvResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing when the reply has no return element, so callers must check it before
        ''' reading its members.
        ''' </summary>
        Private returnField As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As estoqueED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper that sends one estoqueED as arg0; the same type comes back in
    ''' consultaEstoqueNroSequencialCdvResponse.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class consultaEstoqueNroSequencialCdv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An estoquePesqED assigned here is written with an xsi:type attribute naming it, and only
        ''' if the serializer has been told about that derived type; otherwise XmlSerializer throws
        ''' InvalidOperationException.
        ''' </summary>
        Private arg0Field As estoqueED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper whose return is a Long, the widest integer type among these replies.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class contaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Long maps to xs:long, so values above Integer.MaxValue (2147483647) still fit; a missing
        ''' element leaves 0.
        ''' </summary>
        Private returnField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper that sends one estoquePesqED as arg0; the same argument type also feeds
    ''' lista.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class conta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because the declared type is estoquePesqED, its base estoqueED elements are written
        ''' first and this type's own date filters and flags follow.
        ''' </summary>
        Private arg0Field As estoquePesqED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoquePesqED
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Extends estoqueED with date-range and flag fields and sits in a different XML namespace from
    ''' the wrappers around it. It declares no PropertyChanged event of its own: every setter calls
    ''' the RaisePropertyChanged it inherits from estoqueED, so notifications go through the base
    ''' type. XmlSerializer writes the base elements first, then these in Order 0 to 7.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoquePesqED
        Inherits estoqueED
        
        ''' <summary>
        ''' Each date below has a Boolean partner named with the same stem plus Specified;
        ''' XmlSerializer writes the date only when that partner is True and sets it to True when
        ''' the element is read.
        ''' </summary>
        Private dtDigitacaoFimField As Date
        
        ''' <summary>
        ''' Starts False, so a date assigned without also setting this flag is silently left out of
        ''' the request.
        ''' </summary>
        Private dtDigitacaoFimFieldSpecified As Boolean
        
        Private dtDigitacaoIniField As Date
        
        Private dtDigitacaoIniFieldSpecified As Boolean
        
        Private dtEntradaFimField As Date
        
        Private dtEntradaFimFieldSpecified As Boolean
        
        Private dtEntradaIniField As Date
        
        Private dtEntradaIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date defaults to Date.MinValue, which would be sent as a real value if the Specified
        ''' flag were set without assigning a date.
        ''' </summary>
        Private dtNotaEmissaoFimField As Date
        
        Private dtNotaEmissaoFimFieldSpecified As Boolean
        
        Private dtNotaEmissaoIniField As Date
        
        Private dtNotaEmissaoIniFieldSpecified As Boolean
        
        ''' <summary>
        ''' String filter with no Specified partner; Nothing omits the element.
        ''' </summary>
        Private indBuscaBaixadosField As String
        
        ''' <summary>
        ''' Boolean with no Specified partner, so it is always written, and an unset flag goes out
        ''' as false.
        ''' </summary>
        Private indReservadoField As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dtDigitacaoFim() As Date
            Get
                ' Returns the stored value whether or not dtDigitacaoFimSpecified is set; check
                ' the flag first to know whether the value came from XML.
                Return Me.dtDigitacaoFimField
            End Get
            Set
                ' Setting the date does not set dtDigitacaoFimSpecified; both assignments are
                ' needed for the filter to be serialized.
                Me.dtDigitacaoFimField = value
                Me.RaisePropertyChanged("dtDigitacaoFim")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoFimSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag off the wire; the serializer still finds it by its
                ' name and uses it to decide whether dtDigitacaoFim is written.
                Return Me.dtDigitacaoFimFieldSpecified
            End Get
            Set
                Me.dtDigitacaoFimFieldSpecified = value
                ' A separate notification for the flag lets a view react to a filter being
                ' switched on or off independently of its date.
                Me.RaisePropertyChanged("dtDigitacaoFimSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dtDigitacaoIni() As Date
            Get
                ' Although named Ini, this element has Order 1 and is written after
                ' dtDigitacaoFim; each Fim element precedes its Ini partner (0 before 1, 2 before
                ' 3, 4 before 5).
                Return Me.dtDigitacaoIniField
            End Get
            Set
                Me.dtDigitacaoIniField = value
                Me.RaisePropertyChanged("dtDigitacaoIni")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoIniSpecified() As Boolean
            Get
                Return Me.dtDigitacaoIniFieldSpecified
            End Get
            Set
                ' Example: setting dtDigitacaoIni and this flag while leaving
                ' dtDigitacaoFimSpecified False sends only the dtDigitacaoIni element of this
                ' pair.
                Me.dtDigitacaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dtDigitacaoIniSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtEntradaIni() As Date
            Get
                ' Order 3 places this after dtEntradaFim; XmlSerializer requires every element in
                ' the type to carry an Order once any does, so a new property here needs one too.
                Return Me.dtEntradaIniField
            End Get
            Set
                Me.dtEntradaIniField = value
                Me.RaisePropertyChanged("dtEntradaIni")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtNotaEmissaoFim() As Date
            Get
                ' Written as xs:dateTime including time of day, and the value's DateTimeKind
                ' decides whether an offset or Z is appended, so a date-only value goes out with a
                ' midnight time.
                Return Me.dtNotaEmissaoFimField
            End Get
            Set
                Me.dtNotaEmissaoFimField = value
                Me.RaisePropertyChanged("dtNotaEmissaoFim")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indBuscaBaixados() As String
            Get
                ' Returned as stored; the serializer writes whatever text is here without
                ' validating it.
                Return Me.indBuscaBaixadosField
            End Get
            Set
                Me.indBuscaBaixadosField = value
                Me.RaisePropertyChanged("indBuscaBaixados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indReservado() As Boolean
            Get
                Return Me.indReservadoField
            End Get
            Set
                Me.indReservadoField = value
                ' Notification name matches the property, while the Specified flags raise under
                ' their own names.
                Me.RaisePropertyChanged("indReservado")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Request wrapper that pairs an estoquePesqED filter as arg0 with a propriedadesLista as arg1.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As estoquePesqED
        
        ''' <summary>
        ''' Written after arg0 because of Order 1; leaving it Nothing drops the element from the
        ''' request.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoquePesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries an array of ordem entries plus two Integer values, serialized in that order.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each ordem becomes its own ordenacao element and array order is kept on the wire, so
        ''' entry 0 is written first.
        ''' </summary>
        Private ordenacaoField() As ordem
        
        ''' <summary>
        ''' Integer with no Specified partner, always written; left unset it sends 0.
        ''' </summary>
        Private primeiroField As Integer
        
        ''' <summary>
        ''' Same rule as primeiro: always sent, and 0 when not assigned.
        ''' </summary>
        Private quantidadeField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                ' IsNullable on the attribute means a Nothing entry inside the array is written as
                ' an ordenacao element marked xsi:nil instead of being skipped, so {a, Nothing, b}
                ' gives three elements and positions are preserved.
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One entry of the ordenacao list: a Boolean flag and a property name, written in that order.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Always serialized; its default False is sent whenever it is not set.
        ''' </summary>
        Private crescenteField As Boolean
        
        ''' <summary>
        ''' Text sent unchanged; Nothing omits the element.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property
        
        '''<remarks/>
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
    ''' Request wrapper with three arguments: a repeated estoqueED list, one notaFiscalED and a
    ''' Boolean, written as arg0, arg1 and arg2 in that order.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class baixarEstoque
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like validaInserviveis.arg0, each array item becomes a sibling arg0 element with no
        ''' wrapper; a two-item array yields two arg0 elements followed by arg1 and arg2.
        ''' </summary>
        Private arg0Field() As estoqueED
        
        Private arg1Field As notaFiscalED
        
        ''' <summary>
        ''' Value type with no Specified partner, so arg2 is always present and defaults to false.
        ''' </summary>
        Private arg2Field As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As estoqueED()
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Assigning a new array raises PropertyChanged, but editing items of the existing
                ' array does not.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As notaFiscalED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property arg2() As Boolean
            Get
                Return Me.arg2Field
            End Get
            Set
                Me.arg2Field = value
                Me.RaisePropertyChanged("arg2")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper shaped exactly like contaResponse: a single Long return element.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://estoque.cdv.teltalix.com/")>  _
    Public Class contaEstoqueResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0 when the reply omits return, as in the other numeric replies.
        ''' </summary>
        Private returnField As Long
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Long
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Raised while deserializing too, since XmlSerializer assigns through this setter.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
