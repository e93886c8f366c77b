' Calls a remote business method through a web-service client: parameter objects are turned into
' an XML request, and the XML reply is turned back into .NET objects by reflection. Metodo drives
' the flow, sending each parameter through XmlAnexaObjeto, which walks public fields recursively
' and wraps each one with XmlAnexaCampo. It then reads the reply and either deserializes the error
' into moErroPeso or rebuilds the result through ProcessaRetorno. Per-type sentinel constants mark
' "no value": InicializaED fills fields with them, and the serializer leaves such fields out.
' Erro, MsgErro and Resultado read instance fields that every Metodo call resets first, so they
' describe only the latest call.
Imports NorteNix.Util
Imports NorteNix.Exceptions
Imports NorteNix.Servidor.Peso.ED

Namespace Servidor.Peso
    Public Class PesoObj
#Region "Constantes"
        ''' <summary>
        ''' Sentinels meaning "no value" for each type. XmlAnexaObjeto omits fields that hold them,
        ''' and ProcessaRetorno turns them back into empty or zero values.
        ''' </summary>
        Friend Const glLONG_NULO As Long = -2147483647
        Friend Const gsSTRING_NULO As String = "NULL"
        Friend Const gbytBYTE_NULO As Byte = &HFE
        Friend Const gdblDOUBLE_NULO As Double = -2147483647
        Friend Const giINTEGER_NULO As Integer = -32767
        Friend Const gdtDATE_NULO As Date = #1/2/0100#
#End Region
        Dim msAplicacaoJava As String
        Dim msPacoteJava As String
        ''' <summary>
        ''' Simple name of the assembly, used as the namespace prefix when ProcessaRetorno creates
        ''' reply types that it does not know by name.
        ''' </summary>
        Dim msNomeDLL As String

        ''' <summary>
        ''' Set only when a reply reports an error; Nothing means the last call succeeded.
        ''' </summary>
        Dim moErroPeso As PesoErr = Nothing
        Dim moRetorno As Object
        Dim moAssembly As System.Reflection.Assembly
        ''' <summary>
        ''' Kept only so the creation-failure message in ProcessaRetorno can name the method being
        ''' run.
        ''' </summary>
        Dim msMetodo As String
        ''' <summary>
        ''' Selects how Metodo fills the RN and RNHome tags; the setter accepts only "2" or "3".
        ''' </summary>
        Dim msVersaoEjb As String = "2"

        Public Sub New(ByVal aplicacaoJava As String, _
                        ByVal pacoteObjetoJava As String, _
                        ByVal executingAssembly As System.Reflection.Assembly)
            msAplicacaoJava = aplicacaoJava
            msPacoteJava = pacoteObjetoJava
            moAssembly = executingAssembly

            ' The assembly full name has the form "Name, Culture=..., ..." so the text before the
            ' first comma is the simple name, e.g. "Foo, Culture=neutral" gives "Foo".
            If moAssembly.FullName.Contains(",") Then
                msNomeDLL = moAssembly.FullName.Split(",")(0).Trim
            Else
                msNomeDLL = moAssembly.FullName
            End If
        End Sub

#Region "Propriedades Publicas"
        Public Property VersaoEjb() As String
            Get
                Return msVersaoEjb
            End Get
            Set(ByVal value As String)
                If (value <> "2") And (value <> "3") Then
                    Throw New Exception("Versão Ejb não prevista")
                End If
                msVersaoEjb = value
            End Set
        End Property
        Public ReadOnly Property Erro() As Boolean
            Get
                Return Not (moErroPeso Is Nothing)
            End Get
        End Property
        ''' <summary>
        ''' Returns only 0 or 1, taken from whether an error object exists, not a code read from the
        ''' error itself.
        ''' </summary>
        Public Readonly Property NroErro() As Integer
            Get
                If moErroPeso Is Nothing Then
                    Return 0
                Else
                    Return 1
                End If
            End Get
        End Property
        Public ReadOnly Property MsgErro() As String
            Get
                If moErroPeso Is Nothing Then
                    Return ""
                Else
                    Return moErroPeso.msg
                End If
            End Get
        End Property
        Public ReadOnly Property Resultado() As Object
            Get
                Return moRetorno
            End Get
        End Property
        ''' <summary>
        ''' Passes the current moErroPeso to FunGen.TrataErro, and that field is Nothing after a
        ''' successful call.
        ''' </summary>
        Public Sub TrataErro()
            FunGen.TrataErro(New PesoExecMetodoException(moErroPeso))
        End Sub
