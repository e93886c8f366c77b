' Provides the main MDI window: it starts the application, runs logon and logoff through the MTM
' object in moSysCOM, and moves the items of an application-supplied ToolStrip into the main menu
' while a session is open. When an object is passed to the Friend constructor and kept in
' moMDIvb6, status, progress, configuration and handle requests go to that object instead. OnLoad
' shows the splash, then the Load handler records the base menu names and runs
' InicializaAplicacao, and the first timer tick starts the logon. Menu items and toolbar buttons
' all share ItemMenuClick, which dispatches by item name. Closing asks the user through Encerrar,
' saves the window placement and finalizes the shared objects.
Imports NorteNix.Servidor
Imports NorteNix.Util

Namespace MDI.Forms
    Public Class BaseMDI
        Implements Controls.IprControleComPermissao

#Region "Declaração de Variáveis"

        ''' <summary>
        ''' Modes for AtivaProgressBar. There is no member with value 4. Any value not matched by
        ''' the first four branches, which in practice means EsconderImediatamente, falls into that
        ''' method's final Else and hides the bar at once.
        ''' </summary>
        Private Enum enMostrarProgressBar
            MostrarBlocos = 1
            MostrarAnimacao = 2
            Atualizar = 3
            Esconder = 5
            EsconderImediatamente = 6
        End Enum

        ''' <summary>
        ''' When True, closing the form asks the user before ending. Paths that must close without a
        ''' question (errors during load, the Terminar event, DescarregaForm) set it to False before
        ''' calling Close.
        ''' </summary>
        Private mbPergunta As Boolean
        Private bChange As Boolean
        ''' <summary>
        ''' Re-entrancy guard for EfetuaLogon. While it is True, a second logon request returns
        ''' False at once instead of running the sequence twice.
        ''' </summary>
        Private bEfetuandoLogon As Boolean
        Private gsIniSysGer As String
        Private goAutoMod As Automodulos.ManutAM
        Private goInterface As CInterface
        Private gbTabelasGDD As Boolean = False
        ''' <summary>
        ''' Because this is WithEvents, assigning a new MTM here (the constructor,
        ''' InicializaComponentes) moves the Logoff, LogonFim, Recebendo, Recebido and Terminar
        ''' handlers below to the new instance.
        ''' </summary>
        Private WithEvents moSysCOM As MTM

        ''' <summary>
        ''' Set only after InicializaAplicacao finishes without error. The FormClosing handler saves
        ''' preferences and asks to end only when it is True.
        ''' </summary>
        Private mbAplicacaoInicializada As Boolean = False
        Private mbInstanciarFormsClickMenu As Boolean = True

        ''' <summary>
        ''' Names of the top-level items that mnuGID has at load time. DesabilitarMenu uses them to
        ''' tell the designer's own menus from items borrowed from moMenuPRP.
        ''' </summary>
        Private msMenus As Collection
        ''' <summary>
        ''' Leaf menu items that received Click and EnabledChanged handlers in AssociaEventos, so
        ''' that DesabilitarMenu can detach them later. It is a 1-based VB Collection.
        ''' </summary>
        Private msEventosMenus As Collection
        Private moSplash As Splash

        Private moMDIvb6 As Object
        Private moPRPvb6 As VBant.GeralPrpVB6 = Nothing
        ''' <summary>
        ''' Application menu strip whose top-level items are moved into mnuGID by HabilitarMenu and
        ''' moved back by DesabilitarMenu. The strip itself is always kept hidden.
        ''' </summary>
        Private moMenuPRP As ToolStrip = Nothing

#End Region

        Protected moPref As configuracoes.ManutPref
#Region "Metodos"
        ''' <summary>
        ''' Makes the first Timer1 tick start the logon. InicializaAplicacao sets it, and the tick
        ''' clears it before calling EfetuaLogon.
        ''' </summary>
        Private mbPrimeiroTimer As Boolean = True
        Private m_ChildFormNumber As Integer = 0
        Private mbResizing As Boolean = False

#Region "Propriedades"

#Region "Construtores"

        Public Sub New()
            ' Chains to the Friend constructor with Nothing, which selects the stand-alone path
            ' that builds the designer controls.
            Me.New(Nothing)
        End Sub

        Friend Sub New(ByRef frmMDIvb6 As Object)

            ' Two construction modes. With Nothing, the form creates its own controls, and the
            ' splash picture is visible only at design time. With an object, that object is kept
            ' in moMDIvb6; its objSysCOM is wrapped in a new MTM and the form registers itself
            ' through FunGen. InitializeComponent is not called in this mode.
            MyBase.New()
            moMDIvb6 = frmMDIvb6
            If frmMDIvb6 Is Nothing Then
                FunGen.SetaMemoriaInicial()
                InitializeComponent()
                If FunGen.DesignMode Then
                    PictureSplash.Visible = True
                Else
                    PictureSplash.Visible = False
                End If

            Else
                msMenus = Nothing
                msEventosMenus = Nothing
                ' Late-bound call on the Object field. It resolves objSysCOM at run time, so the
                ' member must exist on whatever object was passed in.
                moSysCOM = New MTM(moMDIvb6.objSysCOM)
                FunGen.SetaMDI(Me)
                FunGen.SetaAppSemMTM(False)
                goAutoMod = New Automodulos.ManutAM()
            End If
        End Sub

        Friend Function objSysCOM() As Servidor.MTM
            Try
                Return moSysCOM
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        ''' <summary>
        ''' Stand-alone forms have no implementation here and throw StrException, so an executable
        ''' project deriving from this form must override objPRP. With moMDIvb6 set, the object's
        ''' objPRP is wrapped once in GeralPrpVB6 and the same wrapper is returned on later calls.
        ''' </summary>
        Protected Friend Overridable Function objPRP() As GeralPRP
            Try
                If moMDIvb6 Is Nothing Then
                    Throw New Exceptions.StrException("Função objPRP da janela MDI deve ser sobrescrita no projeto executável!", Exceptions.StrException.TipoMensagem.MsgErro)
                Else
                    If moPRPvb6 Is Nothing Then
                        moPRPvb6 = New VBant.GeralPrpVB6(moMDIvb6.objPRP)
                    End If
                    objPRP = moPRPvb6
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        ''' <summary>
        ''' With moMDIvb6 set, creates the CInterface from moMDIvb6.objPRP.AMglobal.pInterface once
        ''' and caches it. Otherwise it returns whatever InicializaComponentes stored, which is
        ''' Nothing until that has run.
        ''' </summary>
        Friend Function objInterface() As CInterface
            Try
                If moMDIvb6 Is Nothing Then
                Else
                    If goInterface Is Nothing Then
                        goInterface = New CInterface(moMDIvb6.objPRP.AMglobal.pInterface)
                    End If
                End If
                objInterface = goInterface
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        Friend Function objManutAM() As Automodulos.ManutAM
            objManutAM = goAutoMod
        End Function
        ''' <summary>
        ''' Lazily creates the preferences manager keyed by objPRP.CodeName. Later calls reuse the
        ''' cached instance held in the protected moPref field.
        ''' </summary>
        Public Overridable Function objPref() As Configuracoes.ManutPref
            If moPref Is Nothing Then
                moPref = New Configuracoes.ManutPref(objPRP.CodeName)
            End If
            objPref = moPref
        End Function
        ''' <summary>
        ''' Overridable hook. The base returns Nothing.
        ''' </summary>
        Protected Friend Overridable Function objTrataRptCrystalVbNet() As Object
            Return Nothing
        End Function
#End Region

#End Region

#Region "Procedimentos"

        ''' <summary>
        ''' Returns True only when CarregaPreferencias succeeds. In that case the loaded preferences
        ''' are also pushed to the interface object through SetaPreferenciasVB6, so callers can
        ''' trust the values in getConfig only on True.
        ''' </summary>
        Private Function LePreferencias() As Boolean

            Try
                If objPref.CarregaPreferencias() Then
                    objInterface.SetaPreferenciasVB6()
                    LePreferencias = True
                Else
                    LePreferencias = False
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' Runs before the Load event, because MyBase.OnLoad raises it. The form is therefore
        ''' registered through FunGen and the splash is already showing when frmMDIpadrao_Load calls
        ''' InicializaAplicacao.
        ''' </summary>
        Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
            Dim bInicio As Boolean = False

            Try

                If Not FunGen.DesignMode Then
                    bInicio = True
                    FunGen.SetaMDI(Me)
                    ' The FunGen flag is the inverse of objPRP.UsarMTM. Because objPRP is called
                    ' here, a stand-alone derived form that lacks an override fails at this point
                    ' and is closed by the Catch below.
                    FunGen.SetaAppSemMTM(Not objPRP.UsarMTM)
                    moSplash = New Splash
                    moSplash.Show(Me)
                End If

                MyBase.OnLoad(e)

            Catch ex As Exception
                ' Reports the error and closes only when the start-up branch ran. Errors at design
                ' time are swallowed.
                If bInicio Then
                    TrataErro(ex.Message & " (Nome do Processo: " & Process.GetCurrentProcess.ProcessName & ")", ex)
                    Me.Close()
                End If
            End Try
        End Sub

        ''' <summary>
        ''' vMsgBanco records the current step, so the wrapping exception names the stage that
        ''' failed. For example, a failure inside InicializaComponentes becomes "Erro nos
        ''' procedimentos de inicialização dos componentes da aplicação".
        ''' </summary>
        Private Sub InicializaAplicacao()
            Dim vMsgBanco As String = "inicialização da aplicação"
            Try
                LigaAmpulieta("Aguarde! Iniciando a aplicação...")
                Application.EnableVisualStyles()

                gsIniSysGer = objPRP.ArquivoINI

                vMsgBanco = "inicialização dos componentes da aplicação"
                InicializaComponentes()

                vMsgBanco = "abertura da janela principal"
                ' Window state, position and size are restored only when preferences load.
                ' Otherwise the designer's defaults remain.
                If LePreferencias() Then
                    Me.WindowState = objPref.getConfig.MdiState
                    Me.Location = New System.Drawing.Point(objPref.getConfig.MdiLeft, objPref.getConfig.MdiTop)
                    Me.Size = New System.Drawing.Size(objPref.getConfig.MdiWidth, objPref.getConfig.MdiHeight)
                End If
                ' Menus start in the logged-out state and the title is cleared. The logon itself
                ' is deferred to the first Timer1 tick, 50 ms later, so the form can finish
                ' showing first.
                FecharSplash()
                DesabilitarMenu()
                AtualizarStatusMdi(True)
                mbPrimeiroTimer = True
                Timer1.Interval = 50
                Timer1.Start()
                mbPergunta = True
            Catch ex As Exception
                Throw New Exception("Erro nos procedimentos de " & vMsgBanco, ex)
            Finally
                ' FecharSplash is harmless when repeated, because it sets moSplash to Nothing
                ' after closing it. The hourglass is always turned off, even when a step throws.
                FecharSplash()
                DesligaAmpulieta()
            End Try
        End Sub
        ''' <summary>
        ''' Every error is swallowed, because this is also called from Finally blocks where a second
        ''' exception would hide the first.
        ''' </summary>
        Private Sub FecharSplash()
            Try
                If Not moSplash Is Nothing Then
                    moSplash.Close()
                    moSplash = Nothing
                End If
                Cursor = Cursors.Default
            Catch ex As Exception
            End Try
        End Sub

        ''' <summary>
        ''' Each step updates vMsgBanco and shows it through InfoStatus, which writes to the splash
        ''' while it is open. A failure is rethrown with the name of the step.
        ''' </summary>
        Private Sub InicializaComponentes()
            Dim vMsgBanco As String = ""
            Try


                vMsgBanco = "inicialização do componente de caminhos"
                InfoStatus(vMsgBanco)
                ' When objPRP.VerificaCaminho fails, start-up stops with a message showing the
                ' expected module folder. On success the module path is saved under
                ' objPRP.CodeName.
                If Not objPRP.VerificaCaminho() Then
                    Dim sCaminho As String = NorteNix.Util.Paths.CaminhoModulo(objPRP.Modulo.ProductName)
                    Throw New Exceptions.StrException("Não é possível continuar executando a aplicação " & objPRP.Modulo.Title() & ", " & vbCrLf & _
                                                    "pois os arquivos necessários para a sua execução não " & vbCrLf & _
                                                    "encontram-se no diretório de instalação: " & vbCrLf & _
                                                    sCaminho & vbCrLf & _
                                                    "Atualize a versão ou reinstale o aplicativo.", _
                                                    Exceptions.StrException.TipoMensagem.MsgErro)
                Else
                    NorteNix.Util.Paths.SalvaCaminhoModulo(objPRP.CodeName, objPRP.Modulo.Path)
                End If

                vMsgBanco = "abertura do GIDMTM"
                InfoStatus(vMsgBanco)
                ' Replaces any MTM created in the constructor. Because the field is WithEvents,
                ' the event handlers follow the new instance.
                moSysCOM = New MTM(objPRP.WindowPadraoMTM, objPRP.Modulo.Title() & " - Módulo de Comunicação")

                vMsgBanco = "carga do gerenciador de automódulos"
                goAutoMod = New Automodulos.ManutAM

                vMsgBanco = "carga do componente de interface de aplicações"
                InfoStatus(vMsgBanco)
                goInterface = New CInterface

                vMsgBanco = "inicialização do objeto de tratamento de BD"
                InfoStatus(vMsgBanco)

            Catch ex As Exception
                Throw New Exception("Erro nos procedimentos de " & vMsgBanco, ex)
            End Try
        End Sub
        ''' <summary>
        ''' The application's own menu strip. It must be set before the form loads, because the Load
        ''' handler hides it and HabilitarMenu moves its items into mnuGID.
        ''' </summary>
        Public Property OpcoesMenuAplicacao() As ToolStrip
            Get
                Return moMenuPRP
            End Get
            Set(ByVal oValor As ToolStrip)
                moMenuPRP = oValor
            End Set
        End Property
        Friend Function IsMdiVB6() As Boolean
            IsMdiVB6 = Not moMDIvb6 Is Nothing
        End Function
        Friend ReadOnly Property pMdiVB6() As Object
            Get
                pMdiVB6 = moMDIvb6
            End Get
        End Property
        ''' <summary>
        ''' True when ManutAM reports at least one active item among the strip's items. A Nothing
        ''' strip gives False.
        ''' </summary>
        Protected Function HabilitaBand(ByRef oBand As ToolStrip) As Boolean
            If oBand Is Nothing Then
                Return False
            Else
                Return NorteNix.Util.FunGen.getManutAM.AlgumSubItemAtivo(oBand.Items)
            End If
        End Function
        ''' <summary>
        ''' Same check as the ToolStrip overload, applied to a drop-down item's DropDownItems.
        ''' </summary>
        Protected Function HabilitaBand(ByRef oBand As ToolStripDropDownItem) As Boolean
            If oBand Is Nothing Then
                Return False
            Else
                Return NorteNix.Util.FunGen.getManutAM.AlgumSubItemAtivo(oBand.DropDownItems)
            End If
        End Function
        ''' <summary>
        ''' Passes the menu items that belong to the named automodule to ManutAM, which decides
        ''' whether to enable them.
        ''' </summary>
        Protected Friend Sub HabilitaMenuAutomodulo(ByVal nomeAutomodulo As String, ByVal ParamArray itensMenu As ToolStripItem())
            NorteNix.Util.FunGen.getManutAM.HabilitaItensMenu(nomeAutomodulo, itensMenu)
        End Sub
        ''' <summary>
        ''' Sets the window title and status labels from the session. Logged in with Cliente "A" and
        ''' Setor "A", the title becomes "TituloMDI [A]"; with Setor "B" it becomes "TituloMDI
        ''' [A/B]". Operator code and name go to statusLbl1 and statusLbl2. Offline shows "Offline".
        ''' Otherwise the labels are cleared and Apagar is set, which, being ByRef, also removes the
        ''' background image below.
        ''' </summary>
        Private Sub AtualizarStatusMdi(Optional ByRef Apagar As Boolean = False)
            Dim bLogado As Boolean
            Dim iAmbiente As Integer
            Try
                If moSysCOM Is Nothing Then
                    bLogado = False
                    iAmbiente = 0
                Else
                    bLogado = moSysCOM.Logado
                    iAmbiente = moSysCOM.Ambiente
                End If
                If moSysCOM Is Nothing Or Apagar Then
                    statusLbl1.Text = ""
                    Me.Text = objPRP.TituloMDI
                    statusLbl2.Text = ""
                Else
                    If bLogado Then
                        If Trim(moSysCOM.Cliente) = Trim(moSysCOM.Setor) Then
                            statusLbl1.Text = moSysCOM.Operador
                            Me.Text = objPRP.TituloMDI & " [" & moSysCOM.Cliente & "]"
                            statusLbl2.Text = Trim(moSysCOM.NomeOperador)
                        Else
                            statusLbl1.Text = moSysCOM.Operador
                            Me.Text = objPRP.TituloMDI & " [" & moSysCOM.Cliente & "/" & moSysCOM.Setor & "]"
                            statusLbl2.Text = Trim(moSysCOM.NomeOperador)
                        End If
                    Else
                        Me.Text = objPRP.TituloMDI
                        If objPRP.IsOffline Then
                            statusLbl1.Text = "Offline"
                            statusLbl2.Text = ""
                        Else
                            Apagar = True
                            statusLbl1.Text = ""
                            statusLbl2.Text = ""
                        End If
                    End If
                End If
                ' Replaces the "<sistema>" placeholder with the system title. After the first call
                ' the placeholder is gone, so later calls leave the text unchanged.
                mnuATopicosAjuda.Text = Replace(mnuATopicosAjuda.Text, "<sistema>", objPRP.TituloMDI)
                mnuASobre.Text = Replace(mnuASobre.Text, "<sistema>", objPRP.TituloMDI)
                mnuASobre.Image = Me.Icon.ToBitmap
                If Apagar Then
                    Me.BackgroundImage = Nothing
                End If
            Catch ex As Exception
                ' An exception whose message is "Automation error", ignoring case and surrounding
                ' spaces, is swallowed. Any other error is rethrown.
                If ex.Message.Trim.ToUpper <> "AUTOMATION ERROR" Then
                    Throw New Exception(ex.Message, ex)
                End If
            End Try
        End Sub
        ''' <summary>
        ''' Builds a colour matrix that blends each channel toward a weighted grey (weights 0.3086,
        ''' 0.6094 and 0.082, which sum to 1) by the factor s. It also multiplies alpha by s. With s
        ''' = 0.3 the red-to-red coefficient is 0.7 × 0.3086 + 0.3 ≈ 0.516 and an opaque pixel ends
        ''' with alpha ≈ 77, so the result is pale and translucent.
        ''' </summary>
        Private Function saturation(ByVal img As Image, ByVal s As Single) As Image
            Dim r As Single = (1.0 - s) * 0.3086F + s
            Dim g As Single = (1.0 - s) * 0.3086F
            Dim b As Single = (1.0 - s) * 0.3086F
            Dim r1 As Single = (1.0 - s) * 0.6094F
            Dim g1 As Single = (1.0 - s) * 0.6094F + s
            Dim b1 As Single = (1.0 - s) * 0.6094F
            Dim r2 As Single = (1.0 - s) * 0.082F
            Dim g2 As Single = (1.0 - s) * 0.082F
            Dim b2 As Single = (1.0 - s) * 0.082F + s

            Dim objCM As System.Drawing.Imaging.ColorMatrix = New System.Drawing.Imaging.ColorMatrix(New Single()() _
                      {New Single() {r, g, b, 0, 0}, New Single() {r1, g1, b1, 0, 0}, New Single() {r2, g2, b2, _
                        0, 0}, New Single() {0, 0, 0, s, 0}, New Single() {0, 0, 0, 0, s}})


            Return apply_cm(img, objCM)

        End Function
        ''' <summary>
        ''' Draws img through the ImageAttributes colour matrix onto a new bitmap of the same size
        ''' and returns that bitmap, leaving the source unchanged. A Nothing image gives Nothing.
        ''' </summary>
        Private Function apply_cm(ByVal img As Image, ByVal cm As System.Drawing.Imaging.ColorMatrix) As Image
            If Not img Is Nothing Then
                Dim bm As Bitmap = New Bitmap(img.Width, img.Height)
                Dim g As Graphics = Graphics.FromImage(bm)
                Dim ia As System.Drawing.Imaging.ImageAttributes = New System.Drawing.Imaging.ImageAttributes()
                ia.SetColorMatrix(cm)
                g.DrawImage(img, New System.Drawing.Rectangle(0, 0, img.Width, img.Height), 0, 0, img.Width, _
                  img.Height, System.Drawing.GraphicsUnit.Pixel, ia)
                g.Dispose()
                ia.Dispose()
                Return bm
            Else
                Return Nothing
            End If
        End Function
        ''' <summary>
        ''' Routes a status message. With moMDIvb6 set it goes to that object. Otherwise it goes to
        ''' the splash while the splash is open, and to status panel 3 after that.
        ''' </summary>
        Public Sub InfoStatus(ByVal vMsg As String, Optional ByVal bMostraEnviaRecebe As Boolean = False)
            Try
                If moMDIvb6 Is Nothing Then
                    If moSplash Is Nothing Then
                        AtualizarStatusBar(3, vMsg)
                    Else
                        moSplash.SetaMensagem(vMsg)
                    End If
                Else
                    moMDIvb6.InfoStatus(vMsg, bMostraEnviaRecebe)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' nPanel 0 clears statusLbl3. 1 shows a count: -1 clears, 0 gives "Nenhum item listado", 1
        ''' gives "1 item listado" and 5 gives "5 itens listados". Both 2 and 3 show sMensagem. Any
        ''' other value only refreshes the status strip.
        ''' </summary>
        Private Sub AtualizarStatusBar(ByVal nPanel As Byte, Optional ByVal sMensagem As String = "", Optional ByVal nQuantidadeLista As Integer = -1)
            Select Case nPanel
                Case 0
                    statusLbl3.Text = ""
                Case 1
                    If nQuantidadeLista = -1 Then
                        statusLbl3.Text = ""
                    ElseIf nQuantidadeLista = 0 Then
                        statusLbl3.Text = "Nenhum item listado"
                    Else
                        statusLbl3.Text = nQuantidadeLista & IIf(nQuantidadeLista = 1, " item listado", " itens listados")
                    End If
                Case 2
                    statusLbl3.Text = sMensagem
                Case 3
                    statusLbl3.Text = sMensagem
            End Select

            statusGID.Refresh()
        End Sub
        ''' <summary>
        ''' Outside production, the environment name is drawn as a tilted, faded watermark tiled
        ''' over the MDI background, with "(offline)" appended when not logged in. In production
        ''' with a session, the splash picture is shown faded and centred. In production without a
        ''' session, the background stays empty.
        ''' </summary>
        Private Sub AjustaAmbiente()
            Try
                BackgroundImage = Nothing

                If moSysCOM.Ambiente <> Servidor.AmbienteLogado.Producao Then
                    Dim sAmbiente As String = ""
                    Dim fontt = New System.Drawing.Font("Arial", 15)
                    Dim angle As Single = 45 * Math.PI / 180
                    sAmbiente = ""
                    ' Replacing "cao" with "ção" turns the enum member name into display text that
                    ' has the accent.
                    sAmbiente = moSysCOM.Ambiente.ToString.Replace("cao", "ção") & IIf(moSysCOM.Logado, "", "(offline)")
                    Dim gMedida As Graphics = CreateGraphics()
                    Dim rotatedSize = gMedida.MeasureString(sAmbiente, fontt)
                    gMedida.Dispose()
                    ' Measures the text, then renders it unrotated on a bitmap one pixel larger
                    ' than its measured size, so that rounding down in CInt does not clip it.
                    Dim img As New Bitmap(CInt(rotatedSize.Width) + 1, CInt(rotatedSize.Height) + 1)
                    Dim g As Graphics
                    g = Graphics.FromImage(img)
                    g.DrawString(sAmbiente, fontt, System.Drawing.Brushes.Black, 0, 0)
                    g.Save()
                    g.Dispose()
                    fontt.Dispose()

                    ' Bounding box of the text rotated 45°. For measured text 100 × 20, m_width
                    ' and m_height are about 70.7 and m_depth and m_oheight about 14.1, giving a
                    ' bitmap of CInt(84.8) + 1 = 86 pixels square.
                    Dim m_depth As Single = Math.Abs((rotatedSize.Height * Math.Sin(angle)))
                    Dim m_width As Single = Math.Abs((rotatedSize.Width * Math.Cos(angle)))
                    Dim m_height As Single = Math.Abs((rotatedSize.Width * Math.Sin(angle)))
                    Dim m_oheight As Single = Math.Abs((rotatedSize.Height * Math.Cos(angle)))
                    Dim RotImg As New Bitmap(CInt(m_width + m_depth) + 1, CInt(m_height + m_oheight) + 1)

                    ' DrawImage with three points maps the source's upper-left, upper-right and
                    ' lower-left corners. Starting at (0, m_height) and rising to (m_width, 0)
                    ' rotates the text 45° counter-clockwise inside the box.
                    Dim points As Point() = {New Point(0, m_height), New Point(m_width, 0), New Point(m_depth, m_height + m_oheight)}
                    g = Graphics.FromImage(RotImg)
                    g.DrawImage(img, points)
                    g.Save()
                    g.Dispose()
                    ' Saturation 0.3 also scales alpha to 30%, which keeps the watermark faint.
                    BackgroundImage = saturation(RotImg, 0.3)
                    BackgroundImageLayout = ImageLayout.Tile

                ElseIf moSysCOM.Logado Then
                    BackgroundImage = saturation(PictureSplash.Image, 0.2)
                    BackgroundImageLayout = ImageLayout.Center

                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' MostrarBlocos and MostrarAnimacao show the bar with a message and hide the date and
        ''' clock labels. Atualizar changes the message and value. Esconder does not hide anything
        ''' here: it sets Timer1 to 1200 ms, and the next tick, seeing an interval other than 1000,
        ''' hides the bar. The Else branch hides it immediately. Errors are swallowed.
        ''' </summary>
        Private Sub AtivaProgressBar(ByVal iMostrar As enMostrarProgressBar, Optional ByVal sMensagem As String = "", Optional ByVal iValor As Integer = 0)
            Try
                If iMostrar = enMostrarProgressBar.MostrarBlocos Then
                    statusProgressBar.Style = ProgressBarStyle.Blocks
                    statusProgressBar.Visible = True
                    statusLbl3.Text = sMensagem
                    statusLbl4.Visible = False
                    statusLbl5.Visible = False
                ElseIf iMostrar = enMostrarProgressBar.MostrarAnimacao Then
                    statusProgressBar.Style = ProgressBarStyle.Marquee
                    statusProgressBar.Visible = True
                    statusLbl3.Text = sMensagem
                    statusLbl4.Visible = False
                    statusLbl5.Visible = False
                ElseIf iMostrar = enMostrarProgressBar.Atualizar Then
                    statusLbl3.Text = sMensagem
                    statusProgressBar.Value = iValor
                ElseIf iMostrar = enMostrarProgressBar.Esconder Then
                    Timer1.Interval = 1200
                Else
                    statusProgressBar.Visible = False
                    statusLbl3.Text = ""
                    statusLbl4.Visible = True
                    statusLbl5.Visible = True
                End If
                statusGID.Refresh()
            Catch ex As Exception
            End Try
        End Sub
