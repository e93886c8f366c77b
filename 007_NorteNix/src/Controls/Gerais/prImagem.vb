' Shows an image, including each page of a multipage TIFF, inside picArea with zoom, scroll bars,
' mouse dragging and an optional toolbar. LoadFile reads the whole file into memory as
' imgOriginal, and SetaPagina selects one page, resets the zoom unless ManterZoom is set, then
' calls AjustaScroll and DesenhaImagem. DesenhaImagem builds a scaled copy at miZoomCorrente
' percent and draws it onto picArea, shifted left and up by the two scroll bar values. The scroll
' bars, mouse drag, zoom and page buttons, and Paint all end in DesenhaImagem, so imgOriginal
' stays the single source for every redraw.
Imports Microsoft
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Namespace Controls.Gerais
Partial Public Class prImagem
    Inherits prBaseControl

#Region "Variáveis"

    ''' <summary>
    ''' Picks which scroll bars AjustaScroll makes visible; the scroll ranges are computed whatever
    ''' this holds.
    ''' </summary>
    Private m_iScrollBar As ScrollBars = ScrollBars.None
    Private m_bManterZoom As Boolean
    Private m_bToolBar As Boolean = False
    Private m_sinX As Short
    Private m_sinY As Short

    ''' <summary>
    ''' Zero-based index of the page on show; the page buttons change it before calling SetaPagina.
    ''' </summary>
    Private miPagina As Integer = 0

    Private mbStretch As Boolean
    Private m_sNomeArq As String
    ''' <summary>
    ''' Full loaded image that every redraw is built from; it is disposed when another file is
    ''' loaded.
    ''' </summary>
    Private imgOriginal As Bitmap
    ''' <summary>
    ''' Last scaled bitmap built by DesenhaImagem, kept only so it can be disposed when the next one
    ''' replaces it.
    ''' </summary>
    Private mImgEscalada As Bitmap
    Private miFatorZoomIn As Byte = 10
    Private miFatorZoomOut As Byte = 10
    ''' <summary>
    ''' Zoom as a percentage of the original size, so 100 draws the image at its own pixel size.
    ''' </summary>
    Private miZoomCorrente As Int16 = 100
    ''' <summary>
    ''' Drag state: mbMoving is true between MouseDown and MouseUp, and moPIni holds the press point
    ''' plus the scroll offset at that moment.
    ''' </summary>
    Private mbMoving As Boolean = False
    Private moPIni As Point = New Point()

#End Region

#Region "Construtores"
    Public Sub New()

        ' Essa chamada é exigida pelo Windows Form Designer.
        Me.InitializeComponent()

        ' Everything starts hidden; AjustaScroll then shows only the bars chosen by m_iScrollBar,
        ' which starts at None.
        hslImgFoto.Visible = False
        vslImgFoto.Visible = False
        toolBarItens.Visible = False
        m_bManterZoom = False

        mbStretch = False

        Me.AjustaScroll()

        ' MouseDown is wired here by AddHandler, while the other picArea events use Handles
        ' clauses.
        AddHandler picArea.MouseDown, AddressOf picArea_MouseDown

    End Sub
#End Region

