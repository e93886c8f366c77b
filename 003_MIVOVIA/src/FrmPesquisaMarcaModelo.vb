' Runs a model search dialog over a SOAP web service and returns the chosen model to the caller.
' The default constructor sets up the shared paging state in mPropLista: 50 rows per page,
' starting at row 0, ordered by nomeModelo ascending. Grid events call Localizar for either a
' fresh search or the next page, and Localizar advances the paging offset after each page. The OK
' event stores the selected item in mModeloED. The parameterized constructor copies that value
' back to its caller once ShowForm returns.
Imports NorteNix.Util

Public Class FrmPesquisaMarcaModelo

#Region "Propriedades"
    Dim mPropLista As New SELTETOR.CdvModeloSoapWS.propLista
    Dim mModeloED As New SELTETOR.CdvModeloSoapWS.modeloED
#End Region

#Region "Construtores..."
    Public Sub New()
        InitializeComponent()

        Try
            mPropLista = New SELTETOR.CdvModeloSoapWS.propLista
            ' Page size is also the test for whether more pages may exist: Localizar enables the
            ' footer button only when a full page comes back.
            mPropLista.tamanho = 50
            mPropLista.inicio = 0

            Dim ord As New SELTETOR.CdvModeloSoapWS.ordem
            ord.propriedade = "nomeModelo"
            ord.asc = True
            mPropLista.ordem = {ord}

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Construtor com parâmetro 
    Public Sub New(ByRef ModeloED As SELTETOR.CdvModeloSoapWS.modeloED)
        ' Me.New must run first so that InitializeComponent has created the grid and the paging
        ' state exists before the dialog is shown.
        Me.New()
        dtgMarcaModelo.Dialogo = True

        FunGen.ShowForm(Me, True)

        ' The ByRef argument receives whatever mModeloED holds when ShowForm returns: the item
        ' picked with OK, or the blank modeloED from field initialisation if none was picked.
        ModeloED = mModeloED
    End Sub
#End Region

#Region "funções auxiliares"
    ''' <summary>
    ''' When bMais is False this is a new search: the grid is emptied and the offset resets to 0.
    ''' When True, rows are appended from the current offset.
    ''' </summary>
    Private Sub Localizar(ByVal bMais As Boolean)
        Try
            Dim filtroED As New SELTETOR.CdvModeloSoapWS.modeloED
            Dim modeloRN As SELTETOR.CdvModeloSoapWS.ModeloSoapClient = SELTETOR.CCdvGen.CreateWS(GetType(SELTETOR.CdvModeloSoapWS.ModeloSoapClient))


            If Not bMais Then
                If dtgMarcaModelo.ContaItens > 0 Then
                    dtgMarcaModelo.ListClear()
                End If
                mPropLista.inicio = 0
            End If

            Dim sb As New Text.StringBuilder

            ' If neither radio button is checked, comecaCom keeps the default value of a new
            ' modeloED.
            If rbContem.Checked Then
                filtroED.comecaCom = False
            ElseIf rbComeca.Checked Then
                filtroED.comecaCom = True
            End If

            ' A blank or whitespace-only name leaves nomeModelo unset, and the criteria bar text
            ' stays empty.
            If Not String.IsNullOrEmpty(txtNomeModelo.Text.Trim) Then
                filtroED.nomeModelo = txtNomeModelo.Text.Trim
                sb.Append("Pesquisa: ")
                sb.Append(txtNomeModelo.Text.Trim)
                sb.AppendLine()
            End If

            dtgMarcaModelo.BarraCriteriosInfoMsg = sb.ToString


            ' The same mPropLista object is sent on every call, so its inicio carries the paging
            ' position between calls.
            filtroED.propLista = mPropLista
            Dim lista() As SELTETOR.CdvModeloSoapWS.modeloED = modeloRN.lista(filtroED)
            'Se nenhum elemento retornado, mostra ‘Mais...’ desabilitado

            If lista IsNot Nothing AndAlso lista.Length > 0 Then
                dtgMarcaModelo.AddElemento(lista)
                dtgMarcaModelo.AjustaTamanhoColunas()
                'Incrementa para o começo da próxima página
                mPropLista.inicio += mPropLista.tamanho
                ' Example with tamanho 50: the first search returns 50 rows, so inicio becomes 50
                ' and the button is enabled. The next page returns 20 rows, so inicio becomes 100
                ' and the button is disabled.
                dtgMarcaModelo.BotaoRodapeEnabled = (mPropLista.tamanho = lista.Length)
            Else
                'Emite aviso de “Nenhum Registro Encontrado”
                If Not bMais Then
                    SELTETOR.CCdvGen.Aviso("Nenhum modelo encontrado.", Me.Text)
                End If
                dtgMarcaModelo.BotaoRodapeEnabled = False
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Only the first selected item is returned. An empty index list makes Item(0) throw, which
    ''' goes to TrataErro and returns Nothing.
    ''' </summary>
    Private Function ObtemListEstoqueEDPorIndice(ByVal listaIndicie As List(Of Integer)) As SELTETOR.CdvModeloSoapWS.modeloED
        Try
            Dim EDList As New List(Of SELTETOR.CdvModeloSoapWS.modeloED)
            For i As Integer = 0 To listaIndicie.Count - 1
                Dim ed As SELTETOR.CdvModeloSoapWS.modeloED = dtgMarcaModelo.ItemED(listaIndicie.Item(i))
                EDList.Add(ed)
            Next

            Return EDList.Item(0)
        Catch ex As Exception
            FunGen.TrataErro(ex)
            Return Nothing
        End Try
    End Function

