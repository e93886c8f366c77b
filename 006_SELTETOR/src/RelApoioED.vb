''' <summary>
''' Builds flat lists of RelApoioED rows that describe a parts hierarchy for a vehicle type; each
''' row carries a display name, hierarchy level, group tab name, maximum quantity and two indicator
''' strings. The overload taking a tipoVeiculoED first adds one fixed header row. It picks that
''' row's name by whether the type is sucata with or without motor, then calls
''' listaHierarquicaSucataVeicular on the component SOAP client. It passes the returned tree to
''' MontaListaEDs, which expands each root depth-first through the recursive AddComponente. Each
''' method here returns Nothing instead of throwing when an exception occurs.
''' </summary>
Public Class RelApoioED

#Region " Propriedades "


    Private m_NomeGrupoAba As String
    Public Property NomeGrupoAba() As String
        Get
            Return Me.m_NomeGrupoAba
        End Get
        Set(ByVal Value As String)
            Me.m_NomeGrupoAba = Value
        End Set
    End Property

    ''' <summary>
    ''' The header row stores False. AddComponente stores the negation of the flag it receives, and
    ''' its only caller passes False, so every row built from the service tree stores True.
    ''' </summary>
    Private m_AceitaAvulsoAcoplado As Boolean
    Public Property AceitaAvulsoAcoplado() As Boolean
        Get
            Return Me.m_AceitaAvulsoAcoplado
        End Get
        Set(ByVal Value As Boolean)
            Me.m_AceitaAvulsoAcoplado = Value
        End Set
    End Property

    ''' <summary>
    ''' The header row uses -1. Each root returned by the service starts at 1, and AddComponente
    ''' adds one per level of children.
    ''' </summary>
    Private m_NivelHierarquico As Integer
    Public Property NivelHierarquico() As Integer
        Get
            Return Me.m_NivelHierarquico
        End Get
        Set(ByVal Value As Integer)
            Me.m_NivelHierarquico = Value
        End Set
    End Property

    Private m_PecaNomeReduzido As String
    Public Property PecaNomeReduzido() As String
        Get
            Return Me.m_PecaNomeReduzido
        End Get
        Set(ByVal Value As String)
            Me.m_PecaNomeReduzido = Value
        End Set
    End Property

    ''' <summary>
    ''' Set to 0 on the header row and on each numbered copy of a repeated part; every other row
    ''' copies qtdMaxPermitida from the service.
    ''' </summary>
    Private m_QuantidadeMaximaPermitida As Integer
    Public Property QuantidadeMaximaPermitida() As Integer
        Get
            Return Me.m_QuantidadeMaximaPermitida
        End Get
        Set(ByVal Value As Integer)
            Me.m_QuantidadeMaximaPermitida = Value
        End Set
    End Property

    ''' <summary>
    ''' The header row sets indDiversa and indConjunto to "N". Component rows copy indDiversaPeca
    ''' and indConjunto from the service node unchanged.
    ''' </summary>
    Private m_indDiversa As String
    Public Property indDiversa() As String
        Get
            Return Me.m_indDiversa
        End Get
        Set(ByVal Value As String)
            Me.m_indDiversa = Value
        End Set
    End Property

    Private m_indConjunto As String
    Public Property indConjunto() As String
        Get
            Return Me.m_indConjunto
        End Get
        Set(ByVal Value As String)
            Me.m_indConjunto = Value
        End Set
    End Property

#End Region

#Region " Métodos Públicos "

    ''' <summary>
    ''' MontaListaRelEDs
    ''' </summary>
    ''' <param name="Quantidade"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' Cria uma lista de ED's com Quantidade
    ''' </remarks>
    Public Shared Function MontaListaRelEDs(ByVal Quantidade As Integer) As List(Of RelApoioED)

        ' Any exception yields Nothing with no error handling call, unlike the vehicle-type
        ' overload.
        Try

            Dim ListaED = New List(Of RelApoioED)
            ' The loop bound is inclusive, so Quantidade 3 creates 4 empty instances, and a
            ' negative value gives an empty list.
            For I As Integer = 0 To Quantidade
                ListaED.Add(New RelApoioED)
            Next

            Return ListaED

        Catch ex As Exception

            Return Nothing

        End Try

    End Function


    ''' <summary>
    ''' MontaListaRelEDs
    ''' </summary>
    ''' <param name="TipoVeiculo"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' Busca a hierarquia de peças de um veículo de sucata de um tipo de veículo
    ''' </remarks>
    Public Shared Function MontaListaRelEDs(ByVal TipoVeiculo As CdvTipoVeiculoSoapWS.tipoVeiculoED) As List(Of RelApoioED)
        Try

            ' A null tipoVeiculoED skips the service call entirely and returns Nothing rather than
            ' an empty list.
            If Not TipoVeiculo Is Nothing Then

                ' If the object from CreateWS is not a ComponenteSoapClient, CType throws, and the
                ' Catch below turns that into Nothing.
                Dim ComponenteWS As CdvComponenteSoapWS.ComponenteSoapClient = CType(CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient)), CdvComponenteSoapWS.ComponenteSoapClient)
                Dim ListaComponentes As New List(Of CdvComponenteSoapWS.componenteHierarquicoVO)
                Dim ListaEDs As New List(Of RelApoioED)
                ' Only the type code, marked as specified so it is serialized, and a credenciado
                ' code are sent. IIf evaluates both branches, so FunServ.getMTM.Cliente is read
                ' even when CDVLogado is false, and the empty string is then used.
                Dim ComponenteED = New CdvComponenteSoapWS.componenteED With _
                                        {
                                            .tipoVeiculoED = New CdvComponenteSoapWS.tipoVeiculoED With _
                                                            {
                                                                .codTipoVeiculoSpecified = True,
                                                                .codTipoVeiculo = TipoVeiculo.codTipoVeiculo,
                                                                .codCredenciado = CStr(IIf(CCdvGen.CDVLogado, NorteNix.Servidor.FunServ.getMTM.Cliente, ""))
                                                            },
                                            .pecaED = New CdvComponenteSoapWS.pecaED
                                        }

                ' Or does not short-circuit, so both checks run. If either is true, the request
                ' and header use the Conj. Chassi/Monobloco tab; otherwise they use Conj. Chassi.
                If Constantes.TiposVeiculoSucata.IsSucataAutosComMotor(ComponenteED.tipoVeiculoED.codTipoVeiculo) Or _
                        Constantes.TiposVeiculoSucata.IsSucataAutosSemMotor(ComponenteED.tipoVeiculoED.codTipoVeiculo) Then
                    ComponenteED.pecaED.nomeReduzido = "Conj. Chassi/Monobloco"
                    ' The header row is added first, at level -1 with quantity 0, so it precedes
                    ' every row produced from the service tree.
                    ListaEDs.Add(New RelApoioED With _
                        {
                            .NomeGrupoAba = CCdvGen.EnumDescription(tpAbaEstoqueEntradaPorSucata.ConjChassiMonobloco),
                            .PecaNomeReduzido = "Sucata Veicular",
                            .QuantidadeMaximaPermitida = 0,
                            .AceitaAvulsoAcoplado = False,
                            .NivelHierarquico = -1,
                            .indDiversa = "N",
                            .indConjunto = "N"
                        })
                Else
                    ComponenteED.pecaED.nomeReduzido = "Conj. Chassi"
                    ListaEDs.Add(New RelApoioED With _
                        {
                            .NomeGrupoAba = CCdvGen.EnumDescription(tpAbaEstoqueEntradaPorSucata.ConjChassi),
                            .PecaNomeReduzido = "Sucata Veicular",
                            .QuantidadeMaximaPermitida = 0,
                            .AceitaAvulsoAcoplado = False,
                            .NivelHierarquico = -1,
                            .indDiversa = "N",
                            .indConjunto = "N"
                    })
                End If



                ' The new instance is replaced at once by the service result. A Nothing result is
                ' still added to the list and is then skipped in MontaListaEDs.
                Dim ComponenteHierarquicoVO = New CdvComponenteSoapWS.componenteHierarquicoVO
                ComponenteHierarquicoVO = ComponenteWS.listaHierarquicaSucataVeicular(ComponenteED)
                ListaComponentes.Add(ComponenteHierarquicoVO)

                ' Passing False and an empty tab name means every component row gets
                ' AceitaAvulsoAcoplado True and an empty NomeGrupoAba, unlike the header. If
                ' MontaListaEDs returns Nothing, AddRange throws and the method returns Nothing.
                ListaEDs.AddRange(MontaListaEDs(ListaComponentes, False, String.Empty))

                Return ListaEDs

            Else : Return Nothing
            End If

        Catch ex As Exception

            ' Errors go to FunGen.TrataErro before returning Nothing, so callers must check the
            ' result for Nothing.
            NorteNix.Util.FunGen.TrataErro(ex)
            Return Nothing

        End Try
    End Function

#End Region

#Region " Métodos Privados "

    ''' <summary>
    ''' MontaListaEDs
    ''' </summary>
    ''' <param name="listaComponentes"></param>
    ''' <param name="aceitaAvulsoAcoplado"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function MontaListaEDs(ByVal listaComponentes As List(Of CdvComponenteSoapWS.componenteHierarquicoVO), ByVal aceitaAvulsoAcoplado As Boolean, ByVal nomeGrupoAba As String) As List(Of RelApoioED)

        Dim ListaED As List(Of RelApoioED)

        Try

            ListaED = New List(Of RelApoioED)
            'pego cada item do pai(componenteED)
            For Each comp In listaComponentes

                ' Null roots are skipped. Each non-null root starts at level 1, and its rows,
                ' descendants included, are appended in the order the roots appear.
                If Not comp Is Nothing Then
                    ' If AddComponente returns Nothing after an error, AddRange throws here, and
                    ' the whole result becomes Nothing rather than a partial list.
                    ListaED.AddRange(AddComponente(comp, aceitaAvulsoAcoplado, 1, nomeGrupoAba))
                End If

            Next

            Return ListaED

        Catch ex As Exception

            Return Nothing

        End Try

    End Function

    ''' <summary>
    ''' AddComponente
    ''' </summary>
    ''' <param name="componenteED"></param>
    ''' <param name="aceitaAvulsoAcoplado"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function AddComponente(ByVal componenteED As CdvComponenteSoapWS.componenteHierarquicoVO, ByVal aceitaAvulsoAcoplado As Boolean, ByVal nivelHierarquico As Integer, ByVal nomeGrupoAba As String) As List(Of RelApoioED)

        ' Produces rows for one node and its descendants depth-first. The node's own row comes
        ' before its children's rows, and each child is expanded fully before the next one.
        Try

            Dim ListaED As New List(Of RelApoioED)

            ' A node whose listaFilhos is Nothing is treated as a leaf and gets one row. An empty
            ' array takes the branch below, but its loops add no children.
            If Not componenteED.listaFilhos Is Nothing Then

                ' A parent with qtdMaxPermitida above 1 is repeated, and its whole subtree is
                ' emitted again after each numbered copy. For example, a parent named P with value
                ' 2 and one leaf child yields "P 1", the child, "P 2", the child.
                If componenteED.qtdMaxPermitida > 1 Then
                    For i As Integer = 1 To CInt(componenteED.qtdMaxPermitida)
                        ListaED.Add(New RelApoioED() With
                                    {
                                        .PecaNomeReduzido = componenteED.nomeReduzidoPeca & " " & i.ToString(),
                                        .QuantidadeMaximaPermitida = 0,
                                        .NivelHierarquico = nivelHierarquico,
                                        .AceitaAvulsoAcoplado = Not aceitaAvulsoAcoplado,
                                        .NomeGrupoAba = nomeGrupoAba,
                                        .indDiversa = componenteED.indDiversaPeca,
                                        .indConjunto = componenteED.indConjunto
                                    })

                        For intCont As Integer = 0 To componenteED.listaFilhos.Length - 1
                            ' Children receive the caller's original flag, not the negated one, so
                            ' every depth stores the same negated value; only the level grows by
                            ' one.
                            ListaED.AddRange(AddComponente(componenteED.listaFilhos(intCont), aceitaAvulsoAcoplado, nivelHierarquico + 1, nomeGrupoAba))
                        Next
                    Next
                Else
                    ' With qtdMaxPermitida 1 or less, the parent appears once, keeps its own
                    ' quantity, and its children follow once.
                    ListaED.Add(New RelApoioED() With
                                    {
                                        .PecaNomeReduzido = componenteED.nomeReduzidoPeca,
                                        .QuantidadeMaximaPermitida = CInt(componenteED.qtdMaxPermitida),
                                        .NivelHierarquico = nivelHierarquico,
                                        .AceitaAvulsoAcoplado = Not aceitaAvulsoAcoplado,
                                        .NomeGrupoAba = nomeGrupoAba,
                                        .indDiversa = componenteED.indDiversaPeca,
                                        .indConjunto = componenteED.indConjunto
                                    })

                    For intCont As Integer = 0 To componenteED.listaFilhos.Length - 1
                        ListaED.AddRange(AddComponente(componenteED.listaFilhos(intCont), aceitaAvulsoAcoplado, nivelHierarquico + 1, nomeGrupoAba))
                    Next
                End If


            Else
                ' Leaves are never numbered or repeated, even when qtdMaxPermitida exceeds 1; they
                ' get a single row that keeps the quantity.
                ListaED.Add(New RelApoioED() With
                                    {
                                        .PecaNomeReduzido = componenteED.nomeReduzidoPeca,
                                        .QuantidadeMaximaPermitida = CInt(componenteED.qtdMaxPermitida),
                                        .NivelHierarquico = nivelHierarquico,
                                        .AceitaAvulsoAcoplado = Not aceitaAvulsoAcoplado,
                                        .NomeGrupoAba = nomeGrupoAba,
                                        .indDiversa = componenteED.indDiversaPeca,
                                        .indConjunto = componenteED.indConjunto
                                    })
            End If

            Return ListaED

        Catch ex As Exception

            ' Entries of listaFilhos are not checked for Nothing. A null child makes its own call
            ' fail and return Nothing, the parent's AddRange then throws, and so the Nothing
            ' propagates up to the root.
            Return Nothing

        End Try

    End Function


#End Region

End Class
