' Registers a reporting module with the host MDI framework. Each menu name is mapped both to a
' permission (PermissaoItemMenu) and to the form it opens (MenuClicado), so the two Select blocks
' must list the same names. The class also renders numeric barcodes as JPG bytes, copies label
' settings into read-only properties, and passes Crystal reports to the module's PreviewRPT. The
' constructor stores the instance in goGeral, which Modulo reads to reach the database.
Imports NorteNix.MDI.GDD
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Servidor.FunServ
Imports SELTETOR.CCdvGen

Public Class Geral

    Inherits NorteNix.MDI.Automodulos.GeralPRA

    #Region "Declaração de variáveis"

    ''' <summary>
    ''' Set only by FrmEtiquetaInicial, so these stay 0 or Nothing until that method has run.
    ''' </summary>
    Private mEtiquetaInicial As Integer
    Private mFormatoEtiqueta As String
    Private mLocalArquivo As String
    Private mExtensaoArquivo As String

    ''' <summary>
    ''' These properties are declared without As, so each one returns Object, and EtiquetaInicial
    ''' boxes the Integer.
    ''' </summary>
    Public ReadOnly Property EtiquetaInicial()
        Get
            Return mEtiquetaInicial
        End Get
    End Property
    Public ReadOnly Property FormatoEtiqueta
        Get
            Return mFormatoEtiqueta
        End Get
    End Property

    Public ReadOnly Property LocalArquivo
        Get
            Return mLocalArquivo
        End Get
    End Property
    Public ReadOnly Property ExtensaoArquivo
        Get
            Return mExtensaoArquivo
        End Get
    End Property

    ''' <summary>
    ''' Shared reference to the most recently constructed instance. Modulo.goTrataBD dereferences
    ''' it, so it is Nothing until a Geral has been created.
    ''' </summary>
    Friend Shared goGeral As Geral

#End Region

    Sub New()
        MyBase.New()
        goGeral = Me
    End Sub

#Region "Propriedades particulares obrigatórias"

    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "CRL"
        End Get
    End Property

    Public Overrides ReadOnly Property GDDVersaoModulo() As System.Int16
        Get
            Return 1
        End Get
    End Property

    ''' <summary>
    ''' Each menu name maps to a permission read from the "CDV" permission object as an
    ''' entity/action pair. The two support-report menus share the NOTAFISCALENTRADA/VINCULAR check,
    ''' and unknown names give Nothing.
    ''' </summary>
    Public Overrides Function PermissaoItemMenu(ByVal sNomeMenu As String) As Permissao
        Try
            Select Case sNomeMenu

                Case "mnuRelatoriosDeApoioSucata"
                    Return (goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR"))

                Case "mnuRelatoriosDeApoioComponente"
                    Return (goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR"))

                Case "mnuRelatorioDesmonteComponente"
                    Return (goPermObjAcao("CDV").getPermissao("RELATORIO", "GERARRELATDESMCOMP"))

                Case "mnuRelatorioDesmonteEstoque"
                    Return (goPermObjAcao("CDV").getPermissao("RELATORIO", "GERARRELATDESMESTO"))

                Case "mnuRelatorioDeOrdenacao"
                    Return (goPermObjAcao("CDV").getPermissao("RELATORIO", "GERARRELATORDENACAO"))

                Case "mnuLaudoAvalicao"
                    Return (goPermObjAcao("CDV").getPermissao("ESTOQUEAVALIACAO", "PESQUISAR"))

                Case "mnuCertificadoCredenciamento"
                    Return (goPermObjAcao("CDV").getPermissao("CERTIFICADOCREDENCIAMENTO", "CONSULTAR"))

                Case "mnuValidacaoMarcaModelo"
                    Return goPermObjAcao("CDV").getPermissao("RELATORIO", "GERARVALIDMARCAMOD")

                Case "mnuIntegracaoNotasFiscais"
                    ' Only the listed client codes get a permission. For any other client this
                    ' Case ends without a Return, so by VB's default the function returns Nothing.
                    ' Or evaluates every Equals call rather than stopping at the first match.
                    If (getMTM.Cliente.Equals("CALMETEC") Or getMTM.Cliente.Equals("DESDETRA") Or getMTM.Cliente.Equals("DESPRO") Or getMTM.Cliente.Equals("HMLDETRA") Or getMTM.Cliente.Equals("TELTALIX")) Then
                        Return goPermObjAcao("CDV").getPermissao("RELATORIO", "GERARELINTEGRACAONFE")
                    End If

                Case "mnuRelSucatasEstrangeiras"
                    If (getMTM.Cliente.Equals("CALMETEC") Or getMTM.Cliente.Equals("DESDETRA") Or getMTM.Cliente.Equals("DESPRO") Or getMTM.Cliente.Equals("HMLDETRA") Or getMTM.Cliente.Equals("TELTALIX")) Then
                        Return goPermObjAcao("CDV").getPermissao("RELATORIO", "GERARSUCATASESTRANGE")
                    End If

                Case Else
                    Return Nothing

            End Select

        Catch ex As Exception
            ' Rethrows with the same message and keeps the original exception as InnerException,
            ' so callers see the underlying stack trace there.
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Returns a new form instance on each click for the host to display. The names match those in
    ''' PermissaoItemMenu, and unlisted names give Nothing.
    ''' </summary>
    Protected Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object

        Try

            '   Retorno o nome do formulário que devera ser mostrado
            Select Case sNomeMenu

                Case "mnuRelatoriosDeApoioSucata"
                    Return (New FrmRelApoio)

                Case "mnuRelatoriosDeApoioComponente"
                    Return (New FrmRelApoioEstoque)

                Case "mnuRelatorioDesmonteComponente"
                    Return (New FrmRelDesmonteComponente)

                Case "mnuRelatorioDesmonteEstoque"
                    Return (New FrmRelDesmonteEstoque)

                Case "mnuRelatorioDeOrdenacao"
                    Return (New FrmRelOrdenacaoComponentes)

                Case "mnuLaudoAvalicao"
                    Return (New FrmRelAvaliacao)

                Case "mnuCertificadoCredenciamento"
                    Return (New FrmCertificadoCredenciamento)

                Case "mnuValidacaoMarcaModelo"
                    Return (New FrmValidacaoMarcaModelo)

                Case "mnuIntegracaoNotasFiscais"
                    Return (New FrmIntegracaoNotasFiscais)

                Case "mnuRelSucatasEstrangeiras"
                    Return (New FrmRelSucatasEstrangeiras)

                Case Else
                    Return Nothing

            End Select

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try


    End Function

#End Region

#Region "Métodos"

    ''' <summary>
    ''' Encodes sCodigo after Trim as Interleaved 2 of 5, a symbology that carries digits only, so
    ''' sCodigo should be numeric. The readable text is printed centred under the bars in Arial at
    ''' iTamFonte points, and the picture is returned as JPG bytes.
    ''' </summary>
    Public Function CodigoBarras(ByVal sCodigo As String, ByVal iTamFonte As Int32) As Byte()
        Dim MyStream As New System.IO.MemoryStream
        Dim tipoCodigo As BarcodeLib.TYPE = BarcodeLib.TYPE.Interleaved2of5
        Dim Barcode As New BarcodeLib.Barcode
        Dim BarcodeImageBytes() As Byte

        BarcodeImageBytes = MyStream.ToArray

        Try

            Barcode.IncludeLabel = True

            Barcode.LabelPosition = BarcodeLib.LabelPositions.BOTTOMCENTER

            ' The font is disposed at End Using, so it has to remain open until SaveImage has
            ' drawn the label.
            Using oFonteEtiqueta As New System.Drawing.Font("Arial", iTamFonte)

                Barcode.LabelFont = oFonteEtiqueta

                Barcode.Encode(tipoCodigo, sCodigo.Trim)

                Barcode.SaveImage(MyStream, BarcodeLib.SaveTypes.JPG)

            End Using

            ' ToArray copies the stream contents, so the returned bytes stay valid after Close.
            BarcodeImageBytes = MyStream.ToArray

            MyStream.Close()

            Return BarcodeImageBytes

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

    ''' <summary>
    ''' Builds FrmEtiquetas with a zero and empty-string locals, then copies those locals into the
    ''' fields. The properties therefore hold whatever values the locals have once the form
    ''' constructor returns.
    ''' </summary>
    Public Sub FrmEtiquetaInicial()

        Try

            Dim iNumEtiquetaInicial As Integer = 0
            Dim sFormatoEtiqueta As String = String.Empty
            Dim sLocalArquivo As String = String.Empty
            Dim sExtensaoArquivo As String = String.Empty

            Dim moFrm As New FrmEtiquetas(iNumEtiquetaInicial, sFormatoEtiqueta, sLocalArquivo, sExtensaoArquivo)
            mEtiquetaInicial = iNumEtiquetaInicial
            mFormatoEtiqueta = sFormatoEtiqueta
            mLocalArquivo = sLocalArquivo
            mExtensaoArquivo = sExtensaoArquivo
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the label dataset to the EstoqueEtiqueta Crystal layout and opens it in the shared
    ''' preview window.
    ''' </summary>
    Public Sub PreviewEtiquetas(ByVal Etiquetas As SELTETOR.EtiquetaEstoqueDS)
        Try

            Dim moRpt As New EstoqueEtiqueta
            moRpt.SetDataSource(Etiquetas)
            PreviewRPT(moRpt, "Relatório Etiquetas")

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The same labels laid out for continuous form, for every format other than "A".
    ''' </summary>
    Public Sub PreviewEtiquetasContinuas(ByVal Etiquetas As SELTETOR.EtiquetaEstoqueDS)
        Try

            Dim moRpt As New EstoqueEtiquetaContinua
            moRpt.SetDataSource(Etiquetas)
            PreviewRPT(moRpt, "Relatório Etiquetas")

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' Public entry point to PreviewRPT, which lives in a Friend module and so cannot be reached
    ''' from outside this assembly.
    ''' </summary>
    Public Sub RPTPreview(ByRef rptSource As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal rptText As String)
        Try
            PreviewRPT(rptSource, rptText)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' The report must declare a parameter named tipoVeiculo. Its value is set after the data
    ''' source is bound and before the preview opens.
    ''' </summary>
    Public Sub PreviewRelOrdenacaoComponente(ByVal OrdenacaoED As SELTETOR.OrdenacaoComponenteDS, ByVal sTipoVeiculo As String)
        Try

            Dim moRpt As New RelOrdenacaoComponente
            moRpt.SetDataSource(OrdenacaoED)
            moRpt.SetParameterValue("tipoVeiculo", sTipoVeiculo)
            PreviewRPT(moRpt, "Relatório Ordenação de Componentes")

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

End Class
