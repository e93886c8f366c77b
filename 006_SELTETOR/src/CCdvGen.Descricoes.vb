' Shared helpers for screens that show and register vehicles and stock. They turn an edit form
' into a read-only detail view, map short codes and enum values to Portuguese descriptions, mask
' CPF/CNPJ numbers, and query or save vehicles through SOAP clients built by CreateWS. No routine
' keeps state between calls: each builds its request objects, calls a service or reads its input,
' and returns. registraVeiculo cleans the search keys, calls pesquisaVeiculo and then
' salvarVeiculoBaseVei, and BuscaDescricaoSituacaoPeca goes through EnumDescription. Most routines
' wrap any failure in a new Exception that keeps the message and carries the original as
' InnerException.
Imports System.Reflection

Partial Public Class CCdvGen

#Region "setaFormDetalhes"
    ''' <summary>
    ''' Walks a control tree and makes it display-only. OK/Cancel/Help bars are set read-only, and
    ''' combo and UF pickers are covered by read-only prMask copies showing their current text. Any
    ''' other control gets borderless read-only and no calendar where it has those properties, and
    ''' is then walked recursively. The recursive call passes no SetaReadOnly, so SetaReadOnlyForm
    ''' runs only once, on the top-level control.
    ''' </summary>
    Public Shared Sub SetaFormDetalhes(ByRef oForm As System.Windows.Forms.Control, Optional ByVal SetaReadOnly As Boolean = False)
        Try
            'Seta os controles para Modo Consulta
            If SetaReadOnly Then NorteNix.Util.FunGen.SetaReadOnlyForm(oForm)

            ' The loop variable is untyped, so ctrl.ReadOnly, ctrl.LabelText and the like below
            ' are late-bound calls, resolved at run time against whatever control type is found.
            If oForm.Controls IsNot Nothing Then
                For Each ctrl In oForm.Controls
                    If TypeOf ctrl Is NorteNix.Controls.Gerais.prOkCancelarAjuda Then
                        'Botão da OK,Cancelar e Ajuda nao aparece
                        ctrl.ReadOnly = True
                    ElseIf TypeOf ctrl Is NorteNix.Controls.Gerais.prCombo Or TypeOf ctrl Is NorteNix.Controls.Gerais.prUF Then
                        'Recria com prMask (readonly='true') para exibir combo conteudo no form detalhe
                        Dim prMask1 As NorteNix.Controls.Gerais.prMask = New NorteNix.Controls.Gerais.prMask
                        ' The "Soldaren" suffix keeps the copy's name distinct from the hidden
                        ' original.
                        prMask1.Name = ctrl.Name & "Soldaren"
                        ' The copy takes the original's parent, position, width, label and
                        ' LeftControl, so it sits in the same place with the same caption; the
                        ' original stays in the control tree, only hidden.
                        prMask1.Parent = ctrl.Parent
                        prMask1.Left = ctrl.Left
                        prMask1.Top = ctrl.Top
                        prMask1.Text = ctrl.Text
                        prMask1.ReadOnly = True
                        prMask1.NoBorderReadOnly = True
                        prMask1.LabelText = ctrl.LabelText
                        prMask1.LeftControl = ctrl.LeftControl
                        prMask1.Width = ctrl.Width
                        ctrl.Parent.Controls.Add(prMask1)
                        ctrl.Visible = False
                    Else
                        ' The reflection checks guard the late-bound assignments: setting
                        ' NoBorderReadOnly or ExibeCalendario on a control that lacks them would
                        ' otherwise fail at run time.
                        Dim typetxt As Type = ctrl.GetType()
                        If Not typetxt.GetProperty("NoBorderReadOnly") Is Nothing Then ctrl.NoBorderReadOnly = True
                        If Not typetxt.GetProperty("ExibeCalendario") Is Nothing Then ctrl.ExibeCalendario = False
                        ' Recursion reaches only types that expose a Controls property, which is
                        ' how controls nested inside containers are also switched to display mode.
                        If Not typetxt.GetProperty("Controls") Is Nothing Then
                            If ctrl.Controls IsNot Nothing Then
                                'Recursividade para percorrer os controls da tela
                                SetaFormDetalhes(ctrl)
                            End If
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub
#End Region

#Region "Enum Description"
    ''' <summary>
    ''' Returns the text of the DescriptionAttribute on an enum member, or the member's name when it
    ''' has none. The field is looked up by ToString(), so a value with no named member (for example
    ''' 7 in an enum whose members stop at 5) gives "7". GetField then finds nothing, and "7" is
    ''' returned as is.
    ''' </summary>
    Public Shared Function EnumDescription(ByVal EnumConstant As [Enum]) As String
        Dim fi As FieldInfo = EnumConstant.GetType().GetField(EnumConstant.ToString())
        If fi Is Nothing Then Return EnumConstant.ToString()
        ' Only the first attribute is used, and inherit False limits the search to attributes
        ' declared on the field itself.
        Dim aattr() As System.ComponentModel.DescriptionAttribute = DirectCast(fi.GetCustomAttributes(GetType(System.ComponentModel.DescriptionAttribute), False), System.ComponentModel.DescriptionAttribute())
        If (aattr.Length > 0) Then
            Return aattr(0).Description
        Else
            Return EnumConstant.ToString()
        End If
    End Function
#End Region

#Region "Formata Cnpj ou Cpf"
    ''' <summary>
    ''' Formats a CPF ("F") or CNPJ ("J") number with its punctuation. Short values are first
    ''' left-padded with zeros to 11 or 14 characters; longer ones are not cut. Type codes are
    ''' compared case-sensitively, and any other type returns only the digits, with no separators.
    ''' </summary>
    Public Shared Function formataDocumento(ByVal sTpPessoa As String, ByVal sNroDocumento As String) As String
        Try
            Dim sResult As String = ""

            If sTpPessoa = "F" And sNroDocumento.Length < 11 Then
                sNroDocumento = sNroDocumento.PadLeft(11, "0")
            End If
            If sTpPessoa = "J" And sNroDocumento.Length < 14 Then
                sNroDocumento = sNroDocumento.PadLeft(14, "0")
            End If

            ' Non-digits are dropped, but i counts every character of the padded string, so
            ' separator positions follow the input's positions. Example for "F": "12345678901"
            ' breaks after i=2, 5 and 8, giving "123.456.789-01". For "J": "12345678000195" breaks
            ' after i=1, 4, 7 and 11, giving "12.345.678/0001-95".
            For i As Integer = 0 To sNroDocumento.Length - 1
                If IsNumeric(sNroDocumento.Chars(i)) Then
                    sResult = sResult + sNroDocumento.Chars(i)
                    If sTpPessoa = "F" Then
                        If i = 2 Or i = 5 Then
                            sResult = sResult + "."
                        ElseIf i = 8 Then
                            sResult = sResult + "-"
                        End If
                    ElseIf sTpPessoa = "J" Then
                        If i = 1 Or i = 4 Then
                            sResult = sResult + "."
                        ElseIf i = 7 Then
                            sResult = sResult + "/"
                        ElseIf i = 11 Then
                            sResult = sResult + "-"
                        End If
                    End If
                End If
            Next
            Return sResult
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Descrição do Tipo de Pessoa"
    ''' <summary>
    ''' Maps a person-type code to its description after trimming and upper-casing, so " f " still
    ''' yields "Pessoa Física"; Nothing and unknown codes give an empty string.
    ''' </summary>
    Public Shared Function descricaoTpPessoa(ByVal sTpPessoa As String) As String
        Try
            If sTpPessoa Is Nothing Then
                Return String.Empty
            End If
            Select Case sTpPessoa.ToUpper.Trim
                Case "F"
                    Return "Pessoa Física"
                Case "J"
                    Return "Pessoa Jurídica"
                Case Else
                    Return String.Empty
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Descrição do Tipo de Situação"
    ''' <summary>
    ''' Same pattern for status codes: "A" is active, "I" is inactive, and anything else, Nothing
    ''' included, gives an empty string.
    ''' </summary>
    Public Shared Function BuscaDescricaoSituacao(ByVal sSituacao As String) As String
        Try
            If sSituacao Is Nothing Then
                Return String.Empty
            End If
            Select Case sSituacao.ToUpper.Trim
                Case "A"
                    Return "Ativo"
                Case "I"
                    Return "Inativo"
                Case Else
                    Return String.Empty
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Descrição do Tipo de Integração"
    ''' <summary>
    ''' Same pattern for integration status with codes "S", "A" and "N". The parameter name matches
    ''' BuscaDescricaoSituacao, but the code set differs: here "A" means in progress, not active.
    ''' </summary>
    Public Shared Function BuscaDescricaoTpIntegracao(ByVal sSituacao As String) As String
        Try
            If sSituacao Is Nothing Then
                Return String.Empty
            End If
            Select Case sSituacao.ToUpper.Trim
                Case "S"
                    Return "Integrado"
                Case "A"
                    Return "Em Andamento"
                Case "N"
                    Return "Não Integrado"
                Case Else
                    Return String.Empty
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Descrição de Sim ou Não"
    ''' <summary>
    ''' Função que retorna a descrição de SIM ou NÃO.
    ''' </summary>
    ''' <param name="sSimNao">'S' para 'Sim' e 'N' para 'Não'.</param>
    ''' <returns>Retorna uma descrição: "Sim" ou "Não".</returns>
    Public Shared Function BuscaDescricaoSimNao(ByVal sSimNao As String) As String
        ' Input is trimmed and upper-cased before matching, so "s" or " N " are accepted. Nothing
        ' or any other value returns an empty string rather than "Não".
        Try
            If sSimNao Is Nothing Then
                Return String.Empty
            End If
            Select Case sSimNao.ToUpper.Trim
                Case "S"
                    Return "Sim"
                Case "N"
                    Return "Não"
                Case Else
                    Return String.Empty
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Descrição Situação Peça"
    ''' <summary>
    ''' The integer is converted implicitly to tpCodSitPecaEstoque, so a code with no matching
    ''' member is not rejected; EnumDescription then returns the number itself as text.
    ''' </summary>
    Public Shared Function BuscaDescricaoSituacaoPeca(ByVal codSituacaoPeca As Integer) As String
        Try
            Dim tpSitPecaEstoque As tpCodSitPecaEstoque = codSituacaoPeca
            Return CCdvGen.EnumDescription(tpSitPecaEstoque)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "listaAnoModeloDistinto"
    ''' <summary>
    ''' Reduces a vehicle list to one entry per anoModelo, keeping the first vehicle seen for each
    ''' year in first-seen order. Example: anoModelo values 5, 5, 8 give two entries, the first and
    ''' third vehicles. A Nothing list returns Nothing.
    ''' </summary>
    Public Shared Function listaAnoModeloDistinto(ByVal listaVeiculos As SELTETOR.CdvVeiculoSoapWS.veiculoED()) As SELTETOR.CdvVeiculoSoapWS.veiculoED()
        Try
            Dim listaAnoModelo As SELTETOR.CdvVeiculoSoapWS.veiculoED() = {}
            ' The result starts with one slot holding the first vehicle. The loop then revisits
            ' that vehicle, finds its year already present and skips it. Each new year grows the
            ' array by one with ReDim Preserve, which copies it, so the cost rises with the number
            ' of distinct years.
            ReDim listaAnoModelo(0)
            If listaVeiculos Is Nothing = False Then
                listaAnoModelo(0) = listaVeiculos(0)
                For Each item As SELTETOR.CdvVeiculoSoapWS.veiculoED In listaVeiculos
                    Dim _anoModelo As Int16 = item.anoModelo
                    If Not Array.Exists(listaAnoModelo, Function(obj As SELTETOR.CdvVeiculoSoapWS.veiculoED) obj.anoModelo = _anoModelo) Then
                        ReDim Preserve listaAnoModelo(listaAnoModelo.Length)
                        listaAnoModelo(listaAnoModelo.Length - 1) = item
                    End If
                Next
            Else
                listaAnoModelo = listaVeiculos
            End If
            Return listaAnoModelo
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "listaAnoModeloCredenciado"
    ''' <summary>
    ''' Asks the model service for the given model's years and appends one veiculoED per year,
    ''' filled only with anoModelo, to the end of listaVeiculos, then returns the resulting array.
    ''' Existing entries are kept unchanged and duplicate years are not removed. When the service
    ''' returns Nothing, the input is returned unchanged, Nothing included.
    ''' </summary>
    Public Shared Function listaAnoModeloCredenciado(ByVal modeloED As SELTETOR.CdvMarcaModeloRenavamSoapWS.modeloED, ByVal listaVeiculos As SELTETOR.CdvVeiculoSoapWS.veiculoED()) As SELTETOR.CdvVeiculoSoapWS.veiculoED()
        Try
            Dim modeloWs As SELTETOR.CdvModeloSoapWS.ModeloSoapClient = CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient))
            Dim propLista As New SELTETOR.CdvModeloSoapWS.propLista
            Dim modeloAnoED As New SELTETOR.CdvModeloSoapWS.modeloAnoED With {
                .modelo = New SELTETOR.CdvModeloSoapWS.modeloED With {
                    .nroIntModelo = modeloED.nroIntModelo,
                    .nroIntModeloSpecified = True
                }
            }
            ' The credentialed-client code is sent only when CDVLogado is set; otherwise the
            ' request goes out without codCredenciado.
            If CDVLogado Then
                modeloAnoED.codCredenciado = NorteNix.Servidor.FunServ.getMTM.Cliente
            End If
            modeloAnoED.propLista = propLista
            Dim modeloAno As SELTETOR.CdvModeloSoapWS.modeloAnoED() = modeloWs.listaModeloAno(modeloAnoED)
            If modeloAno IsNot Nothing Then
                ' qtVeiculoED holds the next free index. With 2 existing vehicles and 3 years
                ' returned, the array is grown to indices 2, 3 and 4 in turn, ending at length 5.
                ' ReDim Preserve also works on a Nothing array, so a missing list starts at index
                ' 0. Because the parameter is ByVal and ReDim builds a new array, the caller sees
                ' the additions only through the return value.
                Dim qtVeiculoED As Int64 = 0
                If listaVeiculos Is Nothing = False Then
                    qtVeiculoED = listaVeiculos.Length
                End If

                For Each item As SELTETOR.CdvModeloSoapWS.modeloAnoED In modeloAno
                    Dim veiculoED As New SELTETOR.CdvVeiculoSoapWS.veiculoED With {.anoModelo = item.ano}
                    ReDim Preserve listaVeiculos(qtVeiculoED)
                    listaVeiculos(qtVeiculoED) = veiculoED
                    qtVeiculoED = qtVeiculoED + 1
                Next
            End If
            Return listaVeiculos
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Descrição do tipo de veículo"
    ''' <summary>
    ''' Looks up a vehicle type by code and returns its description text. The Specified flag must be
    ''' set, because the SOAP serializer omits a value-type field whose Specified companion is
    ''' False, and the service would then receive no code.
    ''' </summary>
    Public Shared Function descricaoTipoVeiculo(ByVal iTipoVeiculo As Int32) As String
        Try
            Dim oWSTipo As SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient = CreateWS(GetType(SELTETOR.CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient))
            Dim _tipoVeiculoED As New SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED
            _tipoVeiculoED.codTipoVeiculo = iTipoVeiculo
            _tipoVeiculoED.codTipoVeiculoSpecified = True
            _tipoVeiculoED = oWSTipo.consulta(_tipoVeiculoED)
            Return _tipoVeiculoED.txtDescricao
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Descrição do Modelo Genérico"
    ''' <summary>
    ''' Requests at most one generic model with the given number (page start 0, size 1, ordered by
    ''' name) and returns its name. An empty reply makes the index (0) throw, which surfaces as the
    ''' wrapped exception.
    ''' </summary>
    Public Shared Function descricaoModeloGenerico(ByVal nroIntModeloGenerico As Int32) As String
        Try
            Dim wsModelo As SELTETOR.CdvModeloSoapWS.ModeloSoapClient = CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient))
            Dim modeloGenericoED As New SELTETOR.CdvModeloSoapWS.modeloGenericoED
            Dim propLista1 As New SELTETOR.CdvModeloSoapWS.propLista
            Dim ordem1 As New SELTETOR.CdvModeloSoapWS.ordem

            ordem1.propriedade = "nomeModeloGenerico"
            ordem1.asc = True
            propLista1.ordem = New SELTETOR.CdvModeloSoapWS.ordem() {ordem1}

            propLista1.inicio = 0
            propLista1.tamanho = 1

            modeloGenericoED.nroIntModeloGenerico = nroIntModeloGenerico
            modeloGenericoED.nroIntModeloGenericoSpecified = True
            modeloGenericoED.propLista = propLista1

            Dim modeloGenericoEDArr As SELTETOR.CdvModeloSoapWS.modeloGenericoED() = wsModelo.listaModeloGenerico(modeloGenericoED)

            Return modeloGenericoEDArr(0).nomeModeloGenerico

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        End Try
    End Function
