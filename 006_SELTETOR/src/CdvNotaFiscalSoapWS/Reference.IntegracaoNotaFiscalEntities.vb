' Declares the XML data classes that XmlSerializer reads and writes in this namespace: a list
' descriptor (propLista) holding an array of ordem entries, two flat record classes, and a record
' typed in a separate XML namespace. Every class keeps each value in a private backing field and
' exposes it through a property whose setter first stores the value and then raises
' PropertyChanged with that property's own name. Element attributes give each serialized property
' a fixed Order and an unqualified form, so child elements are written in that sequence with no
' namespace prefix. Optional value-type members pair with an XmlIgnore'd Specified Boolean that
' decides whether the element is written at all.
Namespace CdvNotaFiscalSoapWS
    
    ''' <summary>
    ''' Pairs two Integer values with an array of ordem entries; appED holds one instance through
    ''' its propLista property. DebuggerStepThrough makes the debugger step over these accessors,
    ''' and XmlType places the type in the namespace shared by every class here except
    ''' documentoOrigemAvaliacaoVO.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class propLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no Specified companion, so it is always written; an instance that was never assigned
        ''' writes 0 here, and so does tamanhoField.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' Both Nothing and an empty array write no ordem elements.
        ''' </summary>
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        ''' <summary>
        ''' Once any member carries an explicit Order, XmlSerializer requires one on every
        ''' serialized member of the type. A new property here therefore needs the next number (3),
        ''' or building the serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                ' The event fires after the field is updated, so a handler that reads inicio sees
                ' the new value. It fires on every assignment, even when the value is unchanged.
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each item becomes a sibling ordem element with no
        ''' wrapper element around them. IsNullable:=True writes a Nothing item as an ordem element
        ''' marked xsi:nil instead of skipping it, so positions are kept. For example, three items
        ''' with the middle one Nothing produce three ordem elements, and the second one is nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)>  _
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
        
        ''' <summary>
        ''' Handlers and bindings match on the string passed here, so it must equal the property
        ''' name exactly, and renaming a property means updating the literal in its setter.
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' One ordem entry: a Boolean and a string, written in that order inside each ordem element of
    ''' propLista.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A plain Boolean with no Specified flag, so it is always written, and it stays False when
        ''' the element was absent on reading.
        ''' </summary>
        Private ascField As Boolean
        
        ''' <summary>
        ''' When this is Nothing, XmlSerializer leaves the element out entirely, because the
        ''' property is not marked nullable.
        ''' </summary>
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
    ''' A flat record of strings and value types. Strings are left out of the XML when Nothing. The
    ''' Date, Long and Double members cannot be Nothing, so each has a Specified flag that records
    ''' whether it is present.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class integracaoNotaFiscalVO
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private chaveField As String
        
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Holds Date.MinValue until assigned; that default is never written while
        ''' dthAutorizacaoFieldSpecified stays False.
        ''' </summary>
        Private dthAutorizacaoField As Date
        
        Private dthAutorizacaoFieldSpecified As Boolean
        
        Private dthEmissaoField As Date
        
        Private dthEmissaoFieldSpecified As Boolean
        
        Private indDestinatarioCdvField As String
        
        Private inscricaoEstadualField As String
        
        Private numeroField As Long
        
        Private numeroFieldSpecified As Boolean
        
        Private serieField As String
        
        Private tpOperacaoField As String
        
        Private tpSituacaoField As String
        
        Private valorField As Double
        
        Private valorFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property chave() As String
            Get
                Return Me.chaveField
            End Get
            Set
                Me.chaveField = value
                Me.RaisePropertyChanged("chave")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthAutorizacao() As Date
            Get
                Return Me.dthAutorizacaoField
            End Get
            Set
                Me.dthAutorizacaoField = value
                Me.RaisePropertyChanged("dthAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it when writing to decide
        ''' whether to emit dthAutorizacao, and sets it to True when it reads a document that
        ''' contains the element. Assigning dthAutorizacao does not set it, so a caller must set
        ''' both: a date assigned with the flag left False writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAutorizacaoSpecified() As Boolean
            Get
                Return Me.dthAutorizacaoFieldSpecified
            End Get
            Set
                Me.dthAutorizacaoFieldSpecified = value
                Me.RaisePropertyChanged("dthAutorizacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthEmissao() As Date
            Get
                Return Me.dthEmissaoField
            End Get
            Set
                Me.dthEmissaoField = value
                Me.RaisePropertyChanged("dthEmissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEmissaoSpecified() As Boolean
            Get
                Return Me.dthEmissaoFieldSpecified
            End Get
            Set
                Me.dthEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("dthEmissaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indDestinatarioCdv() As String
            Get
                Return Me.indDestinatarioCdvField
            End Get
            Set
                Me.indDestinatarioCdvField = value
                Me.RaisePropertyChanged("indDestinatarioCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property inscricaoEstadual() As String
            Get
                Return Me.inscricaoEstadualField
            End Get
            Set
                Me.inscricaoEstadualField = value
                Me.RaisePropertyChanged("inscricaoEstadual")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long with its own numeroSpecified flag. A value of 0 is written only when that flag is
        ''' True, which is how a real zero is told apart from an absent element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property numero() As Long
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
                Me.RaisePropertyChanged("serie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpOperacao() As String
            Get
                Return Me.tpOperacaoField
            End Get
            Set
                Me.tpOperacaoField = value
                Me.RaisePropertyChanged("tpOperacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' XmlSerializer writes Doubles with invariant formatting, so the decimal separator is
        ''' always a dot whatever the thread culture. Whether the element appears depends only on
        ''' valorSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property valor() As Double
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
                Me.RaisePropertyChanged("valor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorSpecified() As Boolean
            Get
                Return Me.valorFieldSpecified
            End Get
            Set
                Me.valorFieldSpecified = value
                Me.RaisePropertyChanged("valorSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries a string and two optional dates, all element-ordered. Both dates are Date values, so
    ''' each one relies on its Specified flag to be left out of the XML.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.cdv.teltalix.com/")>  _
    Public Class pesquisaIntegracaoNotasFiscaisVO
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private cnpjField As String
        
        Private dataPeriodoFimField As Date
        
        Private dataPeriodoFimFieldSpecified As Boolean
        
        Private dataPeriodoIniField As Date
        
        Private dataPeriodoIniFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cnpj() As String
            Get
                Return Me.cnpjField
            End Get
            Set
                Me.cnpjField = value
                Me.RaisePropertyChanged("cnpj")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 writes dataPeriodoFim ahead of dataPeriodoIni (Order 2); the numbers, not the
        ''' declaration position, fix that sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dataPeriodoFim() As Date
            Get
                Return Me.dataPeriodoFimField
            End Get
            Set
                Me.dataPeriodoFimField = value
                Me.RaisePropertyChanged("dataPeriodoFim")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True along with dataPeriodoFim for the date to be sent; on reading, it is
        ''' set to True when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataPeriodoFimSpecified() As Boolean
            Get
                Return Me.dataPeriodoFimFieldSpecified
            End Get
            Set
                Me.dataPeriodoFimFieldSpecified = value
                Me.RaisePropertyChanged("dataPeriodoFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dataPeriodoIni() As Date
            Get
                Return Me.dataPeriodoIniField
            End Get
            Set
                Me.dataPeriodoIniField = value
                Me.RaisePropertyChanged("dataPeriodoIni")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataPeriodoIniSpecified() As Boolean
            Get
                Return Me.dataPeriodoIniFieldSpecified
            End Get
            Set
                Me.dataPeriodoIniFieldSpecified = value
                Me.RaisePropertyChanged("dataPeriodoIniSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' XmlType assigns a different XML namespace from every other class in this file, so the
    ''' serializer qualifies this type's name differently from its neighbours.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.9032.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class documentoOrigemAvaliacaoVO
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private avaliacaoField As String
        
        Private avaliadorField As String
        
        Private nroIntNotaFiscalField As Long
        
        Private nroIntNotaFiscalFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliacao() As String
            Get
                Return Me.avaliacaoField
            End Get
            Set
                Me.avaliacaoField = value
                Me.RaisePropertyChanged("avaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property avaliador() As String
            Get
                Return Me.avaliadorField
            End Get
            Set
                Me.avaliadorField = value
                Me.RaisePropertyChanged("avaliador")
            End Set
        End Property
        
        ''' <summary>
        ''' A Long paired with nroIntNotaFiscalSpecified; the two strings before it need no flag,
        ''' because Nothing already means absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntNotaFiscal() As Long
            Get
                Return Me.nroIntNotaFiscalField
            End Get
            Set
                Me.nroIntNotaFiscalField = value
                Me.RaisePropertyChanged("nroIntNotaFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNotaFiscalSpecified() As Boolean
            Get
                Return Me.nroIntNotaFiscalFieldSpecified
            End Get
            Set
                Me.nroIntNotaFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNotaFiscalSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The event fires synchronously on the setter's thread, so a handler that throws passes
        ''' the exception to the assigning caller after the field has already been updated.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
