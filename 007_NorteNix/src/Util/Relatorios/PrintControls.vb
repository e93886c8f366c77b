Imports NorteNix.Controls.Gerais
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Util.Relatorios
    ''' <summary>
    ''' Lays out form controls or a DataGridView on printed pages. All state lives in fields shared
    ''' by the page handlers, so an instance runs one print job at a time, and InicializaImpressao
    ''' resets it for each run.
    ''' </summary>
    Friend Class PrintControls


#Region "VARIAVEIS GLOBAIS"

#Region "VARIAVEIS GLOBAIS PARA IMPRESSÃO DE FORMS"
        Private CanetaDaImpressora As New Pen(Color.Black, 1)
        'Fontes utilizadas dentro da Impressão
        Private moFonteCabecalho = New Font("Microsoft Sans Serif", 9, FontStyle.Bold, GraphicsUnit.Point)
        Private moFonteNegrito = New Font("Microsoft Sans Serif", 8.25, FontStyle.Bold, GraphicsUnit.Point)
        Private moFonteNormal = New Font("Microsoft Sans Serif", 8, FontStyle.Regular, GraphicsUnit.Point)

        Private PaginaAtual As Integer = 1
        'Numero do Frame
        Private miContFrame As Integer = 0

        Private moForm As Form
        Private moFrames As List(Of Control)
        Private moPrint As System.Drawing.Printing.PrintPageEventArgs

        'Altura do Espaço necessário para as caixas de Texto
        Private miAltTexto As Single = 0
        'Altura da Linha acima em Células
        Private miTop As Single = 0

        'Contador para Utilizar na Impressao
        Private miCont As Integer = 0
        Private miNumPag As Integer = 1
        Private miMaxPag As Integer = 1

        'Limite Inferior do Relatório
        Private MargemFinal As Single = 0

        'Usado para Definir o limite de Linhas do Grid durante a Impressão
        Private miLinhaDGV As Integer = 0
        'Flag para Impressão do Grid
        Private mbImpDGV As Boolean = False

        Private msDataHora As String = ""

        'Altura onde começa a paginação
        Private miYPaginacao As Integer = 0

        'Flag para definir se o relatório será paisagem ou retrato
        Private mbPaisagem As Boolean = False

        'Posição vertical atual da impressão
        Private YAtual As Single = 0
        'Altura adicional ocupada por imagens
        Private YImagem As Single = 0
#End Region

#Region "Variaveis Globais para Impressão de DataGridView"
        'Declaração das Variáveis Globais
        Private moColumnLefts As ArrayList = Nothing
        Private moColumnWidths As ArrayList = Nothing
        Private moColumnTypes As ArrayList = Nothing
        Private moDataGrid As DataGridView = Nothing
        Private moSender As Object
        Private moDGV As DataGridView
        Private sNomeDGV As String = ""
        Private miRowPos As Integer = -1
        Private mbImprimirSomenteSelecionados As Boolean = False
        Private mbImprimeCabecalhoRodape As Boolean = True
        Private msInfoQtdItensNaLista As String = ""

#End Region

#End Region


#Region "Impressão de Forms"
        'Utilizada para Impressão de Forms

#Region "Rotinas associadas a Impressão de Forms"

        ''' <summary>
        ''' Coleção de Controles do Sistema que serão ordenados na lista utilizando seu TOP dentro do Form.
        ''' </summary>
        Private m_listaControles As SortedList
        Public ReadOnly Property ListaControles() As SortedList
            Get
                Return (m_listaControles)
            End Get
        End Property

        Private m_listaContolesCabecalho As SortedList
        Private m_listaContolesRodape As SortedList

        Private YFrame As Single = 0 'Variável utilizada para contar a margem dos Frames
        Private msTitulo As String = ""
        Private mLstSubTitulo As New List(Of String)

        'Variavel utilizada para definir que o Próximo assunto impresso não é um subitem
        Private mbPrimeiroSubImprimir As Boolean = False

        'Lista de Títulos de Frames
        Private m_lstTituloFrames As Hashtable
        'Lista de Frames do Form a serem impressos
        Private moFramesOBJ As List(Of Object)

        Private msLogErro As String = ""

        ''' <summary>
        ''' Resets the per-run state, sets orientation and A4, attaches the page handler, then
        ''' either shows the modal preview, whose pages come from the handler, or prints to the
        ''' default printer. sSubTitulo must not be Nothing.
        ''' </summary>
        Private Sub InicializaImpressao(ByVal sTitulo As String, ByVal sSubTitulo As String, ByVal bPreview As Boolean, ByVal bOrientacaoPaisagem As Boolean, ByVal addressPrintPage As [Delegate])
            Dim moPrintDoc As System.Drawing.Printing.PrintDocument

            Dim moPageSize As PaperSize
            Dim moPrintPreview As PrintPreviewDialog

            YAtual = 0
            YImagem = 0

            miTop = 0

            miCont = 0
            YFrame = 0
            miLinhaDGV = 0
            miRowPos = 0
            ' Each PrintPage call increments miNumPag before using it, so the first page is 1.
            miNumPag = 0
            miCont = 0

            ' The header and footer lists are rebuilt by the first page of the run.
            m_listaContolesCabecalho = Nothing
            m_listaContolesRodape = Nothing
            m_lstTituloFrames = New Hashtable

            ' One timestamp is shared by every page of the run.
            msDataHora = Format(Today, "dd/MM/yyyy") & " " & Format(Now, "HH:mm:ss")

            msTitulo = sTitulo
            mLstSubTitulo.Clear()
            ' Each Lf-separated piece becomes one subtitle line.
            mLstSubTitulo.AddRange(sSubTitulo.Split(ControlChars.Lf))
            mbPrimeiroSubImprimir = True

            moPrintDoc = New System.Drawing.Printing.PrintDocument

            'Define a variável global de orientação do relatório
            mbPaisagem = bOrientacaoPaisagem
            moPrintDoc.PrinterSettings.DefaultPageSettings.Landscape = mbPaisagem
            moPrintDoc.DefaultPageSettings.Landscape = mbPaisagem

            ' Define o tamanho do papel como A4
            For Each moPageSize In moPrintDoc.PrinterSettings.PaperSizes
                ' If the printer lists no A4 size, its default paper is kept.
                If moPageSize.Kind = PaperKind.A4 Then
                    moPrintDoc.DefaultPageSettings.PaperSize = moPageSize
                    Exit For
                End If
            Next

            ' Define qual sub será responsável por Imprimir o Conteúdo dos Controles a cada página
            AddHandler moPrintDoc.PrintPage, addressPrintPage

            'Cria uma Nova Pré-Visualização de Relatório
            If bPreview Then
                moPrintPreview = New PrintPreviewDialog
                With moPrintPreview
                    .Document = moPrintDoc
                    .WindowState = FormWindowState.Normal
                    .PrintPreviewControl.Zoom = 1
                    .Text = "Visualização da Impressão de " & msTitulo
                    .ShowDialog()
                    .Dispose()
                End With
                moPrintDoc.Dispose()
            Else
                'Envia o String de Impressão para a Impressora Default
                moPrintDoc.Print()
            End If
        End Sub

        ''' <summary>
        ''' Retorna a Margem Esquerda da Impressora
        ''' </summary>
        Private Function MargemEsquerda() As Single
            ' Margins are 5 units inside the page bounds (hundredths of an inch when printing).
            ' They read moPrint, so they are only valid during a PrintPage call.
            Return moPrint.PageBounds.Left + 5
        End Function

        ''' <summary>
        ''' Retorna a Margem Superior Da Impressora
        ''' </summary>
        Private Function MargemSuperior() As Single
            Return moPrint.PageBounds.Top + 5
        End Function

        ''' <summary>
        ''' Retorna a Margem Direita da Impressora
        ''' </summary>
        Private Function MargemDireita() As Single
            Return moPrint.PageBounds.Right - 5
        End Function

        ''' <summary>
        ''' Retorna a Margem Inferior da Impressora
        ''' </summary>
        Private Function MargemInferior() As Single
            Return moPrint.PageBounds.Bottom - 5
        End Function

        ''' <summary>
        ''' Method de Impressao dos Frames de um formulário
        ''' </summary>
        Public Sub ImprimirFrames(ByVal oForm As Form, ByVal bPreview As Boolean, ByVal ParamArray oFrames() As Object)
            ' Uses the form's caption as the report title. oFrames is passed on as the ParamArray
            ' array itself.
            Try
                ImprimirFrames(oForm.Text, oForm, bPreview, oFrames)
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Method de Impressao dos Frames de um Formulario
        ''' </summary>
        Public Sub ImprimirFrames(ByVal sTitulo As String, ByVal oForm As Form, ByVal bPreview As Boolean, ByVal ParamArray oFrames() As Object)
            ' oFrames mixes controls and title strings, which the first page of PrintPageControls
            ' sorts out. Portrait is requested here, but a grid wider than the page switches the
            ' report to landscape before printing.
            Try
                moForm = oForm
                moFramesOBJ = New List(Of Object)
                moFramesOBJ.AddRange(oFrames)
                ' The page's orientation is fixed once it begins, so the frames are scanned here
                ' first: a grid wider than the page sets mbPaisagem before printing starts.
                mbPaisagem = False
                For Each oItem As Object In oFrames
                    If TypeOf oItem Is Control Then OrdenaControles(CType(oItem, Control), 0, 0, 0, 0)
                Next
                InicializaImpressao(sTitulo, "", bPreview, mbPaisagem, New PrintPageEventHandler(AddressOf PrintPageControls))
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Retorna a Coleção de Controles Ordenada dos Frames Informados. 
        ''' </summary>
        Public Function ListaColecaoDeControles(ByVal oForm As Form, ByVal ParamArray oFrames() As Control) As SortedList
            ' Builds one sorted entry list for the given frames: their controls, found through
            ' OrdenaControles, plus one entry per frame. A second pass then fixes widths on shared
            ' rows and moves entries down below multi-line text. A frame with no child controls
            ' still gets its own entry.
            Dim ListaPrincipal As SortedList
            Dim ListaAuxiliar As SortedList

            Dim oObjetoImpressao As ObjetoImpressao
            Dim oFrame As Control
            Dim sKeys() As String

            Try
                ListaPrincipal = New SortedList
                ListaAuxiliar = New SortedList
                Dim intLacosFor As Integer = 0
                Dim iAltOBJDataGrid As Integer = 0
                Dim iMargemDireita As Integer = 0

                miContFrame = 0
                For Each oFrame In oFrames
                    miContFrame += 1
                    If oFrame.Controls.Count > 0 Then

                        ' The first frame starts 10 units down. Later frames take the height of
                        ' the frame one step back in oFrames, since miContFrame was already
                        ' incremented, plus a third of the last picture's height when the previous
                        ' scan met one.
                        If ListaPrincipal.Count = 0 Then
                            miTop = 10
                        Else
                            sKeys = Split(ListaPrincipal.GetKey(ListaPrincipal.Count - 1), "|")
                            miTop = oFrames(miContFrame - 2).Size.Height
                            If YImagem > 0 Then
                                miTop += YImagem
                            End If
                        End If

                        ' Controls sit 5 units below the frame's top and are offset by the frame's
                        ' own X.
                        ListaAuxiliar = OrdenaControles(oFrame, miContFrame, 0, miTop + 5, oFrame.Location.X)
                        If ListaAuxiliar.Count > 0 Then ListaPrincipal = AdicionaControlesNaLista(ListaAuxiliar, ListaPrincipal)
                    End If

                    oObjetoImpressao = New ObjetoImpressao
                    With oObjetoImpressao
                        .Controle = oFrame
                        .X = oFrame.Location.X
                        .Y = miTop
                        .Width = oFrame.ClientSize.Width
                        .Height = oFrame.ClientSize.Height
                        ' Titles were registered by handle when the lists were built. A frame
                        ' never registered gets an empty title.
                        .Text = CStr(m_lstTituloFrames(oFrame.Handle))
                        .MultiLine = False
                        .Truncar = False
                        .EhFramePrincipal = True
                        .NivelRecursivo = 0
                    End With
                    ' Keys read frame|level|top|left, zero-padded so the SortedList's string order
                    ' matches numeric order. Example: frame 1, level 0, top 25, left 130 gives
                    ' "01|00|0025|0130". The padding only keeps that order for values from 0 to
                    ' 9999. SortedList.Add throws on a duplicate key, so two entries with the same
                    ' frame, level, top and left can't both be added.
                    ListaPrincipal.Add(miContFrame.ToString("00") & "|00|" & miTop.ToString("0000") & "|" & oFrame.Left.ToString("0000"), oObjetoImpressao)
                Next

                For iContKeys As Integer = 0 To (ListaPrincipal.Count - 1)
                    ' When the next entry's top lies within this control's vertical span, both are
                    ' on the same printed row. This one is then truncated to its width, and an
                    ' AutoSize label is stretched to reach the next control's X.
                    If iContKeys < ListaPrincipal.Count - 1 AndAlso (ListaPrincipal.GetByIndex(iContKeys + 1).Controle.Location.Y >= ListaPrincipal.GetByIndex(iContKeys).Controle.Location.Y And ListaPrincipal.GetByIndex(iContKeys + 1).Controle.Location.Y <= ListaPrincipal.GetByIndex(iContKeys).Controle.Location.Y + ListaPrincipal.GetByIndex(iContKeys).Controle.Size.Height) Then
                        If TypeOf ListaPrincipal.GetByIndex(iContKeys).Controle Is Label AndAlso CType(ListaPrincipal.GetByIndex(iContKeys).Controle, Label).AutoSize Then
                            ListaPrincipal.GetByIndex(iContKeys).Controle.Width = ListaPrincipal.GetByIndex(iContKeys + 1).Controle.Location.X - ListaPrincipal.GetByIndex(iContKeys).Controle.Location.X
                        End If
                        ListaPrincipal.GetByIndex(iContKeys).Truncar = True
                    End If
                    ' intLacosFor is the total extra height of multi-line entries so far, and
                    ' every later entry moves down by it.
                    ListaPrincipal.GetByIndex(iContKeys).Y += intLacosFor
                    ' Controle is read late-bound. Controls with no MultiLine member, such as
                    ' labels and pictures, throw here, and the empty Catch skips the height step
                    ' for them.
                    Try
                        If ListaPrincipal.GetByIndex(iContKeys).Controle.MultiLine Then
                            ListaPrincipal.GetByIndex(iContKeys).MultiLine = True
                            If ListaPrincipal.GetByIndex(iContKeys).Truncar Then
                                If iContKeys < ListaPrincipal.Count - 1 Then
                                    If ListaPrincipal.GetByIndex(iContKeys + 1).X <= ListaPrincipal.GetByIndex(iContKeys).X Then
                                        ' iMargemDireita is a line count: text width over the
                                        ' available width, rounded up. Example: 600 units of text
                                        ' in 200 units gives 3 lines. When the next entry isn't
                                        ' further right, the text may run to the right margin and
                                        ' is no longer truncated.
                                        iMargemDireita = Math.Ceiling(LarguraTexto(ListaPrincipal.GetByIndex(iContKeys).Text, ListaPrincipal.GetByIndex(iContKeys).Controle.Font) / (MargemDireita() - ListaPrincipal.GetByIndex(iContKeys).X))
                                        ListaPrincipal.GetByIndex(iContKeys).Width = 0
                                        ListaPrincipal.GetByIndex(iContKeys).Truncar = False
                                    Else
                                        iMargemDireita = Math.Ceiling(LarguraTexto(ListaPrincipal.GetByIndex(iContKeys).Text, ListaPrincipal.GetByIndex(iContKeys).Controle.Font) / ListaPrincipal.GetByIndex(iContKeys).Width)
                                    End If
                                Else
                                    iMargemDireita = Math.Ceiling(LarguraTexto(ListaPrincipal.GetByIndex(iContKeys).Text, ListaPrincipal.GetByIndex(iContKeys).Controle.Font) / ((MargemDireita() - MargemEsquerda()) - ListaPrincipal.GetByIndex(iContKeys).X))
                                    ListaPrincipal.GetByIndex(iContKeys).Width = 0
                                    ListaPrincipal.GetByIndex(iContKeys).Truncar = False
                                End If
                            Else
                                iMargemDireita = Math.Ceiling(LarguraTexto(ListaPrincipal.GetByIndex(iContKeys).Text, ListaPrincipal.GetByIndex(iContKeys).Controle.Font) / ((MargemDireita() - MargemEsquerda()) - ListaPrincipal.GetByIndex(iContKeys).X))
                                ListaPrincipal.GetByIndex(iContKeys).Width = 0
                                ListaPrincipal.GetByIndex(iContKeys).Truncar = False
                            End If

                            ' Lines times one line's height, less the control's own height, is the
                            ' overflow. Example: 3 lines of 13 in a 20-high control gives 19 extra
                            ' units for every later entry.
                            iAltOBJDataGrid = CInt(iMargemDireita * Math.Ceiling(AlturaTexto(ListaPrincipal.GetByIndex(iContKeys).Text, ListaPrincipal.GetByIndex(iContKeys).Controle.Font)))
                            iAltOBJDataGrid = CInt(iAltOBJDataGrid - ListaPrincipal.GetByIndex(iContKeys).Height)
                            If iAltOBJDataGrid > 0 Then
                                intLacosFor += iAltOBJDataGrid
                            End If
                            ListaPrincipal.GetByIndex(iContKeys).Height += intLacosFor
                        End If
                    Catch ex As Exception
                    End Try
                Next iContKeys

                ListaColecaoDeControles = ListaPrincipal
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

        ''' <summary>
        ''' Obtém uma Coleção Ordenada de Todos os controles do Frame nela Informados, usando o recurso Recursivo, descendo até o nível de controle mais baixo do form
        ''' </summary>
        Private Function OrdenaControles(ByVal oFrame As Control, ByVal iContFrame As Integer, ByVal iNivelRecursivo As Single, ByVal iTop As Integer, ByVal iLeft As Single) As SortedList
            ' Recursively lists the visible controls of oFrame as print entries keyed in
            ' SortedList order. iTop and iLeft are oFrame's offsets, added to each child's
            ' Location. Hidden controls are skipped together with their children.
            Dim ListaPrincipal As SortedList
            Dim ListaAuxiliar As SortedList
            Dim obj As Object
            Dim oTipoControle As Type
            Dim oControle As Control
            Dim oObjetoImpressao As ObjetoImpressao
            Dim iContControles As Integer
            Dim iWidthColunas As Single
            Dim oDataGrid As DataGridView

            Dim oColuna As DataGridViewColumn
            Dim ListaOBJImpressao As List(Of ObjetoImpressao)
            Dim oObjAdicionalImpressao As ObjetoImpressao

            Try
                ListaPrincipal = New SortedList
                ListaAuxiliar = New SortedList
                ' Every call, nested ones included, starts YImagem at zero.
                ' ListaColecaoDeControles reads whatever value the last call left.
                YImagem = 0

                For iContControles = 0 To oFrame.Controls.Count - 1
                    oControle = oFrame.Controls(iContControles)

                    'Caso o objeto esteja invisível pula adiante
                    If Not oControle.Visible Then Continue For
                    oObjetoImpressao = New ObjetoImpressao

                    'Popula o Objeto de Impressão
                    With oObjetoImpressao
                        .Controle = oControle
                        .X = oControle.Location.X + iLeft
                        .Y = oControle.Location.Y + iTop
                        .Width = oControle.ClientSize.Width
                        .Height = oControle.ClientSize.Height
                        .Text = oControle.Text
                        .Font = oControle.Font
                        .MultiLine = False
                        .Truncar = False
                        .EhFramePrincipal = False
                        .NivelRecursivo = CInt(iNivelRecursivo)
                    End With

                    oTipoControle = oControle.GetType
                    ' Matches the exact runtime class name, upper-cased. A class derived from
                    ' TextBox, Label and the others doesn't match its base here and falls to Case
                    ' Else. Two classes with the same name in different namespaces are treated
                    ' alike.
                    Select Case oTipoControle.Name.ToUpper
                        'tratamento para o objeto PictureBox
                        Case GetType(PictureBox).Name.ToUpper
                            ListaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), oObjetoImpressao)
                            ' A third of the picture's height is added below this frame when the
                            ' next frame's top is worked out.
                            YImagem = CSng(oControle.ClientSize.Height / 3)

                        'tratamento para o objeto Label
                        Case GetType(Label).Name.ToUpper
                            With oObjetoImpressao
                                .Y -= 3
                            End With
                            ' The label is raised 3 units in both its entry and its key, so the
                            ' two stay consistent.
                            ListaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop - 3 + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), oObjetoImpressao)

                        'tratamento para os objetos TextBox, ComboBox e Checkbox
                        Case GetType(TextBox).Name.ToUpper, GetType(ComboBox).Name.ToUpper, GetType(CheckBox).Name.ToUpper
                            ListaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), oObjetoImpressao)

                        ' tratamento para o objeto DataGridView
                        Case GetType(DataGridView).Name.ToUpper
                            ListaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), oObjetoImpressao)
                            iWidthColunas = 0
                            oDataGrid = oControle
                            Dim iLarguraUtil As Integer = FunRel.DefaultPageWidth() - 10
                            For Each oColuna In oDataGrid.Columns
                                ' Uses the same spacing as the printed grid header, width + 10 per
                                ' column. Example: columns of 300, 300 and 250 reach 870, which
                                ' passes the 817 usable units of an 827-wide page and switches the
                                ' report to landscape.
                                iWidthColunas += oColuna.Width + 10
                                If iWidthColunas > iLarguraUtil Then
                                    ' WidthColuna é maior que a Largura da Página
                                    mbPaisagem = True
                                    Exit For
                                End If
                            Next

                        ' Tratamento para os objetos de Frame
                        Case GetType(NorteNix.Controls.Gerais.prFrame).Name.ToUpper, GetType(GroupBox).Name.ToUpper, GetType(TabPage).Name.ToUpper, GetType(Panel).Name.ToUpper
                            'Incrementa o Indice de recursividade por 1
                            oObjetoImpressao.NivelRecursivo += 1
                            ListaAuxiliar = OrdenaControles(oControle, iContFrame, iNivelRecursivo, (iTop + oControle.Location.Y), (iLeft + oControle.Location.X))
                            ' A container is listed only when it has printable children, so an
                            ' empty or fully hidden container prints no title.
                            If ListaAuxiliar.Count > 0 Then
                                ListaPrincipal.Add(iContFrame.ToString("00") & "|" & (iNivelRecursivo + 1).ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), oObjetoImpressao)
                                ListaPrincipal = AdicionaControlesNaLista(ListaAuxiliar, ListaPrincipal)
                            End If

                        Case GetType(NorteNix.Controls.Listas.prDataGrid).Name.ToUpper
                            ListaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), oObjetoImpressao)

                        Case Else
                            ' Define o Padrão de Tratamento de Impressão para Classes que derivam de IPrPrintControls
                            If TypeOf oControle Is IprPrintControls Then
                                ' Controls implementing IprPrintControls supply their own
                                ' sub-objects. Each one is scanned with its X and Y as extra
                                ' offsets.
                                ListaOBJImpressao = CType(oControle, IprPrintControls).getObjetosImpressao
                                For Each oObjAdicionalImpressao In ListaOBJImpressao
                                    ListaAuxiliar = OrdenaControles(oObjAdicionalImpressao.Controle, iContFrame, iNivelRecursivo, (iTop + oObjAdicionalImpressao.Y), (iLeft + oObjAdicionalImpressao.X))
                                    If ListaAuxiliar.Count > 0 Then
                                        ListaPrincipal.Add(iContFrame.ToString("00") & "|" & (iNivelRecursivo + 1).ToString("00") & "|" & (iTop + oObjAdicionalImpressao.Y).ToString("0000") & "|" & (iLeft + oObjAdicionalImpressao.X).ToString("0000"), oObjAdicionalImpressao)
                                        ListaPrincipal = AdicionaControlesNaLista(ListaAuxiliar, ListaPrincipal)
                                    End If
                                Next

                                ' Define o Padrão de Tratamento de Impressão para classes que derivam de IPR Text base.
                            ElseIf TypeOf oControle Is NorteNix.Controls.IprBaseText Then
                                ' Define uma Máscara Padrão para o Controles de Data
                                If TypeOf oControle Is NorteNix.Controls.IprTextMask Then
                                    ' The printed text is TextMask rather than Text.
                                    oObjetoImpressao.Text = CType(oControle, NorteNix.Controls.IprTextMask).TextMask
                                End If

                                If TypeOf oControle Is NorteNix.Controls.Gerais.prMask Then
                                    oObjetoImpressao.MultiLine = CType(oControle, NorteNix.Controls.Gerais.prMask).Multiline
                                End If

                                ' cria um novo Objeto de Impressão para Impressão do Label do Objeto. 
                                oObjetoImpressao.Controle = New Label()
                                oObjetoImpressao.X += CType(oControle, NorteNix.Controls.IprBaseText).LeftControl()

                                ' The value is keyed LeftControl units right of the control's
                                ' left, and its label entry below is keyed at the left itself. On
                                ' the same top, the label therefore sorts first.
                                ListaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X + CType(oControle, NorteNix.Controls.IprBaseText).LeftControl()).ToString("0000"), oObjetoImpressao)

                                'Verificar a Existencia do Controle Label na classe BaseText
                                If CType(oControle, NorteNix.Controls.IprBaseText).LabelText <> "" Then
                                    oObjetoImpressao = New ObjetoImpressao
                                    With oObjetoImpressao
                                        .Controle = New Label()
                                        .X = oControle.Location.X + iLeft
                                        .Y = oControle.Location.Y + iTop
                                        .Width = CType(oControle, NorteNix.Controls.IprBaseText).LeftControl()
                                        .Height = oControle.ClientSize.Height
                                        .Text = CType(oControle, NorteNix.Controls.IprBaseText).LabelText
                                        .Font = oControle.Font
                                        .MultiLine = False
                                        .Truncar = False
                                        .EhFramePrincipal = False
                                        .NivelRecursivo = CInt(iNivelRecursivo)
                                    End With
                                    ListaPrincipal.Add(iContFrame.ToString("00") & "|" & iNivelRecursivo.ToString("00") & "|" & (iTop + oControle.Location.Y).ToString("0000") & "|" & (iLeft + oControle.Location.X).ToString("0000"), oObjetoImpressao)
                                End If

                            Else
                                'Executa a Chamada Recursiva de Impressão para os Filhos do Controle Pai em questão
                                If oControle.Controls.Count > 0 Then
                                    ' Any other container isn't printed itself. Only its children
                                    ' are listed, one level deeper.
                                    ListaAuxiliar = OrdenaControles(oControle, iContFrame, iNivelRecursivo + 1, (iTop + oControle.Location.Y), (iLeft + oControle.Location.X))
                                    If ListaAuxiliar.Count > 0 Then
                                        ListaPrincipal = AdicionaControlesNaLista(ListaAuxiliar, ListaPrincipal)
                                    End If
                                End If
                            End If
                    End Select
                Next

                OrdenaControles = ListaPrincipal

                ' Destrói o Objeto Lista Central Após o seu uso.
                ListaPrincipal = Nothing
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

        ''' <summary>
        ''' Adiciona todos os Objetos da ListaAuxiliar na Lista Principal (Retorna a Lista Principal juntamente com todos os seus Objetos).
        ''' </summary>
        Private Function AdicionaControlesNaLista(ByVal listaAuxiliar As SortedList, ByVal listaPrincipal As SortedList) As SortedList
            ' Copies every entry of listaAuxiliar into listaPrincipal and returns listaPrincipal.
            ' A key that is already present makes SortedList.Add throw.
            Dim iContControles As Integer
            Try
                With listaAuxiliar
                    For iContControles = 0 To (.Count - 1)
                        listaPrincipal.Add(.GetKey(iContControles), .GetByIndex(iContControles))
                    Next
                End With

                AdicionaControlesNaLista = listaPrincipal
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

        ''' <summary>
        ''' Rotina para apresentar Formulários do Sistema
        ''' </summary>
        Private Sub PrintPageControls(ByVal sender As Object, ByVal oPrint As System.Drawing.Printing.PrintPageEventArgs)
            ' Page handler for form printing. On each page the footer is printed first, because
            ' its measuring pass paints the top white, then the header, then body entries from
            ' miCont until one no longer fits.
            Dim bMoreItens As Boolean
            Dim iNivelRecursivo As Integer

            Dim iTop As Single
            Dim iLeft As Single

            Dim oControle As Control
            Dim oObjetoImpressao As ObjetoImpressao
            Dim YFrameLimiteControles As Single
            'Flag que define se o conteúdo de uma determinada página foi completamente escrito ou não.
            'obs.: Se a mensagem não couber inteira em uma página, deve-se continuar com a impressão na próxima página.
            Dim bControleFoiContinuado As Boolean = True

            'Contador que utilizei de forma provisória 
            Dim iContContinuidade As Single
            Dim iYNovo, iYMoverObjeto As Single

            Try
                moPrint = oPrint
                moSender = sender

                miNumPag += 1

                bMoreItens = False
                iTop = 0
                iLeft = 0

                iNivelRecursivo = 0

                iYNovo = 0

                YFrameLimiteControles = 0

                ' Verifica se é a Primeira impressão ou não.
                If mbPrimeiroSubImprimir Then

                    ' Substitui a variável com Valor Falso para não entrar mais no Loop
                    mbPrimeiroSubImprimir = False

                    ' The first page of a run builds the entry lists. A String in moFramesOBJ is a
                    ' title for the control right after it. A title containing "RODAP" sends that
                    ' control to the footer list, "CABE" sends it to the header list, and anything
                    ' else becomes a body frame's title. Example: "Cabeçalho", pnlA, pnlB puts
                    ' pnlA in the header and titles pnlB with its own Text.
                    Dim sTituloPonteiro As String = ""

                    Dim moColecaoControlesImprimiveis As New List(Of Control)

                    Dim oItem As Object
                    For Each oItem In moFramesOBJ

                        If TypeOf (oItem) Is String Then
                            sTituloPonteiro = CType(oItem, String)
                        Else

                            Try
                                ' Child locations in a scrolled container are relative to the
                                ' visible area, so scrolling back to the origin keeps the printed
                                ' positions independent of scrolling. Objects without
                                ' AutoScrollPosition fail this late-bound call and are ignored.
                                oItem.AutoScrollPosition = New Point(0, 0)
                            Catch ex As Exception
                            End Try

                            If sTituloPonteiro.ToUpper.Contains("RODAP") Then
                                m_listaContolesRodape = ListaColecaoDeControles(moForm, CType(oItem, Control))

                            ElseIf sTituloPonteiro.ToUpper.Contains("CABE") Then
                                m_listaContolesCabecalho = ListaColecaoDeControles(moForm, CType(oItem, Control))

                            Else
                                ' Titles are stored per window handle. If the same control is
                                ' listed twice, its first title is kept.
                                If Not m_lstTituloFrames.ContainsKey(oItem.Handle) Then
                                    If sTituloPonteiro <> "" Then
                                        m_lstTituloFrames.Add(oItem.Handle, sTituloPonteiro)
                                    Else
                                        m_lstTituloFrames.Add(oItem.Handle, oItem.Text)
                                    End If
                                End If
                                moColecaoControlesImprimiveis.Add(CType(oItem, Control))
                            End If

                            ' A title string applies only to the one control right after it.
                            sTituloPonteiro = ""
                        End If
                    Next
                    m_listaControles = ListaColecaoDeControles(moForm, moColecaoControlesImprimiveis.ToArray)

                    moFrames = moColecaoControlesImprimiveis
                End If

                ' Applied on every page, keeping each one in the orientation ImprimirFrames chose
                ' before printing.
                oPrint.PageSettings.PrinterSettings.DefaultPageSettings.Landscape = mbPaisagem

                oPrint.PageSettings.Landscape = mbPaisagem

                ' Imprime o Rodapé no Formulário
                MargemFinal = ImprimeRodape()

                ' mbImpDGV is still True only when a grid ran out of room on the previous page.
                ' This page then repeats the header and resumes that grid at miLinhaDGV before
                ' moving on to the entry after it (miCont + 1).
                If mbImpDGV Then
                    'Imprimir Cabeçalho
                    YAtual = ImprimeCabecalho()
                    'Imprimir lista de registros do Datagrid 
                    PrintDataGridView(moDGV)
                    ' The grid still didn't finish, so this whole page went to it.
                    If mbImpDGV Then
                        oPrint.HasMorePages = True
                        Exit Sub
                    End If
                    miCont += 1
                    YFrameLimiteControles = YAtual
                Else
                    YFrameLimiteControles = ImprimeCabecalho() + 20
                End If

                With m_listaControles
                    While (miCont < .Count)
                        oObjetoImpressao = CType(.GetByIndex(miCont), ObjetoImpressao)
                        oControle = oObjetoImpressao.Controle

                        If oControle.Visible Then
                            iNivelRecursivo = oObjetoImpressao.NivelRecursivo
                            iTop = oObjetoImpressao.Y
                            iLeft = oObjetoImpressao.X

                            If bControleFoiContinuado Then
                                bControleFoiContinuado = False
                                ' Anchors the page. With this offset the formula below puts the
                                ' first visible entry of the page at YFrameLimiteControles and
                                ' every later entry at its distance from that first one, because
                                ' the miNumPag terms cancel within a page. Example: first entry Y
                                ' 400, next entry Y 430 and limit 120 give 120 and 150, before
                                ' YFrame and the shifts are added.
                                iContContinuidade = iTop - (miNumPag * (MargemFinal - YFrameLimiteControles))
                            End If

                            If YFrame > 0 Then
                                iTop += YFrame
                            End If

                            ' iYNovo adds the height used by text resumed from the previous page,
                            ' and iYMoverObjeto adds the overflow of multi-line entries taller
                            ' than their control. Both push the following entries down so they
                            ' don't overlap.
                            YAtual = iYNovo + iYMoverObjeto + (YFrameLimiteControles + (iTop - (miNumPag * (MargemFinal - YFrameLimiteControles)))) - iContContinuidade
                            Dim iTOPOUTRO As Single = YAtual

                            'Avalia a possibilidade de quebrar o bloco ao meio de uma página
                            If YAtual + AlturaTexto("XX", oObjetoImpressao.Font) >= MargemFinal Then
                                ' The entry would start within one text line of MargemFinal, so it
                                ' moves to the next page unprinted and miCont stays on it.
                                bMoreItens = True
                                Exit While
                            End If

                            ' An entry already marked ContinuaTexto holds text left over from the
                            ' previous page. Flagging it here also re-anchors the entries that
                            ' follow it.
                            If oObjetoImpressao.ContinuaTexto Then
                                bControleFoiContinuado = True
                            End If
                            PrintControl(oObjetoImpressao, oPrint)

                            ' If the printed lines, less one line, are taller than the control,
                            ' the excess moves every later entry down. Example: a 20-high control
                            ' printing 60 units with 13-unit lines shifts the rest by 27.
                            If oObjetoImpressao.MultiLine And bControleFoiContinuado = False Then
                                If oObjetoImpressao.Controle.Height < YAtual - iTOPOUTRO - AlturaTexto("XX", oObjetoImpressao.Font) Then
                                    iYMoverObjeto += YAtual - iTOPOUTRO - oObjetoImpressao.Controle.Height - AlturaTexto("XX", oObjetoImpressao.Font)
                                End If
                            End If

                            ' A resumed entry adds the height it used to iYNovo for the entries
                            ' below. An entry that PrintText has just split means the page is
                            ' full: miCont isn't advanced, so the next page starts with the
                            ' remaining text.
                            If oObjetoImpressao.ContinuaTexto Then
                                If bControleFoiContinuado Then
                                    iYNovo += YAtual - YFrameLimiteControles
                                Else
                                    bMoreItens = True
                                    Exit While
                                End If
                            End If

                            ' A grid cut short by the page end ends this page. The next page
                            ' resumes it through the mbImpDGV branch above.
                            If mbImpDGV = True Then
                                oPrint.HasMorePages = True

                                Exit Sub
                            End If
                        End If

                        ' Once a titled prFrame has been passed, YFrame holds one bold line
                        ' height. It is added to the top of every later entry in the body, header
                        ' and footer until the next run resets it.
                        If oControle.GetType.Name.ToUpper = "PRFRAME" AndAlso Trim(CStr(m_lstTituloFrames(oControle.Handle))) <> "" Then
                            YFrame = AlturaTexto(m_lstTituloFrames(oControle.Handle), moFonteNegrito)
                        End If

                        miCont += 1
                    End While

                    ' Resets the cursors after the last entry, so a later pass over the same
                    ' document starts from the first entry and the first grid row.
                    If miCont = .Count Then
                        miCont = 0
                        miLinhaDGV = 0
                        mbPrimeiroSubImprimir = True
                    End If
                End With

                oPrint.HasMorePages = bMoreItens

            Catch ex As Exception
                ' Any failure is printed onto the page as the exception text and printing stops,
                ' instead of the exception leaving this handler.
                YAtual = 0
                PrintText("-------------" & vbNewLine & ex.ToString & vbNewLine & "-------------", 0, 0, False, True, moForm.Font)
                oPrint.HasMorePages = False
            End Try
        End Sub

        ''' <summary>
        ''' Imprime o conteúdo de um Controle
        ''' </summary>
        Private Sub PrintControl(ByVal oObjImp As ObjetoImpressao, ByVal oPrint As System.Drawing.Printing.PrintPageEventArgs)
            ' Draws one entry at YAtual. Only multi-line text, a frame title box or a grid moves
            ' YAtual; every other entry leaves that to the caller.
            Dim iNivelRecursivo As Integer
            Dim iLeft As Integer
            Dim oTipoControle As Type
            Dim oControle As Control
            Dim sText As String
            Dim iTamanhoCheckBox As Single
            Dim oCheckBox As CheckBox
            Dim oPicture As PictureBox
            Dim oFieldBounds As Rectangle

            Try
                oControle = oObjImp.Controle
                iLeft = oObjImp.X + MargemEsquerda()
                iNivelRecursivo = oObjImp.NivelRecursivo

                sText = oObjImp.Text
                oTipoControle = oControle.GetType
                Select Case oTipoControle.Name.ToUpper
                    'Imprime o Nome do Frame antes de seus Controles
                    Case GetType(NorteNix.Controls.Gerais.prFrame).Name.ToUpper, GetType(GroupBox).Name.ToUpper, GetType(TabPage).Name.ToUpper, GetType(Panel).Name.ToUpper
                        ' Imprime o Título do Controle.
                        ' Somente se o Ponteiro estiver na Propriedade Recursividade = 0
                        ' Força o pegar o título do Handle do Controle e não da propriedade
                        If iNivelRecursivo = 0 Then
                            ' A top-level frame takes the title registered for its handle, which
                            ' may come from a title string in the call rather than from the
                            ' control's Text.
                            sText = m_lstTituloFrames(oControle.Handle)
                        End If

                        If sText <> "" Then
                            If iNivelRecursivo = 0 Then
                                ' Top-level frames in the header or footer lists print no title
                                ' box.
                                If Not oObjImp.CabecalhoRodape Then
                                    PrintFrame(sText, oObjImp.Font)
                                End If
                            Else
                                iLeft += 3
                                PrintText(sText, iLeft, 0, False, False, moFonteNegrito)
                            End If
                        End If

                    'Imprime o Conteúdo de uma TextBox, Label ou ComboBox
                    Case GetType(TextBox).Name.ToUpper, GetType(Label).Name.ToUpper, GetType(ComboBox).Name.ToUpper
                        PrintText(sText, iLeft, CSng(IIf(oObjImp.Truncar, oObjImp.Width, 0)), oObjImp.Truncar, oObjImp.MultiLine, oObjImp.Font)

                    'Imprime um Controle CheckBox
                    Case GetType(CheckBox).Name.ToUpper
                        oCheckBox = CType(oControle, CheckBox)
                        'Imprime o Conteúdo do CheckBox
                        iTamanhoCheckBox = AlturaTexto(sText, oObjImp.Font) - 3
                        PrintBox(iLeft, YAtual + 2, iTamanhoCheckBox, iTamanhoCheckBox, oCheckBox.Checked)

                        PrintText(sText, iLeft + iTamanhoCheckBox + 3, 0, False, False, oObjImp.Font)

                    'Imprime o Conteúdo de um DataGridView
                    Case GetType(DataGridView).Name.ToUpper
                        'Caso o Nome do Grid tenha mudado, zera o contador de DGV's, significa que é um novo Grid a imprimir
                        If sNomeDGV <> oControle.Name Then
                            ' Grids are told apart by Name. A new Name restarts at the first row,
                            ' while the same grid resumed on a later page keeps miLinhaDGV.
                            sNomeDGV = oControle.Name
                            miLinhaDGV = 0
                        End If
                        PrintDataGridView(CType(oControle, DataGridView))

                    Case GetType(PictureBox).Name.ToUpper
                        oPicture = CType(oControle, PictureBox)

                        oFieldBounds = New Rectangle(iLeft, CInt(YAtual), oPicture.Width, oPicture.Height)

                        If oPicture.Image IsNot Nothing Then moPrint.Graphics.DrawImage(oPicture.Image, oFieldBounds)

                    ' Imprimir o conteúdo de um prDataGrid
                    Case GetType(NorteNix.Controls.Listas.prDataGrid).Name.ToUpper
                        'Caso o Nome do Grid tenha mudado, zera o contador de DGV's, significa que é um novo Grid a imprimir
                        If sNomeDGV <> oControle.Name Then
                            sNomeDGV = oControle.Name
                            miLinhaDGV = 0
                        End If
                        PrintDataGridView(CType(oControle, NorteNix.Controls.Listas.prDataGrid).dgv)
                End Select

            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Imprime o Cabeçalho do Relatório e retorna em que parte da tabela o mesmo finalizou.
        ''' </summary>
        Private Function ImprimeCabecalho() As Single
            ' Draws the logo, the organisation lines, the title, the subtitles and any header
            ' controls. Returns the Y where body content may start.
            Dim msg As String = ""

            'Define o Padrão de Letra para o Cabeçalho
            Dim iNivelRecursivo As Integer
            Dim iTop As Single
            Dim iLeft As Single
            Const iImgAltura As Integer = 70
            Const iImgLargura As Integer = 59
            Const iFontHeight As Short = 17
            Dim msPAraImprimir As String

            'Para Retornar o valor de Finalização da tabela, atribui seu valor à variável Lacos_For
            Dim lacos_For As Single

            Dim bControleFoiContinuado As Boolean = True
            Dim YAlturaFrames As Single


            Dim iContControle As Integer
            Dim oObjetoImpressao As ObjetoImpressao = Nothing
            Dim oControle As Control

            Dim sSubTitulo As String
            Try

                iTop = 0
                iLeft = 0
                iNivelRecursivo = 0

                Dim moImagem As System.Drawing.Image = My.Resources.brasaoRS
                ' The logo is drawn at the page origin, outside the 5-unit margin.
                moPrint.Graphics.DrawImage(moImagem, iLeft, iTop, iImgLargura, iImgAltura)

                ' Text starts 2 units right of the image resource's own width.
                iLeft = moImagem.Width + 2
                iTop += 10

                msPAraImprimir = "GOVERNO DE EXEMPLO"

                moPrint.Graphics.DrawString(msPAraImprimir, moFonteNormal, Brushes.Black, iLeft, iTop)
                iTop += iFontHeight

                miYPaginacao = CSng(iTop)

                msPAraImprimir = "ÓRGÃO CENTRAL DE EXEMPLO"

                moPrint.Graphics.DrawString(msPAraImprimir, moFonteNormal, Brushes.Black, iLeft, iTop)
                iTop += iFontHeight

                msPAraImprimir = "AGÊNCIA DE EXEMPLO - AGEX"

                moPrint.Graphics.DrawString(msPAraImprimir, moFonteNormal, Brushes.Black, iLeft, iTop)
                iTop += iFontHeight

                ' The title goes below whichever ends lower, the text lines or the image, plus 5.
                If iTop + 5 > moImagem.Height + 5 Then
                    YAtual = iTop + 5
                Else
                    YAtual = moImagem.Height + 5
                End If

                'Texto para impressão
                sSubTitulo = msTitulo.Replace(vbNewLine, " ").ToUpper

                PrintText(sSubTitulo, AlinharCentro(sSubTitulo, moFonteCabecalho), 0, False, False, moFonteCabecalho)

                ' PrintText only moves YAtual for multi-line text, so this steps past the
                ' single-line title.
                YAtual += iFontHeight

                ' Imprime os Subtítulos do Cabeçalho
                If mLstSubTitulo.Count > 0 Then

                    ' ImprimirFrames passes an empty subtitle, which splits into one empty entry.
                    ' Nothing is printed for it, but Count is 1, so the spacing below still
                    ' applies. Each non-empty subtitle moves YAtual down because it is printed as
                    ' multi-line.
                    For Each msg In mLstSubTitulo
                        If msg <> "" Then
                            PrintText(msg, AlinharCentro(msg, moFonteNormal), 0, False, True, moFonteNormal)
                        End If
                    Next
                    YAtual += iFontHeight

                End If

                lacos_For = YAtual + 5

                If Not m_listaContolesCabecalho Is Nothing Then
                    With m_listaContolesCabecalho
                        For iContControle = 0 To (.Count - 1)

                            oObjetoImpressao = CType(.GetByIndex(iContControle), ObjetoImpressao)
                            oObjetoImpressao.CabecalhoRodape = True
                            oControle = oObjetoImpressao.Controle

                            If oControle.Visible Then
                                iNivelRecursivo = oObjetoImpressao.NivelRecursivo
                                iTop = oObjetoImpressao.Y
                                iLeft = oObjetoImpressao.X

                                If bControleFoiContinuado Then
                                    bControleFoiContinuado = False
                                    ' Same anchoring as the body: the first visible header control
                                    ' lands at lacos_For and the rest keep their distance from it.
                                    YAlturaFrames = iTop - (miNumPag * (MargemFinal - lacos_For))  'quantidade de páginas x o rodapé por página
                                End If

                                If YFrame > 0 Then
                                    iTop += YFrame
                                End If

                                YAtual = lacos_For + ((iTop) - (miNumPag * (MargemFinal - lacos_For))) - YAlturaFrames

                                PrintControl(oObjetoImpressao, moPrint)


                            End If
                        Next

                        ' Steps past the last header entry by one line of its text plus 5, then
                        ' draws the separator there.
                        If oObjetoImpressao IsNot Nothing Then
                            YAtual += AlturaTexto(oObjetoImpressao.Text, oObjetoImpressao.Font) + 5
                        End If

                        PrintLine(MargemEsquerda(), MargemDireita())

                        lacos_For = YAtual
                    End With
                End If

                ImprimeCabecalho = lacos_For
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

        ''' <summary>
        ''' Imprime o Rodapé do Relatório
        ''' </summary>
        Private Function ImprimeRodape() As Single
            ' Draws the fixed operator and date lines at the bottom, with any footer controls
            ' above them.
            Dim iNivelRecursivo As Integer
            Dim iTopFrame As Single
            Dim iLeft As Single
            Dim lacos_For As Single

            Dim contRodape As Integer
            Dim oControle As Control
            Dim oObjetoImpressao As ObjetoImpressao

            Dim bControleFoiContinuado As Boolean = True

            'Contador que utilizei de forma provisória 
            Dim iContContinuidade As Single

            Dim sInfoOperador As String

            Try
                iTopFrame = 0
                iLeft = 0
                iNivelRecursivo = 0
                bControleFoiContinuado = True
                iContContinuidade = 0


                sInfoOperador = NorteNix.Servidor.FunServ.InfoOperadorParaRodapes
                ' A rule goes at the bottom margin, then operator and timestamp one text line
                ' above it, then another rule over them.
                YAtual = MargemInferior()
                PrintLine(MargemEsquerda(), MargemDireita())

                YAtual = MargemInferior() - (AlturaTexto(sInfoOperador, moFonteNormal))

                PrintText(sInfoOperador, MargemEsquerda(), 0, False, False, moFonteNormal)
                PrintText(msDataHora, AlinharDireita(msDataHora, moFonteNormal), 0, False, False, moFonteNormal)

                PrintLine(MargemEsquerda(), MargemDireita())
                ' Two more text lines, each plus 2, are kept free above that rule, and lacos_For
                ' starts there.
                YAtual = YAtual - ((AlturaTexto("XXX", moFonteNormal) + 2) * 2)
                lacos_For = YAtual


                If Not m_listaContolesRodape Is Nothing Then
                    ' Reinicializa o YAtual para a Margem Inferior 
                    MargemFinal = lacos_For
                    With m_listaContolesRodape
                        ' First pass draws the footer controls from the top margin only to measure
                        ' how tall they are. lacos_For is then raised by that height and the
                        ' measured area is painted white. Because of that white fill, the footer
                        ' must be printed before the header on the same page.
                        YAtual = MargemSuperior()
                        For contRodape = 0 To (.Count - 1)

                            oObjetoImpressao = CType(.GetByIndex(contRodape), ObjetoImpressao)
                            oObjetoImpressao.CabecalhoRodape = True
                            oControle = oObjetoImpressao.Controle

                            If oControle.Visible Then
                                iNivelRecursivo = oObjetoImpressao.NivelRecursivo

                                iTopFrame = oObjetoImpressao.Y
                                iLeft = oObjetoImpressao.X

                                If bControleFoiContinuado Then
                                    bControleFoiContinuado = False
                                    ' Anchors the first visible footer control at the top margin
                                    ' for the measuring pass.
                                    iContContinuidade = iTopFrame - (miNumPag * (lacos_For - MargemSuperior()))
                                End If

                                If YFrame > 0 Then
                                    iTopFrame += YFrame
                                End If

                                YAtual = MargemSuperior() + ((iTopFrame) - (miNumPag * (lacos_For - MargemSuperior()))) - iContContinuidade

                                PrintControl(oObjetoImpressao, moPrint)
                            End If
                        Next

                        ' Reposiciona os Itens do Rodapé para caberem no layout do FRAME principal
                        lacos_For -= (YAtual - MargemSuperior())

                        ' Limpa o excesso de Itens no Rodapé e separa das informações do frame como um novo "Rodapé"
                        moPrint.Graphics.FillRectangle(System.Drawing.Brushes.White, MargemEsquerda, MargemSuperior, MargemDireita - MargemEsquerda + 1, YAtual - MargemSuperior + 100)

                        ' Second pass draws the footer controls again, now placed from the raised
                        ' lacos_For.
                        contRodape = 0
                        bControleFoiContinuado = True

                        While contRodape < .Count

                            oObjetoImpressao = CType(.GetByIndex(contRodape), ObjetoImpressao)
                            oObjetoImpressao.CabecalhoRodape = True
                            oControle = oObjetoImpressao.Controle

                            If oControle.Visible Then
                                iNivelRecursivo = oObjetoImpressao.NivelRecursivo

                                iTopFrame = oObjetoImpressao.Y
                                iLeft = oObjetoImpressao.X

                                If bControleFoiContinuado Then
                                    bControleFoiContinuado = False
                                    ' iContContinuidade and the lacos_For step cancel in the
                                    ' formula below, so each control lands at its own Y plus 5
                                    ' below lacos_For as it was before this step.
                                    iContContinuidade = (iTopFrame) + AlturaTexto("AA", oObjetoImpressao.Font())
                                    lacos_For += iContContinuidade + 5
                                End If

                                YAtual = lacos_For + iTopFrame - iContContinuidade

                                PrintControl(oObjetoImpressao, moPrint)
                            End If
                            contRodape += 1
                        End While

                        ' The closing rule and the returned limit both sit at lacos_For after that
                        ' step.
                        YAtual = lacos_For
                        PrintLine(MargemEsquerda(), MargemDireita())
                    End With
                End If
                ' The caller uses the return value as MargemFinal, the lowest Y the body may reach
                ' on this page.
                ImprimeRodape = lacos_For

            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

        ''' <summary>
        ''' Imprime um Frame com um Texto
        ''' </summary>
        Private Sub PrintFrame(ByVal sTexto As String, ByVal oFonte As Font)
            ' Draws a full-width box one bold line plus 2 high, with the title 5 units in. YAtual
            ' ends below the box.
            Try
                PrintBox(MargemEsquerda(), YAtual, (MargemDireita() - MargemEsquerda()), (AlturaTexto(sTexto, moFonteNegrito) + 2), False)
                YAtual += 1
                moPrint.Graphics.DrawString(sTexto, moFonteNegrito, Brushes.Black, MargemEsquerda() + 5, YAtual, New StringFormat)
                YAtual += AlturaTexto(sTexto, moFonteNegrito)
                YAtual += 1
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Imprime o conteúdo de uma String.
        ''' </summary>
        ''' <param name="sTexto">String que contém o Texto a Imprimir</param>
        ''' <param name="iX">Posição da coluna em que será impresso o Texto</param>
        ''' <param name="iLargura">Largura do Campo, para caso seja necessário "truncar" seu conteúdo</param>
        ''' <param name="bTruncar">Indica se o Texto deve ou não sofrer truncagem conforme a Largura do Campo</param>
        Private Sub PrintText(ByVal sTexto As String, ByVal iX As Single, ByVal iLargura As Single, ByVal bTruncar As Boolean, ByVal bMultiLine As Boolean, ByVal oFonte As Font)
            ' Single-line text is drawn at YAtual without moving it, with "..." added when it
            ' would pass iLargura or the right margin. Multi-line text is drawn line by line,
            ' moving YAtual down each time.
            Dim iAlturaRetangulo As Single
            Dim maxChars As Integer
            Dim strLen As Integer
            Try
                iAlturaRetangulo = 0

                ' A width of 0 means up to the right margin.
                If iLargura = 0 Then iLargura = MargemDireita() - iX

                If bMultiLine Then

                    If bTruncar = False Then
                        ' Characters per line come from the width of "i", so lines are split by
                        ' count, not at word boundaries. Example: 300 units over an "i" 3 units
                        ' wide gives 100 characters.
                        maxChars = Math.Ceiling((MargemDireita() - iX) / LarguraTexto("i", oFonte))
                    Else
                        maxChars = Math.Ceiling(iLargura / LarguraTexto("i", oFonte))
                    End If

                    While sTexto.Length > 0

                        ' Checks if the string can fit in one line
                        If maxChars > sTexto.Length Then

                            ' then maxChars is redefined as string length
                            maxChars = sTexto.Length
                        End If

                        ' Now we can write the line
                        moPrint.Graphics.DrawString(sTexto.Substring(0, maxChars), oFonte, Brushes.Black, iX, YAtual, New StringFormat)

                        ' Now calculates chars uses in line just created
                        iAlturaRetangulo = AlturaTexto(sTexto.Substring(0, maxChars), oFonte)
                        YAtual += iAlturaRetangulo
                        ' Removes the line from the text
                        sTexto = sTexto.Substring(maxChars)

                        ' When the next line wouldn't fit above MargemFinal, the leftover text is
                        ' stored on the entry at miCont together with its Y and ContinuaTexto, and
                        ' PrintPageControls picks it up on the next page.
                        If sTexto <> "" And YAtual + AlturaTexto("XX", oFonte) >= MargemFinal AndAlso Not m_listaControles Is Nothing AndAlso miCont < m_listaControles.Count Then
                            With CType(m_listaControles.GetByIndex(miCont), ObjetoImpressao)
                                .Text = sTexto
                                .Y = YAtual
                                .ContinuaTexto = True
                            End With
                            Exit Sub
                        End If
                    End While

                Else
                    If bTruncar = False Then
                        Const tamanhoTresPontos As Integer = 4

                        If iX + LarguraTexto(sTexto, oFonte) > MargemDireita() Then
                            sTexto += "..."

                            While iX + LarguraTexto(sTexto, oFonte) > MargemDireita()
                                strLen = sTexto.Length - tamanhoTresPontos
                                If strLen < 1 Then strLen = 1
                                sTexto = sTexto.Substring(0, strLen) + "..."

                                ' Make sure we aren't in an infinite loop
                                If strLen <> sTexto.Length - tamanhoTresPontos Then
                                    Exit While
                                End If
                            End While

                        End If
                    Else
                        Const tamanhoTresPontos As Integer = 4

                        If LarguraTexto(sTexto, oFonte) > iLargura Then

                            sTexto += "..."

                            While LarguraTexto(sTexto, oFonte) > iLargura
                                strLen = sTexto.Length - tamanhoTresPontos
                                If strLen < 1 Then strLen = 1
                                sTexto = sTexto.Substring(0, strLen) + "..."

                                ' Make sure we aren't in an infinite loop
                                If strLen <> sTexto.Length - tamanhoTresPontos Then
                                    Exit While
                                End If
                            End While
                        End If
                    End If

                    moPrint.Graphics.DrawString(sTexto, oFonte, Brushes.Black, iX, YAtual, New StringFormat)
                End If

            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Single-line text at YAtual, with "..." added only at the right margin. YAtual isn't
        ''' moved.
        ''' </summary>
        Private Sub PrintCell(ByVal sTexto As String, ByVal iX As Single, ByVal oFonte As Font)
            Dim strLen As Integer
            Try
                Const tamanhoTresPontos As Integer = 4
                If iX + LarguraTexto(sTexto, oFonte) > MargemDireita() Then
                    sTexto += "..."
                    While iX + LarguraTexto(sTexto, oFonte) > MargemDireita()
                        strLen = sTexto.Length - tamanhoTresPontos
                        If strLen < 1 Then strLen = 1
                        sTexto = sTexto.Substring(0, strLen) + "..."

                        ' Make sure we aren't in an infinite loop
                        If strLen <> sTexto.Length - tamanhoTresPontos Then
                            Exit While
                        End If
                    End While

                End If

                moPrint.Graphics.DrawString(sTexto, oFonte, Brushes.Black, iX, YAtual, New StringFormat)
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Retorna o Valor da Posição Horizontal necessária para o alinhamento do Texto ao centro do Campo.
        ''' </summary>
        ''' <param name="sTexto">String que contém o Texto a ser impresso</param>
        Private Function AlinharCentro(ByVal sTexto As String, ByVal oFonte As Font) As Single
            ' Example: margins 5 and 822 with text 100 wide give 5 + 408.5 - 50 = 363.5.
            Try
                ' Alinhar Centro
                Return (MargemEsquerda() + (((MargemDireita() - MargemEsquerda()) / 2) - (LarguraTexto(sTexto, oFonte) / 2)))
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

        ''' <summary>
        '''  Retorna o Valor da Posição Horizontal necessária para o alinhamento do Texto à direita do Campo.
        ''' </summary>
        Private Function AlinharDireita(ByVal sTexto As String, ByVal oFonte As Font) As Single
            ' Leaves 2 units between the end of the text and the right margin.
            Try
                ' Alinhar Direita
                Return (MargemDireita() - (LarguraTexto(sTexto, oFonte) + 2))
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function


        ''' <summary>
        ''' Retorna a Altura do Texto informado
        ''' </summary>
        Private Function AlturaTexto(ByVal sTexto As String, ByVal oFonte As Font) As Single
            Dim fTamanho As Single
            Try
                ' Measures with the current page's Graphics, so it is only valid inside a
                ' PrintPage handler.
                fTamanho = moPrint.Graphics.MeasureString(sTexto, oFonte).Height

                Return fTamanho
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

        ''' <summary>
        ''' Retorna a Largura do Texto informado
        ''' </summary>
        Private Function LarguraTexto(ByVal sTexto As String, ByVal oFonte As Font) As Single
            Dim iLargura As Single
            Try
                iLargura = moPrint.Graphics.MeasureString(sTexto, oFonte).Width
                Return iLargura
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

        ''' <summary>
        ''' Desenha Uma Linha no Formulário
        ''' </summary>
        Private Sub PrintLine(ByVal X1 As Single, ByVal X2 As Single)
            Try
                moPrint.Graphics.DrawLine(CanetaDaImpressora, X1, YAtual, X2, YAtual)
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Desenha um Retângulo no Formulário
        ''' </summary>
        Private Sub PrintBox(ByVal X1 As Single, ByVal Y1 As Single, ByVal iWidth As Single, ByVal iHeight As Single, ByVal bChecado As Boolean)
            Dim rect As Rectangle
            Try
                rect = New Rectangle(CInt(X1), CInt(Y1), CInt(iWidth), CInt(iHeight))
                moPrint.Graphics.DrawRectangle(CanetaDaImpressora, rect)

                If bChecado Then
                    ' Shortened by one unit so the cross stays inside the outline.
                    iWidth -= 1
                    iHeight -= 1
                    moPrint.Graphics.DrawLine(CanetaDaImpressora, X1, Y1, X1 + iWidth, Y1 + iHeight)
                    moPrint.Graphics.DrawLine(CanetaDaImpressora, X1 + iWidth, Y1, X1, Y1 + iHeight)
                End If
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub


#Region "Sub-rotinas para impressão do conteúdo de um tipo DataGrid dentro do processamento de Impressão de um Form"
#Region "Atributos da classe"
        'Classe que irá guardar os atributos de um item do DataGrid. Esta é uma classe interna.
        Private Class ItemDataGrid
            ''' <summary>
            ''' Layout of one visible grid column: band (Linha), X and cell type name. Hachura is
            ''' True once the header has wrapped into a later band.
            ''' </summary>
            Public IndiceColuna As Integer = 0
            Public Linha As Integer = 0
            Public X As Single = 0
            Public Texto As String = ""
            Public TipoColuna As String = ""
            Public Hachura As Boolean = False
        End Class

#End Region '(Atributos da classe) 

#Region "Métodos da Classe"
        ''' <summary>
        ''' Imprimir o Conteúdo das Linhas de um DataGridView
        ''' </summary>
        ''' <param name="DGV">O DataGridView desejado</param>
        Private Sub PrintDataGridView(ByVal DGV As DataGridView)
            ' Prints rows from miLinhaDGV onward at YAtual. When the page fills, mbImpDGV stays
            ' True, so the caller starts another page that resumes at the same row. It is set
            ' False only after the last row.
            Dim pular As Boolean
            Dim iAlturaTextoUsar As Integer
            Dim objDataGridViewCell As ItemDataGrid
            Dim Texto As String = ""
            Dim Coluna As Integer = 0
            Dim iWidth As Single

            Try
                pular = False
                mbImpDGV = True
                moDGV = DGV
                'Coleta informações dos Cabeçalhos de Colunas dos DataGridViews
                Dim colCabecalho As List(Of ItemDataGrid) = PrintCabecalhoDataGridView()
                ' colCabecalho must hold at least one visible column, since its last entry is
                ' indexed for every row.
                While miLinhaDGV < DGV.RowCount

                    iAlturaTextoUsar = 1

                    ' With wrapped bands, odd rows are shaded: row 0 plain, row 1 grey. The
                    ' shading covers the row's band count times one text line.
                    If colCabecalho(colCabecalho.Count - 1).Hachura = True Then pular = ((miLinhaDGV) Mod 2 = 0) = False

                    ' A row that would pass MargemFinal ends the page before miLinhaDGV advances,
                    ' so the whole row is printed again from its first column on the next page.
                    For Coluna = 0 To (colCabecalho.Count - 1)

                        ' Verifica se a nova posição a Imprimir não transborda o tamanho do papel e da página
                        If YAtual + (AlturaTexto(colCabecalho(colCabecalho.Count - 1).Texto, moDGV.Font) * colCabecalho(colCabecalho.Count - 1).Linha) > MargemFinal Then Exit Sub

                        objDataGridViewCell = colCabecalho(Coluna)

                        If pular Then
                            moPrint.Graphics.FillRectangle(New SolidBrush(Color.LightGray), New Rectangle(CInt(MargemEsquerda()), CInt(YAtual), CInt(MargemDireita() - MargemEsquerda()), CInt(colCabecalho(colCabecalho.Count - 1).Linha * AlturaTexto(objDataGridViewCell.Texto, moDGV.Font))))
                            pular = False
                        End If

                        ' Moving into a later band starts a new line within the same row.
                        If iAlturaTextoUsar < objDataGridViewCell.Linha Then
                            iAlturaTextoUsar = objDataGridViewCell.Linha
                            YAtual = YAtual + AlturaTexto(objDataGridViewCell.Texto, moDGV.Font)
                            If YAtual >= MargemFinal Then Exit Sub
                        End If

                        Texto = CStr(IIf(IsDBNull(moDGV.Item(objDataGridViewCell.IndiceColuna, miLinhaDGV).Value), "", moDGV.Item(objDataGridViewCell.IndiceColuna, miLinhaDGV).Value))

                        Select Case objDataGridViewCell.TipoColuna
                            Case "DATAGRIDVIEWTEXTBOXCELL", "DATAGRIDVIEWCOMBOBOXCELL"
                                'Imprimir a célula na posição em Y, com altura de 1 
                                PrintCell(Texto, objDataGridViewCell.X, moDGV.Font)

                            Case "DATAGRIDVIEWCHECKBOXCELL"

                                iWidth = AlturaTexto("XXX", moDGV.Font) - 3
                                PrintBox(objDataGridViewCell.X + 3, YAtual + 2, iWidth, iWidth, Not IsDBNull(moDGV.Item(objDataGridViewCell.IndiceColuna, miLinhaDGV).Value) AndAlso CBool(moDGV.Item(objDataGridViewCell.IndiceColuna, miLinhaDGV).Value))

                        End Select

                    Next

                    ' Steps one line past the height of the last cell's text.
                    YAtual = YAtual + AlturaTexto(Texto, moDGV.Font)
                    If YAtual >= MargemFinal Then

                        Exit Sub

                    End If
                    miLinhaDGV = miLinhaDGV + 1

                End While

                mbImpDGV = False

            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Imprime o Cabeçalho do DataGridView
        ''' </summary>
        Private Function PrintCabecalhoDataGridView() As List(Of ItemDataGrid)
            ' Prints the column headers at YAtual, once per page, and returns each visible
            ' column's layout. Columns are placed at width + 10 apart. A column that would pass
            ' the right margin starts a new band at the left margin, except the first column.
            ' Example: columns of 300 from X 5 with margin 822 give X 5 and 315 in band 1 and X 5
            ' in band 2.
            Dim Coluna As Integer
            Dim iLinha As Integer
            Dim iAuxLeft As Integer
            Dim objDataGridViewColumn As ItemDataGrid
            Dim colCabecalho As List(Of ItemDataGrid)
            Dim FonteSublinhada As Font
            Dim hachura As Boolean
            Try

                iAuxLeft = CInt(MargemEsquerda())

                iLinha = 1
                colCabecalho = New List(Of ItemDataGrid)
                objDataGridViewColumn = Nothing
                FonteSublinhada = New Font(moDGV.Font.Name, moDGV.Font.Size, FontStyle.Bold)

                hachura = False
                For Coluna = 0 To (moDGV.ColumnCount - 1)
                    Dim col As DataGridViewColumn = moDGV.Columns(Coluna)

                    If col.Visible Then

                        objDataGridViewColumn = New ItemDataGrid
                        ' Caso o Tamanho da Coluna seja maior que a largura da página, move para a próxima linha de produção.
                        If (iAuxLeft + col.Width) > MargemDireita() And Coluna > 0 Then
                            iLinha += 1
                            iAuxLeft = CInt(MargemEsquerda())
                            YAtual = YAtual + AlturaTexto(col.HeaderText, FonteSublinhada)
                            hachura = True
                        End If

                        objDataGridViewColumn.Linha = iLinha
                        objDataGridViewColumn.X = iAuxLeft

                        iAuxLeft = iAuxLeft + (col.Width + 10)
                        objDataGridViewColumn.IndiceColuna = Coluna
                        objDataGridViewColumn.Texto = col.HeaderText
                        objDataGridViewColumn.TipoColuna = col.CellType.Name.ToUpper
                        objDataGridViewColumn.Hachura = hachura
                        colCabecalho.Add(objDataGridViewColumn)

                        PrintCell(objDataGridViewColumn.Texto, objDataGridViewColumn.X, FonteSublinhada)
                    End If
                Next

                If Not objDataGridViewColumn Is Nothing Then YAtual = YAtual + AlturaTexto(objDataGridViewColumn.Texto, FonteSublinhada)
                PrintLine(MargemEsquerda(), MargemDireita())
                YAtual = YAtual + 2

                PrintCabecalhoDataGridView = colCabecalho
            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Function

