' Holds one record's data for XML serialization under a fixed element namespace, with each
' property mapped to an unqualified XML element in a set order from 0 to 18. Every setter stores
' its value in the matching private field and then raises PropertyChanged with the property's own
' name, so bound listeners see each assignment, including those made while the XML serializer
' fills the object. The four value-typed members (tipoPessoa, tipoIdent, codMunicipio,
' codMunicipioRenavam) each pair with a Boolean Specified flag. The XML serializer uses that flag
' to decide whether the element is written, and sets it when the element is read. Callers must
' therefore set the flag as well as the value.
Namespace VeiVeiculoSoapWS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://remote.vei.soldaren.teltalix.com/")>  _
Public Class proprietario
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' String fields start as Nothing, and the XML serializer omits an element whose string is
    ''' Nothing, since none of these elements is marked nullable.
    ''' </summary>
    Private nomeField As String

    ''' <summary>
    ''' SByte holds -128 to 127 and defaults to 0, so a 0 here cannot show whether the element was
    ''' present; tipoPessoaFieldSpecified answers that.
    ''' </summary>
    Private tipoPessoaField As SByte

    Private tipoPessoaFieldSpecified As Boolean

    Private cpfCnpjField As String

    ''' <summary>
    ''' Short field; like the other value types, its default of 0 looks the same as a missing
    ''' element unless tipoIdentFieldSpecified is checked.
    ''' </summary>
    Private tipoIdentField As Short

    Private tipoIdentFieldSpecified As Boolean

    Private descIdentField As String

    Private nroIdentField As String

    Private orgaoIdentField As String

    Private ufIdentField As String

    Private enderecoField As String

    Private cepField As String

    ''' <summary>
    ''' Defaults to 0; codMunicipioFieldSpecified, not the value, records whether the element
    ''' exists.
    ''' </summary>
    Private codMunicipioField As Integer

    Private codMunicipioFieldSpecified As Boolean

    Private codMunicipioRenavamField As Integer

    Private codMunicipioRenavamFieldSpecified As Boolean

    Private municipioField As String

    Private msgField As String

    Private codLogradouroField As String

    Private numeroField As String

    Private complementoField As String

    Private bairroField As String

    Private ufEnderecoField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
    Public Property nome() As String
        Get
            Return Me.nomeField
        End Get
        Set
            ' Storing before raising the event means a handler that reads nome back gets the new
            ' value.
            Me.nomeField = value
            ' The event fires on every assignment, even when the new value equals the old one.
            Me.RaisePropertyChanged("nome")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
    Public Property tipoPessoa() As SByte
        Get
            Return Me.tipoPessoaField
        End Get
        Set
            ' Setting the value leaves tipoPessoaSpecified as it was; for example, tipoPessoa = 1
            ' with the flag still False writes no tipoPessoa element.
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
            ' XmlIgnore keeps this flag out of the XML itself; the serializer only consults it
            ' when writing and sets it to True when the element appears on reading.
            Me.tipoPessoaFieldSpecified = value
            Me.RaisePropertyChanged("tipoPessoaSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
    Public Property cpfCnpj() As String
        Get
            Return Me.cpfCnpjField
        End Get
        Set
            ' Any text is accepted as is; no format or length check happens here.
            Me.cpfCnpjField = value
            Me.RaisePropertyChanged("cpfCnpj")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
    Public Property tipoIdent() As Short
        Get
            Return Me.tipoIdentField
        End Get
        Set
            Me.tipoIdentField = value
            Me.RaisePropertyChanged("tipoIdent")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tipoIdentSpecified() As Boolean
        Get
            Return Me.tipoIdentFieldSpecified
        End Get
        Set
            ' Governs only tipoIdent; clearing it drops that element on output while its stored
            ' value stays in tipoIdentField.
            Me.tipoIdentFieldSpecified = value
            Me.RaisePropertyChanged("tipoIdentSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
    Public Property descIdent() As String
        Get
            Return Me.descIdentField
        End Get
        Set
            ' Nothing clears the element from output, but an empty string still writes an empty
            ' element.
            Me.descIdentField = value
            Me.RaisePropertyChanged("descIdent")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
    Public Property nroIdent() As String
        Get
            Return Me.nroIdentField
        End Get
        Set
            Me.nroIdentField = value
            Me.RaisePropertyChanged("nroIdent")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
    Public Property orgaoIdent() As String
        Get
            Return Me.orgaoIdentField
        End Get
        Set
            Me.orgaoIdentField = value
            Me.RaisePropertyChanged("orgaoIdent")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
    Public Property ufIdent() As String
        Get
            Return Me.ufIdentField
        End Get
        Set
            Me.ufIdentField = value
            Me.RaisePropertyChanged("ufIdent")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
    Public Property endereco() As String
        Get
            Return Me.enderecoField
        End Get
        Set
            Me.enderecoField = value
            Me.RaisePropertyChanged("endereco")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
    Public Property cep() As String
        Get
            Return Me.cepField
        End Get
        Set
            Me.cepField = value
            Me.RaisePropertyChanged("cep")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
    Public Property codMunicipio() As Integer
        Get
            Return Me.codMunicipioField
        End Get
        Set
            ' With codMunicipioSpecified True, a value of 0 is written as an element holding 0;
            ' with it False, even a value of 12345 is left out.
            Me.codMunicipioField = value
            Me.RaisePropertyChanged("codMunicipio")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codMunicipioSpecified() As Boolean
        Get
            Return Me.codMunicipioFieldSpecified
        End Get
        Set
            ' Unlike the value setter, this raises the event under the flag's own name, so
            ' listeners see value and flag changes as separate notifications.
            Me.codMunicipioFieldSpecified = value
            Me.RaisePropertyChanged("codMunicipioSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
    Public Property codMunicipioRenavam() As Integer
        Get
            Return Me.codMunicipioRenavamField
        End Get
        Set
            ' Has its own flag, separate from codMunicipio; setting one pair does not affect the
            ' other.
            Me.codMunicipioRenavamField = value
            Me.RaisePropertyChanged("codMunicipioRenavam")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property codMunicipioRenavamSpecified() As Boolean
        Get
            Return Me.codMunicipioRenavamFieldSpecified
        End Get
        Set
            ' Both this flag and codMunicipioRenavam must be set for the element to appear in the
            ' output.
            Me.codMunicipioRenavamFieldSpecified = value
            Me.RaisePropertyChanged("codMunicipioRenavamSpecified")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
    Public Property municipio() As String
        Get
            Return Me.municipioField
        End Get
        Set
            Me.municipioField = value
            Me.RaisePropertyChanged("municipio")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
    Public Property msg() As String
        Get
            Return Me.msgField
        End Get
        Set
            ' Plain string at order 13, read and written like the other text elements.
            Me.msgField = value
            Me.RaisePropertyChanged("msg")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
    Public Property codLogradouro() As String
        Get
            Return Me.codLogradouroField
        End Get
        Set
            Me.codLogradouroField = value
            Me.RaisePropertyChanged("codLogradouro")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
    Public Property numero() As String
        Get
            Return Me.numeroField
        End Get
        Set
            Me.numeroField = value
            Me.RaisePropertyChanged("numero")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
    Public Property complemento() As String
        Get
            Return Me.complementoField
        End Get
        Set
            Me.complementoField = value
            Me.RaisePropertyChanged("complemento")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
    Public Property bairro() As String
        Get
            Return Me.bairroField
        End Get
        Set
            Me.bairroField = value
            Me.RaisePropertyChanged("bairro")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
    Public Property ufEndereco() As String
        Get
            Return Me.ufEnderecoField
        End Get
        Set
            ' Last element, at order 18; once Order is used on one serialized member, the XML
            ' serializer requires it on all of them, so any added element needs an Order too.
            Me.ufEnderecoField = value
            Me.RaisePropertyChanged("ufEndereco")
        End Set
    End Property

    ''' <summary>
    ''' Declared to meet INotifyPropertyChanged; listeners attached here are called by every setter
    ''' above.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so a derived class can raise the same notification for its own members; a new
    ''' event-args object is built on each call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, and otherwise runs each handler at
        ' once on the thread that called the setter.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
