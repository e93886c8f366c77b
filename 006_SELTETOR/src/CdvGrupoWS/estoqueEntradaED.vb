' Models a stock entry record for XML exchange, with its component, model, model year, vehicle,
' entry invoice, quantities, a group number, an origin entry and child entries of the same type.
' It follows the same pattern as estoqueED: setters store the value and then call the inherited
' RaisePropertyChanged with the property's name. Each Long, Date or Integer member is paired with
' an XmlIgnore'd Specified flag that governs whether its element is written and records whether it
' was read. Several element names differ from estoqueED's for the same kind of link, such as
' componente, modelo and veiculo.
Namespace CdvGrupoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueEntradaED
        Inherits baseOrgCdvED
        
        ''' <summary>
        ''' Nothing strings and references are omitted from the XML; only the value types need the
        ''' Specified flags declared below.
        ''' </summary>
        Private codCredenciadoField As String
        
        Private codSitPecaEstoqueField As Long
        
        Private codSitPecaEstoqueFieldSpecified As Boolean
        
        Private componenteField As componenteED
        
        ''' <summary>
        ''' Starts as Date.MinValue and is written only once dthInclusaoFieldSpecified is True.
        ''' </summary>
        Private dthInclusaoField As Date
        
        Private dthInclusaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Origin entry of the same type, which serialization follows recursively; the chain must
        ''' stop at Nothing and must not loop back to this entry.
        ''' </summary>
        Private estoqueEntradaOrigemField As estoqueEntradaED
        
        Private indAcopladaField As String
        
        ''' <summary>
        ''' Text flag with no Specified pair; Nothing omits it, and any other string is written as
        ''' is.
        ''' </summary>
        Private indAtualizaPaiField As String
        
        Private indNotaFiscalInativadaField As String
        
        ''' <summary>
        ''' Child entries, so one estoqueEntradaED can head a tree that is written depth-first
        ''' inside its listaFilhos elements.
        ''' </summary>
        Private listaFilhosField() As estoqueEntradaED
        
        Private modeloField As modeloED
        
        Private modeloAnoField As modeloAnoED
        
        Private notaFiscalEntradaField As notaFiscalED
        
        ''' <summary>
        ''' Holds the nroGrupoComponente value, which is written only while
        ''' nroGrupoComponenteFieldSpecified is True.
        ''' </summary>
        Private nroGrupoComponenteField As Long
        
        Private nroGrupoComponenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long number written only when nroIntEstoqueEntradaFieldSpecified is True, so a fresh
        ''' object sends no nroIntEstoqueEntrada element.
        ''' </summary>
        Private nroIntEstoqueEntradaField As Long
        
        Private nroIntEstoqueEntradaFieldSpecified As Boolean
        
        ''' <summary>
        ''' qtdInformada and qtdSaida are independent Longs; nothing here compares them or keeps one
        ''' below the other.
        ''' </summary>
        Private qtdInformadaField As Long
        
        Private qtdInformadaFieldSpecified As Boolean
        
        Private qtdSaidaField As Long
        
        Private qtdSaidaFieldSpecified As Boolean
        
        Private tpSituacaoField As String
        
        ''' <summary>
        ''' Integer field whose default 0 stays out of the XML until tpTelaCadastroFieldSpecified is
        ''' set.
        ''' </summary>
        Private tpTelaCadastroField As Integer
        
        Private tpTelaCadastroFieldSpecified As Boolean
        
        Private txtObsField As String
        
        Private veiculoField As veiculoED
        
        ''' <summary>
        ''' Order 0 places codCredenciado first; the Unqualified form writes it without the type's
        ''' namespace, as it does for every member of this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codCredenciado() As String
            Get
                Return Me.codCredenciadoField
            End Get
            Set(ByVal value As String)
                ' The value is assigned first and the notification follows, so a listener that
                ' reads codCredenciado inside the handler already sees the new value.
                Me.codCredenciadoField = value
                Me.RaisePropertyChanged("codCredenciado")
            End Set
        End Property
        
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
        ''' Linked to codSitPecaEstoque only through the Specified suffix on its name; XmlIgnore
        ''' keeps the flag out of the XML.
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
        
        ''' <summary>
        ''' componente holds a componenteED but is written as a componente element, unlike
        ''' estoqueED's componenteED element for the same type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property componente() As componenteED
            Get
                Return Me.componenteField
            End Get
            Set(ByVal value As componenteED)
                Me.componenteField = value
                Me.RaisePropertyChanged("componente")
            End Set
        End Property
        
        ''' <summary>
        ''' A dthInclusao value assigned without dthInclusaoSpecified = True is not sent. On
        ''' reading, the flag shows whether the element was there.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set(ByVal value As Date)
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested estoqueEntradaED at Order 4; it carries its own origin and children, so one
        ''' element can hold a deep chain.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property estoqueEntradaOrigem() As estoqueEntradaED
            Get
                Return Me.estoqueEntradaOrigemField
            End Get
            Set(ByVal value As estoqueEntradaED)
                Me.estoqueEntradaOrigemField = value
                Me.RaisePropertyChanged("estoqueEntradaOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' This type uses indAcoplada while estoqueED uses indAcoplado. The element names differ by
        ''' one letter, so XML written for one type does not fill the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indAcoplada() As String
            Get
                Return Me.indAcopladaField
            End Get
            Set(ByVal value As String)
                Me.indAcopladaField = value
                Me.RaisePropertyChanged("indAcoplada")
            End Set
        End Property
        
        ''' <summary>
        ''' indAtualizaPai is a string flag that is stored and announced like the rest; this class
        ''' does not act on it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indAtualizaPai() As String
            Get
                Return Me.indAtualizaPaiField
            End Get
            Set(ByVal value As String)
                Me.indAtualizaPaiField = value
                Me.RaisePropertyChanged("indAtualizaPai")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Flattened array: each item is its own listaFilhos element with no wrapper. A Nothing
        ''' item is written as an xsi:nil element because of IsNullable, and a Nothing or empty
        ''' array writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFilhos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true,Order:=8)>  _
        Public Property listaFilhos() As estoqueEntradaED()
            Get
                Return Me.listaFilhosField
            End Get
            Set(ByVal value As estoqueEntradaED())
                Me.listaFilhosField = value
                Me.RaisePropertyChanged("listaFilhos")
            End Set
        End Property
        
        ''' <summary>
        ''' modelo and modeloAno are separate references, written at Orders 9 and 10, with no check
        ''' that they agree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property modelo() As modeloED
            Get
                Return Me.modeloField
            End Get
            Set(ByVal value As modeloED)
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        ''' This type has only an entry invoice, while estoqueED also has an exit invoice.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property notaFiscalEntrada() As notaFiscalED
            Get
                Return Me.notaFiscalEntradaField
            End Get
            Set(ByVal value As notaFiscalED)
                Me.notaFiscalEntradaField = value
                Me.RaisePropertyChanged("notaFiscalEntrada")
            End Set
        End Property
        
        ''' <summary>
        ''' nroGrupoComponente = 7 with nroGrupoComponenteSpecified False writes nothing. Once the
        ''' flag is set True, the element goes out with 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroGrupoComponente() As Long
            Get
                Return Me.nroGrupoComponenteField
            End Get
            Set(ByVal value As Long)
                Me.nroGrupoComponenteField = value
                Me.RaisePropertyChanged("nroGrupoComponente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroGrupoComponenteSpecified() As Boolean
            Get
                Return Me.nroGrupoComponenteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroGrupoComponenteFieldSpecified = value
                Me.RaisePropertyChanged("nroGrupoComponenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntEstoqueEntrada is sent only when nroIntEstoqueEntradaSpecified is True, so a
        ''' default 0 never appears unless the flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntEstoqueEntrada() As Long
            Get
                Return Me.nroIntEstoqueEntradaField
            End Get
            Set(ByVal value As Long)
                Me.nroIntEstoqueEntradaField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntrada")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEstoqueEntradaSpecified() As Boolean
            Get
                Return Me.nroIntEstoqueEntradaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntEstoqueEntradaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdInformada = 0 is written as an explicit 0 element only when qtdInformadaSpecified is
        ''' True. Otherwise the element is omitted, and the reader sees 0 with the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property qtdInformada() As Long
            Get
                Return Me.qtdInformadaField
            End Get
            Set(ByVal value As Long)
                Me.qtdInformadaField = value
                Me.RaisePropertyChanged("qtdInformada")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads a qtdInformada element, so the caller can
        ''' tell a sent 0 from an absent value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdInformadaSpecified() As Boolean
            Get
                Return Me.qtdInformadaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdInformadaFieldSpecified = value
                Me.RaisePropertyChanged("qtdInformadaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The same rule applies to qtdSaida: for example, qtdSaida = 3 with qtdSaidaSpecified True
        ''' writes 3, while with the flag False nothing is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdSaida() As Long
            Get
                Return Me.qtdSaidaField
            End Get
            Set(ByVal value As Long)
                Me.qtdSaidaField = value
                Me.RaisePropertyChanged("qtdSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdSaidaSpecified() As Boolean
            Get
                Return Me.qtdSaidaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdSaidaFieldSpecified = value
                Me.RaisePropertyChanged("qtdSaidaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpSituacao is plain text, and a Nothing value omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As String)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element that, like the Long ones, is written only when tpTelaCadastroSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
        ''' Last element, at Order 19; extending the type means continuing from Order 20.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property veiculo() As veiculoED
            Get
                Return Me.veiculoField
            End Get
            Set(ByVal value As veiculoED)
                Me.veiculoField = value
                Me.RaisePropertyChanged("veiculo")
            End Set
        End Property
        
    End Class
    
End Namespace