#Region "Propriedades"

    Public ReadOnly Property ResolucaoHorizontal() As Single
        Get
            ' With no image loaded the resolution reads as 0.
            If imgOriginal Is Nothing Then Return 0
            Return imgOriginal.HorizontalResolution
        End Get
    End Property

    Public ReadOnly Property ResolucaoVertical() As Single
        Get
            If imgOriginal Is Nothing Then Return 0
            Return imgOriginal.VerticalResolution
        End Get
    End Property

    Public Property Stretch() As Boolean
        Get
            Stretch = mbStretch
        End Get
        Set(ByVal vNewValue As Boolean)

            ' Only the PictureBox SizeMode changes here; DesenhaImagem reads mbStretch separately
            ' to choose between drawing at the area size and drawing the zoomed copy.
            If mbStretch <> vNewValue Then
                mbStretch = vNewValue

                If mbStretch Then
                    imgFoto.SizeMode = PictureBoxSizeMode.StretchImage
                Else
                    imgFoto.SizeMode = PictureBoxSizeMode.Normal
                End If

            End If

        End Set
    End Property

    Public Property Picture() As Image

        Get
            Picture = imgFoto.Image
        End Get
        Set(ByVal vNewValue As Image)
            ' The image is set to Nothing before the new one is assigned, the same order
            ' DesenhaImagem uses.
            imgFoto.Image = Nothing
            imgFoto.Image = vNewValue

        End Set

    End Property

    Public Property ScrollBars() As ScrollBars
        Get
            ScrollBars = m_iScrollBar
        End Get
        Set(ByVal vNewValue As ScrollBars)

            If m_iScrollBar <> vNewValue Then
                m_iScrollBar = vNewValue
                Call AjustaScroll()
            End If

        End Set
    End Property

    Public Property ToolBar() As Boolean
        Get
            ToolBar = m_bToolBar
        End Get
        Set(ByVal vNewValue As Boolean)

            m_bToolBar = vNewValue
            toolBarItens.Visible = m_bToolBar
            Call AjustaScroll()

        End Set
    End Property

    Public Property ManterZoom() As Boolean
        Get
            ManterZoom = m_bManterZoom
        End Get
        Set(ByVal vNewValue As Boolean)

            If vNewValue <> m_bManterZoom Then
                m_bManterZoom = vNewValue
            End If

        End Set
    End Property

    Public Property FatorZoomIn() As Byte

        Get
            FatorZoomIn = miFatorZoomIn
        End Get
        Set(ByVal Valor As Byte)
            ' Values outside 1 to 99 are ignored and the old step kept, so setting 150 leaves the
            ' step at its previous value.
            If Valor < 100 And Valor > 0 Then
                If miFatorZoomIn <> Valor Then
                    miFatorZoomIn = Valor
                End If
            End If
        End Set
    End Property

    Public Property FatorZoomOut() As Byte

        Get
            FatorZoomOut = miFatorZoomOut
        End Get
        Set(ByVal Valor As Byte)
            If Valor < 100 And Valor > 0 Then
                If miFatorZoomOut <> Valor Then
                    miFatorZoomOut = Valor
                End If
            End If
        End Set
    End Property

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Shows page iPagina of imgOriginal and updates the page label and buttons. For a 3-page TIFF
    ''' with iPagina 2 the label reads "Página 3 de 3" and the next button is disabled, because 2
    ''' &lt; 2 is false.
    ''' </summary>
    Private Sub SetaPagina(ByVal iPagina As Integer)
        Dim n As Integer
        Dim iMemoryStream As IO.MemoryStream

        n = imgOriginal.GetFrameCount(FrameDimension.Page)

        If iPagina < n Then
            toolPagina.Text = "Página " & (iPagina + 1).ToString & " de " & n.ToString
            toolPaginaAnt.Enabled = iPagina > 0
            toolPaginaSeg.Enabled = iPagina < n - 1

            ' Saving after SelectActiveFrame and reading the stream back gives imgFoto an image of
            ' just the selected page.
            imgOriginal.SelectActiveFrame(FrameDimension.Page, iPagina)

            iMemoryStream = New IO.MemoryStream

            imgOriginal.Save(iMemoryStream, ImageFormat.Tiff)
            imgFoto.Image = Drawing.Image.FromStream(iMemoryStream)

            ' Each page change resets the zoom to 100 percent unless ManterZoom is set.
            If Not m_bManterZoom Then
                miZoomCorrente = 100
            End If

            AjustaScroll()
            DesenhaImagem()
        Else
            Throw New Exception("Página não disponível nessa imagem!")
        End If

    End Sub

    ''' <summary>
    ''' Returns True or throws. The file bytes are copied into a MemoryStream so the file on disk is
    ''' not held open, and the stream is left open because GDI+ needs it for the life of the image.
    ''' </summary>
    Private Function LoadFile(ByVal sFile As String) As Boolean

        ' The PictureBox is cleared before disposing the old image so it never paints a disposed
        ' bitmap.
        If imgOriginal IsNot Nothing Then
            imgFoto.Image = Nothing
            imgOriginal.Dispose()
        End If
        imgOriginal = Nothing

        imgOriginal = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(sFile)))

        ' Every load starts on the first page.
        miPagina = 0
        SetaPagina(miPagina)

        Return True

    End Function

    Public Function LoadTiff(ByVal sFile As String) As Boolean

        ' Método para compatibilidade com códigos antigos
        Return LoadFile(sFile)

    End Function

    ''' <summary>
    ''' Sets each bar's Maximum to how far imgFoto overflows picArea. For example, a 800-pixel-high
    ''' image in a 500-pixel-high area gives a vertical Maximum of 300, so the drawing can shift up
    ''' to 300 pixels; with no overflow the bar is disabled with Maximum 0.
    ''' </summary>
    Private Sub AjustaScroll()

        ' Devido ao círculo de métodos e eventos, o picbox pode ficar
        ' maior que o picarea!!!
        ' Nesse caso, algumas vezes o picbox cresceu!

        If imgFoto.Size.Height > picArea.Size.Height Then
            vslImgFoto.Maximum = imgFoto.Size.Height - picArea.Size.Height
            vslImgFoto.Enabled = True
        Else
            vslImgFoto.Maximum = 0
            vslImgFoto.Enabled = False
        End If

        If imgFoto.Size.Width > picArea.Size.Width Then
            hslImgFoto.Maximum = imgFoto.Size.Width - picArea.Size.Width
            hslImgFoto.Enabled = True
        Else
            hslImgFoto.Maximum = 0
            hslImgFoto.Enabled = False
        End If

        ' Visibility alone follows the ScrollBars property; Enabled and Maximum were already set
        ' above from the sizes.
        Select Case m_iScrollBar

            Case ScrollBars.None

                vslImgFoto.Visible = False
                hslImgFoto.Visible = False

            Case ScrollBars.Horizontal

                vslImgFoto.Visible = False
                hslImgFoto.Visible = True
            Case ScrollBars.Vertical

                vslImgFoto.Visible = True
                hslImgFoto.Visible = False

            Case ScrollBars.Both

                vslImgFoto.Visible = True
                hslImgFoto.Visible = True

        End Select

    End Sub

    Public Sub ZoomIn()
        ' The step is added as percentage points, so with the default step of 10 the zoom goes
        ' from 100 to 110.
        miZoomCorrente += miFatorZoomIn
        DesenhaImagem()
    End Sub

    Public Sub ZoomOut()
        miZoomCorrente -= miFatorZoomOut
        ' Zooming out never goes below 10 percent.
        If miZoomCorrente < 10 Then miZoomCorrente = 10
        DesenhaImagem()
    End Sub

    Public Sub Zoom(ByVal iFatorZoom As Short)

        ' Takes the percentage as given, with no lower limit.
        miZoomCorrente = iFatorZoom
        DesenhaImagem()

    End Sub

    Public Sub PrintPicture()

    End Sub

    Private Sub tool_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles toolSalvar.Click, toolImprimir.Click, toolZoomMais.Click, toolZoomMenos.Click, toolRotacionaEsq.Click, toolRotacionaDir.Click, toolPaginaAnt.Click, toolPaginaSeg.Click

        Try

            ' Buttons are told apart by control Name through late binding on sender.
            Select Case sender.Name

                Case toolSalvar.Name

                    Call SaveArq()

                Case toolZoomMais.Name

                    Call ZoomIn()

                Case toolZoomMenos.Name

                    Call ZoomOut()

                Case toolRotacionaEsq.Name

                    Call Flip("E")

                Case toolRotacionaDir.Name

                    Call Flip("D")

                Case toolImprimir.Name

                    Call PrintPicture()

                Case toolPaginaAnt.Name

                    ' The page buttons are enabled only while a previous or next page exists,
                    ' since SetaPagina sets their Enabled state.
                    miPagina = miPagina - 1
                    Call SetaPagina(miPagina)

                Case toolPaginaSeg.Name

                    miPagina = miPagina + 1
                    Call SetaPagina(miPagina)


            End Select

        Catch ex As Exception

            ' Any error from the chosen action is passed to Util.FunGen.TrataErro instead of
            ' propagating to the caller.
            Call Util.FunGen.TrataErro(ex)

        End Try

    End Sub

    Private Sub Flip(ByVal sLado As String)

        Select Case sLado
            Case "E"

            Case "D"

        End Select

    End Sub

    Private Sub SaveArq()
        Dim oImage As ImageFormat

        'Chamar tela para o usuario salvar um determinado arquivo.

        CommonDialog2Save.Filter = "BMP(*.bmp)|*.bmp|JPEG(*.jpg)|*.jpg|GIF(*.gif)|*.gif|TIFF(*.tif)|*.tif"

        If CommonDialog2Save.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' FilterIndex is 1-based and follows the order of the Filter string: 1 BMP, 2 JPEG, 3
            ' GIF, 4 TIFF.
            If CommonDialog2Save.FilterIndex = 1 Then
                oImage = ImageFormat.Bmp
            ElseIf CommonDialog2Save.FilterIndex = 2 Then
                oImage = ImageFormat.Jpeg
            ElseIf CommonDialog2Save.FilterIndex = 3 Then
                oImage = ImageFormat.Gif
            ElseIf CommonDialog2Save.FilterIndex = 4 Then
                oImage = ImageFormat.Tiff
            Else
                Throw New Exception("Tipo de arquivo inválido!")
            End If

            ' imgOriginal is saved, not the zoomed copy, so the file keeps the original pixel size
            ' whatever the zoom.
            imgOriginal.Save(CommonDialog2Save.FileName, oImage)

        End If

    End Sub

    ''' <summary>
    ''' Converts the PictureBox size in pixels to centimetres using pixels × 2.54 / dpi, scaled by
    ''' 100 to stay in whole numbers until the end. For example, 600 pixels at 300 dpi gives 600 ×
    ''' 254 / 300 = 508, then 5.08 cm.
    ''' </summary>
    Public Function SizeInCentimeters() As System.Drawing.SizeF
        Dim ResultadoV As Single
        Dim ResultadoH As Single

        'medida em polegadas:
        ' TamanhoImagem * 2,54 cm
        ResultadoH = (imgFoto.Width * 254) / ResolucaoHorizontal
        ResultadoV = (imgFoto.Height * 254) / ResolucaoVertical

        SizeInCentimeters = New SizeF(ResultadoH / 100, ResultadoV / 100)

    End Function

    ''' <summary>
    ''' Writes the bytes of a database field to FIGURAS\ArqTemp.jpg under the application folder and
    ''' loads it. ImgCampoTab is late-bound and must expose GetChunk and FieldSize.
    ''' </summary>
    Public Sub GetPictureBD(ByRef ImgCampoTab As Object, _
                            Optional ByVal bApagaFigura As Boolean = True, _
                            Optional ByRef sCaminhoFig As String = "")
        Dim Chunk() As Byte
        Dim bArquivo As Short
        Dim sCaminho As String

        Try

            sCaminho = My.Application.Info.DirectoryPath & "\FIGURAS\ArqTemp.jpg"

            ' The FIGURAS folder is created on first use.
            If Dir(My.Application.Info.DirectoryPath & "\FIGURAS\", vbDirectory) = "" Then
                MkDir(My.Application.Info.DirectoryPath & "\FIGURAS\")
            End If

            ' The fixed temporary path is handed back through sCaminhoFig, so each call overwrites
            ' the same file.
            sCaminhoFig = sCaminho

            bArquivo = FreeFile()
            FileOpen(bArquivo, sCaminho, OpenMode.Binary, OpenAccess.Write)

            Chunk = ImgCampoTab.GetChunk(0, ImgCampoTab.FieldSize)

            FilePut(bArquivo, Chunk)
            FileClose(bArquivo)

            If Not LoadFile(sCaminho) Then
                Err.Raise(-1000, My.Application.Info.AssemblyName, "Erro ao recuperar a figura!")
            End If

            ' Deleting right after loading works because LoadFile has already copied the bytes
            ' into memory; pass False to keep the file at the path returned in sCaminhoFig.
            If bApagaFigura Then
                Kill(sCaminho)
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the whole file and returns its bytes as a Base64 string, using the fixed file number
    ''' 1.
    ''' </summary>
    Public Function GetPictureBinario(ByVal sFigura As String) As String
        Dim dadosBinario() As Byte
        Dim FileBin As String, bytesFile As Long
        FileOpen(1, sFigura, OpenMode.Binary)
        ReDim dadosBinario(LOF(1) - 1) : FileGet(1, dadosBinario)
        FileClose(1)
        FileBin = System.Convert.ToBase64String(dadosBinario)
        Return FileBin

    End Function

    Public Sub GetPictureArquivo(ByVal sCaminhoFigura As String)

        Try

            If Not LoadFile(sCaminhoFigura) Then
                Err.Raise(-1000, My.Application.Info.AssemblyName, "Erro ao recuperar a figura!")
            End If

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Sub

    Public Sub ApagaFiguraArquivo(ByVal sCaminhoFigura As String)

        ' A missing file is not an error; nothing happens.
        If IO.File.Exists(sCaminhoFigura) Then
            IO.File.Delete(sCaminhoFigura)
        End If

    End Sub

#End Region

#Region "Destrutores"

    Private Sub prImagem_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' File.Exists returns False for Nothing or an empty path, so nothing is deleted unless
        ' m_sNomeArq names an existing file.
        If IO.File.Exists(m_sNomeArq) Then
            IO.File.Delete(m_sNomeArq)
        End If

    End Sub
#End Region

#Region "Eventos"

    ''' <summary>
    ''' A scroll moves the drawing offset, so only a redraw is needed.
    ''' </summary>
    Private Sub hslImgFoto_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hslImgFoto.Scroll
        DesenhaImagem()
    End Sub

    Private Sub vslImgFoto_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles vslImgFoto.Scroll
        DesenhaImagem()
    End Sub

    ''' <summary>
    ''' Starts a drag. The start point includes the current scroll, so MouseMove's start minus
    ''' position keeps the point under the mouse in place.
    ''' </summary>
    Private Sub picArea_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        mbMoving = True
        moPIni = New Point(e.X + hslImgFoto.Value, e.Y + vslImgFoto.Value)
    End Sub

    Private Sub picArea_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picArea.MouseMove

        Dim iLeft As Integer
        Dim iTop As Integer

        If mbMoving Then

            ' The new offset is the press point minus the current point, clamped to 0..Maximum.
            ' iVslMin holds the horizontal value and iHslMin the vertical one. For example, a
            ' press at x 50 with scroll 100 stores 150; moving to x 20 gives 130, or 120 if
            ' Maximum is 120.
            iLeft = moPIni.X() - e.Location.X()
            Dim iVslMin As Integer
            Dim iHslMin As Integer

            If iLeft > hslImgFoto.Maximum Then
                iVslMin = hslImgFoto.Maximum
            ElseIf iLeft < 0 Then
                iVslMin = 0
            Else
                iVslMin = iLeft
            End If

            iTop = moPIni.Y() - e.Location.Y()
            If iTop > vslImgFoto.Maximum Then
                iHslMin = vslImgFoto.Maximum
            ElseIf iTop < 0 Then
                iHslMin = 0
            Else
                iHslMin = iTop
            End If

            ' A bar's Value is written only when it changes.
            If iVslMin <> hslImgFoto.Value Then
                hslImgFoto.Value = iVslMin
            End If

            If iHslMin <> vslImgFoto.Value Then
                vslImgFoto.Value = iHslMin
            End If

            DesenhaImagem()

        End If

    End Sub

    Private Sub picArea_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picArea.MouseUp

        ' Ends the drag and redraws once more at the final offset.
        mbMoving = False
        DesenhaImagem()

    End Sub

