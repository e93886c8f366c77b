' Holds one equipment record exchanged with an XML web service, and maps each public property to
' an unqualified XML element in a fixed order. XmlSerializer reads and writes these properties.
' The four value-type members each have a companion Boolean that decides whether their element
' appears at all, because a SByte, Short or Integer cannot be Nothing. Every setter stores its
' value and then raises PropertyChanged with the property's name, so listeners see changes made by
' code and by deserialization alike. To send one of those four values, a caller must set both the
' value and its Specified flag.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System
Imports System.Xml.Serialization

Namespace Servidor.Webservices.ScaEquiptoWS
    
    ''' <summary>
    ''' XmlInclude lets the serializer handle equiptoPesqED instances wherever an equiptoED is
    ''' declared, writing an xsi:type attribute. Without it, serializing that subclass through an
    ''' equiptoED reference throws. XmlType places the type in the service's namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.procergs.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(NorteNix.Servidor.Webservices.ScaEquiptoWS.equiptoPesqED))>  _
    Public Class equiptoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for ativo. Its default of 0 cannot be told apart from a received 0 unless
        ''' ativoFieldSpecified is also checked.
        ''' </summary>
        Private ativoField As SByte
        
        Private ativoFieldSpecified As Boolean
        
        Private codAmbienteField As SByte
        
        Private codAmbienteFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private imeiField As String
        
        Private modeloField As String
        
        Private nroIntEquipField As Integer
        
        Private nroIntEquipFieldSpecified As Boolean
        
        Private tipoEquipField As Short
        
        Private tipoEquipFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 through 8 fixes the element sequence. Once any member has an Order,
        ''' XmlSerializer requires every serialized member to have one, so a new property needs its
        ''' own unused Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ativo() As SByte
            Get
                Return Me.ativoField
            End Get
            Set
                Me.ativoField = value
                ' The field is assigned before the event fires, so handlers that read ativo see
                ' the new value.
                Me.RaisePropertyChanged("ativo")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer uses the name pattern ativo plus
        ''' Specified to skip ativo on write when this is False, and sets it True when the element
        ''' is read. For example, ativo = 1 with ativoSpecified False sends no ativo element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ativoSpecified() As Boolean
            Get
                Return Me.ativoFieldSpecified
            End Get
            Set
                Me.ativoFieldSpecified = value
                Me.RaisePropertyChanged("ativoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codAmbiente() As SByte
            Get
                Return Me.codAmbienteField
            End Get
            Set
                Me.codAmbienteField = value
                Me.RaisePropertyChanged("codAmbiente")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as ativoSpecified. A codAmbiente absent from a response leaves this False
        ''' and codAmbiente at 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codAmbienteSpecified() As Boolean
            Get
                Return Me.codAmbienteFieldSpecified
            End Get
            Set
                Me.codAmbienteFieldSpecified = value
                Me.RaisePropertyChanged("codAmbienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Reference-typed members have no Specified flag. A Nothing value is simply left out of
        ''' the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' A String like descricao and modelo, so leaving it Nothing omits the element, while an
        ''' empty string still writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property imei() As String
            Get
                Return Me.imeiField
            End Get
            Set
                Me.imeiField = value
                Me.RaisePropertyChanged("imei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntEquip() As Integer
            Get
                Return Me.nroIntEquipField
            End Get
            Set
                Me.nroIntEquipField = value
                Me.RaisePropertyChanged("nroIntEquip")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether nroIntEquip is written. A zero from a response is real only when this
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipSpecified() As Boolean
            Get
                Return Me.nroIntEquipFieldSpecified
            End Get
            Set
                Me.nroIntEquipFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short, unlike the SByte members ativo and codAmbiente. Values outside the Short range
        ''' cannot be deserialized into it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tipoEquip() As Short
            Get
                Return Me.tipoEquipField
            End Get
            Set
                Me.tipoEquipField = value
                Me.RaisePropertyChanged("tipoEquip")
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the four flags. tipoEquip is written only while this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoEquipSpecified() As Boolean
            Get
                Return Me.tipoEquipFieldSpecified
            End Get
            Set
                Me.tipoEquipFieldSpecified = value
                Me.RaisePropertyChanged("tipoEquipSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter, including the Specified flags, so setting a value and its flag
        ''' produces two notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter passes through here. It raises the event even when the new value equals the
        ''' old one, and with no subscribers RaiseEvent does nothing. Being Protected, it is also
        ''' available to derived types.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
