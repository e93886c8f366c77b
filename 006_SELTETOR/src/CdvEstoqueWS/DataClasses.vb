Option Strict Off
Option Explicit On

Namespace CdvEstoqueWS
    ''' <summary>
    ''' Flat record that the stock client's listaPadraoEstoqueEntradaReduzida returns in arrays.
    ''' Serializable and XmlType give it an XML type in its own namespace. XmlSerializer reads and
    ''' writes each property as an unqualified child element, in the sequence fixed by the Order
    ''' values 0 to 17.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class estoqueEntradaReduzED
        Inherits baseOrgCdvED
        ''' <summary>
        ''' Backing fields hold values exactly as deserialized. Long fields start at 0 and String
        ''' fields at Nothing. A Long element absent from incoming XML leaves its field at 0, so a
        ''' real 0 cannot be told apart from a missing value.
        ''' </summary>
        Private anoField As Long
        Private codCredenciadoField As String
        Private codSitPecaEstoqueField As Long
        Private indAcopladaField As String
        Private nomeCompletoComponenteField As String
        Private nomeMarcaField As String
        Private nomeModeloField As String
        Private nomeReduzidoField As String
        Private nroCnpjcpfField As String
        Private nroIntEstoqueEntradaField As Long
        Private nroIntEstoqueEntradaOrigemField As Long
        Private nroIntNFEntradaField As Long
        Private nroNumeroInformadoCdvField As String
        Private nroNumeroNFField As Long
        Private nroSerieNFField As String
        Private qtdSaidaField As Long
        Private tpPessoaNFField As String
        Private txtPlacaField As String
        ''' <summary>
        ''' Order:=0 puts ano first. XmlSerializer requires Order on every serialized member once
        ''' one member has it, so a new property here needs its own Order value. Renumbering changes
        ''' the element order on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Long
            Get
                Return Me.anoField
            End Get
            Set
                Me.anoField = value
                ' The string must match the property name exactly. A rename that misses this
                ' literal keeps passing the old name.
                Me.RaisePropertyChanged("ano")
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
        ''' <summary>
        ''' codSitPecaEstoque is a Long, a value type, so XmlSerializer always writes it, as 0 when
        ''' never set. The same holds for every Long property here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codSitPecaEstoque() As Long
            Get
                Return Me.codSitPecaEstoqueField
            End Get
            Set
                Me.codSitPecaEstoqueField = value
                Me.RaisePropertyChanged("codSitPecaEstoque")
            End Set
        End Property
        ''' <summary>
        ''' String properties such as indAcoplada are stored as given. XmlSerializer omits the
        ''' element when the value is Nothing, and writes an empty string as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property indAcoplada() As String
            Get
                Return Me.indAcopladaField
            End Get
            Set
                Me.indAcopladaField = value
                Me.RaisePropertyChanged("indAcoplada")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeCompletoComponente() As String
            Get
                Return Me.nomeCompletoComponenteField
            End Get
            Set
                Me.nomeCompletoComponenteField = value
                Me.RaisePropertyChanged("nomeCompletoComponente")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nomeMarca() As String
            Get
                Return Me.nomeMarcaField
            End Get
            Set
                Me.nomeMarcaField = value
                Me.RaisePropertyChanged("nomeMarca")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nomeModelo() As String
            Get
                Return Me.nomeModeloField
            End Get
            Set
                Me.nomeModeloField = value
                Me.RaisePropertyChanged("nomeModelo")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nomeReduzido() As String
            Get
                Return Me.nomeReduzidoField
            End Get
            Set
                Me.nomeReduzidoField = value
                Me.RaisePropertyChanged("nomeReduzido")
            End Set
        End Property
        ''' <summary>
        ''' Kept as a String, so the value keeps whatever characters the service sends, separators
        ''' included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroCnpjcpf() As String
            Get
                Return Me.nroCnpjcpfField
            End Get
            Set
                Me.nroCnpjcpfField = value
                Me.RaisePropertyChanged("nroCnpjcpf")
            End Set
        End Property
        ''' <summary>
        ''' nroIntEstoqueEntrada and nroIntEstoqueEntradaOrigem, at Order 9 and 10, are separate
        ''' Long values. The class enforces no relation between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntEstoqueEntrada() As Long
            Get
                Return Me.nroIntEstoqueEntradaField
            End Get
            Set
                Me.nroIntEstoqueEntradaField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntrada")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntEstoqueEntradaOrigem() As Long
            Get
                Return Me.nroIntEstoqueEntradaOrigemField
            End Get
            Set
                Me.nroIntEstoqueEntradaOrigemField = value
                Me.RaisePropertyChanged("nroIntEstoqueEntradaOrigem")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntNFEntrada() As Long
            Get
                Return Me.nroIntNFEntradaField
            End Get
            Set
                Me.nroIntNFEntradaField = value
                Me.RaisePropertyChanged("nroIntNFEntrada")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' nroNumeroNF is a Long while nroSerieNF, next in order, is a String. A text value "007"
        ''' keeps its zeros in nroSerieNF, but in nroNumeroNF it parses to 7 and is written back as
        ''' "7".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroNumeroNF() As Long
            Get
                Return Me.nroNumeroNFField
            End Get
            Set
                Me.nroNumeroNFField = value
                Me.RaisePropertyChanged("nroNumeroNF")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroSerieNF() As String
            Get
                Return Me.nroSerieNFField
            End Get
            Set
                Me.nroSerieNFField = value
                Me.RaisePropertyChanged("nroSerieNF")
            End Set
        End Property
        ''' <summary>
        ''' qtdSaida accepts any 64-bit value, negatives included. The setter sets no range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property qtdSaida() As Long
            Get
                Return Me.qtdSaidaField
            End Get
            Set
                Me.qtdSaidaField = value
                Me.RaisePropertyChanged("qtdSaida")
            End Set
        End Property
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpPessoaNF() As String
            Get
                Return Me.tpPessoaNFField
            End Get
            Set
                Me.tpPessoaNFField = value
                Me.RaisePropertyChanged("tpPessoaNF")
            End Set
        End Property
        ''' <summary>
        ''' txtPlaca carries Order 17, the last element, so a property appended after it would take
        ''' 18.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property txtPlaca() As String
            Get
                Return Me.txtPlacaField
            End Get
            Set
                Me.txtPlacaField = value
                Me.RaisePropertyChanged("txtPlaca")
            End Set
        End Property
    End Class
End Namespace