#End Region '(Métodos da Classe) - Sub-rotinas para impressão do conteúdo de um tipo DataGrid dentro do processamento de Impressão de um Form

#End Region '(Sub-rotinas para impressão do conteúdo de um tipo DataGrid dentro do processamento de Impressão de um Form) 

#End Region

#End Region '(Impressão de Forms) 

#Region "Impressão de DataGridViews"
        'Utilizada para Impressão de DataGridViews

#Region "Rotinas associadas a Impressão de DataGrids"

        ''' <summary>
        ''' Realiza o processo de Impressão de Relatórios de DataGridView
        ''' </summary>
        Public Sub ImprimirDataGridView(ByVal dgv As DataGridView, ByVal tituloRelatorio As String, ByVal subTituloRelatorio As String, ByVal printPreview As Boolean, ByVal orientacao As OrientacaoImpressao, ByVal somenteItensSelecionados As Boolean, ByVal imprimirCabecalhoRodape As Boolean, ByVal infoQtdItensLista As String)
            ' Stores the options, then prints. Automatico switches to landscape once the running
            ' width of the visible columns exceeds FunRel.DefaultPageWidth().
            Dim bPaisagem As Boolean

            Try
                moDataGrid = dgv
                mbImprimirSomenteSelecionados = somenteItensSelecionados
                mbImprimeCabecalhoRodape = imprimirCabecalhoRodape
                msInfoQtdItensNaLista = infoQtdItensLista

                bPaisagem = False
                Select Case orientacao
                    Case OrientacaoImpressao.Automatico
                        Dim iAcumLargura As Integer = 0
                        Dim iMaxLargura As Integer = FunRel.DefaultPageWidth()

                        For Each oColumn As DataGridViewColumn In dgv.Columns
                            If oColumn.Visible Then iAcumLargura += oColumn.Width

                            ' Caso o Acumulado seja Maior que a Largura Máxima de Impressão então:
                            If iAcumLargura > iMaxLargura Then
                                bPaisagem = True
                                Exit For
                            End If
                        Next

                    Case OrientacaoImpressao.Paisagem
                        bPaisagem = True
                End Select

                InicializaImpressao(tituloRelatorio, subTituloRelatorio, printPreview, bPaisagem, New PrintPageEventHandler(AddressOf PrintPageDataGrid))

            Catch ex As Exception
                Throw (New Exception(ex.Message, ex))
            End Try
        End Sub

        ''' <summary>
        ''' Realiza o processo de construção da Impressão de Relatórios de DataGridView
        ''' </summary>
        Private Sub PrintPageDataGrid(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
            ' Prints moDataGrid rows from miRowPos onward. The first page of a run fixes the
            ' column positions and widths used on every page.
            Dim moreRows As Boolean
            Dim maxRowHeight As Short = 0
            Dim cellHeight As Short = 0
            Dim xPos As Single
            Dim yPos As Integer
            Dim tmpPos As Single
            Dim leftMargin As Short = 10
            Dim pageNum As Short = 0
            Dim rowCount As Short
            Dim first As Boolean
            Dim columnWidth As Short
            Dim alturaCabecalho As Single
            Dim CellPagePos As Single
            Dim rowsToPrint As Short
            Dim alignLeft As Single

            moPrint = e

            Dim sf As New StringFormat
            sf.Alignment = StringAlignment.Near
            sf.LineAlignment = StringAlignment.Center
            sf.Trimming = StringTrimming.EllipsisCharacter

            Dim sfTime As New StringFormat
            sfTime.LineAlignment = StringAlignment.Center
            sfTime.FormatFlags = StringFormatFlags.NoWrap
            sfTime.Trimming = StringTrimming.EllipsisCharacter

            'Declaração de Variáveis para o Tratamento de Colunas Complexas
            Dim tmpBT As Button
            Dim tmpCK As CheckBox
            Dim tmpCB As ComboBox

            tmpBT = New Button       'Used for Button Columns
            tmpCK = New CheckBox     'Used for CheckBox Columns
            tmpCB = New ComboBox     'Used for ComboBox Columns

            'Utiliza o ponteiro da Página Atual
            miNumPag += 1

            'Caso seja o primeiro a se Imprimir execute o bloco:
            If mbPrimeiroSubImprimir Then

                mbPrimeiroSubImprimir = False

                ' Aqui é tratado informações para impressão de qualquer tipo de dado e largura no DataGridView
                moColumnLefts = New ArrayList
                moColumnWidths = New ArrayList
                moColumnTypes = New ArrayList
                ' Resetting to row 0 here is what makes each run start from the first row.
                miRowPos = 0

                ' ArrayList temporário para Armazenar os Tamanhos das Colunas para Formatação Posterior
                Dim colArrayTemp As New ArrayList
                Dim iMaxSize As Short = 0

                ' Enumerar todas as Colunas Visíveis
                For Each col As DataGridViewColumn In moDataGrid.Columns
                    If col.Visible Then
                        Dim oArray(2) As Object

                        ' Adicionar a Largura da Coluna Mais 5 de Margem.
                        oArray(0) = col.Width + 5

                        ' Adicionar o Tipo de Sub-Objeto da Coluna
                        oArray(1) = col.GetType
                        colArrayTemp.Add(oArray)

                        ' Obter a Soma das Larguras das Colunas
                        iMaxSize += CInt(oArray(0))
                    End If
                Next

                ' Método Assume que a Largura Máxima a Imprimir é:
                ' iMaxWidth  = Largura da página (com margem Esquerda + Margem Direita) - Largura da última Coluna (Onde está o botão)
                Dim iMaxWidth As Integer = e.PageBounds.Width - 70

                ' Aumenta a Largura das Colunas para se adequar ao espaço máximo de impressão por Página
                For Each arrayValues() As Object In colArrayTemp

                    ' Caso a Largura desta coluna não esteja se adequando à página: Aumentar o tamanho deste item em relação ao
                    ' Item Anterior para preencher o espaço em branco.
                    If (CInt(arrayValues(0)) * (iMaxWidth / iMaxSize)) > CInt(iMaxWidth * 0.5) And (iMaxSize - CInt(arrayValues(0))) * (iMaxWidth / iMaxSize) < CInt(iMaxWidth * 0.5) Then

                        ' A dominant column, over half the width after scaling while the others
                        ' together take under half, is set to fill what the others leave. The
                        ' final scale is then 1, so the others keep their widths. Example: width
                        ' 757 (827 - 70) with columns of 105 and 55: they scale to 497 and 260, so
                        ' the first becomes 702 and the total is 757.
                        iMaxSize -= CInt(arrayValues(0))
                        arrayValues(0) = iMaxWidth - iMaxSize
                        iMaxSize += CInt(arrayValues(0))
                    End If
                Next

                ' Realizar a Formatação por Fim e ajustada.
                For Each oArray() As Object In colArrayTemp
                    ' Obs.: Quando faço CInt(oArray(0) * (iMaxWidth / iMaxSize)) eu estou colocando um % proporcional
                    ' da Página para o Tamanho da Coluna usando a matemática (Largura Atual * Largura da Página / Largura 
                    ' Máxima Possível)
                    Dim iActualSize As Short = CShort(Math.Floor(CInt(oArray(0)) * (iMaxWidth / iMaxSize)))
                    ' Otherwise widths scale in proportion and are floored. Example: three columns
                    ' of 105 over 757 give 252 each. Lefts start at 10 and add up. iMaxSize and
                    ' the widths are Short, so a sum over 32767 throws.
                    moColumnLefts.Add(leftMargin)
                    moColumnWidths.Add(iActualSize)
                    moColumnTypes.Add(oArray(1))
                    leftMargin += iActualSize
                Next

            End If

            ' Obtém as Informações da Impressora
            e.PageSettings.PrinterSettings.DefaultPageSettings.Landscape = mbPaisagem
            ' Orientation is applied again on every page.
            e.PageSettings.Landscape = mbPaisagem

            moreRows = False
            yPos = 0
            rowsToPrint = 0
            tmpPos = 0
            xPos = 0
            alturaCabecalho = 0
            first = True
            CellPagePos = 0
            ' The page number is anchored 30 units right of the right margin bound.
            alignLeft = e.MarginBounds.Right + 30

            ' Caso o formulário esteja indicado a Imprimir o Cabeçalho ou Rodapé:
            If mbImprimeCabecalhoRodape Then

                ' Imprime o Rodapé e o Cabeçalho do Relatório
                tmpPos = RodapeDataGrid(pageNum)
                xPos = ImprimeCabecalho()

                yPos = CInt(YAtual)

            Else
                ' Caso o Rodapé ou Cabeçalho não seja Definido para Impressão no Relatório

                yPos = 0

            End If

            leftMargin = 10

            ' Enquanto a Linha do Grid é menor que a quantidade de Linhas preenchidas no DataGridView
            While miRowPos < moDataGrid.Rows.Count
                Dim row As DataGridViewRow = moDataGrid.Rows(miRowPos)

                ' Verifica se o Datagrid é do tipo mbImprimirSomenteSelecionados com itens selecionados ou um datagrid completamente preenchido
                If ((mbImprimirSomenteSelecionados) And (row.Selected)) Or (Not mbImprimirSomenteSelecionados) Then

                    ' cellHeight becomes the tallest visible text cell of this row. rowCount
                    ' counts visible cells, pairing each with its entry in the column lists, which
                    ' were filled in the same column order.
                    cellHeight = 0
                    rowCount = 0

                    ' Obtém as Colunas:
                    For Each cell As DataGridViewCell In row.Cells

                        ' Verifica se a célula do DataGridView está visível
                        If cell.Visible Then
                            Dim cellSize As Short = 0
                            Dim cellTextSize As Short = 0

                            ' Obter o Máximo de Altura que existe dentro de todas as colunas da linha atual.
                            ' Caso a largura da Coluna seja menor do que o Tamanho da String, então aumentar a
                            ' altura da Coluna. Calcular quantas vezes ela irá multiplicar para calcular
                            ' a altura total da Linha
                            If (moColumnTypes(rowCount) Is GetType(DataGridViewTextBoxColumn) OrElse moColumnTypes(rowCount) Is GetType(DataGridViewLinkColumn)) Or moColumnTypes(rowCount) Is GetType(DataGridViewComboBoxColumn) Then

                                ' Writes an empty string back into the grid cell, so printing
                                ' changes the cell's value.
                                If cell.Value Is Nothing Then cell.Value = ""

                                Dim cellString As String = cell.Value.ToString

                                If moDataGrid.Columns(cell.ColumnIndex).DefaultCellStyle.WrapMode = DataGridViewTriState.True Then
                                    cellString = cell.Value.ToString
                                Else
                                    cellString = cell.Value.ToString.Replace(vbNewLine, " ")
                                End If

                                Using oFonteCelula As New Font(moDataGrid.Font, FontStyle.Regular)
                                    cellTextSize = CShort(LarguraTexto(cellString, oFonteCelula))
                                    columnWidth = CShort(moColumnWidths(rowCount))

                                    cellSize = CShort(AlturaTexto(cellString, oFonteCelula))
                                End Using
                                If columnWidth < cellTextSize Then
                                    If cellHeight <= cellSize Then
                                        Dim oTimes As Short
                                        ' Text wider than its column wraps, with the line count
                                        ' being the width ratio rounded up. Example: 300 units of
                                        ' text in a 120 column with 13-unit lines gives 3 × 13 =
                                        ' 39.
                                        oTimes = CShort(Math.Ceiling(cellTextSize / columnWidth))

                                        cellHeight = CShort(cellSize * oTimes)
                                    End If
                                Else
                                    If cellHeight < cellSize Then cellHeight = cellSize
                                End If
                            End If

                            ' Aumentar a Iteração em 1 para verificação pelo TIPO do DATAGRIDVIEW para realizar a impressão de todos os dados na página.
                            rowCount += 1

                        End If
                    Next

                    ' Verifica:
                    ' Caso o Próximo Item a ser impresso no relatório ultrapasse a altura disponível acima do rodapé,
                    ' continua a impressão na próxima página.
                    If ((yPos + cellHeight) >= e.PageBounds.Height - tmpPos - 5) Then

                        ' The row would reach within 5 units of the footer band, so the page ends
                        ' and miRowPos stays, putting this row first on the next page. The page
                        ' total is estimated once, from the rows passed before the first break.
                        ' Example: 100 rows with the first break at row 40 gives 3 pages.
                        e.HasMorePages = True

                        ' Imprime a Quantidade de Páginas (No máximo uma vez)
                        If miMaxPag = 1 Then miMaxPag = Math.Ceiling(moDataGrid.Rows.Count / miRowPos)
                        Dim sPag As String = miNumPag.ToString() & " de " & miMaxPag
                        ' Right-aligned roughly at 6 units per character: "2 de 3" sits 36 units
                        ' left of alignLeft.
                        e.Graphics.DrawString("Página " & sPag, New Font(moDataGrid.Font, FontStyle.Regular), Brushes.Black, alignLeft - (sPag.Length * 6), 10)

                        Exit Sub

                    Else

                        If first Then

                            maxRowHeight = CShort(moDataGrid.ColumnHeadersHeight)

                            If mbImprimeCabecalhoRodape Then
                                ' The redrawn header sets YAtual, so the column header row starts
                                ' right under it.
                                ImprimeCabecalho()
                            End If

                            yPos = CInt(YAtual)

                            CellPagePos = moColumnLefts(0) + 10

                            rowCount = 0
                            For Each col As DataGridViewColumn In moDataGrid.Columns
                                If col.Visible Then

                                    ' Linha Superior
                                    e.Graphics.DrawLine(Pens.Black, 0, yPos, e.PageBounds.Width, yPos)

                                    e.Graphics.DrawString(col.HeaderText, New Font(moDataGrid.Font, FontStyle.Regular), New SolidBrush(col.InheritedStyle.ForeColor),
                                        New RectangleF(moColumnLefts(rowCount) + 10, yPos, moColumnWidths(rowCount), maxRowHeight), sf)
                                    ' Linha Inferior
                                    e.Graphics.DrawLine(Pens.Black, 0, yPos + maxRowHeight, e.PageBounds.Width, yPos + maxRowHeight)

                                    rowCount += 1
                                End If
                            Next

                            ' Rows start 5 units below the column header row.
                            alturaCabecalho = maxRowHeight + 5
                            yPos += alturaCabecalho
                            first = False
                        End If

                        rowCount = 0

                        ' Executa o Procedimento de Imprimir os Dados de uma Linha encontrados para ser impresso
                        ' De cada propriedade de uma coluna de um datagridview (celula iterada em moDataGrid.Rows(miRowPos).Cells)
                        For Each cell As DataGridViewCell In row.Cells

                            If cell.Visible Then

                                If (moColumnTypes(rowCount) Is GetType(DataGridViewTextBoxColumn)) OrElse (moColumnTypes(rowCount) Is GetType(DataGridViewLinkColumn)) Then
                                    If cell.Value Is Nothing Then cell.Value = ""

                                    Dim cellString As String = ""

                                    If moDataGrid.Columns(cell.ColumnIndex).DefaultCellStyle.WrapMode = DataGridViewTriState.True Then
                                        cellString = cell.Value.ToString
                                    Else
                                        cellString = cell.Value.ToString.Replace(vbNewLine, " ")
                                    End If

                                    Using oFonteCelula As New Font(moDataGrid.Font, FontStyle.Regular), oPincelCelula As New SolidBrush(cell.InheritedStyle.ForeColor)
                                        e.Graphics.DrawString(cellString, oFonteCelula, oPincelCelula,
                                            New RectangleF(moColumnLefts(rowCount) + 10, yPos, moColumnWidths(rowCount), cellHeight), sf)
                                    End Using
                                Else

                                    If moColumnTypes(rowCount) Is GetType(DataGridViewButtonColumn) Then
                                        tmpBT.Text = Convert.ToString(cell.Value)
                                        tmpBT.Size = New Size(CInt(moColumnWidths(rowCount)), cellHeight)

                                        Dim bm As New Bitmap(tmpBT.Width, tmpBT.Height)
                                        tmpBT.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
                                        e.Graphics.DrawImage(bm, New Point(CInt(moColumnLefts(rowCount)), yPos))

                                    ElseIf moColumnTypes(rowCount) Is GetType(DataGridViewCheckBoxColumn) Then
                                        tmpCK.Size = New Size(14, 14)
                                        tmpCK.Checked = CBool(cell.Value)

                                        ' A 14×14 check box centred on a white bitmap the size of
                                        ' the cell.
                                        Dim bm As New Bitmap(CInt(moColumnWidths(rowCount)), cellHeight)
                                        Dim grap As Graphics = Nothing

                                        grap = Graphics.FromImage(bm)
                                        grap.FillRectangle(Brushes.White, New Rectangle(0, 0, bm.Width, bm.Height))
                                        tmpCK.DrawToBitmap(bm, New Rectangle(CInt((bm.Width - tmpCK.Width) / 2), CInt((bm.Height - tmpCK.Height) / 2), tmpCK.Width, tmpCK.Height))
                                        e.Graphics.DrawImage(bm, New Point(CInt(moColumnLefts(rowCount)), yPos))
                                        grap.Dispose()
                                        bm.Dispose()

                                    ElseIf moColumnTypes(rowCount) Is GetType(DataGridViewComboBoxColumn) Then
                                        ' The empty combo box is drawn as a picture and the value
                                        ' is written over it, without wrapping and 16 units
                                        ' narrower than the column.
                                        tmpCB.Size = New Size(CInt(moColumnWidths(rowCount)), cellHeight)
                                        Dim bm As New Bitmap(tmpCB.Width, tmpCB.Height)
                                        tmpCB.DrawToBitmap(bm, New Rectangle(0, 0, bm.Width, bm.Height))
                                        e.Graphics.DrawImage(bm, New Point(CInt(moColumnLefts(rowCount)), yPos))

                                        ' Adicionado o tratamento de String
                                        Dim cellString As String = ""

                                        If moDataGrid.Columns(cell.ColumnIndex).DefaultCellStyle.WrapMode = DataGridViewTriState.True Then
                                            cellString = cell.Value.ToString
                                        Else
                                            cellString = cell.Value.ToString.Replace(vbNewLine, " ")
                                        End If

                                        e.Graphics.DrawString(cellString, New Font(moDataGrid.Font, FontStyle.Regular), New SolidBrush(cell.InheritedStyle.ForeColor),
                                            New RectangleF(moColumnLefts(rowCount) + 1, yPos, moColumnWidths(rowCount) - 16, cellHeight), sfTime)

                                    ElseIf moColumnTypes(rowCount) Is GetType(DataGridViewImageColumn) Then
                                        Dim cellSize As Rectangle = New Rectangle(CInt(moColumnLefts(rowCount)), yPos, CInt(moColumnWidths(rowCount)), cellHeight)
                                        Dim imageSize As Size = CType(cell.Value, System.Drawing.Image).Size
                                        e.Graphics.DrawImage(cell.Value, New Rectangle(CInt(moColumnLefts(rowCount) + CInt((cellSize.Width - imageSize.Width) / 2)), yPos + CInt((cellSize.Height - imageSize.Height) / 2),
                                            CType(cell.Value, System.Drawing.Image).Width, CType(cell.Value, System.Drawing.Image).Height))
                                    End If
                                End If

                                rowCount += 1
                            End If

                        Next

                        ' 5 units between rows.
                        yPos = yPos + cellHeight + 5

                        pageNum += 1
                    End If
                End If

                miRowPos += 1
            End While

            YAtual = yPos + cellHeight + 5

            'Informações sobre o número de itens que estão na lista
            If (msInfoQtdItensNaLista <> "") Then
                e.Graphics.DrawString(msInfoQtdItensNaLista, New Font(moDataGrid.Font, FontStyle.Regular), Brushes.Black, CellPagePos, YAtual)
            End If

            Dim sPagina As String = miNumPag.ToString() & " de " & miMaxPag
            e.Graphics.DrawString("Página " & sPagina, New Font(moDataGrid.Font, FontStyle.Regular), Brushes.Black, alignLeft - (sPagina.Length * 6), 10)
            e.HasMorePages = False
            ' Re-arms the first-page block, which rebuilds the columns and resets miRowPos, so
            ' printing the same document again starts at row 0.
            mbPrimeiroSubImprimir = True
            miNumPag = 0
            miMaxPag = 1
        End Sub

        ''' <summary>
        ''' Imprime o Rodapé no DataGridView (Versão Simplificada)
        ''' </summary>
        Private Function RodapeDataGrid(ByVal RowsPerPage As Integer) As Single
            ' Draws the footer band at the bottom of the page bounds and returns its height: 75 in
            ' portrait, 50 in landscape.
            Dim strDate As String = ""
            Dim extraOffset As Integer = 0
            Dim nPosNovoY As Single = 0
            Dim nNovoY As Single = 0
            Dim strHora As String
            Dim strdadosOper As String
            Try
                If Not moPrint.PageSettings.Landscape Then
                    extraOffset = 25
                End If

                nNovoY = 50 + extraOffset

                nPosNovoY = (moPrint.PageBounds.Top + moPrint.PageBounds.Height) - nNovoY
                moPrint.Graphics.DrawLine(Pens.Black, 0, nPosNovoY, moPrint.PageBounds.Width, nPosNovoY)

                nPosNovoY = nPosNovoY + 2

                strHora = FunGen.getPRP.CodeName
                strdadosOper = NorteNix.Servidor.FunServ.InfoOperadorParaRodapes

                ' The timestamp is taken on each page and right-aligned 60 units from the page's
                ' right edge.
                moPrint.Graphics.DrawString(strdadosOper & " - " & strHora, moDataGrid.Font, Brushes.Black, CSng(moPrint.PageBounds.Left + 10), nPosNovoY)
                moPrint.Graphics.DrawString(Now.ToShortDateString & " - " & Now.ToLongTimeString,
                    moDataGrid.Font, Brushes.Black, moPrint.PageBounds.Right - moPrint.Graphics.MeasureString(Now.ToShortDateString & " - " & Now.ToLongTimeString, moDataGrid.Font).Width - 60, nPosNovoY)

                nPosNovoY = nPosNovoY + 14 'Avança para a próxima linha

                moPrint.Graphics.DrawLine(Pens.Black, 0, nPosNovoY, moPrint.PageBounds.Width, nPosNovoY)

                RodapeDataGrid = nNovoY

            Catch ex As Exception
                Throw New Exception(IIf(strDate = "", "Erro na impressão do Rodapé do relatório", strDate), ex)
            End Try
        End Function

#End Region 'Rotinas associadas a Impressão de DataGrids

#End Region 'Impressão de DataGridViews

    End Class
End Namespace
