' Shows the details of one component, fetched from a web service, in a form whose fields the user
' cannot edit: its vehicle type, its originating component, its mutually exclusive components and
' a two-level list of derived components. The constructor stores the entity it is given and
' disables both navigation buttons, then calls ConsultaDetalhes. ConsultaDetalhes replaces the
' entity with the service result, fills the text boxes and then builds the exclusive list and the
' derived list view. All navigation (double click on a derived row, the originating button, the
' exclusive button) goes through NewDetalhes, which opens another instance of this form for a
' component id. Each routine catches its own exceptions and passes them to TrataErro, so a failure
' can leave the form partly filled.
Imports NorteNix.Util
Imports NorteNix.Util.FunGen
Imports NorteNix.Servidor
Imports SELTETOR
Public Class FrmComponente
    Inherits NorteNix.MDI.Forms.BaseDadosControle

    ''' <summary>
    ''' Holds the entity passed to the constructor until ConsultaDetalhes overwrites it with the
    ''' service result; every builder routine reads from that result.
    ''' </summary>
    Dim m_ComponenteED As CdvComponenteWS.componenteED
    ''' <summary>
    ''' Id of the originating component, or 0 when there is none; the originating button only
    ''' navigates when this is greater than 0.
    ''' </summary>
    Dim miComponenteOrig As Long = 0


#Region "Construtor"

    Public Sub New(ByVal item As CdvComponenteWS.componenteED)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Try
            ' Add any initialization after the InitializeComponent() call.
            m_ComponenteED = item
            ' The list shows the nomeReduzido of each pecaED object that MontaExcludentes adds.
            lstExcludentes.DisplayMember = "nomeReduzido"
            lstExcludentes.ValueMember = "nroIntComponente"
            ' Both buttons must be disabled before ConsultaDetalhes runs, because it and
            ' MontaExcludentes enable them only when there is a target to open.
            btnSoldarenExcludente.Enabled = False
            btnSoldarenOriginario.Enabled = False
            ConsultaDetalhes()
            prOk.ReadOnly = True
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Rotinas de Montagem ListView"

    'Rotina para Montagem dos componentes derivados
    Private Sub MontaDerivadas()
        Try
            Dim lvListItem1, lvListItem2 As ListViewItem
            Dim ImagemArvore As Integer
            Dim iImagemLinha As Integer
            Dim i, j As Integer
            lvListItem1 = New ListViewItem
            ImagemArvore = 0
            lsvDerivadas.View = View.Details
            lsvDerivadas.FullRowSelect = True
            ' Each child becomes a row at indent 0, followed directly by its own children at
            ' indent 1, so the flat list shows two levels and anything deeper is not shown. Every
            ' row has five columns: name, monitoring, principal, maximum quantity and component
            ' id. The double-click handler depends on that count and on the id being at index 4.
            If Not m_ComponenteED.listaFilhos Is Nothing Then
                ' Da um loop nos componentes Primarios
                For i = 0 To (m_ComponenteED.listaFilhos.Length - 1)
                    lvListItem1 = New ListViewItem(m_ComponenteED.listaFilhos(i).pecaED.nomeReduzido)
                    lvListItem1.IndentCount = 0
                    lvListItem1.SubItems.Add(SELTETOR.CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.listaFilhos(i).indMonitoria))
                    lvListItem1.SubItems.Add(SELTETOR.CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.listaFilhos(i).indComponentePrincipal))
                    lvListItem1.SubItems.Add(CStr(m_ComponenteED.listaFilhos(i).qtdMaxPermitida))
                    lvListItem1.SubItems.Add(CStr(m_ComponenteED.listaFilhos(i).nroIntComponente))
                    lsvDerivadas.Items.Add(lvListItem1)
                    If Not m_ComponenteED.listaFilhos(i).listaFilhos Is Nothing Then

                        For j = 0 To (m_ComponenteED.listaFilhos(i).listaFilhos.Length - 1)
                            ' Image index 0 goes to the last grandchild of a parent and 1 to the
                            ' others; with three grandchildren, j=0 and j=1 get 1 and j=2 gets 0.
                            iImagemLinha = CInt(IIf(j = (m_ComponenteED.listaFilhos(i).listaFilhos.Length - 1), 0, 1))
                            lvListItem2 = New ListViewItem(m_ComponenteED.listaFilhos(i).listaFilhos(j).pecaED.nomeReduzido, iImagemLinha)
                            lvListItem2.IndentCount = 1
                            lvListItem2.SubItems.Add(SELTETOR.CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.listaFilhos(i).listaFilhos(j).indMonitoria))
                            lvListItem2.SubItems.Add(SELTETOR.CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.listaFilhos(i).listaFilhos(j).indComponentePrincipal))
                            lvListItem2.SubItems.Add(CStr(m_ComponenteED.listaFilhos(i).listaFilhos(j).qtdMaxPermitida))
                            lvListItem2.SubItems.Add(CStr(m_ComponenteED.listaFilhos(i).listaFilhos(j).nroIntComponente))
                            lsvDerivadas.Items.Add(lvListItem2)
                        Next
                    End If
                Next
                ' Resizes only when there are children; otherwise SizeChanged does it later.
                ResizeListDerivadas()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub


    'Rotina para montar a listbox dos componentes Excludentes
    Private Sub MontaExcludentes()
        Try
            If Not m_ComponenteED.listaComponenteExcludentes Is Nothing Then
                Dim item As CdvComponenteWS.componenteED
                For Each item In m_ComponenteED.listaComponenteExcludentes
                    If Not item.pecaED Is Nothing Then
                        ' Overwrites the piece's nroIntPeca with the component id. The exclusive
                        ' button reads nroIntPeca, so it opens the component, not the piece. This
                        ' changes the entity in place and also uppercases its name.
                        item.pecaED.nroIntPeca = item.nroIntComponente
                        item.pecaED.nomeReduzido = item.pecaED.nomeReduzido.ToUpper
                        lstExcludentes.Items.Add(item.pecaED)
                    End If
                Next
                ' With no entry added (empty array, or every pecaED is Nothing), the button stays
                ' disabled and nothing is selected.
                If lstExcludentes.Items.Count > 0 Then
                    btnSoldarenExcludente.Enabled = True
                    lstExcludentes.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    'Rotina para alterar o tamanho da lista de derivadas
    Private Sub ResizeListDerivadas()
        'Recupera o tamanho atual do form e acerta para a primeira coluna de nome do componente
        Try
            ' The first column takes the list width minus 250, leaving that room for the four
            ' other columns; this runs again on every SizeChanged.
            lsvDerivadas.Columns(0).Width = lsvDerivadas.Width - 250
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    'Rotina de Consulta ao Componente
    Private Sub ConsultaDetalhes()
        Try
            Dim RN As CdvComponenteWS.CdvComponenteRNImplClient = CType(CreateObjWebService(GetType(CdvComponenteWS.CdvComponenteRNImplClient)), CdvComponenteWS.CdvComponenteRNImplClient)
            ' If the service returns Nothing, no field is filled and both buttons stay disabled.
            m_ComponenteED = RN.consultaHierarquicaDesc(m_ComponenteED)
            If Not m_ComponenteED Is Nothing Then
                Me.Text = String.Format("Detalhes Componente [{0}]", m_ComponenteED.nroIntComponente)
                If m_ComponenteED.tipoVeiculoED IsNot Nothing Then
                    txtTipoVeiculo.Text = m_ComponenteED.tipoVeiculoED.txtDescricao
                End If
                If Not m_ComponenteED.pecaED Is Nothing Then
                    txtComponente.Text = m_ComponenteED.pecaED.nomeReduzido
                End If
                If Not m_ComponenteED.componenteED1 Is Nothing Then
                    ' The id is kept and the button enabled even when the originating component
                    ' has no pecaED, in which case its name box stays empty.
                    miComponenteOrig = m_ComponenteED.componenteED1.nroIntComponente
                    If Not m_ComponenteED.componenteED1.pecaED Is Nothing Then
                        txtComponenteOrig.Text = m_ComponenteED.componenteED1.pecaED.nomeReduzido
                    End If
                    btnSoldarenOriginario.Enabled = True
                End If
                txtMonitorado.Text = SELTETOR.CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.indMonitoria)
                txtPrincipal.Text = SELTETOR.CCdvGen.BuscaDescricaoSimNao(m_ComponenteED.indComponentePrincipal)
                prQtdMax.Text = CStr(m_ComponenteED.qtdMaxPermitida)
                ' Builds the exclusive list before the derived list; both read the service result
                ' just stored.
                MontaExcludentes()
                MontaDerivadas()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub NewDetalhes(ByVal intComponente As Long)
        Try
            If intComponente > 0 Then
                ' Only the id is set. The Specified flag marks it as present for the service call
                ' made by the new form's constructor, which loads everything else.
                Dim oComponente As New CdvComponenteWS.componenteED
                oComponente.nroIntComponente = intComponente
                oComponente.nroIntComponenteSpecified = True
                Dim FichaForm As New FrmComponente(oComponente)
                ShowForm(FichaForm, False)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

