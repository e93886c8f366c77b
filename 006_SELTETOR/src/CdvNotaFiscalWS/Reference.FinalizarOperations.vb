' Declares the XML message bodies that a SOAP client exchanges with a nota fiscal web service.
' Each request type wraps the operation's arguments as ordered elements named arg0 and arg1, and
' each response type carries a single return element or nothing. XmlSerializer reads and writes
' every public property not marked XmlIgnore, in the element order given by each Order value.
' Every setter stores its value and then raises PropertyChanged with the property's XML-facing
' name, so listeners see every assignment, including those made while a reply is deserialized. The
' date filters in notaFiscalPesqED follow the XmlSerializer Specified convention, so a caller must
' set both a date and its flag for that filter to be sent.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CdvNotaFiscalWS

    ''' <summary>
    ''' Request body for finalizar: the serializer writes one arg0 child holding the whole
    ''' notaFiscalED and leaves it out when arg0 is Nothing. Serializable lets runtime formatters
    ''' copy the object too, and DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class finalizar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As notaFiscalED

        ''' <summary>
        ''' Form Unqualified writes arg0 with no namespace rather than in the type's XmlType
        ''' namespace, and Order 0 places it first among this type's elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised after the field is stored, so a handler reading arg0 sees the new value;
                ' it fires even when the same reference is assigned again, since there is no
                ' equality check.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event; RaiseEvent with no subscribers does nothing, so the
        ''' setters need no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs per call from a string literal, so renaming a
        ''' property without updating its literal leaves listeners watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Response for adicionarItensNotaFinalizadaComponente with nothing to serialize: deserializing
    ''' the reply only creates an empty instance, so it carries no data beyond its presence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class adicionarItensNotaFinalizadaComponenteResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No setter raises this, because the type has no properties; it exists to satisfy
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for adicionarItensNotaFinalizadaComponente, with the same single-argument shape as
    ''' finalizar, so the notaFiscalED is serialized in full under arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class adicionarItensNotaFinalizadaComponente
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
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
    ''' Response for validaAcionarItensNotaFinalizada, holding one Boolean result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class validaAcionarItensNotaFinalizadaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As Boolean

        ''' <summary>
        ''' Boolean is a value type, so return is always written, and a reply missing the element
        ''' leaves it at False, indistinguishable from a real False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As Boolean
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The name passed is return without brackets; the brackets in the declaration only
                ' escape the VB keyword, and the XML element is also named return.
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for validaAcionarItensNotaFinalizada; its reply arrives as the Boolean response type
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class validaAcionarItensNotaFinalizada
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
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
    ''' Request for lista, the only two-argument operation here: arg0 carries a notaFiscalPesqED
    ''' with its date bounds, and arg1 carries a propriedadesLista with the ordering entries and the
    ''' primeiro and quantidade integers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Typed as the derived notaFiscalPesqED, so the inherited notaFiscalED members and the
        ''' four date bounds with their flags are all available to serialize.
        ''' </summary>
        Private arg0Field As notaFiscalPesqED

        Private arg1Field As propriedadesLista

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalPesqED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 keeps arg1 after arg0; swapping the two Order values would change the element
        ''' sequence in the request.
        ''' </summary>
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
    ''' Extends notaFiscalED with four optional dates in two pairs, digitacao and emissao, each with
    ''' an Ini and a Fim bound. It declares no event or RaisePropertyChanged of its own, so each
    ''' setter here calls the ones inherited from notaFiscalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class notaFiscalPesqED
        Inherits notaFiscalED

        ''' <summary>
        ''' Date is a value type, so without the paired flag an unset bound would go out as
        ''' Date.MinValue.
        ''' </summary>
        Private dtDigitacaoFimField As Date

        ''' <summary>
        ''' False by default, so a new instance sends none of the four date filters.
        ''' </summary>
        Private dtDigitacaoFimFieldSpecified As Boolean

        Private dtDigitacaoIniField As Date

        Private dtDigitacaoIniFieldSpecified As Boolean

        Private dtEmissaoFimField As Date

        Private dtEmissaoFimFieldSpecified As Boolean

        Private dtEmissaoIniField As Date

        Private dtEmissaoIniFieldSpecified As Boolean

        ''' <summary>
        ''' The Order values in this class rank only the members it declares.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dtDigitacaoFim() As Date
            Get
                Return Me.dtDigitacaoFimField
            End Get
            Set
                Me.dtDigitacaoFimField = value
                Me.RaisePropertyChanged("dtDigitacaoFim")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs a property X with XSpecified: on writing it emits dtDigitacaoFim
        ''' only when this is True, and on reading it sets this to True when the element is present.
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDigitacaoFimSpecified() As Boolean
            Get
                Return Me.dtDigitacaoFimFieldSpecified
            End Get
            Set
                ' Setting dtDigitacaoFim does not touch this flag; for example, assigning a date
                ' while leaving this False sends no dtDigitacaoFim element at all.
                Me.dtDigitacaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dtDigitacaoFimSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same rule as dtDigitacaoFim: the value is sent only while
        ''' dtDigitacaoIniSpecified is True.
        ''' </summary>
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

        ''' <summary>
        ''' Sent only while dtEmissaoFimSpecified is True, at Order 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dtEmissaoFim() As Date
            Get
                Return Me.dtEmissaoFimField
            End Get
            Set
                Me.dtEmissaoFimField = value
                Me.RaisePropertyChanged("dtEmissaoFim")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEmissaoFimSpecified() As Boolean
            Get
                Return Me.dtEmissaoFimFieldSpecified
            End Get
            Set
                Me.dtEmissaoFimFieldSpecified = value
                Me.RaisePropertyChanged("dtEmissaoFimSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Last element at Order 3, so the written sequence is dtDigitacaoFim, dtDigitacaoIni,
        ''' dtEmissaoFim, dtEmissaoIni, with Fim before Ini in each pair.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtEmissaoIni() As Date
            Get
                Return Me.dtEmissaoIniField
            End Get
            Set
                Me.dtEmissaoIniField = value
                Me.RaisePropertyChanged("dtEmissaoIni")
            End Set
        End Property

        ''' <summary>
        ''' The four flags are independent; setting only this one to True, for example, sends a
        ''' single dtEmissaoIni element and no other date bound.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEmissaoIniSpecified() As Boolean
            Get
                Return Me.dtEmissaoIniFieldSpecified
            End Get
            Set
                Me.dtEmissaoIniFieldSpecified = value
                Me.RaisePropertyChanged("dtEmissaoIniSpecified")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Listing options sent as arg1 of lista: a run of ordem entries followed by the integers
    ''' primeiro and quantidade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing and an empty array both produce no ordenacao elements, so the two cannot be told
        ''' apart in the request.
        ''' </summary>
        Private ordenacaoField() As ordem

        Private primeiroField As Integer

        Private quantidadeField As Integer

        ''' <summary>
        ''' XmlElement on an array writes each entry as its own sibling ordenacao element with no
        ''' wrapping element, and IsNullable True makes a Nothing entry go out as an element marked
        ''' xsi:nil instead of being dropped. For example, two entries produce two consecutive
        ''' ordenacao elements before primeiro.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        ''' <summary>
        ''' An Integer with no Specified flag, so it is always written; leaving it unset sends 0.
        ''' </summary>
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

        ''' <summary>
        ''' Also always written, after primeiro by Order 2; neither integer is range-checked here,
        ''' so any value assigned is sent unchanged.
        ''' </summary>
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
    ''' A single ordering entry, written as crescente followed by propriedade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private crescenteField As Boolean

        Private propriedadeField As String

        ''' <summary>
        ''' Always written because it has no Specified flag; a new ordem sends False.
        ''' </summary>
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

        ''' <summary>
        ''' A Nothing propriedade is omitted from the XML, while an empty string is written as an
        ''' empty element.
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
    ''' Response for conta, whose single result is a Long.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class contaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private returnField As Long

        ''' <summary>
        ''' A reply without the return element leaves this at 0, which cannot be told apart from a
        ''' real result of 0.
        ''' </summary>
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
    ''' Request for conta, carrying only a notaFiscalED in arg0, unlike lista, which also sends
    ''' listing options.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class conta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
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
    ''' Response for excluirNotaSaida with no members, so, like
    ''' adicionarItensNotaFinalizadaComponenteResponse, it deserializes to an empty instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class excluirNotaSaidaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request for excluirNotaSaida, with the notaFiscalED under arg0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class excluirNotaSaida
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private arg0Field As notaFiscalED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As notaFiscalED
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
    ''' Response for validaFinalizar, holding one Boolean that is read the same way as in
    ''' validaAcionarItensNotaFinalizadaResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://notafiscal.cdv.teltalix.com/")>  _
    Public Class validaFinalizarResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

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