#End Region

#Region "Eventos"

        ''' <summary>
        ''' Closing the main window ends the whole application.
        ''' </summary>
        Private Sub frmMDIpadrao_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
            Try
                Application.Exit()
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Runs only after a successful initialization. Window placement is written only if
        ''' preferences load, but they are saved in either case. Encerrar then asks, depending on
        ''' mbPergunta, and returning False cancels the close. Assigning -1 to the Short makes
        ''' Cancel True when it is converted back to Boolean.
        ''' </summary>
        Private Sub frmMDIpadrao_Closing(ByVal eventSender As Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
            Dim Cancel As Short
            Try
                If mbAplicacaoInicializada Then
                    If objPref.CarregaPreferencias() Then
                        objPref.getConfig.MdiState = Me.WindowState
                        objPref.getConfig.MdiHeight = Me.Size.Height
                        objPref.getConfig.MdiWidth = Me.Size.Width
                        objPref.getConfig.MdiTop = Me.Location.Y
                        objPref.getConfig.MdiLeft = Me.Location.X
                    End If
                    objPref.SalvaPreferencias()
                    Cancel = eventArgs.Cancel
                    If Not Encerrar(mbPergunta) Then Cancel = -1
                    eventArgs.Cancel = Cancel
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Hides the application menu strip and records the name of every original mnuGID item as
        ''' both key and value. A duplicate name would make Collection.Add throw. It then runs
        ''' InicializaAplicacao. On failure it reports the error and closes without asking.
        ''' </summary>
        Private Sub frmMDIpadrao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            If Not FunGen.DesignMode Then
                Dim bError As Boolean = False
                Dim ii As Integer
                Try
                    If Not moMenuPRP Is Nothing Then
                        moMenuPRP.Visible = False
                    End If
                    AtivaProgressBar(enMostrarProgressBar.EsconderImediatamente)
                    msEventosMenus = New Collection
                    msMenus = New Collection
                    For ii = 0 To mnuGID.Items.Count - 1
                        msMenus.Add(Key:=mnuGID.Items(ii).Name, Item:=mnuGID.Items(ii).Name)
                    Next
                    InicializaAplicacao()
                    mbAplicacaoInicializada = True
                Catch ex As Exception
                    TrataErro(ex)
                    bError = True
                Finally
                    If bError Then
                        Try
                            mbPergunta = False
                            Me.Close()
                        Catch ex1 As Exception

                        End Try
                    End If
                End Try

            End If
        End Sub
        ''' <summary>
        ''' The MTM signalled a logoff, so the local session is closed in the same way as a menu
        ''' logoff.
        ''' </summary>
        Private Sub moSysCOM_Logoff() Handles moSysCOM.Logoff
            'Essa rotina sera chamada quando o MST for finalizado. Neste momento barras
            Try
                EfetuaLogoff()
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        ''' <summary>
        ''' Logon finished on the MTM side. Open child windows are closed first, then the local
        ''' logon sequence runs, and a failed logon is undone with EfetuaLogoff.
        ''' </summary>
        Private Sub moSysCOM_LogonFim() Handles moSysCOM.LogonFim
            Try
                FechaJanelas()
                If Not EfetuaLogon() Then
                    EfetuaLogoff()
                End If
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        ''' <summary>
        ''' A transfer has started: shows the animated bar and the cancel button. Errors are ignored
        ''' so the event source is not disturbed.
        ''' </summary>
        Private Sub moSysCOM_Recebendo() Handles moSysCOM.Recebendo
            Try
                MsgEnviaRecebe("Recebendo transação...")
                MostraCancelarTransacao(True)
            Catch ex As Exception
            End Try
        End Sub
        ''' <summary>
        ''' Starts the delayed hiding of the progress bar. The cancel button stays visible while
        ''' AmpulietaLigada reports True.
        ''' </summary>
        Private Sub moSysCOM_Recebido() Handles moSysCOM.Recebido
            Try
                FecharEnviaRecebe()
                If Not AmpulietaLigada Then
                    MostraCancelarTransacao(False)
                End If
            Catch ex As Exception
            End Try
        End Sub
        ''' <summary>
        ''' Closes without asking and ends the application.
        ''' </summary>
        Private Sub moSysCOM_Terminar() Handles moSysCOM.Terminar
            Try
                mbPergunta = False
                Me.Close()
                Application.Exit()
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub

        ''' <summary>
        ''' Every tick updates the date and clock labels. The first tick after any interval change
        ''' (50 at start, 1200 after Esconder) restores 1000 ms and hides the progress bar. The very
        ''' first tick also runs EfetuaLogon and falls back to EfetuaLogoff on failure.
        ''' </summary>
        Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
            Try
                If Timer1.Interval <> 1000 Then
                    Timer1.Interval = 1000
                    AtivaProgressBar(enMostrarProgressBar.EsconderImediatamente)
                End If
                statusLbl4.Text = Format(Today, "dd/MM/yyyy")
                statusLbl5.Text = Format(Now, "HH:mm")
                If mbPrimeiroTimer Then
                    mbPrimeiroTimer = False
                    If EfetuaLogon() Then
                        If objPRP.UsarMTM And Not objPRP.IsOffline And objPRP.ExibirJanelaUltimasAlteracoesSistema Then
                        End If
                    Else
                        EfetuaLogoff()
                    End If
                End If
            Catch ex As Exceptions.ExecGVPException
                Timer1.Stop()
                mbAplicacaoInicializada = False
                mbPergunta = False
                Encerrar(False)
                Me.Close()
            Catch ex As Exception
                Timer1.Stop()
                TrataErro(ex)
            End Try
        End Sub
