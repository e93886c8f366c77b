' Lets the user choose a default printer from a list built by querying WMI for installed printers,
' set printing and interface options, view or delete the error log and open MDB maintenance. The
' constructor hides the system tab when it is empty and then calls MontarTela, which fills the
' printer combo and copies the shared configuration from FunGen.getMDI.objPref into the controls.
' AjustaImagem swaps a preview picture whenever either interface checkbox changes. On OK the
' control values are written back into that configuration, BotaoOKClick lets a listener cancel the
' close, and only a successful save sets mbOK, which FormClosed turns into the dialog result.
Imports NorteNix.MDI.Configuracoes
Imports NorteNix.Util

Namespace MDI.Forms
Public Class Preferencias

#Region "Eventos Publicos da Classe"

    ''' <summary>
    ''' InitializeComponent must run first, because the tab check and MontarTela both read
    ''' designer-created controls.
    ''' </summary>
    Public Sub New()
        ' Esta chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        Try
            ' Se a ficha do Sistema estiver vazia, ocultar a aba automaticamente
            If Me.tabSistema.Controls.Count = 0 Then
                ' The property removes the page by key, but the tabSistema field still holds it,
                ' so a caller can show it again later through ExibirAbaPreferenciaSistema.
                Me.ExibirAbaPreferenciaSistema = False
            End If

            MontarTela()

        Catch ex As Exception
            ' Rethrows with the same message and the original exception as inner, so a failure
            ' here aborts creating the form.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub MontarTela()
        Try
            ' In design mode the form skips the WMI query and any access to the runtime
            ' configuration.
            If FunGen.DesignMode Then
                Exit Sub
            End If

            ' Reset so that closing the form without a successful OK yields DialogResult.Cancel.
            mbOK = False

            Dim objLocal As PreferenciasED

            ' Adição automática de itens
            objLocal = New PreferenciasED
            ' The first combo entry has empty driver and port, so index 0 always means the Windows
            ' default printer; the PDF fields get the same label.
            With objLocal
                .ImpNome = "Usar impressora padrão do Windows"
                .ImpDriver = ""
                .ImpPorta = ""
                .ImpRede = False
                .ImpNomePDF = "Usar impressora padrão do Windows"
                .ImpDriverPDF = ""
                .ImpPortaPDF = ""
                .ImpRedePDF = False
            End With

            Me.cboImpPadrao.AddItem(objLocal, -1)

            Dim objs As Management.ManagementObjectSearcher
            Dim objQuery As Management.ManagementObjectCollection
            Dim objPrinter As Management.ManagementObject

            ' Each row returned for Win32_Printer becomes one more combo entry after the default
            ' entry; both the searcher and the collection are disposed by the Using blocks.
            objs = New Management.ManagementObjectSearcher("SELECT * FROM Win32_Printer")
            Using objs

                objQuery = objs.Get()
                Using objQuery

                    For Each objPrinter In objQuery
                        objLocal = New PreferenciasED
                        With objLocal
                            ' ToString on a missing WMI property would throw; that is caught below
                            ' and rethrown, stopping the constructor.
                            .ImpNome = objPrinter("DeviceID").ToString
                            .ImpDriver = objPrinter("DriverName").ToString
                            .ImpPorta = objPrinter("PortName").ToString
                            ' ImpRede starts False; Network=True sets it, but Local=True then
                            ' resets it, so a printer reporting Network=True and Local=True ends
                            ' up as non-network.
                            If objPrinter("Network").ToString.ToUpper = "TRUE" Then
                                .ImpRede = True
                            End If
                            If objPrinter("Local").ToString.ToUpper = "TRUE" Then
                                .ImpRede = False
                            End If
                        End With
                        Me.cboImpPadrao.AddItem(objLocal, -1)
                    Next
                End Using
            End Using

            ' Valor padrão
            If FunGen.getMDI.objPref.getConfig.ImpNome.Equals("") Then
                ' An empty saved name selects the Windows default entry; otherwise the saved
                ' device name is assigned to the combo's Value.
                Me.cboImpPadrao.SelectedIndex = 0
            Else
                Me.cboImpPadrao.Value = FunGen.getMDI.objPref.getConfig.ImpNome
            End If

            ' ***************************************************************************************
            ' Carrega as preferências do Usuário
            If FunGen.getMDI.objPref.CarregaPreferencias Then
                With FunGen.getMDI.objPref.getConfig
                    Me.chkMenorAreaImp.Checked = .MenorArea
                    Me.chkImpPreview.Checked = .ImpPreview
                End With
            End If

            ' Ajusta a imagem
            AjustaImagem()

            ' Preferências gerais
            With FunGen.getMDI.objPref.getConfig
                ' Setting these checkboxes raises CheckedChanged, which calls AjustaImagem again,
                ' so the picture follows every change.
                Me.chkBotoes.Checked = .ForcarBotoesItensMenu
                Me.chkNaoOcultarCriterios.Checked = .NaoAutoOcultarPainelCriterios
                Me.txtQuantHist.Value = .ComboQtdItensHistorico
            End With

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Sub AjustaImagem()
        Try
            Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Preferencias))

            ' The resource key starts with "T", then "B" if buttons are forced and "P" if the
            ' criteria panel is kept open; for example both checked gives "TBP", neither gives
            ' "T".
            Dim sImagem As String = "T"
            If Me.chkBotoes.Checked Then
                sImagem &= "B"
            End If
            If Me.chkNaoOcultarCriterios.Checked Then
                sImagem &= "P"
            End If
            Me.imgTela.Image = My.Resources.Resources.ResourceManager.GetObject(sImagem)

        Catch ex As Exception
            ' Any failure while loading the picture leaves the image box empty instead of
            ' propagating.
            Me.imgTela.Image = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Propriedade para alterar a apresentação da ficha de preferências do sistema
    ''' </summary>
    ''' <value>Informar TRUE para apresentar a ficha e FALSE para ocultá-la</value>
    ''' <returns>TRUE se a ficha estivar aberta FALSE caso contrário</returns>
    ''' <remarks>Se esta ficha não possuir itens no sistema, a aba será ocultada automaticamente</remarks>
    Public Property ExibirAbaPreferenciaSistema() As Boolean
        Get
            ' Visibility is judged by key, so this relies on the tab page's Name being
            ' "tabSistema".
            Return Me.tabPreferencias.TabPages.ContainsKey("tabSistema")
        End Get
        Set(ByVal Value As Boolean)
            Try
                ' TabPages.Add appends, so a tab shown again appears as the last page.
                If Value Then
                    ' Se o usuário desejar abrir, mas a aba não estiver aberta
                    If Not Me.tabPreferencias.TabPages.ContainsKey("tabSistema") Then
                        ' Abrir a aba
                        Me.tabPreferencias.TabPages.Add(Me.tabSistema)
                    End If
                Else
                    ' Se o usuário não desejar apresentar e a aba estiver aberta
                    If Me.tabPreferencias.TabPages.ContainsKey("tabSistema") Then
                        ' Fechar a aba
                        Me.tabPreferencias.TabPages.RemoveByKey("tabSistema")
                    End If
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)

            End Try
        End Set
    End Property

    ''' <summary>
    ''' Propriedade para alterar o título da aba de preferências do sistema
    ''' </summary>
    ''' <value>Informar uma string com o título desejado</value>
    ''' <returns>String com o título da aba de preferências do sistema</returns>
    Public Property TituloAbaPreferenciaSistema() As String
        Get
            ' Works whether or not the tab is currently shown, because the field keeps the page.
            Return Me.tabSistema.Text
        End Get
        Set(ByVal value As String)
            Me.tabSistema.Text = value
        End Set
    End Property

#End Region

#Region "Eventos Declarados"

    ''' <summary>
    ''' Errors in event handlers are reported through TrataErro instead of being thrown back to the
    ''' UI loop.
    ''' </summary>
    Private Sub chkBotoes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkBotoes.CheckedChanged
        Try
            AjustaImagem()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub chkNaoOcultarCriterios_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNaoOcultarCriterios.CheckedChanged
        Try
            AjustaImagem()

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnVisualizarLOG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVisualizarLOG.Click
        Try
            ' mbExecEvento is shared with the clear-log button, so neither action can start while
            ' the other is running; Finally always clears it.
            If mbExecEvento Then
                Exit Sub
            End If
            mbExecEvento = True

            'Abre o arquivo de Log de Erros
            Dim sCaminho As String = Paths.CaminhoD1("prgiderr.log")
            If IO.File.Exists(sCaminho) Then
                ' Process.Start opens the log file with the application associated with its type.
                Process.Start(sCaminho)
            Else
                MsgBox("LOG de Erros inexistente ou vazio!", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        Finally
            mbExecEvento = False
        End Try
    End Sub

    Private Sub btnLimparLOG_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLimparLOG.Click
        Try
            If mbExecEvento Then
                Exit Sub
            End If
            mbExecEvento = True

            'Apaga o arquivo de Log de Erros
            Dim sCaminho As String = Paths.CaminhoD1("prgiderr.log")
            If IO.File.Exists(sCaminho) Then
                IO.File.Delete(sCaminho)
            End If
            ' The success message appears even when no log file existed.
            MsgBox("LOG de Erros zerado com sucesso!", MsgBoxStyle.Information)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        Finally
            mbExecEvento = False
        End Try
    End Sub

    Private Sub btnMDBs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMDBs.Click
        Try
            FunGen.getInterface.CarregaManutencaoMDB()
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region
    ''' <summary>
    ''' Read only in FormClosed to choose the dialog result.
    ''' </summary>
    Private mbOK As Boolean = False ' Booleana que define se houve alterações ou não
    ''' <summary>
    ''' Handlers receive the configuration and may set bCancelarFechamento to keep the form open.
    ''' </summary>
    Public Event BotaoOKClick(ByVal sender As Object, ByVal e As OkClickEventArgs)   'Irá definir o comportamento do botão OK
    Private mbExecEvento As Boolean = False

    ''' <summary>
    ''' Order matters: control values go into the configuration before the event, so handlers see
    ''' them, and saving happens only if no handler cancels.
    ''' </summary>
    Private Sub prOK_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles prOK.OKClick
        'Procedimento para salvar o estado das preferencias do sistema

        Try
            ' Salvar as preferências gerais
            ' *******************************************************************************
            With FunGen.getMDI.objPref.getConfig
                ' Only the four regular printer fields are taken from the selected entry; the PDF
                ' printer fields are not written here.
                .ImpNome = CType(Me.cboImpPadrao.SelectedItem, PreferenciasED).ImpNome
                .ImpDriver = CType(Me.cboImpPadrao.SelectedItem, PreferenciasED).ImpDriver
                .ImpPorta = CType(Me.cboImpPadrao.SelectedItem, PreferenciasED).ImpPorta
                .ImpRede = CType(Me.cboImpPadrao.SelectedItem, PreferenciasED).ImpRede
                .MenorArea = Me.chkMenorAreaImp.Checked
                .ImpPreview = Me.chkImpPreview.Checked
                .ForcarBotoesItensMenu = Me.chkBotoes.Checked
                ' These two settings are always written with fixed values, independent of any
                ' control.
                .ForcarShowInfoMousePRList = False
                .NaoAutoOcultarPainelCriterios = Me.chkNaoOcultarCriterios.Checked
                .MostrarTransacoes = True
                .ComboQtdItensHistorico = Me.txtQuantHist.Value
            End With

            ' Se existir o evento, executar a rotina
            ' *******************************************************************************
            Dim OkClickEventVar As New OkClickEventArgs(FunGen.getMDI.objPref.getConfig, False)
            ' The event args carry the object returned by getConfig and start with cancellation
            ' set to False.
            RaiseEvent BotaoOKClick(Me, OkClickEventVar)

            ' Vefifica se é preciso reexibir o formulário
            ' *******************************************************************************
            If OkClickEventVar.bCancelarFechamento = True Then
                ' When a handler cancels, the form stays open and SalvaPreferencias is not called.
                Exit Sub
            End If

            ' If saving returns False the form stays open and mbOK remains False.
            If FunGen.getMDI.objPref.SalvaPreferencias() Then
                mbOK = True
                Me.Close()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Carries the configuration to BotaoOKClick handlers and returns their decision through
    ''' bCancelarFechamento.
    ''' </summary>
    Public NotInheritable Class OkClickEventArgs
        Inherits System.EventArgs
        Public objPreferenciasED As PreferenciasED
        Public bCancelarFechamento As Boolean

        Public Sub New(ByVal oPrefED As PreferenciasED, ByVal bCancFechamento As Boolean)
            MyBase.New()
            Me.objPreferenciasED = oPrefED
            Me.bCancelarFechamento = bCancFechamento
        End Sub
    End Class

    Private Sub frmPreferencias_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' Every close, including the window's close button, becomes OK only after a successful
            ' save and Cancel otherwise.
            Me.DialogResult = IIf(mbOK, Windows.Forms.DialogResult.OK, Windows.Forms.DialogResult.Cancel)

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

End Class
End Namespace