#End Region

        ''' <summary>
        ''' Call this on a new parameter object before filling it, so any field the caller leaves
        ''' alone still holds its sentinel and XmlAnexaObjeto leaves it out of the request. Public
        ''' fields are matched by type name; Boolean, ArrayList and any unlisted type keep their
        ''' current values, and fields named pacote or cast are skipped whatever their case.
        ''' </summary>
        Public Shared Sub InicializaED(ByVal obj As Object)
            Dim Field As System.Reflection.FieldInfo
            Dim t As String
            ' GetFields is read again on every pass, and the loop index is an Int16.
            For i As Int16 = 0 To obj.GetType.GetFields.Length - 1

                Field = obj.GetType.GetFields.GetValue(i)

                If LCase(Field.Name) = "pacote" Or LCase(Field.Name) = "cast" Then
                    'não precisa inicializar o pacote
                Else
                    t = Field.FieldType.Name
                    Select Case t
                        Case "String"
                            CallByName(obj, Field.Name, CallType.Set, gsSTRING_NULO)
                        Case "Boolean"
                        Case "Double", "Decimal"
                            CallByName(obj, Field.Name, CallType.Set, gdblDOUBLE_NULO)
                        Case "Long", "Integer", "Int32", "Int64"
                            CallByName(obj, Field.Name, CallType.Set, glLONG_NULO)
                        Case "Short", "Int16"
                            CallByName(obj, Field.Name, CallType.Set, giINTEGER_NULO)
                        Case "Byte"
                            CallByName(obj, Field.Name, CallType.Set, gbytBYTE_NULO)
                        Case "Date", "DateTime"
                            CallByName(obj, Field.Name, CallType.Set, gdtDATE_NULO)
                        Case "ArrayList"
                            'arraylist não é inicializado, para não reconstruir a coleção de objetos ou atributos
                    End Select

                End If
            Next
        End Sub

        ''' <summary>
        ''' Used on objects that ProcessaRetorno creates from a reply: fields get empty or zero
        ''' values rather than sentinels, so fields missing from the XML read as blank. Date fields
        ''' are left untouched.
        ''' </summary>
        Private Shared Sub InicializaED_Retorno(ByVal obj As Object)
            Dim Field As System.Reflection.FieldInfo
            Dim t As String
            For i As Int16 = 0 To obj.GetType.GetFields.Length - 1
                Field = obj.GetType.GetFields.GetValue(i)
                If LCase(Field.Name) = "pacote" Or LCase(Field.Name) = "cast" Then
                    'não precisa inicializar o pacote
                Else
                    t = Field.FieldType.Name
                    Select Case t
                        Case "String"
                            CallByName(obj, Field.Name, CallType.Set, "")
                        Case "Boolean"
                        Case "Double", "Decimal"
                            CallByName(obj, Field.Name, CallType.Set, 0D)
                        Case "Long", "Integer", "Int32", "Int64"
                            CallByName(obj, Field.Name, CallType.Set, 0)
                        Case "Short", "Int16"
                            CallByName(obj, Field.Name, CallType.Set, 0)
                        Case "Byte"
                            CallByName(obj, Field.Name, CallType.Set, 0)
                        Case "Date"
                        Case "DateTime"
                        Case "ArrayList"
                            'arraylist não é inicializado, para não reconstruir a coleção de objetos ou atributos
                    End Select
                End If
            Next
        End Sub

#Region "Funções particulares"
        ''' <summary>
        ''' The value is inserted as is; callers escape plain text first with XmlEscapa.
        ''' </summary>
        Private Function XmlAnexaTag(ByVal tag As String, ByVal valor As String) As String
            Return "<" & tag & ">" & valor & "</" & tag & ">"
        End Function
        Private Function XmlEscapa(ByVal valor As String) As String
            Return System.Security.SecurityElement.Escape(valor)
        End Function
        ''' <summary>
        ''' ValP is not escaped because it may hold nested markup from XmlAnexaObjeto. For example,
        ''' ("x", "java.lang.Long", "5") gives
        ''' &lt;P&gt;&lt;NomP&gt;x&lt;/NomP&gt;&lt;TipP&gt;java.lang.Long&lt;/TipP&gt;&lt;ValP&gt;5&lt;/ValP&gt;&lt;/P&gt;.
        ''' </summary>
        Private Function XmlAnexaCampo(ByVal nome As String, ByVal tipo As String, ByVal valor As String) As String
            Dim mstr As String = ""
            mstr &= XmlAnexaTag("NomP", XmlEscapa(nome))
            mstr &= XmlAnexaTag("TipP", XmlEscapa(tipo))
            mstr &= XmlAnexaTag("ValP", valor)
            mstr = XmlAnexaTag("P", mstr)
            Return mstr
        End Function
        ''' <summary>
        ''' Returns the concatenated &lt;P&gt; elements for every public field that holds a value,
        ''' mapping .NET type names to Java class names. If every field holds its sentinel, the
        ''' result is an empty string.
        ''' </summary>
        Private Function XmlAnexaObjeto(ByVal obj As Object, ByVal pacote As String) As String
            Dim mstr As String = ""
            Dim ftyp As String
            Dim fval As String
            Dim oval As Object
            Dim ntyp As Boolean
            For i As Int16 = 0 To obj.GetType.GetFields.Length - 1
                Dim Field As System.Reflection.FieldInfo = obj.GetType.GetFields.GetValue(i)
                oval = CallByName(obj, Field.Name, CallType.Get)
                fval = ""
                ftyp = Field.FieldType.Name
                ' ntyp True means "leave this field out"; each Case sets it from that type's
                ' sentinel test.
                ntyp = True

                Select Case ftyp
                    Case "String"
                        ' A string equal to gsSTRING_NULO is omitted, so the request carries only
                        ' strings the caller assigned.
                        ntyp = (CStr(oval) = gsSTRING_NULO)
                        ftyp = "java.lang.String"
                        fval = XmlEscapa(CStr(oval))
                    Case "Boolean"
                        ' Booleans have no sentinel and are always sent.
                        ntyp = False
                        ftyp = "java.lang.Boolean"
                        fval = oval.ToString()
                    Case "Double", "Decimal"
                        ntyp = (CDbl(oval) = gdblDOUBLE_NULO)
                        ftyp = "java.lang.Double"
                        fval = oval.ToString()
                    Case "Long", "Int64"
                        ntyp = (CLng(oval) = glLONG_NULO)
                        ftyp = "java.lang.Long"
                        fval = oval.ToString()
                    Case "Integer", "Int32"
                        ' Integer fields hold the same sentinel that InicializaED sets, and that
                        ' value fits in Int32.
                        ntyp = (CInt(oval) = glLONG_NULO)
                        ftyp = "java.lang.Integer"
                        fval = oval.ToString()
                    Case "Short", "Int16"
                        ntyp = (CShort(oval) = giINTEGER_NULO)
                        ftyp = "java.lang.Short"
                        fval = oval.ToString()
                    Case "Byte"
                        ntyp = (CByte(oval) = gbytBYTE_NULO)
                        ftyp = "java.lang.Byte"
                        fval = oval.ToString()
                    Case "Date", "DateTime"
                        ntyp = (CDate(oval) = gdtDATE_NULO)
                        ftyp = "java.util.Calendar"
                        fval = XmlEscapa(oval.ToString())
                    ' Count and item are late-bound. Each element becomes <It> around a <P> named
                    ' objeto0, objeto1, and so on, typed as pacote plus the element's class name,
                    ' with its fields serialized recursively.
                    Case "ArrayList", "List", "SortedList"
                        ntyp = (oval Is Nothing)
                        ftyp = "java.util.Collection"
                        If ntyp Then Exit Select
                        Dim contObj As Integer = oval.Count
                        Dim classeObj As String
                        For j As Integer = 0 To contObj - 1
                            classeObj = pacote & "." & oval.item(j).GetType.Name
                            fval &= "<It>" & XmlAnexaCampo("objeto" & j.ToString, classeObj, XmlAnexaObjeto(oval.item(j), pacote)) & "</It>"
                        Next
                    ' Any other field type is treated as a nested object in the same Java package
                    ' and serialized recursively, unless it is Nothing.
                    Case Else
                        ntyp = (oval Is Nothing)
                        ftyp = pacote & "." & ftyp
                        If ntyp Then Exit Select
                        fval = XmlAnexaObjeto(oval, pacote)
                End Select

                If Not ntyp Then mstr &= XmlAnexaCampo(Field.Name, ftyp, fval)
            Next
            Return mstr
        End Function
        ''' <summary>
        ''' Rebuilds one &lt;P&gt; node into a value. TipP is cut to its last dotted segment, and a
        ''' "[n]" suffix marks an array. For example, "a.b.ClienteED[2]" becomes "ClienteED[2]" with
        ''' count 2, and each ValP child is rebuilt recursively, so each child must carry its own
        ''' TipP and ValP. A count of 0 gives Nothing.
        ''' </summary>
        Private Function ProcessaRetorno(ByVal nodoP As System.Xml.XmlElement) As Object
            Dim oRet As Object = Nothing
            Dim sTypRet As String
            sTypRet = nodoP.Item("TipP").InnerText
            If sTypRet.Contains(".") Then
                Dim asTipoRet() As String = sTypRet.Split(".")
                sTypRet = asTipoRet(asTipoRet.Length - 1)
            End If

            If sTypRet.Contains("[") Then
                'é array de objetos
                Dim asTipoQtde() As String = sTypRet.Split("[")
                Dim asQtde() As String = asTipoQtde(1).Split("]")
                ' The count text is converted implicitly, so a non-numeric count throws.
                Dim iQtde As Integer = asQtde(0)
                If iQtde > 0 Then
                    Dim arrRet As New ArrayList
                    Dim oItens As System.Xml.XmlNodeList = nodoP.Item("ValP").ChildNodes
                    For Each oItem As System.Xml.XmlNode In oItens
                        arrRet.Add(ProcessaRetorno(oItem))
                    Next
                    oRet = arrRet
                Else
                    oRet = Nothing
                End If
            Else
                ' Scalar type names are matched without regard to case, and each sentinel value
                ' read back is replaced by an empty string or zero.
                Select Case sTypRet.ToUpper
                    Case "String".ToUpper
                        oRet = nodoP.Item("ValP").InnerText
                        If oRet.Equals(gsSTRING_NULO) Then oRet = ""
                    Case "Boolean".ToUpper
                        oRet = CBool(nodoP.Item("ValP").InnerText)
                    Case "Double".ToUpper
                        ' Values typed Double are returned as Decimal.
                        oRet = CDec(nodoP.Item("ValP").InnerText)
                        If oRet = gdblDOUBLE_NULO Then oRet = 0D
                    Case "Long".ToUpper
                        oRet = CLng(nodoP.Item("ValP").InnerText)
                        If oRet = glLONG_NULO Then oRet = 0
                    Case "Integer".ToUpper, "Int32".ToUpper, "Int64".ToUpper, "Int".ToUpper
                        oRet = CInt(nodoP.Item("ValP").InnerText)
                        If oRet = glLONG_NULO Then oRet = 0
                    Case "Short".ToUpper, "Int16".ToUpper
                        oRet = CShort(nodoP.Item("ValP").InnerText)
                        If oRet = giINTEGER_NULO Then oRet = 0
                    Case "Byte".ToUpper
                        oRet = CByte(nodoP.Item("ValP").InnerText)
                        If oRet = gbytBYTE_NULO Then oRet = 0
                    ' Text that is not a valid date yields the date sentinel rather than a zero
                    ' value.
                    Case "Date".ToUpper, "DateTime".ToUpper, "Calendar".ToUpper
                        Dim sDataCad As String = CStr(nodoP.Item("ValP").InnerText)
                        If IsDate(sDataCad) Then
                            oRet = CDate(sDataCad)
                        Else
                            oRet = gdtDATE_NULO
                        End If

                    Case Else
                        ' Five known ED types are built directly, without resetting their fields.
                        ' Any other name is created as msNomeDLL.name from the stored assembly,
                        ' and its fields are then reset by InicializaED_Retorno.
                        Select Case sTypRet
                            Case "TeltalixED" : oRet = New ED.TeltalixED
                            Case "SessaoED" : oRet = New ED.SessaoED
                            Case "PropListaED" : oRet = New ED.PropListaED
                            Case "OrdemListaED" : oRet = New ED.OrdemListaED
                            Case "ControlePropriedadesOrg" : oRet = New ED.ControlePropriedadesOrg
                            Case Else
                                oRet = moAssembly.CreateInstance(msNomeDLL & "." & sTypRet)
                                If oRet Is Nothing Then
                                    Throw New Exception("Objeto " & msNomeDLL & "." & sTypRet & " não pode ser criado na execução do método Peso " & msMetodo)
                                End If
                                InicializaED_Retorno(oRet)
                        End Select

                        Dim xnodoP As System.Xml.XmlElement = nodoP.Item("ValP")
                        Dim xCampos As System.Xml.XmlNodeList = xnodoP.ChildNodes
                        Dim xnome As String
                        ' Each child <P> is rebuilt recursively and assigned to the member named
                        ' by NomP; a member named sessionED is skipped, whatever its case.
                        For Each xNode As System.Xml.XmlNode In xCampos
                            xnome = xNode.Item("NomP").InnerText
                            If (xnome.ToUpper.Equals("sessionED".ToUpper())) Then Continue For
                            CallByName(oRet, xnome, _
                                       CallType.Set, _
                                       ProcessaRetorno(xNode))
                        Next
                End Select
            End If

            Return oRet
        End Function
