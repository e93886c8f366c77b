Imports SELTETOR.CdvComponenteSoapWS

''' <summary>
''' Confirmation form: the caller shows it, then reads Prosseguir after it closes.
''' </summary>
Public Class FrmComponenteAdicaoConferencia
    Private mBindingSource As New BindingSource
    Private bProsseguir As Boolean = False

    ''' <summary>
    ''' True only when the user closed the form with Salvar; closing with Corrigir or the window's
    ''' close box leaves it False.
    ''' </summary>
    Public ReadOnly Property Prosseguir() As Boolean
        Get
            Return bProsseguir
        End Get
    End Property

    ''' <summary>
    ''' Construtor
    ''' </summary>
    Public Sub New(ByVal m_pecaED As CdvComponenteSoapWS.pecaED, ByVal m_OriginarioED As CdvComponenteSoapWS.pecaED, ByVal listaTipoVeiculo() As CdvComponenteSoapWS.tipoVeiculoED)
        InitializeComponent()

        bProsseguir = False
        Me.Cursor = Cursors.WaitCursor

        Dim listConfereED As New List(Of ComponenteConfereED)

        Try
            Dim ws As CdvPecaSoapWS.PecaSoapClient = CCdvGen.CreateWS(GetType(CdvPecaSoapWS.PecaSoapClient))
            Dim wsTpV As CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient = CCdvGen.CreateWS(GetType(CdvTipoVeiculoSoapWS.TipoVeiculoSoapClient))

            Dim ped As New CdvPecaSoapWS.pecaED
            ' The Specified flag is copied together with the number, because the SOAP serializer
            ' sends nroIntPeca only when its Specified flag is True.
            ped.nroIntPecaSpecified = m_pecaED.nroIntPecaSpecified : ped.nroIntPeca = m_pecaED.nroIntPeca
            Dim pedOriginal As CdvPecaSoapWS.pecaED = ws.consulta(ped)

            Dim pedTpV As New CdvTipoVeiculoSoapWS.pecaED
            pedTpV.nroIntPecaSpecified = m_pecaED.nroIntPecaSpecified : pedTpV.nroIntPeca = m_pecaED.nroIntPeca
            Dim tiposVeiculo() As CdvTipoVeiculoSoapWS.tipoVeiculoED = wsTpV.listaTipoVeiculoComponentizado(pedTpV)

            Dim ok As Boolean
            Dim tipoVeiculo As CdvTipoVeiculoSoapWS.tipoVeiculoED
            ' Only vehicle types not yet componentized for this part get a row, matched by
            ' codTipoVeiculo.
            For Each tpv As CdvComponenteSoapWS.tipoVeiculoED In listaTipoVeiculo
                ok = True
                ' If the service returns Nothing or an empty list, every type passed in gets a
                ' row.
                If Not tiposVeiculo Is Nothing AndAlso tiposVeiculo.Length > 0 Then
                    For Each tpv2 As CdvTipoVeiculoSoapWS.tipoVeiculoED In tiposVeiculo
                        If tpv2.codTipoVeiculo = tpv.codTipoVeiculo Then
                            ok = False : Exit For
                        End If
                    Next
                End If

                If ok Then
                    tipoVeiculo = wsTpV.consulta(New CdvTipoVeiculoSoapWS.tipoVeiculoED() With {.codTipoVeiculoSpecified = tpv.codTipoVeiculoSpecified, .codTipoVeiculo = tpv.codTipoVeiculo})

                    Dim pecaOriginario As New CdvComponenteSoapWS.pecaED() With {.nroIntPecaSpecified = m_OriginarioED.nroIntPecaSpecified, .nroIntPeca = m_OriginarioED.nroIntPeca}
                    ' The start text is the part's own reduced name, but the hierarchy is searched
                    ' from the originating part's number.
                    Dim split() As String = montaOriginario(pedOriginal.nomeReduzido, pecaOriginario, tpv)
                    ' Every cell is padded with three leading spaces.
                    listConfereED.Add(New ComponenteConfereED() With {.TipoVeiculo = "   " & tipoVeiculo.txtAbreviatura, .Componente = "   " & pedOriginal.nomeReduzido, .Originario = "   " & split(0), .Estrutura = "   " & split(1)})
                End If
            Next
        Catch ex As Exception
            ' Any failed service call ends the loop here; rows built before the failure are still
            ' shown.
            MsgBox("erro:" & ex.Message)
        End Try

        ' Only the four designer columns are bound, through their DataPropertyName.
        dtgConfere.AutoGenerateColumns = False
        dtgConfere.DataSource = mBindingSource

        If Not listaTipoVeiculo Is Nothing Then
            mBindingSource.DataSource = New List(Of ComponenteConfereED)(listConfereED)
            dtgConfere.Refresh()
        End If
        ' The cursor is restored even after an error, since the exception is caught above.
        Me.Cursor = Cursors.Arrow

    End Sub

    ''' <summary>
    ''' Usa o WS de componente para retornar os componentes hierárquicos referentes ao componente filho selecionado pelo usuário e os filhos correspondentes.
    ''' @param tipoVeiculo Tipo de veículo escolhido pelo usuário
    ''' @since 06/02/2012
    ''' </summary>
    ''' <returns>String[]: (0) Peça Originaria; (1) Estrutura Completa.</returns>
    Public Function montaOriginario(ByVal textoInicio As String, ByVal peca As CdvComponenteSoapWS.pecaED, ByVal tipoVeiculo As CdvComponenteSoapWS.tipoVeiculoED) As String()
        ' Counts the items in the structure, starting at 1 for the starting part itself.
        Dim contador As Integer = 1
        Dim texto As String = textoInicio
        Dim pecaOriginaria As String = ""

        Dim ws As CdvComponenteSoapWS.ComponenteSoapClient = CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))

        Dim pecaBusca As New CdvComponenteSoapWS.pecaED()
        pecaBusca.nroIntPecaSpecified = peca.nroIntPecaSpecified : pecaBusca.nroIntPeca = peca.nroIntPeca
        Dim comHier As CdvComponenteSoapWS.componenteHierarquicoVO

        Dim compED As New CdvComponenteSoapWS.componenteED()
        compED.pecaED = pecaBusca
        compED.tipoVeiculoED = tipoVeiculo
        comHier = ws.listaHierarquicaComponentes(compED)

        If Not comHier Is Nothing Then
            'Caso tenha existido componente exibe os pais.
            While Not comHier Is Nothing
                'Atribuindo valor do componente pai.
                texto = texto & " | " & comHier.nomeCompletoPeca
                'A primeira peça de origem é a última peça com vinculo.
                If pecaOriginaria = "" Then
                    ' The originating part is the nearest parent, the first one returned.
                    pecaOriginaria = comHier.nomeCompletoPeca
                End If
                'Contador para controlar a quantidade de itens na estrutura.
                contador = contador + 1

                'Busca a hierarquia.
                compED = New CdvComponenteSoapWS.componenteED()
                compED.nroIntComponenteSpecified = True
                compED.nroIntComponente = comHier.nroIntComponentePai
                compED.tipoVeiculoED = tipoVeiculo
                ' The loop ends when the service returns Nothing for the parent number.
                comHier = ws.listaHierarquicaComponentes(compED)
            End While
        Else
            'Caso não tenha pais, usa o chassi como origem.
            comHier = buscaChassi(tipoVeiculo)
            If Not comHier Is Nothing Then
                texto = texto & " | " & comHier.nomeCompletoPeca
                pecaOriginaria = comHier.nomeCompletoPeca
            End If
            contador = 2
        End If

        'Caso a estrutura não fique completa com o ultimo componente pai avançar até encontrar alguma peça de assinatura.
        If contador > 3 Then
            'Quando o ultimo pai não tiver informações, o chassi é senpre a origem.
            comHier = buscaChassi(tipoVeiculo)
            ' With three or more parents (contador > 3), the chassis is appended after the whole
            ' chain and becomes the originating part. For example, 3 parents give "Part | P1 | P2
            ' | P3 | Chassi" with origin Chassi, while 2 parents keep P1 as the origin.
            If Not comHier Is Nothing Then
                texto = texto & " | " & comHier.nomeCompletoPeca
                pecaOriginaria = comHier.nomeCompletoPeca
            End If
            contador = 2
        End If

        ' Index 0 holds the originating part and index 1 the full structure.
        montaOriginario = {pecaOriginaria, texto}
    End Function

    ''' <summary>
    ''' Usa o WS de componente para retornar os componentes hierárquicos referentes ao componente filho selecionado e o tipo da peça indicada como chassi.
    ''' @param tipoVeiculo Tipo de veículo escolhido pelo usuário
    ''' @see montaOriginario
    ''' @since 06/02/2012
    ''' </summary>
    ''' <returns>componenteHierarquicoVO: componente hierarquico encontrado.</returns>
    Public Function buscaChassi(ByVal tipoVeiculo As CdvComponenteSoapWS.tipoVeiculoED) As CdvComponenteSoapWS.componenteHierarquicoVO
        Dim peca As New CdvComponenteSoapWS.pecaED()
        ' The chassis is found by reduced name and vehicle type only, without a part number.
        peca.nomeReduzido = "Chassi"
        Dim compED As New CdvComponenteSoapWS.componenteED()
        compED.pecaED = peca
        compED.tipoVeiculoED = tipoVeiculo

        Dim ws As CdvComponenteSoapWS.ComponenteSoapClient = CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))
        buscaChassi = ws.listaHierarquicaComponentes(compED)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        bProsseguir = True
        Me.Close()
    End Sub

    Private Sub btnCorrigir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCorrigir.Click
        bProsseguir = False
        Me.Close()
    End Sub

    Private Sub dtgConfere_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dtgConfere.CellContentClick
    End Sub

End Class