#End Region

#Region "Menus"
        Private Sub MontaHelpAplicacao()
        End Sub
        ''' <summary>
        ''' With MTM, only one of Logon and Logoff is visible, and Logoff shows the operator name,
        ''' e.g. "Logoff de Maria". Without MTM, Logon is visible but disabled and Logoff is hidden.
        ''' </summary>
        Private Sub HabilitaLogonLogoff()
            If objPRP.UsarMTM Then
                If moSysCOM.Logado Then
                    mnuALogoff.Text = "Logoff de " & moSysCOM.NomeOperador
                    mnuALogoff.Visible = True
                    mnuALogoff.Enabled = True
                    mnuALogon.Visible = False
                    mnuALogon.Enabled = False
                Else
                    mnuALogon.Visible = True
                    mnuALogon.Enabled = True
                    mnuALogoff.Visible = False
                    mnuALogoff.Enabled = False
                End If
            Else

                mnuALogon.Text = "Logon"
                mnuALogon.Visible = True
                mnuALogon.Enabled = False
                mnuALogoff.Visible = False
                mnuALogoff.Enabled = False
            End If
        End Sub
        ''' <summary>
        ''' Rebuilds the logged-in menu. The toolbar is cleared and the handlers are detached first,
        ''' so re-association never attaches a handler twice. Items of moMenuPRP are then moved in
        ''' at index 2 onward, and the toolbar is refilled in menu order: File, application menus,
        ''' View, Window, Help.
        ''' </summary>
        Private Sub HabilitarMenu()
            Dim ii As Integer
            Dim sMenuName As String
            Try

                HabilitaLogonLogoff()
                LimpaBarraFerramentas()
                AssociaEventos(mnuFileMenu, False)
                If Not moMenuPRP Is Nothing Then
                    moMenuPRP.Visible = False
                    Me.MainMenuStrip = mnuGID
                    sMenuName = ""
                    ' Always takes Item(0), because inserting an item into mnuGID removes it from
                    ' moMenuPRP and the next item shifts to index 0. The For bound is evaluated
                    ' once, so the loop runs the original count of items.
                    For ii = 0 To moMenuPRP.Items.Count - 1
                        sMenuName = moMenuPRP.Items.Item(0).Name.ToString
                        mnuGID.Items.Insert(2 + ii, moMenuPRP.Items.Item(0))
                        ' Application menus pass True, so their buttons reach the toolbar only
                        ' when AdicionarItemBarraFerramentas allows it. The standard menus pass
                        ' False, so each of their leaf items that has an image gets a button.
                        AssociaEventos(mnuGID.Items.Item(sMenuName), True)
                    Next
                End If
                AssociaEventos(mnuViewMenu, False)
                AssociaEventos(mnuWindowsMenu, False)
                AssociaEventos(mnuHelpMenu, False)
                MontaHelpAplicacao()
                HabilitarItensMenu()
            Catch ex As Exception
                Throw New Exception("Erro '" & ex.Message & "' ao habilitar os menus!", ex)
            End Try
        End Sub
        ''' <summary>
        ''' Returns the form to the logged-out state. The title and labels are cleared, items
        ''' borrowed from moMenuPRP go back to it, their handlers are detached, and the toolbar is
        ''' rebuilt from the standard menus only.
        ''' </summary>
        Public Overridable Sub DesabilitarMenu()
            Dim ii As Integer
            Dim cMenuItemOpt As System.Windows.Forms.ToolStripItem
            Try
                AtualizarStatusMdi(True)
                HabilitaLogonLogoff()
                If Not moMenuPRP Is Nothing Then
                    moMenuPRP.Visible = False
                    Me.MainMenuStrip = mnuGID
                    ii = 0
                    ' Walks backwards and inserts at index 0, which keeps the moved items in their
                    ' original order. With borrowed items A and B, B moves first and then A lands
                    ' before it. Walking backwards also keeps the remaining indexes valid while
                    ' items leave mnuGID.
                    For ii = mnuGID.Items.Count - 1 To 0 Step -1
                        If Not msMenus.Contains(mnuGID.Items(ii).Name) Then
                            moMenuPRP.Items.Insert(0, mnuGID.Items(ii))
                        End If
                    Next
                    ' Detaches every handler recorded by AssociaEventos, then empties the record
                    ' before the standard menus are re-associated below.
                    For ii = 1 To msEventosMenus.Count
                        cMenuItemOpt = msEventosMenus(ii)
                        RemoveHandler cMenuItemOpt.Click, AddressOf Me.ItemMenuClick
                        RemoveHandler cMenuItemOpt.EnabledChanged, AddressOf Me.ItemMenuEnabled
                    Next
                    msEventosMenus.Clear()
                End If
                LimpaBarraFerramentas()
                AssociaEventos(mnuFileMenu, False)
                AssociaEventos(mnuViewMenu, False)
                AssociaEventos(mnuWindowsMenu, False)
                AssociaEventos(mnuHelpMenu, False)
            Catch ex As Exception
                Throw New Exception("Erro '" & ex.Message & "' ao desabilitar o menu!", ex)
            End Try
        End Sub

        ''' <summary>
        ''' Sets the enabled state of the fixed items from the session: items that need a user
        ''' follow moSysCOM.Logado, and Bancos de Dados is always enabled. It then removes the
        ''' toolbar buttons and their handlers and detaches the leaf handlers of the standard menus.
        ''' </summary>
        Private Sub LimpaBarraFerramentas()
            Dim ii As Integer = 0
            mnuABloquearSessao.Enabled = moSysCOM.Logado
            mnuATrocaSenha.Enabled = moSysCOM.Logado
            mnuABancosDeDados.Enabled = True
            mnuATabelasGDD.Enabled = moSysCOM.Logado
            mnuAConsAutoModulos.Enabled = False
            mnuAConsAutoModulos.Visible = False
            mnuAMensagensRecebidas.Enabled = moSysCOM.Logado
            mnuAListaTrabalho.Enabled = moSysCOM.Logado
            mnuAPropriedades.Visible = objPRP.ExibirMenuPreferencias
            For ii = 0 To tlbGID.Items.Count - 1
                RemoveHandler tlbGID.Items(ii).Click, AddressOf Me.ItemMenuClick
            Next
            tlbGID.Items.Clear()
            DesassociaEventos(mnuFileMenu)
            DesassociaEventos(mnuViewMenu)
            DesassociaEventos(mnuWindowsMenu)
            DesassociaEventos(mnuHelpMenu)
        End Sub
        ''' <summary>
        ''' Recursively detaches ItemMenuClick and ItemMenuEnabled from the leaf items below a menu,
        ''' skipping separators. Non-separator drop-down items are cast to ToolStripMenuItem, so any
        ''' other item type throws here and is reported through the Catch.
        ''' </summary>
        Private Sub DesassociaEventos(ByVal oItemMenu As ToolStripItem)
            Dim bMenu As Boolean
            Try
                If TypeOf oItemMenu Is ToolStripMenuItem Then
                    bMenu = False
                    Dim itemMenu As ToolStripMenuItem = oItemMenu
                    If itemMenu.DropDownItems.Count > 0 Then
                        For Each item As Object In itemMenu.DropDownItems
                            If Not (TypeOf item Is ToolStripSeparator) Then
                                Dim itemChild As ToolStripMenuItem = item
                                If itemChild.DropDownItems.Count > 0 Then
                                    DesassociaEventos(itemChild)
                                Else
                                    RemoveHandler itemChild.Click, AddressOf Me.ItemMenuClick
                                    RemoveHandler itemChild.EnabledChanged, AddressOf Me.ItemMenuEnabled
                                End If
                            End If
                        Next
                    End If
                End If
            Catch ex As Exception
                Throw New Exception("Erro '" & ex.Message & "' ao desassociar eventos de menus!", ex)
            End Try
        End Sub

        ''' <summary>
        ''' Recursively attaches the click and enabled-state handlers to leaf items and records each
        ''' one in msEventosMenus. A leaf that has an image also gets a toolbar clone with the same
        ''' Name, so a click on either reaches OnItemMenuClick with the same key.
        ''' </summary>
        Private Sub AssociaEventos(ByVal oItemMenu As ToolStripItem, ByVal bVerificaBarra As Boolean)
            Dim bMenu As Boolean
            Try
                If TypeOf oItemMenu Is ToolStripMenuItem Then
                    bMenu = False
                    Dim itemMenu As ToolStripMenuItem = oItemMenu
                    If itemMenu.DropDownItems.Count > 0 Then
                        ' If the toolbar already holds buttons, one separator is added before the
                        ' first button from this menu, which divides the toolbar into groups by
                        ' menu. Each recursive call for a submenu computes this again.
                        Dim separador As Boolean = tlbGID.Items.Count > 0
                        For Each item As Object In itemMenu.DropDownItems
                            If Not (TypeOf item Is ToolStripSeparator) Then
                                Dim itemChild As ToolStripMenuItem = item
                                If itemChild.DropDownItems.Count > 0 Then
                                    AssociaEventos(itemChild, bVerificaBarra)
                                Else
                                    AddHandler itemChild.Click, AddressOf Me.ItemMenuClick
                                    AddHandler itemChild.EnabledChanged, AddressOf Me.ItemMenuEnabled
                                    msEventosMenus.Add(Item:=itemChild)
                                    If Not itemChild.Image Is Nothing Then
                                        Dim mMostraBotao As Boolean = True
                                        If bVerificaBarra Then
                                            mMostraBotao = AdicionarItemBarraFerramentas(itemChild.Name)
                                        End If
                                        If mMostraBotao Then
                                            If separador Then
                                                Dim itemSeparador As ToolStripSeparator = New ToolStripSeparator
                                                tlbGID.Items.Add(itemSeparador)
                                                separador = False
                                            End If
                                            Dim itemNovo As ToolStripMenuItem = New ToolStripMenuItem
                                            itemNovo.Image = itemChild.Image
                                            itemNovo.Text = itemChild.Text
                                            itemNovo.DisplayStyle = ToolStripItemDisplayStyle.Image
                                            ' The tooltip drops the ellipsis and mnemonic marks,
                                            ' so "&Abrir..." becomes "Abrir".
                                            itemNovo.ToolTipText = itemChild.Text.Replace("...", "").Replace("&", "")
                                            itemNovo.Name = itemChild.Name
                                            ' Only the enabled state at copy time is taken here.
                                            ' Later changes reach the clone through
                                            ' ItemMenuEnabled, which matches it by name.
                                            itemNovo.Enabled = itemChild.Enabled
                                            tlbGID.Items.Add(itemNovo)
                                            AddHandler itemNovo.Click, AddressOf Me.ItemMenuClick

                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If
            Catch ex As Exception
                Throw New Exception("Erro '" & ex.Message & "' ao associar eventos de menus!", ex)
            End Try
        End Sub

        ''' <summary>
        ''' Hook run at the end of HabilitarMenu, for enabling application items once the menus are
        ''' in place.
        ''' </summary>
        Protected Overridable Sub HabilitarItensMenu()
        End Sub

        ''' <summary>
        ''' Decides, per item name, whether an application menu item gets a toolbar button. The base
        ''' returns False, so application items get no buttons unless this is overridden.
        ''' </summary>
        Protected Overridable Function AdicionarItemBarraFerramentas(ByVal sToolName As String) As Boolean
            Return False
        End Function
        Public ReadOnly Property MenuStripMDI() As MenuStrip
            Get
                Return mnuGID
            End Get
        End Property
        ''' <summary>
        ''' When offline, the full menu is built. Otherwise the form returns to the logged-out menu.
        ''' </summary>
        Private Sub HabilitarMenuOffline()
            Try
                If objPRP.IsOffline Then
                    HabilitarMenu()
                Else
                    DesabilitarMenu()
                End If
            Catch ex As Exception
                Throw New Exception("Erro '" & ex.Message & "' ao habilitar o menu offline!", ex)
            End Try
        End Sub
        ''' <summary>
        ''' gbTabelasGDD is False while the system tables are updated and becomes True only if no
        ''' error occurs; the menu item for GDD tables checks it. Without a session the update is
        ''' skipped and the flag still becomes True.
        ''' </summary>
        Private Sub InicializaGDD()
            Try
                gbTabelasGDD = False
                If Me.Logado Then
                    objPRP.TrataBD.AtualizaTabelasSistema()
                End If
                gbTabelasGDD = True
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try

        End Sub