#End Region

#Region "Execução dos Métodos do Peso"

        ''' <summary>
        ''' Returns True when the remote call reports no error. Each parameter is read late-bound
        ''' and must expose a pacote member, which supplies its Java package for the type tags and
        ''' for nested objects.
        ''' </summary>
        Public Function Metodo(ByVal tela As Object, _
                                    ByVal sMetodo As String, ByVal ParamArray parametros() As Object) As Boolean
            moErroPeso = Nothing
            moRetorno = Nothing
            msMetodo = sMetodo
            Dim xml As String = ""
            Dim objPeso As PesoWSPortClient
            Dim bret As Boolean

            'tratamento para ambiente multi-thread
            'originalmente, parametros era passado por referência
            'para permitir acesso multi-thread, tiveram que fazer cópia
            'para uso nas threads.
            For j As Int16 = 0 To parametros.Length - 1
                ' Parameters are named param0, param1, and so on, in argument order.
                With parametros(j)
                    xml &= XmlAnexaCampo("param" & j.ToString, .pacote & "." & .GetType.Name, XmlAnexaObjeto(parametros(j), .pacote))
                End With
            Next

            ' The last segment of the Java package becomes the business-object name sent in RN.
            Dim asPacote() As String = msPacoteJava.Split(".")


            Dim sParamPeso As String = ""
            sParamPeso = XmlAnexaTag("VS", "1.0")
            sParamPeso &= XmlAnexaTag("SIS", XmlEscapa(msAplicacaoJava))
            ' The session ticket comes from FunServ and is sent with every call.
            sParamPeso &= XmlAnexaTag("TCK", XmlEscapa(FunServ.getMTM.getTicketSessao))
            ' For msPacoteJava "a.b.Cliente", version "2" sends RN "Cliente" and RNHome
            ' "a.b.ClienteHome", while version "3" sends RN "Cliente#a.b.Cliente" and an empty
            ' RNHome.
            sParamPeso &= XmlAnexaTag("RN", XmlEscapa(asPacote(asPacote.Length - 1) & CStr(IIf(msVersaoEjb = "2", "", "#" & msPacoteJava))))
            sParamPeso &= XmlAnexaTag("RNHome", XmlEscapa(CStr(IIf(msVersaoEjb = "2", msPacoteJava & "Home", ""))))
            sParamPeso &= XmlAnexaTag("Metodo", XmlEscapa(sMetodo))
            sParamPeso &= xml
            sParamPeso = XmlAnexaTag("root", sParamPeso)
            ' The declaration is prepended only after the root element has been wrapped, so it
            ' stays at the start of the request.
            sParamPeso = "<?xml version=""1.0"" encoding=""ISO-8859-1"" ?>" & sParamPeso

            objPeso = FunServ.CreateObjPesoWs(msAplicacaoJava)
            Dim msRet As String = objPeso.executa(sParamPeso)

            Dim xmlRet As New System.Xml.XmlDocument
            ' With no resolver, LoadXml does not fetch external DTDs or entities named in the
            ' reply.
            xmlRet.XmlResolver = Nothing
            xmlRet.LoadXml(msRet)
            Dim nList As System.Xml.XmlNodeList = xmlRet.GetElementsByTagName("erro")
            ' A reply without an erro element is treated as unexpected, and the exception message
            ' includes the raw reply.
            If nList.Count = 0 Then Throw New Exception("Erro inexperado! (retorno: " & msRet & ")")
            ' The erro flag is True when the call failed.
            bret = CBool(nList(0).InnerText)
            If bret Then

                ' The markup inside <exception> is rewrapped in a PesoErr root so that
                ' XmlSerializer can map it onto PesoErr. If no exception element is present,
                ' moErroPeso stays Nothing, so Erro reads False even though Metodo returns False.
                nList = xmlRet.GetElementsByTagName("exception")
                If nList.Count > 0 Then
                    Dim xmlSerializer As System.Xml.Serialization.XmlSerializer
                    Dim sexml As String = nList(0).OuterXml
                    sexml = sexml.Replace("<exception>", "")
                    sexml = sexml.Replace("</exception>", "")
                    sexml = "<?xml version=""1.0"" encoding=""utf-8""?><PesoErr xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"">" & sexml & "</PesoErr>"
                    Dim tsx As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim sw As New System.IO.StreamWriter(tsx)
                    sw.Write(sexml)
                    sw.Flush()
                    xmlSerializer = New System.Xml.Serialization.XmlSerializer(GetType(PesoErr))
                    tsx.Position = 0
                    moErroPeso = CType(xmlSerializer.Deserialize(tsx), PesoErr)
                    sw.Close()
                    tsx.Close()
                End If
            Else
                ' On success the result is the first <P> under the first Retorno element, rebuilt
                ' by ProcessaRetorno and exposed through Resultado.
                Dim xNodoRet As System.Xml.XmlElement = xmlRet.GetElementsByTagName("Retorno")(0).Item("P")
                moRetorno = ProcessaRetorno(xNodoRet)
            End If
            Return Not bret
        End Function

#End Region
    End Class
End Namespace