#End Region

#Region "Conta Situação"
    ''' <summary>
    ''' Counts the selected grid rows whose item has a tpSituacao equal to sTpSituacao, with no
    ''' trimming or case folding. With nothing selected it returns 0 without asking for indices, and
    ''' if RetornaIndicesSelecionados returns False the count stays 0.
    ''' </summary>
    Public Shared Function contaTpSituacao(ByVal sTpSituacao As String, ByVal dtgLista As NorteNix.Controls.Listas.prDataGrid) As Integer
        Try
            If dtgLista.ContaItensSelecionados() > 0 Then
                Dim sResult As Integer = 0
                Dim indices(0) As Integer
                If dtgLista.RetornaIndicesSelecionados(indices) Then
                    For Each indice In indices
                        If dtgLista.ItemED(indice).tpSituacao = sTpSituacao Then
                            sResult = sResult + 1
                        End If
                    Next
                End If
                Return sResult
            Else
                Return 0
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#End Region

#Region "Pesquisa Veiculo"
    ''' <summary>
    ''' Runs a vehicle list query with the given filter and returns the first row, or Nothing. When
    ''' the caller supplied no paging, it asks for one row ordered by nroIntVeiculo. That propLista
    ''' is written into the caller's object, so it stays there after the call.
    ''' </summary>
    Public Shared Function pesquisaVeiculo(ByVal mVeiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED) As SELTETOR.CdvVeiculoSoapWS.veiculoED
        Try
            If mVeiculoED IsNot Nothing Then

                Dim ws_Veiculo As SELTETOR.CdvVeiculoSoapWS.VeiculoSoapClient = CreateWS(GetType(SELTETOR.CdvVeiculoSoapWS.VeiculoSoapClient))

                If mVeiculoED.propLista Is Nothing Then
                    Dim propLista1 As New SELTETOR.CdvVeiculoSoapWS.propLista
                    Dim ordem1 As New SELTETOR.CdvVeiculoSoapWS.ordem
                    ordem1.propriedade = "nroIntVeiculo"
                    ordem1.asc = True
                    propLista1.ordem = New SELTETOR.CdvVeiculoSoapWS.ordem() {ordem1}

                    propLista1.inicio = 0
                    propLista1.tamanho = 1

                    mVeiculoED.propLista = propLista1
                End If

                Dim lVeiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED() = ws_Veiculo.lista(mVeiculoED)

                ' A row is accepted only if its plate equals the requested plate, or if no plate
                ' was requested, as in a chassis-only search. A row with a different plate yields
                ' Nothing.
                If lVeiculoED IsNot Nothing AndAlso lVeiculoED.Count > 0 Then
                    If lVeiculoED(0).txtPlaca = mVeiculoED.txtPlaca Or mVeiculoED.txtPlaca Is Nothing Then
                        Return lVeiculoED(0)
                    End If
                End If

            End If

            Return Nothing

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        End Try
    End Function