#End Region

        ''' <summary>
        ''' Runs the full logon sequence and returns True only when it reaches the end with
        ''' bContinuRotina still True. With MTM, the MTM logon is tried first. If it fails while
        ''' offline, the sequence continues as offline and skips credential and version checks. If
        ''' it fails online, the sequence stops. After the environment is adjusted, automodules, GDD
        ''' tables, status and menus are loaded.
        ''' </summary>
        Public Overridable Function EfetuaLogon() As Boolean
            Dim bError As Boolean = False
            Dim bLogoffMTM As Boolean = False
            Dim bContinuRotina As Boolean = True
            Dim bLogonIniciado As Boolean = False
            EfetuaLogon = False
            Try


                'Antes de efetuar o logon, verifica se algum outro programa está em processo de logon
                If bEfetuandoLogon Then
                    Exit Function
                End If
                ' bLogonIniciado is set only after the guard passes, so a call rejected by the
                ' guard does not clear the flag in Finally while the first logon is still running.
                bEfetuandoLogon = True
                bLogonIniciado = True

                'Liga ampulieta para que outros módulos não tentem realizar ações que possam 'obscurecer' o
                'processo do início
                LigaAmpulieta("Efetuando Logon")

                DesabilitarMenu()

                If objPRP.UsarMTM Then

                    If Not moSysCOM.Logado Then
                        'Dentro de logon, vai carregar todas as coisas adicionais
                        If Not moSysCOM.EfetuaLogon() Then
                            If objPRP.IsOffline Then
                                bLogoffMTM = True
                            Else
                                DesabilitarMenu()
                                bContinuRotina = False
                            End If
                        End If

                        If bContinuRotina And (Not bLogoffMTM) Then
                            If Not moSysCOM.Logado Then
                                If objPRP.IsOffline Then
                                    bLogoffMTM = True
                                Else
                                    DesabilitarMenu()
                                    bContinuRotina = False
                                End If
                            End If
                        End If

                    End If

                    LigaAmpulieta("Efetuando Logon")

                    If bContinuRotina And Not bLogoffMTM Then
                        LigaAmpulieta("Validando Credenciado")
                        If Not moSysCOM.ValidaCredenciado(objPRP.CodeName, FunGen.getVersaoPRP) Then
                            bContinuRotina = False
                        End If
                        If bContinuRotina Then
                            LigaAmpulieta("Verificando Novas Versões")
                            ' A newly downloaded version combined with Paths.ExecutaGVP returning
                            ' True aborts the logon with ExecGVPException. That exception is
                            ' rethrown unwrapped below, so the Timer1 handler can recognise it.
                            If moSysCOM.BaixarVersao() Then
                                If Paths.ExecutaGVP() Then
                                    Throw New Exceptions.ExecGVPException
                                End If
                            End If
                        End If
                        If bContinuRotina Then
                            LigaAmpulieta("Efetuando Logon do Sistema")
                            objPRP.IniciaLogon()
                        End If

                    End If

                Else

                    ' Without MTM there is no server logon or credential check; only the
                    ' application's own logon start runs.
                    objPRP.IniciaLogon()

                End If

                ' Offline with no MTM session, the MTM is given the offline environment so that
                ' AjustaAmbiente and the status reflect it.
                If bContinuRotina Then
                    If Not moSysCOM.Logado Then
                        If objPRP.IsOffline Then
                            moSysCOM.SetaAmbienteOffLine(objPRP.AmbienteOffLine)
                        End If
                    End If
                End If

                LigaAmpulieta("Ajustando Ambiente")
                ' Runs even when the logon stopped, so the background matches whatever state was
                ' reached.
                AjustaAmbiente()

                If bContinuRotina Then
                    AtualizarStatusMdi()

                    LigaAmpulieta("Inicializando Modulos Externos")
                    goAutoMod.CarregaTodos()
                    LigaAmpulieta("Carregando Tabelas do Dicionários de Dados")
                    InicializaGDD()
                    AtualizarStatusBar(3)

                    LigaAmpulieta("Habilitando menus")

                    ' Logged in builds the full menu, and offline goes through
                    ' HabilitarMenuOffline. When neither holds, the menus stay as DesabilitarMenu
                    ' left them.
                    If moSysCOM.Logado Then
                        HabilitarMenu()
                    ElseIf objPRP.IsOffline Then
                        HabilitarMenuOffline()

                    End If
                    objPRP.FinalLogon()
                    EfetuaLogon = True

                End If


            Catch ex As Exceptions.ExecGVPException
                Throw ex
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally

                ' Clears the guard and hides the progress bar even after an exception.
                ' DesligaAmpulieta(True) turns off the hourglass turned on repeatedly during the
                ' sequence.
                If bLogonIniciado Then
                    Try
                        bEfetuandoLogon = False
                        AtivaProgressBar(enMostrarProgressBar.EsconderImediatamente)
                    Catch ex As Exception

                    End Try
                    DesligaAmpulieta(True)
                End If
            End Try
        End Function

        ''' <summary>
        ''' Ends the MTM session if one is open, lets the application run its logoff step, clears
        ''' the status panel, closes child windows, raises the shared logoff event, and returns the
        ''' menus to the logged-out state, in that order.
        ''' </summary>
        Public Overridable Sub EfetuaLogoff()
            Try
                LigaAmpulieta("Aguarde!")

                If objPRP.UsarMTM Then
                    If moSysCOM.Logado Then moSysCOM.EfetuaLogoff()
                End If

                objPRP.FinalLogoff()
                AtualizarStatusBar(0)
                FechaJanelas()
                FunServ.getObjetoEventos.InvokeLogoff()
                DesabilitarMenu()

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                DesligaAmpulieta()
            End Try
        End Sub

        ''' <summary>
        ''' Closes every MDI child. MdiChildren returns an array, so forms closing during the loop
        ''' do not disturb it. Errors are reported, not propagated.
        ''' </summary>
        Public Sub FechaJanelas()
            Dim frmJanela As System.Windows.Forms.Form
            Try
                For Each frmJanela In Me.MdiChildren
                    frmJanela.Close()
                Next
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        ''' <summary>
        ''' With bMSG True, the user is asked first. With an MTM session, Yes logs off and ends, No
        ''' ends and keeps the MTM session, and Cancel keeps the application open. Otherwise it is a
        ''' yes/no question. When ending, the timer stops, the child windows close and the shared
        ''' objects are finalized. The return value tells FormClosing whether to let the close
        ''' proceed.
        ''' </summary>
        Private Function Encerrar(Optional ByRef bMSG As Boolean = True) As Boolean
            Encerrar = False
            Dim bEncerrar As Boolean
            Dim x As Short
            Try
                If bMSG Then
                    If objPRP.UsarMTM Then
                        If moSysCOM.Logado Then
                            x = MsgBox("Este aplicativo será encerrado." & vbCrLf & "Deseja efetuar Logoff de " & Trim(moSysCOM.NomeOperador) & "?", MsgBoxStyle.Question Or vbYesNoCancel, FunGen.getAppTitle)
                            If x = MsgBoxResult.Yes Then
                                EfetuaLogoff()
                                bEncerrar = True
                            ElseIf x = MsgBoxResult.No Then
                                bEncerrar = True
                            Else
                                bEncerrar = False
                            End If
                        Else
                            x = MsgBox("Deseja encerrar este aplicativo?", MsgBoxStyle.Question Or vbYesNo, FunGen.getAppTitle)
                            If x = MsgBoxResult.Yes Then
                                bEncerrar = True
                            Else
                                bEncerrar = False
                            End If
                        End If
                    Else
                        x = MsgBox("Deseja encerrar este aplicativo?", MsgBoxStyle.Question Or vbYesNo, FunGen.getAppTitle)
                        If x = MsgBoxResult.Yes Then
                            bEncerrar = True
                        Else
                            bEncerrar = False
                        End If
                    End If
                Else
                    bEncerrar = True
                End If
                If bEncerrar Then
                    Timer1.Enabled = False
                    FechaJanelas()
                    FinalizaObjetos()
                    Encerrar = True
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        ''' <summary>
        ''' Lets the application finish first through objPRP, then releases the moMDIvb6 link,
        ''' automodules, MTM and interface, calling each object's own finalizer before clearing the
        ''' field.
        ''' </summary>
        Friend Sub FinalizaObjetos()
            objPRP.FinalizaAplicacao()
            moPRPvb6 = Nothing
            moMDIvb6 = Nothing
            If Not goAutoMod Is Nothing Then
                goAutoMod.Descarregar()
                goAutoMod = Nothing
            End If
            If Not moSysCOM Is Nothing Then
                moSysCOM.Finaliza()
                moSysCOM = Nothing
            End If
            If Not goInterface Is Nothing Then
                goInterface.Finaliza()
                goInterface = Nothing
            End If
        End Sub

