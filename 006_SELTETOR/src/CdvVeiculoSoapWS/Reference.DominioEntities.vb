' Defines the XML message and data types exchanged with a SOAP vehicle service. The inclui and
' consulta requests each wrap one veiculoED, listaVeiculoCertidao wraps a veiculoPesqED, and
' incluiResponse and consultaResponse hand a veiculoED back through their return property.
' veiculoPesqED extends veiculoED with search and certificate fields, and dominioED nests a
' dominioPK composite key. XmlSerializer reads and writes each type; the Order values fix element
' sequence, and each value-type member paired with a Specified flag is written only when that flag
' is True. Every setter stores the value and then raises PropertyChanged with the property's name,
' so bound views can refresh.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CdvVeiculoSoapWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the vehicle returned by the service; it stays Nothing until it is set or a
        ''' response containing a return element is deserialized.
        ''' </summary>
        Private returnField As veiculoED
        
        ''' <summary>
        ''' Unqualified form writes the child element without a namespace prefix, so the element
        ''' name must match the service schema exactly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The string must equal the property name, so that handlers comparing PropertyName
                ' match the bracketed [return] property. The event fires on every assignment, even
                ' when the value is unchanged.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so instances work without
        ''' subscribers, for example during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived types can raise change notification for their own members; it
        ''' passes Me as sender and the given name unchecked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request payload for consulta; if it is left Nothing, XmlSerializer omits the veiculoED
        ''' element rather than writing an empty one.
        ''' </summary>
        Private veiculoEDField As veiculoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property veiculoED() As veiculoED
            Get
                Return Me.veiculoEDField
            End Get
            Set
                Me.veiculoEDField = value
                ' Raised after the field is updated, so a handler that reads veiculoED already
                ' sees the new value.
                Me.RaisePropertyChanged("veiculoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class listaVeiculoCertidao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Carries the search criteria for listaVeiculoCertidao; veiculoPesqED derives from
        ''' veiculoED, so it also carries the base vehicle fields.
        ''' </summary>
        Private veiculoPesqEDField As veiculoPesqED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property veiculoPesqED() As veiculoPesqED
            Get
                Return Me.veiculoPesqEDField
            End Get
            Set
                Me.veiculoPesqEDField = value
                ' Notification uses the property name, which here coincides with the type name
                ' veiculoPesqED.
                Me.RaisePropertyChanged("veiculoPesqED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class veiculoPesqED
        Inherits veiculoED
        
        ''' <summary>
        ''' String members need no Specified flag, because XmlSerializer leaves out a reference-type
        ''' element whose value is Nothing.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Date is a value type that can never be Nothing, so emission of its element is controlled
        ''' by dtInclusaoFieldSpecified.
        ''' </summary>
        Private dtInclusaoField As Date
        
        ''' <summary>
        ''' Setting dtInclusao does not set this flag. Assigning a date without setting
        ''' dtInclusaoSpecified = True sends no dtInclusao element, and the value is silently
        ''' dropped.
        ''' </summary>
        Private dtInclusaoFieldSpecified As Boolean
        
        Private indCertidaoBaixaField As String
        
        ''' <summary>
        ''' Defaults to 0; a 0 that was received cannot be told apart from an absent element except
        ''' through nroNumeroSpecified.
        ''' </summary>
        Private nroNumeroField As Long
        
        Private nroNumeroFieldSpecified As Boolean
        
        Private nroNumeroInformadoCdvField As String
        
        Private nroSerieField As String
        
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
        ''' Order 1 places dtInclusao directly after codCredenciado. The Order values 0 to 5 must
        ''' stay unique and in schema sequence, or serialization fails or the service rejects the
        ''' element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dtInclusao() As Date
            Get
                Return Me.dtInclusaoField
            End Get
            Set
                Me.dtInclusaoField = value
                Me.RaisePropertyChanged("dtInclusao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer sets it to True when it
        ''' reads a dtInclusao element and checks it before writing one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInclusaoSpecified() As Boolean
            Get
                Return Me.dtInclusaoFieldSpecified
            End Get
            Set
                Me.dtInclusaoFieldSpecified = value
                ' Changing the flag raises its own notification, separate from the one for
                ' dtInclusao.
                Me.RaisePropertyChanged("dtInclusaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indCertidaoBaixa() As String
            Get
                Return Me.indCertidaoBaixaField
            End Get
            Set
                Me.indCertidaoBaixaField = value
                Me.RaisePropertyChanged("indCertidaoBaixa")
            End Set
        End Property
        
        ''' <summary>
        ''' Element Order 3; it is written only when nroNumeroSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroNumero() As Long
            Get
                Return Me.nroNumeroField
            End Get
            Set
                Me.nroNumeroField = value
                Me.RaisePropertyChanged("nroNumero")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, after nroNumero = 42 with this flag False, the request carries no nroNumero
        ''' element, and the value reaches the service only once the flag is set to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroNumeroSpecified() As Boolean
            Get
                Return Me.nroNumeroFieldSpecified
            End Get
            Set
                Me.nroNumeroFieldSpecified = value
                Me.RaisePropertyChanged("nroNumeroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text counterpart to the numeric nroNumero; it is written whenever it is not Nothing,
        ''' regardless of the nroNumeroSpecified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroNumeroInformadoCdv() As String
            Get
                Return Me.nroNumeroInformadoCdvField
            End Get
            Set
                Me.nroNumeroInformadoCdvField = value
                Me.RaisePropertyChanged("nroNumeroInformadoCdv")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element in the sequence (Order 5); a new member would need Order 6 or later to keep
        ''' the existing sequence intact.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroSerie() As String
            Get
                Return Me.nroSerieField
            End Get
            Set
                Me.nroSerieField = value
                Me.RaisePropertyChanged("nroSerie")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape as consultaResponse.returnField: a single vehicle in a return element, which
        ''' is Nothing if the response lacks one.
        ''' </summary>
        Private returnField As veiculoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As veiculoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The literal "return" matches the escaped property name [return], whose brackets
                ' only let the reserved word serve as an identifier.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Vehicle to send in an inclui request; it has the same structure as the consulta wrapper
        ''' but is a distinct XML type.
        ''' </summary>
        Private veiculoEDField As veiculoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property veiculoED() As veiculoED
            Get
                Return Me.veiculoEDField
            End Get
            Set
                Me.veiculoEDField = value
                Me.RaisePropertyChanged("veiculoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always this wrapper instance, so handlers shared across requests can
            ' tell which wrapper changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class dominioPK
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short is 16-bit, so codDominio covers -32768 to 32767; a larger value received from the
        ''' service fails deserialization.
        ''' </summary>
        Private codDominioField As Short
        
        ''' <summary>
        ''' Without this flag, a dominioPK built in code sends no codDominio element even after
        ''' codDominio is assigned.
        ''' </summary>
        Private codDominioFieldSpecified As Boolean
        
        ''' <summary>
        ''' codTabela is the only string part of the key and the only one with no Specified flag; it
        ''' is omitted only when it is Nothing.
        ''' </summary>
        Private codTabelaField As String
        
        ''' <summary>
        ''' Together with codDominio and codTabela, this forms the three ordered elements of the key
        ''' (Order 0 to 2).
        ''' </summary>
        Private versaoTabelaField As Short
        
        Private versaoTabelaFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codDominio() As Short
            Get
                Return Me.codDominioField
            End Get
            Set
                Me.codDominioField = value
                Me.RaisePropertyChanged("codDominio")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer sets this flag to True when the codDominio element is present, so after a
        ''' read, False means the key arrived without it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codDominioSpecified() As Boolean
            Get
                Return Me.codDominioFieldSpecified
            End Get
            Set
                Me.codDominioFieldSpecified = value
                Me.RaisePropertyChanged("codDominioSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codTabela() As String
            Get
                Return Me.codTabelaField
            End Get
            Set
                Me.codTabelaField = value
                Me.RaisePropertyChanged("codTabela")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property versaoTabela() As Short
            Get
                Return Me.versaoTabelaField
            End Get
            Set
                Me.versaoTabelaField = value
                Me.RaisePropertyChanged("versaoTabela")
            End Set
        End Property
        
        ''' <summary>
        ''' Like codDominioSpecified, this flag gates versaoTabela output and must be set explicitly
        ''' whenever versaoTabela is assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property versaoTabelaSpecified() As Boolean
            Get
                Return Me.versaoTabelaFieldSpecified
            End Get
            Set
                Me.versaoTabelaFieldSpecified = value
                Me.RaisePropertyChanged("versaoTabelaSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers receive only the property name, not the old value; callers needing the
            ' previous state must capture it before assigning.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Partial Public Class dominioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' abreviatura and descDominio are plain strings, written in Order 0 and 1 whenever they
        ''' are not Nothing.
        ''' </summary>
        Private abreviaturaField As String
        
        Private descDominioField As String
        
        ''' <summary>
        ''' Nested key object: it is written as a dominioPK element containing its own ordered
        ''' children, and it is Nothing until assigned or read.
        ''' </summary>
        Private dominioPKField As dominioPK
        
        ''' <summary>
        ''' Short flag with no Specified default: 0 is written only if indAtivoSpecified is True,
        ''' otherwise the element is absent.
        ''' </summary>
        Private indAtivoField As Short
        
        Private indAtivoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property abreviatura() As String
            Get
                Return Me.abreviaturaField
            End Get
            Set
                Me.abreviaturaField = value
                Me.RaisePropertyChanged("abreviatura")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descDominio() As String
            Get
                Return Me.descDominioField
            End Get
            Set
                Me.descDominioField = value
                Me.RaisePropertyChanged("descDominio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dominioPK() As dominioPK
            Get
                Return Me.dominioPKField
            End Get
            Set
                Me.dominioPKField = value
                ' Replacing the key object raises dominioPK here, but changes made inside the
                ' nested dominioPK raise events only on that nested object.
                Me.RaisePropertyChanged("dominioPK")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAtivo() As Short
            Get
                Return Me.indAtivoField
            End Get
            Set
                Me.indAtivoField = value
                Me.RaisePropertyChanged("indAtivo")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates output of indAtivo (Order 3), which follows dominioPK in the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indAtivoSpecified() As Boolean
            Get
                Return Me.indAtivoFieldSpecified
            End Get
            Set
                Me.indAtivoFieldSpecified = value
                Me.RaisePropertyChanged("indAtivoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each class has its own copy of this helper and event, so subscribing to a dominioED
            ' does not report changes raised by its dominioPK.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