#End Region

#Region "Registra Veiculo"
    ''' <summary>
    ''' Finds a vehicle by plate or chassis. A found record goes to salvarVeiculoBaseVei with True,
    ''' and an unmatched search object goes with False; the result is returned. A Nothing argument
    ''' returns Nothing.
    ''' </summary>
    Public Shared Function registraVeiculo(ByVal pesqVeiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED) As SELTETOR.CdvVeiculoSoapWS.veiculoED
        Try
            If pesqVeiculoED IsNot Nothing Then

                ' Esvaziando objetos CHASSI e RENAVAM do objeto pesqVeiculoED, pois a consulta é realizada através da Placa ou Chassi, e não de ambos.
                If Not String.IsNullOrEmpty(pesqVeiculoED.txtPlaca) AndAlso (pesqVeiculoED.txtPlaca.Length = 7 Or VerificaFormatoPlacaAntiga(pesqVeiculoED.txtPlaca.Trim)) Then
                    pesqVeiculoED.txtChassi = Nothing
                ElseIf (Not String.IsNullOrEmpty(pesqVeiculoED.txtChassi) AndAlso (pesqVeiculoED.txtChassi.Length >= 10 And pesqVeiculoED.txtChassi.Length <= 21)) Then
                    pesqVeiculoED.txtPlaca = Nothing
                End If

                Dim mVeiculoED As SELTETOR.CdvVeiculoSoapWS.veiculoED = pesquisaVeiculo(pesqVeiculoED)

                ' A found record gets codSituacao 3 and is saved again with True only when it is
                ' neither CALMETEC-authorized nor at codSituacaoVeiculo 3. Otherwise the value 3 is
                ' set only on the returned object.
                If mVeiculoED IsNot Nothing Then
                    mVeiculoED.codSituacao = tpSituacaoVeiculo.Baixado
                    mVeiculoED.codSituacaoSpecified = True
                    If (mVeiculoED.indAutorizadoCalmetec <> "S") And (mVeiculoED.codSituacaoVeiculo <> tpSituacaoVeiculo.Baixado) Then
                        mVeiculoED = salvarVeiculoBaseVei(mVeiculoED, True)
                    End If
                    Return mVeiculoED
                Else
                    ' With no match, the search object, after the key clean-up above, is what gets
                    ' saved.
                    Return salvarVeiculoBaseVei(pesqVeiculoED, False)
                End If

            End If

            Return Nothing

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)

        End Try
    End Function
#End Region

#Region "PreencheVeiculoED"
    ''' <summary>
    ''' Copies a vehicle from the vehicle-service proxy type into the same-shaped stock-service type
    ''' field by field, since the two generated types are distinct. DestinoED is always replaced by
    ''' a new object, so a Nothing source gives an empty destination. The function returns True on
    ''' every path that does not throw.
    ''' </summary>
    Public Shared Function PreencheVeiculoED(ByVal OrigemED As SELTETOR.CdvVeiculoSoapWS.veiculoED, ByRef DestinoED As SELTETOR.CdvEstoqueSoapWS.veiculoED) As Boolean
        Try
            DestinoED = New SELTETOR.CdvEstoqueSoapWS.veiculoED
            If OrigemED IsNot Nothing Then
                DestinoED.anoFabricacao = OrigemED.anoFabricacao
                DestinoED.anoFabricacaoSpecified = OrigemED.anoFabricacaoSpecified
                DestinoED.anoModelo = OrigemED.anoModelo
                DestinoED.anoModeloSpecified = OrigemED.anoModeloSpecified
                DestinoED.nroIntVeiculo = OrigemED.nroIntVeiculo
                DestinoED.nroIntVeiculoSpecified = OrigemED.nroIntVeiculoSpecified
                DestinoED.txtChassi = OrigemED.txtChassi
                DestinoED.txtCor = OrigemED.txtCor
                DestinoED.txtPlaca = OrigemED.txtPlaca
                DestinoED.txtRenavam = OrigemED.txtRenavam
                DestinoED.indAutorizadoCalmetec = OrigemED.indAutorizadoCalmetec
                DestinoED.indRestricaoMotor = OrigemED.indRestricaoMotor
                ' The two situation codes are marked Specified unconditionally, so they are always
                ' serialized even when the source left them unset; the other Specified flags copy
                ' the source's.
                DestinoED.codSituacaoVeiculoSpecified = True
                DestinoED.codSituacaoVeiculo = OrigemED.codSituacaoVeiculo
                DestinoED.codSituacaoSpecified = True
                DestinoED.codSituacao = OrigemED.codSituacao

                ' Preenchendo objeto Modelo
                DestinoED.modelo = New SELTETOR.CdvEstoqueSoapWS.modeloED
                ' Nested objects are created empty before copying, so a missing source part still
                ' leaves a non-null destination part. The model's own tipoVeiculoED is copied
                ' whether or not the source has marcaED.
                If OrigemED.modelo IsNot Nothing Then
                    DestinoED.modelo.nomeModelo = OrigemED.modelo.nomeModelo
                    DestinoED.modelo.nroIntModelo = OrigemED.modelo.nroIntModelo
                    DestinoED.modelo.nroIntModeloSpecified = OrigemED.modelo.nroIntModeloSpecified
                    DestinoED.modelo.tpSituacao = OrigemED.modelo.tpSituacao

                    ' Preenchendo objeto Marca
                    DestinoED.modelo.marcaED = New SELTETOR.CdvEstoqueSoapWS.marcaED
                    If OrigemED.modelo.marcaED IsNot Nothing Then
                        DestinoED.modelo.marcaED.nomeMarca = OrigemED.modelo.marcaED.nomeMarca
                        DestinoED.modelo.marcaED.nroIntMarca = OrigemED.modelo.marcaED.nroIntMarca
                        DestinoED.modelo.marcaED.nroIntMarcaSpecified = OrigemED.modelo.marcaED.nroIntMarcaSpecified
                        DestinoED.modelo.marcaED.tpSituacao = OrigemED.modelo.marcaED.tpSituacao

                        ' Preenchendo objeto Tipo Veículo da Marca
                        DestinoED.modelo.marcaED.tipoVeiculoED = New SELTETOR.CdvEstoqueSoapWS.tipoVeiculoED
                        If OrigemED.modelo.marcaED.tipoVeiculoED IsNot Nothing Then
                            DestinoED.modelo.marcaED.tipoVeiculoED.codTipoVeiculo = OrigemED.modelo.marcaED.tipoVeiculoED.codTipoVeiculo
                            DestinoED.modelo.marcaED.tipoVeiculoED.codTipoVeiculoSpecified = OrigemED.modelo.marcaED.tipoVeiculoED.codTipoVeiculoSpecified
                            DestinoED.modelo.marcaED.tipoVeiculoED.tpSituacao = OrigemED.modelo.marcaED.tipoVeiculoED.tpSituacao
                            DestinoED.modelo.marcaED.tipoVeiculoED.txtAbreviatura = OrigemED.modelo.marcaED.tipoVeiculoED.txtAbreviatura
                            DestinoED.modelo.marcaED.tipoVeiculoED.txtDescricao = OrigemED.modelo.marcaED.tipoVeiculoED.txtDescricao
                        End If
                    End If

                    ' Preenchendo objeto Tipo Veículo Modelo
                    DestinoED.modelo.tipoVeiculoED = New SELTETOR.CdvEstoqueSoapWS.tipoVeiculoED
                    If OrigemED.modelo.tipoVeiculoED IsNot Nothing Then
                        DestinoED.modelo.tipoVeiculoED.codTipoVeiculo = OrigemED.modelo.tipoVeiculoED.codTipoVeiculo
                        DestinoED.modelo.tipoVeiculoED.codTipoVeiculoSpecified = OrigemED.modelo.tipoVeiculoED.codTipoVeiculoSpecified
                        DestinoED.modelo.tipoVeiculoED.tpSituacao = OrigemED.modelo.tipoVeiculoED.tpSituacao
                        DestinoED.modelo.tipoVeiculoED.txtAbreviatura = OrigemED.modelo.tipoVeiculoED.txtAbreviatura
                        DestinoED.modelo.tipoVeiculoED.txtDescricao = OrigemED.modelo.tipoVeiculoED.txtDescricao
                    End If
                End If
            End If

            Return True

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
#End Region

#Region "Verifica Coluna do Estoque Inicial"
    ''' <summary>
    ''' Decides which layout of initial-stock columns applies to an emission date, using the
    ''' embedded resource CadastroEstoqueInicial.txt, whose lines hold client;date;date. The first
    ''' line whose first field equals the current client decides. An emission date before the second
    ''' field gives Simples; otherwise the result is Extendida.
    ''' </summary>
    Public Shared Function verificaColunaEstoqueInicial(ByVal dthEmissao As Date) As SELTETOR.tpColunasEstoqueInicial

        Dim objAssembly As Assembly = System.Reflection.Assembly.GetExecutingAssembly 'Retorna o assembly que está executando o código.

        ' The resource name includes the root namespace and file name, so renaming either changes
        ' it. A name that matches nothing gives a Nothing stream, and the StreamReader constructor
        ' then throws.
        Dim stream As System.IO.Stream = objAssembly.GetManifestResourceStream("SELTETOR.CadastroEstoqueInicial.txt")

        Dim leitor As New System.IO.StreamReader(stream)
        Dim str As String()

        Dim VerificaColuna As tpColunasEstoqueInicial = tpColunasEstoqueInicial.ND
        While Not leitor.EndOfStream

            str = Split(leitor.ReadLine, ";") 'Separador do arquivo de texto.

            If str(0) = NorteNix.Servidor.FunServ.getMTM.Cliente Then
                Dim dtDataSimples As Date = New Date
                Dim dtDataExtendida As Date = New Date

                ' An unparsable date leaves the value at Date.MinValue, which TryParse sets on
                ' failure. No emission date is earlier than that, so the result is then Extendida.
                ' Parsing follows the current culture's date format.
                Date.TryParse(str(1), dtDataSimples)
                Date.TryParse(str(2), dtDataExtendida)

                If CDate(dthEmissao) < dtDataSimples Then
                    VerificaColuna = tpColunasEstoqueInicial.Simples
                Else
                    VerificaColuna = tpColunasEstoqueInicial.Extendida
                End If
                Exit While
            End If
        End While

        leitor.Close()

        ' ND remains only when no line matched the client, and it is turned into Extendida here,
        ' so callers never get ND back.
        If VerificaColuna = tpColunasEstoqueInicial.ND Then
            VerificaColuna = tpColunasEstoqueInicial.Extendida
        End If
        Return VerificaColuna
    End Function

#End Region

#Region "Encapsula a Lógica para limpar as propriedades simulando um NOTHING"
    ''' <summary>
    ''' Uses reflection and late binding to reset the control timestamps CTRDTHATU and CTRDTHINC to
    ''' 0 and their Specified flags to False, matching names after trimming and upper-casing. With
    ''' the flags False, a serializer following the Specified convention leaves those fields out of
    ''' the request. All other properties are untouched.
    ''' </summary>
    Public Shared Sub limpaCamposControles(ByRef obj As Object)
        'Encapsula a Lógica para limpar as propriedades simulando um NOTHING
        Dim arrProps() As System.Reflection.PropertyInfo = obj.GetType().GetProperties 'GetProperties
        For iInd As Integer = 0 To arrProps.Length - 1
            If arrProps(iInd).Name.Trim.ToUpper = "CTRDTHATU" Or arrProps(iInd).Name.Trim.ToUpper = "CTRDTHINC" Then
                CallByName(obj, arrProps(iInd).Name, CallType.Set, 0) 'CTRDTHATU, CTRDTHINC
            ElseIf arrProps(iInd).Name.Trim.ToUpper = "CTRDTHATUSPECIFIED" Or arrProps(iInd).Name.Trim.ToUpper = "CTRDTHINCSPECIFIED" Then
                CallByName(obj, arrProps(iInd).Name, CallType.Set, False) 'CTRDTHATUSPECIFIED, CTRDTHINCSPECIFIED
            End If
        Next
    End Sub
#End Region

End Class