#Region "Tabelas"
        Private Sub CarregaConsultaTabelasDominioGDD()
            Try
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
#End Region

        ''' <summary>
        ''' Keeps a toolbar button's enabled state in step with its menu item by looking the button
        ''' up by the shared Name. Menu items without a toolbar clone are ignored.
        ''' </summary>
        Private Sub ItemMenuEnabled(ByVal sender As Object, ByVal e As System.EventArgs)
            If tlbGID.Items.ContainsKey(sender.name.ToString) Then
                tlbGID.Items(sender.name.ToString).Enabled = sender.Enabled
            End If
        End Sub
        ''' <summary>
        ''' Public flag exposed for callers. This class only stores it.
        ''' </summary>
        Public Property InstanciarFormsClickMenu() As Boolean
            Get
                Return mbInstanciarFormsClickMenu
            End Get
            Set(ByVal bValue As Boolean)
                mbInstanciarFormsClickMenu = bValue
            End Set
        End Property

        ''' <summary>
        ''' Dispatches a click by item name. Fixed items are handled here, and any other name is
        ''' passed to ManutAM.ClickMenu for the automodules. Overrides can handle application items
        ''' and call the base for the rest.
        ''' </summary>
        Protected Overridable Sub OnItemMenuClick(ByVal itemMenuName As String)
            Select Case itemMenuName
                Case mnuALogon.Name
                    InfoStatus("")
                    FunGen.DesligaAmpulieta(True)
                    ' Logon when already logged in only refreshes the Logon/Logoff items.
                    ' Otherwise it runs the logon and undoes a failed attempt.
                    If moSysCOM.Logado Then
                        HabilitaLogonLogoff()
                    Else
                        If Not EfetuaLogon() Then
                            EfetuaLogoff()
                        End If
                    End If
                Case mnuALogoff.Name
                    If moSysCOM.Logado Then
                        EfetuaLogoff()
                    Else
                        HabilitaLogonLogoff()
                    End If
                Case mnuABloquearSessao.Name
                    moSysCOM.BloquearSistema()
                Case mnuATrocaSenha.Name
                    moSysCOM.TrocaSenha()
                Case mnuAPropriedades.Name
                    If ShowPreferencias() Then
                        LePreferencias()
                    End If
                Case mnuAConsAutoModulos.Name
                    ShowModulosExternos()
                Case mnuABancosDeDados.Name
                    FunGen.getInterface.CarregaManutencaoMDB()
                Case mnuATabelasGDD.Name
                    ' Opens the table update window only after InicializaGDD has finished.
                    If gbTabelasGDD Then
                        FunGen.getInterface.CarregaJanelaAtualizacaoTabelas()
                    End If
                Case mnuAMensagensRecebidas.Name
                    FunGen.getInterface.CarregaListaMensagensRecebidas()
                Case mnuASair.Name
                    ' Exit asks before closing, unlike the programmatic close paths.
                    mbPergunta = True
                    Me.Close()
                Case mnuShowToolBar.Name
                    tlbGID.Visible = mnuShowToolBar.Checked
                Case mnuShowStatusBar.Name
                    statusGID.Visible = mnuShowStatusBar.Checked
                Case mnuJOrganizarJanelas.Name
                    Me.LayoutMdi(MdiLayout.Cascade)
                Case mnuJFecharTodasJanelas.Name
                    Dim oFormChildren As Form

                    For Each oFormChildren In Me.MdiChildren
                        oFormChildren.Close()
                    Next

                Case mnuATopicosAjuda.Name
                    FunGen.MostraInfoPermissoes(Me)
                Case mnuASobre.Name
                    Dim sSobre As Sobre = New Sobre(Me)
                    sSobre.ShowDialog()

                Case mnuAListaTrabalho.Name
                    Dim objFrmListaTrabalho As New NorteNix.Util.Workflow.ListaTrabalho
                    objFrmListaTrabalho.Show()
                Case Else

                    ' Names that match none of the fixed items, including those of items borrowed
                    ' from moMenuPRP, go to ManutAM.
                    goAutoMod.ClickMenu(itemMenuName)

            End Select
        End Sub

        ''' <summary>
        ''' Shared handler for menu items and toolbar clones. The hourglass shows "Executando
        ''' Abrir..." for both "Abrir" and "Abrir...". Errors are reported through TrataErro and not
        ''' propagated, and the hourglass is always turned off.
        ''' </summary>
        Private Sub ItemMenuClick(ByVal sender As Object, ByVal e As System.EventArgs)
            Try
                Try
                    FunGen.LigaAmpulieta("Executando " & sender.Text & IIf(sender.Text.Contains("..."), "", "..."))
                    OnItemMenuClick(sender.Name)
                Catch ex As Exception
                    TrataErro(ex)
                End Try
            Finally
                DesligaAmpulieta()
            End Try
        End Sub

        ''' <summary>
        ''' With a session, reloads the GDD tables and rebuilds the menus. Otherwise it rebuilds the
        ''' offline or logged-out menu.
        ''' </summary>
        Private Sub ShowModulosExternos()
            Try
                FunGen.LigaAmpulieta("Aguarde!")
                If moSysCOM.TeltalixLogado Or moSysCOM.CalmetecLogado Then
                End If
                If moSysCOM.Logado Then
                    InicializaGDD()
                    HabilitarMenu()
                Else
                    HabilitarMenuOffline()
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            Finally
                DesligaAmpulieta()
            End Try

        End Sub

        ''' <summary>
        ''' Shows the preferences dialog modally and returns True only when it is closed with OK.
        ''' The caller then reloads the preferences. The local variable hides the objPref method
        ''' inside this body.
        ''' </summary>
        Protected Overridable Function ShowPreferencias() As Boolean
            Try
                Dim objPref As Preferencias = New Preferencias
                objPref.ShowDialog()
                If objPref.DialogResult = DialogResult.OK Then
                    ShowPreferencias = True
                Else
                    ShowPreferencias = False
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

