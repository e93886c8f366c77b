' Models one stock item for XML exchange and links it to its component, model, model year,
' vehicle, entry record, entry and exit invoices, reservations, an origin item and child items.
' Each setter stores the value and then calls RaisePropertyChanged, which this class inherits from
' baseOrgCdvED, passing the property's name as a string. Each value-type member is paired with an
' XmlIgnore'd Specified flag. XmlSerializer uses that flag both to decide whether to write the
' element and to report whether it was read. The Order values 0 to 27 fix the element sequence, so
' renumbering changes the XML produced.
Namespace CdvGrupoWS
    
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Reference-type fields such as this string need no Specified flag. XmlSerializer leaves a
        ''' Nothing value out of the XML, and on reading it leaves the field Nothing when the
        ''' element is absent.
        ''' </summary>
        Private codCredenciadoField As String
        
        ''' <summary>
        ''' Holds the value written for codSitPecaEstoque, which reaches the XML only while
        ''' codSitPecaEstoqueFieldSpecified is True.
        ''' </summary>
        Private codSitPecaEstoqueField As Long
        
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        Private componenteEDField As componenteED
        
        ''' <summary>
        ''' Starts as Date.MinValue. Unless dtEntradaFieldSpecified is set, that default is never
        ''' written, so a reader cannot mistake it for a real entry time.
        ''' </summary>
        Private dtEntradaField As Date
        
        Private dtEntradaFieldSpecified As Boolean
        
        Private estoqueEntradaField As estoqueEntradaED
        
        ''' <summary>
        ''' Points at another estoqueED, and XmlSerializer follows it recursively. The chain must
        ''' therefore end in Nothing, and an item that leads back to itself makes serialization
        ''' throw a circular-reference error.
        ''' </summary>
        Private estoqueOrigemField As estoqueED
        
        ''' <summary>
        ''' Indicator flags here are plain strings, not Booleans, so they have no Specified flag and
        ''' are written as whatever text they hold.
        ''' </summary>
        Private indAcopladoField As String
        
        Private indDesmontadoField As String
        
        Private indEstoqueInicialField As String
        
        Private indImpressaoEtiquetaField As String
        
        Private indMontadoField As String
        
        Private indNotaFiscalInativadaField As String
        
        ''' <summary>
        ''' With isRetornaFieldSpecified False the element is dropped whatever this field holds, so
        ''' the XML can express True, False or not given.
        ''' </summary>
        Private isRetornaField As Boolean
        
        Private isRetornaFieldSpecified As Boolean
        
        Private listaEstoqueReservaEDField() As estoqueReservaED
        
        ''' <summary>
        ''' Child items of the same type, so one estoqueED can head a tree; each child is serialized
        ''' in full, including its own children.
        ''' </summary>
        Private listaFilhosField() As estoqueED
        
        ''' <summary>
        ''' modeloAno and modeloED are separate references, and nothing in this class keeps them
        ''' consistent with each other.
        ''' </summary>
        Private modeloAnoField As modeloAnoED
        
        Private modeloEDField As modeloED
        
        Private notaFiscalEntradaEDField As notaFiscalED
        
        Private notaFiscalSaidaEDField As notaFiscalED
        
        Private nroIntEstoqueField As Long
        
        Private nroIntEstoqueFieldSpecified As Boolean
        
        Private nroSequencialCdvField As Long
        
        Private nroSequencialCdvFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Integer counterpart of the Long fields: its default 0 is written only once
        ''' tpTelaCadastroFieldSpecified is True.
        ''' </summary>
        Private tpTelaCadastroField As Integer
        
        Private tpTelaCadastroFieldSpecified As Boolean
        
        Private txtMensagemBaixaField As String
        
        Private txtMensagemBaixaReduzidaField As String
        
        Private txtMensagemDesmonteField As String
        
        Private txtObsField As String
        
        Private veiculoEDField As veiculoED
        
        ''' <summary>
        ''' The Unqualified form writes this element without the type's namespace, and Order 0 puts
        ''' it first among this class's elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                ' Getters return the field as stored, with no defaulting, so an unset string reads
                ' back as Nothing.
                Return Me.codCredenciadoField
            End Get
            Set(ByVal value As String)
                Me.codCredenciadoField = value
                ' The string must equal the property name exactly, because listeners match on it;
                ' a rename that leaves the string behind makes them miss this update. The event is
                ' raised even when the value did not change.
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning codSitPecaEstoque alone does not send it. With codSitPecaEstoque = 5 and
        ''' codSitPecaEstoqueSpecified left False, no codSitPecaEstoque element is written; setting
        ''' the flag True makes it go out as 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set(ByVal value As Long)
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to
        ''' codSitPecaEstoque only through the property name plus the Specified suffix, so both must
        ''' be renamed together.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codSitPecaEstoqueSpecified() As Boolean
            Get
                Return Me.codSitPecaEstoqueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codSitPecaEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("codSitPecaEstoqueSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property componenteED() As componenteED
            Get
                Return Me.componenteEDField
            End Get
            Set(ByVal value As componenteED)
                Me.componenteEDField = value
                Me.RaisePropertyChanged("componenteED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML dateTime only while dtEntradaSpecified is True. When the XML is read,
        ''' the flag turns True if the element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtEntrada() As Date
            Get
                Return Me.dtEntradaField
            End Get
            Set(ByVal value As Date)
                Me.dtEntradaField = value
                Me.RaisePropertyChanged("dtEntrada")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this True after assigning dtEntrada, or the date is silently left out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtEntradaSpecified() As Boolean
            Get
                Return Me.dtEntradaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtEntradaFieldSpecified = value
                Me.RaisePropertyChanged("dtEntradaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The entry record is an estoqueEntradaED, whose own estoqueEntradaOrigem and listaFilhos
        ''' nest further; all of it is written inside this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property estoqueEntrada() As estoqueEntradaED
            Get
                Return Me.estoqueEntradaField
            End Get
            Set(ByVal value As estoqueEntradaED)
                Me.estoqueEntradaField = value
                Me.RaisePropertyChanged("estoqueEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property estoqueOrigem() As estoqueED
            Get
                Return Me.estoqueOrigemField
            End Get
            Set(ByVal value As estoqueED)
                Me.estoqueOrigemField = value
                Me.RaisePropertyChanged("estoqueOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAcoplado() As String
            Get
                Return Me.indAcopladoField
            End Get
            Set(ByVal value As String)
                Me.indAcopladoField = value
                Me.RaisePropertyChanged("indAcoplado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indDesmontado() As String
            Get
                Return Me.indDesmontadoField
            End Get
            Set(ByVal value As String)
                Me.indDesmontadoField = value
                Me.RaisePropertyChanged("indDesmontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property indEstoqueInicial() As String
            Get
                Return Me.indEstoqueInicialField
            End Get
            Set(ByVal value As String)
                Me.indEstoqueInicialField = value
                Me.RaisePropertyChanged("indEstoqueInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indImpressaoEtiqueta() As String
            Get
                Return Me.indImpressaoEtiquetaField
            End Get
            Set(ByVal value As String)
                Me.indImpressaoEtiquetaField = value
                Me.RaisePropertyChanged("indImpressaoEtiqueta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property indMontado() As String
            Get
                Return Me.indMontadoField
            End Get
            Set(ByVal value As String)
                Me.indMontadoField = value
                Me.RaisePropertyChanged("indMontado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property indNotaFiscalInativada() As String
            Get
                Return Me.indNotaFiscalInativadaField
            End Get
            Set(ByVal value As String)
                Me.indNotaFiscalInativadaField = value
                Me.RaisePropertyChanged("indNotaFiscalInativada")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike modeloED.comecaCom, this Boolean is written only when isRetornaSpecified is True.
        ''' For example, isRetorna = False with the flag True writes false, while with the flag
        ''' False nothing is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property isRetorna() As Boolean
            Get
                Return Me.isRetornaField
            End Get
            Set(ByVal value As Boolean)
                Me.isRetornaField = value
                Me.RaisePropertyChanged("isRetorna")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isRetornaSpecified() As Boolean
            Get
                Return Me.isRetornaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.isRetornaFieldSpecified = value
                Me.RaisePropertyChanged("isRetornaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item becomes its own listaEstoqueReservaED element, with no wrapper around
        ''' them. IsNullable lets a Nothing item be written as an empty element marked xsi:nil, so
        ''' its position is kept. A Nothing or empty array writes no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaEstoqueReservaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property listaEstoqueReservaED() As estoqueReservaED()
            Get
                Return Me.listaEstoqueReservaEDField
            End Get
            Set(ByVal value As estoqueReservaED())
                Me.listaEstoqueReservaEDField = value
                Me.RaisePropertyChanged("listaEstoqueReservaED")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same flat layout as listaEstoqueReservaED. Because the items are estoqueED,
        ''' each child writes its own listaFilhos inside it, which nests the whole tree depth-first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true,Order:=14)>  _
        Public Property listaFilhos() As estoqueED()
            Get
                Return Me.listaFilhosField
            End Get
            Set(ByVal value As estoqueED())
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property modeloAno() As modeloAnoED
            Get
                Return Me.modeloAnoField
            End Get
            Set(ByVal value As modeloAnoED)
                Me.modeloAnoField = value
                Me.RaisePropertyChanged("modeloAno")
            End Set
        End Property
        
        ''' <summary>
        ''' Links the item to a model; see modeloED for the fields it sends, including comecaCom,
        ''' which is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property modeloED() As modeloED
            Get
                Return Me.modeloEDField
            End Get
            Set(ByVal value As modeloED)
                Me.modeloEDField = value
                Me.RaisePropertyChanged("modeloED")
            End Set
        End Property
        
        ''' <summary>
        ''' Entry and exit invoices share the notaFiscalED type and are told apart only by element
        ''' name: notaFiscalEntradaED at Order 17 and notaFiscalSaidaED at Order 18.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property notaFiscalEntradaED() As notaFiscalED
            Get
                Return Me.notaFiscalEntradaEDField
            End Get
            Set(ByVal value As notaFiscalED)
                Me.notaFiscalEntradaEDField = value
                Me.RaisePropertyChanged("notaFiscalEntradaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property notaFiscalSaidaED() As notaFiscalED
            Get
                Return Me.notaFiscalSaidaEDField
            End Get
            Set(ByVal value As notaFiscalED)
                Me.notaFiscalSaidaEDField = value
                Me.RaisePropertyChanged("notaFiscalSaidaED")
            End Set
        End Property
        
        ''' <summary>
        ''' Long number sent only when nroIntEstoqueSpecified is True; a reader that got no element
        ''' sees 0 with a False flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntEstoque() As Long
            Get
                Return Me.nroIntEstoqueField
            End Get
            Set(ByVal value As Long)
                Me.nroIntEstoqueField = value
                Me.RaisePropertyChanged("nroIntEstoque")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEstoqueFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroSequencialCdv = 0 with nroSequencialCdvSpecified True writes an explicit 0 element.
        ''' With the flag False the element is omitted, even for a non-zero value such as 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroSequencialCdv() As Long
            Get
                Return Me.nroSequencialCdvField
            End Get
            Set(ByVal value As Long)
                Me.nroSequencialCdvField = value
                Me.RaisePropertyChanged("nroSequencialCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSequencialCdvSpecified() As Boolean
            Get
                Return Me.nroSequencialCdvFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroSequencialCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroSequencialCdvSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Free text with no checks here; whatever is assigned is written as is, and Nothing omits
        ''' the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As String)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpTelaCadastro() As Integer
            Get
                Return Me.tpTelaCadastroField
            End Get
            Set(ByVal value As Integer)
                Me.tpTelaCadastroField = value
                Me.RaisePropertyChanged("tpTelaCadastro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpTelaCadastroSpecified() As Boolean
            Get
                Return Me.tpTelaCadastroFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpTelaCadastroFieldSpecified = value
                Me.RaisePropertyChanged("tpTelaCadastroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property txtMensagemBaixa() As String
            Get
                Return Me.txtMensagemBaixaField
            End Get
            Set(ByVal value As String)
                Me.txtMensagemBaixaField = value
                Me.RaisePropertyChanged("txtMensagemBaixa")
            End Set
        End Property
        
        ''' <summary>
        ''' Second of the message strings; it is stored and announced like every other member, with
        ''' no length or content check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property txtMensagemBaixaReduzida() As String
            Get
                Return Me.txtMensagemBaixaReduzidaField
            End Get
            Set(ByVal value As String)
                Me.txtMensagemBaixaReduzidaField = value
                Me.RaisePropertyChanged("txtMensagemBaixaReduzida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property txtMensagemDesmonte() As String
            Get
                Return Me.txtMensagemDesmonteField
            End Get
            Set(ByVal value As String)
                Me.txtMensagemDesmonteField = value
                Me.RaisePropertyChanged("txtMensagemDesmonte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set(ByVal value As String)
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element, at Order 27; a new member added after it needs Order 28 so the existing
        ''' sequence stays as it is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property veiculoED() As veiculoED
            Get
                Return Me.veiculoEDField
            End Get
            Set(ByVal value As veiculoED)
                Me.veiculoEDField = value
                Me.RaisePropertyChanged("veiculoED")
            End Set
        End Property
        
    End Class
    
End NameSpace
