Option Strict Off
Option Explicit On

Namespace Servidor.Webservices.ScaEquiptoWS

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class desativaResponse
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the equiptoED read from the return element. It stays Nothing when that element is
        ''' absent from the XML.
        ''' </summary>
        Private returnField As equiptoED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As equiptoED
            Get
                Return Me.returnField
            End Get
            Set
                ' The setter raises PropertyChanged on every assignment, even when the same record
                ' is assigned again.
                Me.returnField = value
                Me.RaisePropertyChanged("return")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in VB does nothing when no handler is attached, so this line needs no
            ' null check.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4016"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipto.sca.teltalix.com/")>  _
    Public Class desativa
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This is the XmlSerializer type for a desativa body holding one arg0 record. The
        ''' desativaRequest message contract below carries the same payload for the proxy's desativa
        ''' call.
        ''' </summary>
        Private arg0Field As equiptoED

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As equiptoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' As in desativaResponse, every assignment raises the notice, with no comparison
                ' against the old value.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped with WrapperName inclui makes the body a single inclui element in the equipto
    ''' namespace, holding arg0. The wrapper name and namespace must match what the service expects
    ''' for the call to be recognized.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest

        ''' <summary>
        ''' Form Unqualified writes arg0 with no namespace even though its wrapper is qualified.
        ''' Order 0 places it first, and it is the only child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public arg0 As equiptoED

        ''' <summary>
        ''' The proxy's inclui method uses this parameterless constructor and then assigns arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As equiptoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The wrapper read from the reply body is incluiResponse, and its single return child fills
    ''' the [return] field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1

        ''' <summary>
        ''' Brackets let the VB keyword Return serve as the field name, so the element read is named
        ''' return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public [return] As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As equiptoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Same wrapping as incluiRequest but under the altera wrapper name. Only the wrapper element
    ''' differs, so the same equiptoED can be passed to either call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public arg0 As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As equiptoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1

        ''' <summary>
        ''' The record returned by the service is a new deserialized object, not the arg0 instance
        ''' that was sent, and altera hands that object back.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public [return] As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As equiptoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' This is the message contract for the proxy's desativa call. Its body has the same layout as
    ''' the desativa XML type above: one unqualified arg0 inside a desativa wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaRequest

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public arg0 As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As equiptoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' The name ends in 1 because the XML type desativaResponse above already uses the plain name.
    ''' Both describe a return element inside a desativaResponse wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public [return] As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As equiptoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Same single-record shape as desativaRequest. Only the reativa wrapper name tells the two
    ''' apart on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reativa", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class reativaRequest

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public arg0 As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As equiptoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="reativaResponse", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class reativaResponse1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public [return] As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As equiptoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' consultaSimples sends a full equiptoED and gets one back, so the query input and the answer
    ''' share one type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public arg0 As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As equiptoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public [return] As equiptoED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As equiptoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Unlike the other requests, lista carries an equiptoPesqED, and listaResponse1 returns the
    ''' same type, so that record both goes out and comes back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public arg0 As equiptoPesqED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal arg0 As equiptoPesqED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://equipto.sca.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse1

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipto.sca.teltalix.com/", Order:=0)>  _
        Public [return] As equiptoPesqED

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal [return] As equiptoPesqED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class

    ''' <summary>
    ''' Proxy over a ClientBase channel. Each public method wraps its argument in the request
    ''' message, calls through the interface and returns the record of the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ScaEquiptoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ScaEquiptoRNImpl)
        Implements ScaEquiptoRNImpl

        ''' <summary>
        ''' Takes the client endpoint for this contract from the application configuration.
        ''' ClientBase throws at construction if no such endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks the client endpoint element by its name in configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Keeps the binding of the named endpoint but sends to remoteAddress instead of the
        ''' configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration, because the binding and address passed in fully define the
        ''' channel.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the contract member. EditorBrowsable Advanced hides it from
        ''' IntelliSense, and it only forwards the message contract to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ScaEquiptoWS_ScaEquiptoRNImpl_inclui(ByVal request As incluiRequest) As incluiResponse1 Implements ScaEquiptoRNImpl.inclui
            ' ClientBase creates the channel on first use. A transport error or SOAP fault from
            ' this call surfaces as an exception through the public inclui.
            Return MyBase.Channel.inclui(request)
        End Function

        ''' <summary>
        ''' This is the public form of the call: it wraps arg0 in an incluiRequest, sends it and
        ''' unwraps the record. arg0 is serialized exactly as passed, with no checks here.
        ''' </summary>
        Public Function inclui(ByVal arg0 As equiptoED) As equiptoED
            Dim inValue As incluiRequest = New incluiRequest()
            inValue.arg0 = arg0
            ' The cast to ScaEquiptoRNImpl is needed to reach the explicit implementation above,
            ' whose method name is not inclui.
            Dim retVal As incluiResponse1 = CType(Me,ScaEquiptoRNImpl).inclui(inValue)
            ' If the reply has no return element, this returns Nothing instead of throwing, so a
            ' Nothing result is possible.
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ScaEquiptoWS_ScaEquiptoRNImpl_altera(ByVal request As alteraRequest) As alteraResponse1 Implements ScaEquiptoRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function

        ''' <summary>
        ''' Follows the same request, send and unwrap steps as inclui, under the altera wrapper.
        ''' </summary>
        Public Function altera(ByVal arg0 As equiptoED) As equiptoED
            Dim inValue As alteraRequest = New alteraRequest()
            inValue.arg0 = arg0
            Dim retVal As alteraResponse1 = CType(Me,ScaEquiptoRNImpl).altera(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ScaEquiptoWS_ScaEquiptoRNImpl_desativa(ByVal request As desativaRequest) As desativaResponse1 Implements ScaEquiptoRNImpl.desativa
            Return MyBase.Channel.desativa(request)
        End Function

        ''' <summary>
        ''' desativa, reativa and consultaSimples repeat the inclui pattern. Only the request type,
        ''' wrapper element and interface member change.
        ''' </summary>
        Public Function desativa(ByVal arg0 As equiptoED) As equiptoED
            Dim inValue As desativaRequest = New desativaRequest()
            inValue.arg0 = arg0
            Dim retVal As desativaResponse1 = CType(Me,ScaEquiptoRNImpl).desativa(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ScaEquiptoWS_ScaEquiptoRNImpl_reativa(ByVal request As reativaRequest) As reativaResponse1 Implements ScaEquiptoRNImpl.reativa
            Return MyBase.Channel.reativa(request)
        End Function

        ''' <summary>
        ''' As in inclui, an absent return element in the reativa reply yields Nothing.
        ''' </summary>
        Public Function reativa(ByVal arg0 As equiptoED) As equiptoED
            Dim inValue As reativaRequest = New reativaRequest()
            inValue.arg0 = arg0
            Dim retVal As reativaResponse1 = CType(Me,ScaEquiptoRNImpl).reativa(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ScaEquiptoWS_ScaEquiptoRNImpl_consultaSimples(ByVal request As consultaSimplesRequest) As consultaSimplesResponse1 Implements ScaEquiptoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function

        ''' <summary>
        ''' The query record goes out whole, and the answer comes back as a separate equiptoED.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As equiptoED) As equiptoED
            Dim inValue As consultaSimplesRequest = New consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As consultaSimplesResponse1 = CType(Me,ScaEquiptoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ScaEquiptoWS_ScaEquiptoRNImpl_lista(ByVal request As listaRequest) As listaResponse1 Implements ScaEquiptoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function

        ''' <summary>
        ''' Takes and returns equiptoPesqED rather than equiptoED, with the same wrap, cast and
        ''' unwrap order as the other calls.
        ''' </summary>
        Public Function lista(ByVal arg0 As equiptoPesqED) As equiptoPesqED
            Dim inValue As listaRequest = New listaRequest()
            inValue.arg0 = arg0
            Dim retVal As listaResponse1 = CType(Me,ScaEquiptoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function

    End Class
End Namespace