#End Region


#Region "DtgEstoque"
    Private Sub dtgMarcaModelo_BotaoLimparClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoLimparClickEventArgs) Handles dtgMarcaModelo.BotaoLimparClick
        Try
            If dtgMarcaModelo.ContaItens > 0 Then
                dtgMarcaModelo.ListClear()
            End If

            ' Search fields are reset here because automatic clearing is cancelled just below.
            SELTETOR.CCdvGen.ResetaCamposPesquisa(Controls)
            ' Evita que a rotina padrão sobrescreva o aqui descrito
            e.bCancelaLimpezaAutomatica = True

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgMarcaModelo_BotaoLocalizarEnvia(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMarcaModelo.BotaoLocalizarEnvia
        Try
            Localizar(False)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgMarcaModelo_CellAddValue(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.CellAddValueEventArgs) Handles dtgMarcaModelo.CellAddValue
        Try

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub dtgMarcaModelo_ItemMenuClicado(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.ItemMenuClicadoEventArgs) Handles dtgMarcaModelo.ItemMenuClicado
        Try

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    'Localizar Mais...
    Private Sub dtgMarcaModelo_BotaoMaisClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtgMarcaModelo.BotaoMaisClick
        Try
            Localizar(True)
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

    Private Sub dtgMarcaModelo_BotaoOkClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.BotaoOkClickEventArgs) Handles dtgMarcaModelo.BotaoOkClick
        Try
            ' The array starts empty, so if nothing is selected the length check skips the
            ' assignment and mModeloED keeps its previous value.
            Dim ArrIndice(-1) As Integer
            dtgMarcaModelo.RetornaIndicesSelecionados(ArrIndice)
            If ArrIndice.Length > 0 Then
                Dim ListaIndicie As New List(Of Integer)
                For i As Integer = 0 To ArrIndice.Length - 1
                    ' Each index is converted to text, checked, then parsed back to Integer before
                    ' lookup.
                    If Not String.IsNullOrEmpty(ArrIndice(i)) Then
                        ListaIndicie.Add(Integer.Parse(ArrIndice(i)))
                    End If
                Next
                mModeloED = ObtemListEstoqueEDPorIndice(ListaIndicie)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