#Region "Expõe propriedades do MDI VB, para que o os forms do .NET possam acompanhar a funcionalidade do VB."
        ''' <summary>
        ''' These members forward to moMDIvb6 when it is set and fall back to this form's own
        ''' behaviour otherwise, so child forms can call them in either mode.
        ''' </summary>
        Public Function AutoShowChildren() As Boolean
            Try
                If moMDIvb6 Is Nothing Then
                    Return False
                Else
                    Return moMDIvb6.AutoShowChildren

                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' The window handle as an Integer: the form's own Handle when stand-alone, or the handle
        ''' reported by moMDIvb6.
        ''' </summary>
        Public Function hWnd() As Integer
            Try
                If moMDIvb6 Is Nothing Then
                    hWnd = Me.Handle.ToInt32
                Else
                    hWnd = moMDIvb6.hWnd
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function
        ''' <summary>
        ''' Reads the session state through objSysCOM, so it depends on the MTM having been created.
        ''' </summary>
        Public Function Logado() As Boolean
            Logado = objSysCOM.Logado
        End Function

        Public Sub CarregaJanela(ByVal form As Object)
            Try

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        Public Sub CancelaTransacao()
            Try
                objSysCOM.CancelaTransacao()

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Stand-alone, closes the form without asking. Otherwise the request goes to moMDIvb6.
        ''' </summary>
        Public Sub DescarregaForm()
            Try
                If moMDIvb6 Is Nothing Then
                    mbPergunta = False
                    Me.Close()
                Else
                    moMDIvb6.DescarregaForm()
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Shows the animated bar with the message, or forwards it to moMDIvb6.
        ''' </summary>
        Public Sub MsgEnviaRecebe(ByVal sMensagem As String)
            Try
                If moMDIvb6 Is Nothing Then
                    AtivaProgressBar(enMostrarProgressBar.MostrarAnimacao, sMensagem)

                Else
                    moMDIvb6.MsgEnviaRecebe(sMensagem)

                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        Public Sub AbrirEnviaRecebe()
            Try
                If moMDIvb6 Is Nothing Then
                    AtivaProgressBar(enMostrarProgressBar.MostrarAnimacao)
                Else
                    moMDIvb6.AbrirEnviaRecebe()

                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' By default the bar is hidden after the Esconder delay; pass True to hide it at once.
        ''' Errors are swallowed, as in the Recebido handler that calls this.
        ''' </summary>
        Public Sub FecharEnviaRecebe(Optional ByVal bFechaImediatamente As Boolean = False)
            Try
                If moMDIvb6 Is Nothing Then
                    If bFechaImediatamente Then
                        AtivaProgressBar(enMostrarProgressBar.EsconderImediatamente)
                    Else
                        AtivaProgressBar(enMostrarProgressBar.Esconder)
                    End If
                Else
                    moMDIvb6.FecharEnviaRecebe(bFechaImediatamente)
                End If
            Catch ex As Exception
            End Try
        End Sub
        ''' <summary>
        ''' Configuration is written only through moMDIvb6. Stand-alone this does nothing.
        ''' </summary>
        Public Sub GravaConfiguracao(ByVal sSecao As String, ByVal sChave As String, ByVal sValor As String)
            Try
                If moMDIvb6 Is Nothing Then

                Else
                    moMDIvb6.GravaConfiguracao(sSecao, sChave, sValor)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
        ''' <summary>
        ''' Stand-alone, this returns an empty string. Otherwise the value comes from moMDIvb6.
        ''' </summary>
        Public Function LeConfiguracao(ByVal sSecao As String, ByVal sChave As String) As String
            Try
                If moMDIvb6 Is Nothing Then
                    LeConfiguracao = ""
                Else
                    LeConfiguracao = moMDIvb6.LeConfiguracao(sSecao, sChave)
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        ''' <summary>
        ''' True between ResizeBegin and ResizeEnd, i.e. while the user is dragging the window's
        ''' size or position.
        ''' </summary>
        Friend ReadOnly Property Resizing() As Boolean
            Get
                Return mbResizing
            End Get
        End Property
#End Region

        Private Sub frmMDIpadrao_ResizeBegin(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeBegin
            Try
                mbResizing = True
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        Private Sub frmMDIpadrao_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
            Try
                mbResizing = False
            Catch ex As Exception
                TrataErro(ex)
            End Try
        End Sub
        ''' <summary>
        ''' Builds a text tree of the main menu with permission information. Each top-level item
        ''' starts with "Menu " and ends with a blank line. For example, "&amp;Arquivo" containing
        ''' "Abrir..." with permission X gives "Menu Arquivo", then "  Abrir: X".
        ''' </summary>
        Friend Function InfoPermissao() As String Implements Controls.IprControleComPermissao.InfoPermissao
            InfoPermissao = ""
            For Each item As ToolStripItem In MenuStripMDI.Items
                InfoPermissao &= "Menu " & ListaInfoPermissoesItemMenu(item, "") & vbCrLf
            Next
        End Function
        ''' <summary>
        ''' Lists the item's text without "&amp;" and "...", appending its permission text when
        ''' ManutAM has an entry for the item name, then recurses into drop-down children with two
        ''' more spaces of indentation.
        ''' </summary>
        Private Function ListaInfoPermissoesItemMenu(ByVal itemMenu As ToolStripItem, ByVal nivel As String)
            Dim sInfoPermissao As String = ""
            Dim itemMenuText As String = itemMenu.Text.Replace("&", "").Replace("...", "")
            If FunGen.getManutAM.getInfoPermissaoItensMenu.ContainsKey(itemMenu.Name) Then
                sInfoPermissao = nivel & itemMenuText & ": " & FunGen.getManutAM.getInfoPermissaoItensMenu.Item(itemMenu.Name) & vbCrLf
            Else
                sInfoPermissao = nivel & itemMenuText & vbCrLf
            End If
            If TypeOf itemMenu Is ToolStripDropDownItem Then
                Dim itemMenuList As ToolStripDropDownItem = itemMenu
                If itemMenuList.DropDownItems.Count > 0 Then
                    For Each item As ToolStripItem In itemMenuList.DropDownItems
                        sInfoPermissao &= ListaInfoPermissoesItemMenu(item, nivel & "  ")
                    Next
                End If
            End If
            Return sInfoPermissao
        End Function

        ''' <summary>
        ''' Interface member. The form applies no permissions of its own here.
        ''' </summary>
        Friend Sub SetaPermissao(ByVal permissoes As NorteNix.Servidor.Permissoes.Permissao) Implements Controls.IprControleComPermissao.SetaPermissao

        End Sub

        'Implementação de cancelamento de transação para todos os 'enviaRecebe'.
        Friend Sub MostraCancelarTransacao(ByVal bMostra As Boolean)
            ' Only stand-alone forms have the button. DoEvents repaints it at once so it is
            ' visible while the transfer blocks the thread.
            If IsMdiVB6() Then
            Else
                btnCanc.Visible = bMostra
                Application.DoEvents()
            End If

        End Sub
        ''' <summary>
        ''' Cancels the running transaction through the MTM returned by FunServ.getMTM, not through
        ''' moSysCOM directly.
        ''' </summary>
        Private Sub btnCanc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCanc.Click
            FunServ.getMTM.CancelaTransacao()
        End Sub
#End Region

    End Class


End Namespace
