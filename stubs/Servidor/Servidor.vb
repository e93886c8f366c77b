' Stand-in for the server behind the program's web services: the WCF "Soap" and "RNImpl"
' services that CCdvGen.CreateWS / FunServ.CreateObjWebService reach, the ASMX/WSE3 services of
' CCdvGen.ConsultasBaseEstadual.vb, the REST vehicle query by gearbox and accreditation certificate, and the SOE-Proxy
' permission list. It listens on 127.0.0.1 only, finds each operation on the program's own proxies
' (SELTETOR.dll, NorteNix.dll), runs it on the data it keeps in memory (seeded from Dados.xml) and
' answers in SOAP 1.1.
' Start: mono Servidor.exe [port (8095)] [seed file (Dados.xml beside the exe)]
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Xml

Public Module Servidor
    Private Const SOAP As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Private moContratos As Dictionary(Of String, List(Of Contrato))
    Private ReadOnly moImpl As New Dictionary(Of String, Object)

    Public Sub Main(args As String())
        Dim porta = If(args.Length > 0, args(0), "8095")
        Dim dados = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Dados.xml"))
        Loja.Carrega(dados)
        Dim asms = {"SELTETOR", "NorteNix"}.Select(Function(n) Assembly.Load(n))
        moContratos = Contrato.Ler(asms).GroupBy(Function(c) c.Chave.ToLowerInvariant()).ToDictionary(Function(g) g.Key, Function(g) g.ToList())
        Dim ouvinte As New HttpListener()
        ouvinte.Prefixes.Add("http://127.0.0.1:" & porta & "/")
        ouvinte.Start()
        Console.WriteLine("Servidor em http://127.0.0.1:" & porta & "/ (" & moContratos.Count & " serviços)")
        Do
            Dim ctx = ouvinte.GetContext()
            Try
                ' One connection a request.
                ctx.Response.KeepAlive = False
                Atende(ctx)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
            Finally
                ctx.Response.Close()
            End Try
        Loop
    End Sub

    Private Sub Atende(ctx As HttpListenerContext)
        Dim caminho = ctx.Request.Url.AbsolutePath.Trim("/"c)
        If caminho.Contains("seguranca/listaPermissao/") Then
            Escreve(ctx, 200, "application/json", Permissoes.Lista(ctx.Request.Headers("organizacao"), ctx.Request.Headers("matricula"), caminho.Substring(caminho.LastIndexOf("/"c) + 1)))
            Return
        End If
        If caminho.EndsWith("rest/renavam/consultaVeiculoPorCaixaDeCambio") Then
            Dim nro = ctx.Request.QueryString("nroCaixaCambio")
            If String.IsNullOrEmpty(nro) Then Escreve(ctx, 400, "text/plain", "nroCaixaCambio") Else Escreve(ctx, 200, "application/json", SisVeiculoSoap.PorCaixaDeCambio(nro))
            Return
        End If
        If caminho.EndsWith("rest/empresa/certificadoEmpresa") Then
            Escreve(ctx, 200, "application/json", Empresa.CertificadoEmpresa(ctx.Request.QueryString("codCliente")))
            Return
        End If
        Dim doc As New XmlDocument()
        doc.Load(ctx.Request.InputStream)
        Dim corpo = doc.DocumentElement.ChildNodes.OfType(Of XmlElement).FirstOrDefault(Function(e) e.LocalName = "Body")
        Dim pedido = corpo?.ChildNodes.OfType(Of XmlElement).FirstOrDefault()
        Dim op As Operacao = Nothing, impl As String = Nothing
        Try
            If pedido Is Nothing Then Throw New Exception("Pedido SOAP sem corpo.")
            Acha(caminho, pedido, op, impl)
            If op.Entrada Is Nothing Then op.Montar(op)
            Dim args = CType(op.Entrada.Deserialize(New XmlNodeReader(pedido)), Object())
            Console.WriteLine(impl & "." & op.Metodo.Name)
            Dim ret = Invoca(impl, op.Metodo.Name, args)
            Dim sai = If(op.TipoRetorno Is Nothing, New Object() {}, New Object() {Conv.Para(ret, op.TipoRetorno)})
            Dim sb As New StringBuilder()
            Using w = XmlWriter.Create(sb, New XmlWriterSettings With {.OmitXmlDeclaration = True})
                w.WriteStartElement("s", "Envelope", SOAP)
                w.WriteStartElement("s", "Body", SOAP)
                op.Saida.Serialize(w, sai)
                w.WriteEndElement() : w.WriteEndElement()
            End Using
            Escreve(ctx, 200, "text/xml; charset=utf-8", sb.ToString())
        Catch ex As Exception
            While (TypeOf ex Is TargetInvocationException OrElse TypeOf ex Is InvalidOperationException) AndAlso ex.InnerException IsNot Nothing
                ex = ex.InnerException
            End While
            Console.WriteLine("  falha: " & ex.Message)
            Escreve(ctx, 500, "text/xml; charset=utf-8", "<s:Envelope xmlns:s=""" & SOAP & """><s:Body><s:Fault><faultcode>s:Server</faultcode><faultstring>" &
                    System.Security.SecurityElement.Escape(ex.Message) & "</faultstring><detail/></s:Fault></s:Body></s:Envelope>")
        End Try
    End Sub

    ' The service is the last segment of the path ("Service" left out); where two share it
    ' (cdv/VeiculoSoap, vei/VeiculoSoap) an ASMX proxy answers first (its vehicle reply carries the
    ' gearbox the WCF one lacks), then the proxy namespace that starts like the path.
    Private Sub Acha(caminho As String, pedido As XmlElement, ByRef op As Operacao, ByRef impl As String)
        Dim partes = caminho.Split("/"c)
        Dim chave = partes.Last()
        If chave.EndsWith("Service") Then chave = chave.Substring(0, chave.Length - 7)
        Dim lista As List(Of Contrato) = Nothing
        If Not moContratos.TryGetValue(chave.ToLowerInvariant(), lista) Then Throw New Exception("Serviço desconhecido: " & caminho)
        Dim k = pedido.NamespaceURI & "|" & pedido.LocalName
        For Each c In lista.OrderBy(Function(x) x.Tipo.IsInterface).ThenByDescending(Function(x) x.Implementacao.StartsWith(partes(0), StringComparison.OrdinalIgnoreCase))
            If c.Operacoes.TryGetValue(k, op) Then impl = c.Implementacao : Return
        Next
        Throw New Exception("Operação desconhecida em " & caminho & ": " & pedido.LocalName)
    End Sub

    ' Runs the operation on the class named after the proxy namespace (e.g. CdvPecaSoap).
    Private Function Invoca(impl As String, nome As String, args As Object()) As Object
        Dim obj As Object = Nothing
        If Not moImpl.TryGetValue(impl, obj) Then
            Dim t = GetType(Servidor).Assembly.GetType("Servidor." & impl)
            If t IsNot Nothing Then obj = Activator.CreateInstance(t)
            moImpl(impl) = obj
        End If
        Dim m = obj?.GetType().GetMethods().FirstOrDefault(Function(x) x.Name = nome AndAlso x.GetParameters().Length = args.Length)
        If m Is Nothing Then Throw New Exception("Operação " & impl & "." & nome & " não disponível no servidor de teste.")
        Return m.Invoke(obj, args)
    End Function

    Private Sub Escreve(ctx As HttpListenerContext, status As Integer, tipo As String, texto As String)
        Dim b = Encoding.UTF8.GetBytes(texto)
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = tipo
        ctx.Response.ContentLength64 = b.Length
        ctx.Response.OutputStream.Write(b, 0, b.Length)
    End Sub
End Module