#Region "Eventos"

    'Evento duplo click na ListView
    Private Sub lsvDerivadas_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvDerivadas.DoubleClick
        Try
            ' With no row selected, SelectedItems(0) raises an exception, and the Catch passes it
            ' to TrataErro.
            If Not lsvDerivadas.SelectedItems(0).SubItems Is Nothing Then
                If lsvDerivadas.SelectedItems(0).SubItems.Count = 5 Then
                    ' Column 4 holds the component id text written by MontaDerivadas.
                    Dim IntComponente As Long = CType(lsvDerivadas.SelectedItems(0).SubItems(4).Text, Long)
                    If IntComponente > 0 Then
                        NewDetalhes(IntComponente)
                    End If
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    Private Sub FrmComponente_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        Try
            ' Keeps the name column fitted to the new width.
            ResizeListDerivadas()
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    'Rotina para abrir o botao de detalhes do componente originário 
    Private Sub btnSoldarenOriginario_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnSoldarenOriginario.Click
        Try
            ' A value of 0 means ConsultaDetalhes found no originating component.
            If miComponenteOrig > 0 Then
                NewDetalhes(miComponenteOrig)
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

    'Rotina para abrir o botao de detalhes do componente excludente 
    Private Sub btnSoldarenExcludente_Click(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles btnSoldarenExcludente.Click
        Try
            Dim Peca As CdvComponenteWS.pecaED
            ' SelectedItem is Nothing when nothing is selected; MontaExcludentes selects the first
            ' entry whenever the list has any.
            Peca = CType(lstExcludentes.SelectedItem, CdvComponenteWS.pecaED)
            If Not Peca Is Nothing Then
                If Peca.nroIntPeca > 0 Then
                    NewDetalhes(Peca.nroIntPeca)
                End If
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Sub

#End Region

End Class
