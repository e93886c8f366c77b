' Models a vehicle model for XML exchange, with its brand, generic model, vehicle type, name,
' number and a status string. Setters store the value and then call the inherited
' RaisePropertyChanged with the property's name. nroIntModelo is the only value type paired with a
' Specified flag; comecaCom has none, so it is always written.
Namespace CdvGrupoWS

    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.5483"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cdv.teltalix.com")>  _
    Public Class modeloED
        Inherits baseOrgCdvED

        ''' <summary>
        ''' With no Specified pair, comecaCom is written on every serialization. A default False
        ''' therefore goes out as false and cannot be told from an explicit False.
        ''' </summary>
        Private comecaComField As Boolean

        Private marcaEDField As marcaED

        Private modeloGenericoEDField As modeloGenericoED

        Private nomeModeloField As String

        ''' <summary>
        ''' Written only while nroIntModeloFieldSpecified is True, so a fresh modeloED sends no
        ''' nroIntModelo element.
        ''' </summary>
        Private nroIntModeloField As Long

        Private nroIntModeloFieldSpecified As Boolean

        Private tipoVeiculoEDField As tipoVeiculoED

        Private tpSituacaoField As String

        ''' <summary>
        ''' Order 0 makes comecaCom the first element of this type, and it is written without the
        ''' type's namespace.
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

        ''' <summary>
        ''' Nested brand object; Nothing leaves the element out, and a value is written in full
        ''' inside it.
        ''' </summary>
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

        ''' <summary>
        ''' nroIntModelo = 15 with nroIntModeloSpecified False writes nothing; once the flag is set
        ''' True, a 15 element is written.
        ''' </summary>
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
        ''' XmlIgnore keeps this flag out of the XML, and XmlSerializer sets it True when it reads
        ''' an nroIntModelo element.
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

        ''' <summary>
        ''' Last element, at Order 6: a status string stored unchanged and omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property tpSituacao() As String
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As String)
                ' Raised even when the same value is assigned again.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

    End Class

End Namespace
