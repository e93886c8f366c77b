' Part of the stand-in web-service server (see Servidor.vb): reads the program's own client
' proxies (WCF ClientBase(Of contract) and ASMX SoapHttpClientProtocol) to learn, for each
' service, the request and reply elements of every operation.
Imports System.Reflection
Imports System.ServiceModel
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>One served operation: its request element, the method that names it and its serializers.</summary>
Public Class Operacao
    Public Metodo As MethodInfo
    Public Elemento As String
    Public Ns As String
    Public TipoRetorno As Type
    Public Entrada As XmlSerializer
    Public Saida As XmlSerializer
    Public Montar As Action(Of Operacao)
End Class

''' <summary>One service: a contract interface (WCF) or a proxy class (ASMX) and its operations.</summary>
Public Class Contrato
    Public Chave As String          ' last segment of the endpoint path, "Service" left out
    Public Tipo As Type
    Public Implementacao As String  ' proxy namespace without "WS": the class that does the work
    Public Operacoes As New Dictionary(Of String, Operacao)

    Public Shared Function Ler(asms As IEnumerable(Of Assembly)) As List(Of Contrato)
        Dim lista As New List(Of Contrato)
        For Each asm In asms
            Dim tipos As Type()
            Try
                tipos = asm.GetTypes()
            Catch ex As ReflectionTypeLoadException
                tipos = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
            End Try
            For Each t In tipos
                Dim c As Contrato = Nothing
                Try
                    If t.BaseType IsNot Nothing AndAlso t.BaseType.IsGenericType AndAlso t.BaseType.GetGenericTypeDefinition Is GetType(ClientBase(Of )) Then
                        c = LerWcf(t, t.BaseType.GetGenericArguments()(0))
                    ElseIf GetType(SoapHttpClientProtocol).IsAssignableFrom(t) Then
                        c = LerAsmx(t)
                    End If
                Catch ex As Exception
                    Console.Error.WriteLine("contrato " & t.FullName & ": " & ex.Message)
                End Try
                If c IsNot Nothing Then
                    c.Implementacao = t.Namespace.Substring(t.Namespace.LastIndexOf("."c) + 1)
                    If c.Implementacao.EndsWith("WS") Then c.Implementacao = c.Implementacao.Substring(0, c.Implementacao.Length - 2)
                    lista.Add(c)
                End If
            Next
        Next
        Return lista
    End Function

    Private Shared Function Nome(t As Type, ParamArray sufixos As String()) As String
        Dim n = t.Name
        For Each s In sufixos
            If n.EndsWith(s) Then n = n.Substring(0, n.Length - s.Length)
        Next
        Return n
    End Function

    ' WCF: each operation of the contract, as a message contract or as plain wrapped parameters.
    Private Shared Function LerWcf(cliente As Type, contrato As Type) As Contrato
        ' Every WCF operation here is given XmlSerializer mappings, whether or not the contract
        ' carries XmlSerializerFormat. WCF, by contrast, uses DataContractSerializer for contracts
        ' that lack that attribute.
        Dim sc = CType(Attribute.GetCustomAttribute(contrato, GetType(ServiceContractAttribute)), ServiceContractAttribute)
        Dim nsC = If(sc IsNot Nothing AndAlso sc.Namespace IsNot Nothing, sc.Namespace, "http://tempuri.org/")
        Dim c As New Contrato With {.Chave = Nome(cliente, "Client", "Port"), .Tipo = contrato}
        For Each m In {contrato}.Concat(contrato.GetInterfaces()).SelectMany(Function(i) i.GetMethods())
            Dim oc = CType(Attribute.GetCustomAttribute(m, GetType(OperationContractAttribute)), OperationContractAttribute)
            If oc Is Nothing Then Continue For
            Dim nomeOp = If(oc.Name, m.Name)
            Dim pars = m.GetParameters()
            Dim op As New Operacao With {.Metodo = m}
            Dim mcEnt = If(pars.Length = 1, CType(Attribute.GetCustomAttribute(pars(0).ParameterType, GetType(MessageContractAttribute)), MessageContractAttribute), Nothing)
            If mcEnt IsNot Nothing Then
                Dim tEnt = pars(0).ParameterType, tSai = m.ReturnType
                op.Elemento = If(mcEnt.WrapperName, tEnt.Name)
                op.Ns = If(mcEnt.WrapperNamespace, nsC)
                op.Montar = Sub(o)
                                Dim imp = Importador(contrato, m)
                                Dim mcSai = CType(Attribute.GetCustomAttribute(tSai, GetType(MessageContractAttribute)), MessageContractAttribute)
                                Dim mSai = MembrosMensagem(tSai, If(mcSai.WrapperNamespace, nsC))
                                o.TipoRetorno = If(mSai.Length > 0, mSai(0).MemberType, Nothing)
                                ' Both mappings are always built with a wrapper element, and the
                                ' message contract's IsWrapped is never read. WCF writes the body
                                ' members without a wrapper when IsWrapped is false.
                                Dim mapas = {imp.ImportMembersMapping(o.Elemento, o.Ns, MembrosMensagem(tEnt, o.Ns), True),
                                             imp.ImportMembersMapping(If(mcSai.WrapperName, tSai.Name), If(mcSai.WrapperNamespace, nsC), mSai, True)}
                                o.Entrada = Serializador(mapas(0)) : o.Saida = Serializador(mapas(1))
                            End Sub
            Else
                op.Elemento = nomeOp
                op.Ns = nsC
                op.Montar = Sub(o) MontarParametros(o, Importador(contrato, m), nsC, nomeOp & "Response", nsC, nomeOp & "Result")
            End If
            c.Operacoes(op.Ns & "|" & op.Elemento) = op
        Next
        Return c
    End Function

    ' ASMX: each method marked SoapDocumentMethod, wrapped parameters.
    Private Shared Function LerAsmx(t As Type) As Contrato
        Dim wb = CType(Attribute.GetCustomAttribute(t, GetType(System.Web.Services.WebServiceBindingAttribute)), System.Web.Services.WebServiceBindingAttribute)
        Dim nsB = If(wb IsNot Nothing AndAlso Not String.IsNullOrEmpty(wb.Namespace), wb.Namespace, "http://tempuri.org/")
        Dim c As New Contrato With {.Chave = Nome(t, "Service"), .Tipo = t}
        For Each m In t.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
            Dim sd = CType(Attribute.GetCustomAttribute(m, GetType(SoapDocumentMethodAttribute)), SoapDocumentMethodAttribute)
            If sd Is Nothing Then Continue For
            Dim nsE = If(String.IsNullOrEmpty(sd.RequestNamespace), nsB, sd.RequestNamespace)
            Dim nsS = If(String.IsNullOrEmpty(sd.ResponseNamespace), nsB, sd.ResponseNamespace)
            Dim elemS = If(String.IsNullOrEmpty(sd.ResponseElementName), m.Name & "Response", sd.ResponseElementName)
            Dim op As New Operacao With {.Metodo = m, .Ns = nsE, .Elemento = If(String.IsNullOrEmpty(sd.RequestElementName), m.Name, sd.RequestElementName)}
            ' The mappings are always wrapped and literal, because this code ignores the
            ' ParameterStyle and Use of SoapDocumentMethod. In ASMX those settings can make the
            ' parameters bare or SOAP-encoded.
            op.Montar = Sub(o)
                            Dim imp As New XmlReflectionImporter()
                            imp.IncludeTypes(t)
                            MontarParametros(o, imp, nsE, elemS, nsS, m.Name & "Result")
                        End Sub
            c.Operacoes(op.Ns & "|" & op.Elemento) = op
        Next
        Return c
    End Function

    Private Shared Function Importador(contrato As Type, m As MethodInfo) As XmlReflectionImporter
        Dim imp As New XmlReflectionImporter()
        For Each k As ServiceKnownTypeAttribute In m.GetCustomAttributes(GetType(ServiceKnownTypeAttribute), True).Concat(contrato.GetCustomAttributes(GetType(ServiceKnownTypeAttribute), True))
            If k.Type IsNot Nothing Then imp.IncludeType(k.Type)
        Next
        Return imp
    End Function

    ' Request and reply made of the method's own parameters and return value.
    Private Shared Sub MontarParametros(o As Operacao, imp As XmlReflectionImporter, nsE As String, elemS As String, nsS As String, nomeRet As String)
        Dim m = CType(o.Metodo, MethodInfo)
        Dim ent = m.GetParameters().Select(Function(p) Membro(p.Name, p.ParameterType, New XmlAttributes(p), NomeParam(p, p.Name), nsE)).ToArray()
        Dim sai As XmlReflectionMember() = {}
        If m.ReturnType IsNot GetType(Void) Then
            sai = {Membro("return", m.ReturnType, New XmlAttributes(m.ReturnParameter), NomeParam(m.ReturnParameter, nomeRet), nsS)}
            o.TipoRetorno = m.ReturnType
        End If
        o.Entrada = Serializador(imp.ImportMembersMapping(o.Elemento, o.Ns, ent, True))
        o.Saida = Serializador(imp.ImportMembersMapping(elemS, nsS, sai, True))
    End Sub

    ' One mapping per call: Mono keys members mappings by their types, so a request and a reply
    ' that carry the same type cannot share one FromMappings call.
    Private Shared Function Serializador(m As XmlMembersMapping) As XmlSerializer
        Return XmlSerializer.FromMappings({m})(0)
    End Function

    Private Shared Function NomeParam(p As ParameterInfo, padrao As String) As String
        Dim mp = CType(Attribute.GetCustomAttribute(p, GetType(MessageParameterAttribute)), MessageParameterAttribute)
        Return If(mp IsNot Nothing AndAlso mp.Name IsNot Nothing, mp.Name, padrao)
    End Function

    ' The body members of a message contract, in wire order (Order, then name).
    Private Shared Function MembrosMensagem(t As Type, ns As String) As XmlReflectionMember()
        Dim l As New List(Of Tuple(Of Integer, String, XmlReflectionMember))
        For Each mi In t.GetMembers(BindingFlags.Public Or BindingFlags.Instance)
            Dim a = CType(Attribute.GetCustomAttribute(mi, GetType(MessageBodyMemberAttribute)), MessageBodyMemberAttribute)
            If a Is Nothing Then Continue For
            Dim tipo = If(TypeOf mi Is FieldInfo, CType(mi, FieldInfo).FieldType, CType(mi, PropertyInfo).PropertyType)
            Dim nome = If(a.Name, mi.Name)
            l.Add(Tuple.Create(a.Order, nome, Membro(mi.Name, tipo, New XmlAttributes(mi), nome, If(a.Namespace, ns))))
        Next
        Return l.OrderBy(Function(x) x.Item1).ThenBy(Function(x) x.Item2, StringComparer.Ordinal).Select(Function(x) x.Item3).ToArray()
    End Function

    Private Shared Function Membro(nome As String, tipo As Type, at As XmlAttributes, elem As String, ns As String) As XmlReflectionMember
        If at.XmlElements.Count = 0 AndAlso at.XmlArray Is Nothing Then
            at.XmlElements.Add(New XmlElementAttribute(elem) With {.Namespace = ns})
        End If
        For Each e As XmlElementAttribute In at.XmlElements
            If String.IsNullOrEmpty(e.ElementName) Then e.ElementName = elem
            If e.Form <> Xml.Schema.XmlSchemaForm.Unqualified AndAlso String.IsNullOrEmpty(e.Namespace) Then e.Namespace = ns
        Next
        If at.XmlArray IsNot Nothing Then
            If String.IsNullOrEmpty(at.XmlArray.ElementName) Then at.XmlArray.ElementName = elem
            If at.XmlArray.Form <> Xml.Schema.XmlSchemaForm.Unqualified AndAlso String.IsNullOrEmpty(at.XmlArray.Namespace) Then at.XmlArray.Namespace = ns
        End If
        Return New XmlReflectionMember With {.MemberName = nome, .MemberType = tipo, .XmlAttributes = at}
    End Function
End Class
