Option Strict Off
Option Explicit On

Namespace CdvMarcaModeloRenavamWS
    ''' <summary>
    ''' Holds one brand record for the XML service: a name, an internal number, a vehicle type and a
    ''' situation code. The properties are written as unqualified child elements in their Order
    ''' sequence (nomeMarca, nroIntMarca, tipoVeiculoED, tpSituacao), so renumbering Order changes
    ''' the element sequence on the wire. Each setter stores the value without any check and then
    ''' calls RaisePropertyChanged, inherited from baseOrgCdvED, with the property's own name. There
    ''' is no equality test, so the notification fires even when the new value equals the old one.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaED
        Inherits SELTETOR.CdvMarcaModeloRenavamWS.baseOrgCdvED
        ''' <summary>
        ''' String and object fields stay Nothing until they are set. XmlSerializer leaves out an
        ''' element whose value is a Nothing reference, so an unset name is absent from the output
        ''' rather than sent as an empty element.
        ''' </summary>
        Private nomeMarcaField As String
        ''' <summary>
        ''' A Long cannot be Nothing, so its default 0 cannot be told apart from a real 0. The
        ''' companion flag on the next line is what decides whether the element exists at all.
        ''' </summary>
        Private nroIntMarcaField As Long
        ''' <summary>
        ''' XmlSerializer links this flag to nroIntMarca through the name nroIntMarcaSpecified. When
        ''' the flag is False, the nroIntMarca element is left out of the output. When XML is read,
        ''' the flag is set to True only if the element was present.
        ''' </summary>
        Private nroIntMarcaFieldSpecified As Boolean
        ''' <summary>
        ''' This nested object is serialized as a child element that contains its own fields. When
        ''' it is Nothing, the whole element is left out.
        ''' </summary>
        Private tipoVeiculoEDField As tipoVeiculoED
        Private tpSituacaoField As String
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
        ''' Setting this property does not touch nroIntMarcaSpecified. For example, assigning 123
        ''' while the flag is still False writes no nroIntMarca element at all, and the value is
        ''' lost without any error.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntMarca() As Long
            Get
                Return Me.nroIntMarcaField
            End Get
            Set
                Me.nroIntMarcaField = value
                Me.RaisePropertyChanged("nroIntMarca")
            End Set
        End Property
        ''' <summary>
        ''' XmlIgnore keeps the flag itself from becoming an element; it only controls whether
        ''' nroIntMarca is written. Its notification uses its own name, so a listener that watches
        ''' only nroIntMarca will not see the flag change.
        ''' </summary>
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
        ''' The value is held by reference, so later changes to the assigned object appear here
        ''' without raising this class's notification.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' The situation code is a free string: nothing here limits its content, and whatever the
        ''' caller sets is serialized unchanged.
        ''' </summary>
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
    ''' Holds the combined brand/model record that the altera, consultaSimples, exclui and inclui
    ''' wrappers below send as arg0 and receive as return. It embeds a modeloED, which in turn
    ''' embeds a marcaED and a tipoVeiculoED, so one instance carries a nested graph. It has nine
    ''' elements, numbered Order 0 to 8. Four value-type members have Specified flags:
    ''' codMarcaRenavam, codTipoVeiculo, nroSeqAtuDados and tpParametroPesquisa. For any of these to
    ''' be written, both the value and its flag must be set.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class marcaModeloRenavamED
        Inherits baseOrgCdvED
        ''' <summary>
        ''' The value and its flag are separate fields. Code that copies this record must carry
        ''' both, or the value is dropped the next time the record is serialized.
        ''' </summary>
        Private codMarcaRenavamField As Long
        Private codMarcaRenavamFieldSpecified As Boolean
        Private codTipoVeiculoField As Long
        Private codTipoVeiculoFieldSpecified As Boolean
        ''' <summary>
        ''' indAlterado and registroValidado are carried as plain strings. Nothing in this class
        ''' restricts them, so any text the caller sets is sent as-is.
        ''' </summary>
        Private indAlteradoField As String
        Private modeloEDField As modeloED
        Private nomeMarcaRenavamField As String
        ''' <summary>
        ''' This sequence number follows the same rule as the other flagged Longs: a value of 0
        ''' without nroSeqAtuDadosSpecified = True is not written at all.
        ''' </summary>
        Private nroSeqAtuDadosField As Long
        Private nroSeqAtuDadosFieldSpecified As Boolean
        Private registroValidadoField As String
        ''' <summary>
        ''' A Short holds -32768 to 32767. Incoming XML with a number outside that range cannot be
        ''' converted, and deserialization fails instead of truncating the value.
        ''' </summary>
        Private tpParametroPesquisaField As Short
        Private tpParametroPesquisaFieldSpecified As Boolean
        Private tpSituacaoField As String
        ''' <summary>
        ''' For example, setting codMarcaRenavam = 45 and codMarcaRenavamSpecified = True writes
        ''' &lt;codMarcaRenavam&gt;45&lt;/codMarcaRenavam&gt; as the first child element. With the
        ''' flag left False, the element is omitted even though the field holds 45.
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
        ''' When XML is read, XmlSerializer sets this flag, so after a response is read it shows
        ''' whether codMarcaRenavam was actually present. It does not mean the value is nonzero.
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
        ''' Order 1 places this element after codMarcaRenavam. It is subject to the same pairing
        ''' with codTipoVeiculoSpecified.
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
        ''' This nested model is written at position 3, with its own children (comecaCom, marcaED,
        ''' modeloGenericoED and the rest) inside it. A Nothing value leaves out the whole subtree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modeloED() As modeloED
            Get
                Return Me.modeloEDField
            End Get
            Set
                Me.modeloEDField = value
                Me.RaisePropertyChanged("modeloED")
            End Set
        End Property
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
        ''' Order 5: this element is written after nomeMarcaRenavam and before registroValidado. It
        ''' is only written when nroSeqAtuDadosSpecified is True.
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
        ''' Order 7. Because the type is Short, the caller must convert larger integer codes
        ''' explicitly; with Option Strict Off, an implicit narrowing of an out-of-range value
        ''' throws an overflow at run time.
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
        ''' This flag is the only thing that makes a 0 search-parameter code reach the wire, so
        ''' callers that want to send 0 must set it to True.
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
        ''' The last element (Order 8). This class and marcaED each hold their own tpSituacao, and
        ''' the two are not kept in sync.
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
    ''' Holds a vehicle model record. It is used inside marcaModeloRenavamED and as the argument of
    ''' validarUsoModelo. It refers back to a marcaED and also holds its own tipoVeiculoED, so one
    ''' graph can carry a vehicle type in two places. XmlSerializer writes each occurrence
    ''' separately, and after the XML is read they are distinct objects, even if they were the same
    ''' object before serialization.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloED
        Inherits baseOrgCdvED
        ''' <summary>
        ''' The Boolean comecaCom has no Specified companion, so it is always serialized. An
        ''' untouched instance sends false rather than leaving the element out.
        ''' </summary>
        Private comecaComField As Boolean
        ''' <summary>
        ''' A reference to the brand. It is serialized as a full nested marcaED element, not as an
        ''' identifier, so the brand's own fields travel with every model.
        ''' </summary>
        Private marcaEDField As marcaED
        ''' <summary>
        ''' modeloGenericoED is a type referenced here whose members are not part of this class.
        ''' Nothing stored here is inspected.
        ''' </summary>
        Private modeloGenericoEDField As modeloGenericoED
        Private nomeModeloField As String
        ''' <summary>
        ''' The model number follows the usual flag pairing: nroIntModeloSpecified must be True for
        ''' it to be written.
        ''' </summary>
        Private nroIntModeloField As Long
        Private nroIntModeloFieldSpecified As Boolean
        Private tipoVeiculoEDField As tipoVeiculoED
        Private tpSituacaoField As String
        ''' <summary>
        ''' Position 0. Because comecaCom is always written, it is always the first child of every
        ''' serialized model.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property comecaCom() As Boolean
            Get
                Return Me.comecaComField
            End Get
            Set(ByVal value As Boolean)
                Me.comecaComField = value
                Me.RaisePropertyChanged("comecaCom")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property marcaED() As marcaED
            Get
                Return Me.marcaEDField
            End Get
            Set(ByVal value As marcaED)
                Me.marcaEDField = value
                Me.RaisePropertyChanged("marcaED")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property modeloGenericoED() As modeloGenericoED
            Get
                Return Me.modeloGenericoEDField
            End Get
            Set(ByVal value As modeloGenericoED)
                Me.modeloGenericoEDField = value
                Me.RaisePropertyChanged("modeloGenericoED")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set(ByVal value As String)
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property nroIntModelo() As Long
            Get
                Return Me.nroIntModeloField
            End Get
            Set(ByVal value As Long)
                Me.nroIntModeloField = value
                Me.RaisePropertyChanged("nroIntModelo")
            End Set
        End Property
        ''' <summary>
        ''' The flag is excluded from XML by XmlIgnore. It only switches the nroIntModelo element on
        ''' or off, and it fires its own change notification.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntModeloSpecified() As Boolean
            Get
                Return Me.nroIntModeloFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntModeloFieldSpecified = value
                Me.RaisePropertyChanged("nroIntModeloSpecified")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property tipoVeiculoED() As tipoVeiculoED
            Get
                Return Me.tipoVeiculoEDField
            End Get
            Set(ByVal value As tipoVeiculoED)
                Me.tipoVeiculoEDField = value
                Me.RaisePropertyChanged("tipoVeiculoED")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As String)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
    End Class
    ''' <summary>
    ''' The request wrapper for the altera operation. It carries one marcaModeloRenavamED as the
    ''' arg0 element. Unlike the entity classes, it implements INotifyPropertyChanged itself instead
    ''' of inheriting the notification from baseOrgCdvED. Its XmlType namespace differs from the one
    ''' used by the entity classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class altera
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' Holds the record being sent. It is Nothing until assigned, and then the arg0 element is
        ''' left out of the request.
        ''' </summary>
        Private arg0Field As marcaModeloRenavamED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaModeloRenavamED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        ''' <summary>
        ''' This event satisfies INotifyPropertyChanged. The protected helper below is the only
        ''' place it is raised.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work normally with
            ' no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' The response wrapper for altera. The result is read into the return property as a
    ''' marcaModeloRenavamED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class alteraResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private returnField As marcaModeloRenavamED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As marcaModeloRenavamED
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
    ''' The request wrapper for consultaSimples. Its shape is identical to altera: one
    ''' marcaModeloRenavamED in arg0. Only the class name, and with it the XML type name, tells the
    ''' two operations apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private arg0Field As marcaModeloRenavamED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaModeloRenavamED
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
    ''' The response wrapper for consultaSimples. It returns a single marcaModeloRenavamED, not a
    ''' list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private returnField As marcaModeloRenavamED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As marcaModeloRenavamED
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
    ''' The request wrapper for exclui. It takes the same record type as altera and inclui in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private arg0Field As marcaModeloRenavamED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaModeloRenavamED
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
    ''' This class has no data members, so it serializes to an empty element. Reading it confirms
    ''' only that the exclui call completed. RaisePropertyChanged is present but never called inside
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class excluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' Another response with no data members: an empty element with no return value. Its
    ''' RaisePropertyChanged helper is never called inside it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    ''' <summary>
    ''' The request wrapper for inclui. It carries the new record in arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private arg0Field As marcaModeloRenavamED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As marcaModeloRenavamED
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
    ''' The response wrapper for inclui. It returns a marcaModeloRenavamED record in return.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private returnField As marcaModeloRenavamED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As marcaModeloRenavamED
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
    ''' The request wrapper for validarUsoModelo. Unlike the other requests, arg0 here is a
    ''' modeloED, not the combined marcaModeloRenavamED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class validarUsoModelo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        Private arg0Field As modeloED
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As modeloED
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
    ''' The response wrapper for validarUsoModelo. It carries the validation outcome as a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://marcamodelorenavam.cdv.teltalix.com/")>  _
    Public Class validarUsoModeloResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        ''' <summary>
        ''' A Boolean with no Specified flag. If the return element is missing, the field keeps its
        ''' default False, which cannot be told apart from an explicit false answer.
        ''' </summary>
        Private returnField As Boolean
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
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
End Namespace