#End Region

#Region "Rotinas"

    ''' <summary>
    ''' Paint passes its Graphics in; any other caller gets a Graphics created on picArea, which is
    ''' disposed at the end because bCriouGr records that it was created here.
    ''' </summary>
    Private Sub DesenhaImagem(Optional ByVal gr As System.Drawing.Graphics = Nothing)

        If imgOriginal Is Nothing Then Exit Sub

        'Barbado por conta da guia!!!
        Dim bCriouGr As Boolean = gr Is Nothing
        If bCriouGr Then gr = Me.picArea.CreateGraphics()

        Dim siz As System.Drawing.Size

        ' In Stretch mode the original is drawn at the full size of picArea and the zoom is
        ' ignored.
        If mbStretch Then
            imgFoto.Image = Nothing
            imgFoto.Image = Me.imgOriginal
            siz = picArea.Size
            siz = New System.Drawing.Size(siz.Width, picArea.Size.Height)
        Else

            ' The scaled size is the original size times the zoom percent; for example, a 1000×800
            ' image at 110 percent becomes 1100×880.
            Dim newimage As New Bitmap(imgOriginal, CType(imgOriginal.Width * miZoomCorrente / 100, Integer), CType(imgOriginal.Height * miZoomCorrente / 100, Integer))
            Dim imgGraph As Graphics = Graphics.FromImage(newimage)
            imgGraph.InterpolationMode = InterpolationMode.HighQualityBicubic
            imgGraph.Dispose()

            imgFoto.Image = Nothing
            imgFoto.Image = newimage
            ' The previous scaled bitmap is disposed only after the PictureBox already holds the
            ' new one.
            If mImgEscalada IsNot Nothing Then mImgEscalada.Dispose()
            mImgEscalada = newimage
            siz = New System.Drawing.Size(imgFoto.Image.Size.Width, imgFoto.Image.Size.Height)

        End If

        gr.Clear(Me.picArea.BackColor)
        ' Drawing at minus the scroll values is what makes the scroll bars pan the image.
        gr.DrawImage(imgFoto.Image, 0 - hslImgFoto.Value, 0 - vslImgFoto.Value, siz.Width, siz.Height)

        If mbMoving Then

        Else
            gr.Save()
        End If

        ' The scroll ranges are recomputed after every redraw, since the image shown in imgFoto
        ' may have changed size.
        Me.AjustaScroll()

        If bCriouGr Then gr.Dispose()

    End Sub


#End Region

    Private Sub picArea_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles picArea.Paint
        ' Drawing through the Paint event's Graphics keeps the image on screen after picArea is
        ' repainted.
        Me.DesenhaImagem(e.Graphics)
    End Sub

    Private Sub picArea_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles picArea.Resize
        ' A new area size changes the overflow, so the scroll ranges are recomputed.
        Me.AjustaScroll()
    End Sub

End Class
End Namespace
