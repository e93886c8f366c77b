' Edits one component record: the constructor keeps the record it is given and asks the component
' web service for its full hierarchical details, which fill the text boxes and the
' mandatory-dismantle radio buttons. On OK, Salvar copies the radio choice and the ordering number
' back into that same record and sends it through the service's altera call. Only when Salvar
' returns True does the form confirm, raise componenteAtualizado and close. Errors in both steps
' are passed to TrataErro instead of propagating.
Imports NorteNix.MDI.Forms
Imports NorteNix.Controls.Gerais
Imports NorteNix.Util.FunGen

Imports SELTETOR.CdvComponenteWS
Imports NorteNix.Servidor

Public Class FrmComponenteEditar
    Inherits BaseDadosControle

#Region " Declarações "

    Private m_ComponenteED As componenteED
    ''' <summary>
    ''' Internal number of the origin component, set by ConsultaDetalhes; stays 0 when the record
    ''' has no origin component.
    ''' </summary>
    Private miComponenteOrig As Long = 0

#End Region

#Region " Construtores "

    Public Sub New(ByVal item As componenteED)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        Try
            m_ComponenteED = item

            'realiza a consulta para obter todas as informações do componente
            ConsultaDetalhes()
        Catch Ex As Exception
            TrataErro(Ex)
        End Try
    End Sub

#End Region

#Region " Métodos Privados "

    Private Sub ConsultaDetalhes()
        Try
            Dim lServ As CdvComponenteRNImplClient = FunServ.CreateObjWebService(GetType(CdvComponenteRNImplClient))
            ' The service result replaces the stored record; if it is Nothing, no field is filled
            ' and a later Salvar throws inside its Try and returns False.
            m_ComponenteED = lServ.consultaHierarquicaDesc(m_ComponenteED)
            If Not m_ComponenteED Is Nothing Then
                Me.Text = String.Format("Editar Componente [{0}]", m_ComponenteED.nroIntComponente)
                If Not m_ComponenteED.tipoVeiculoED Is Nothing Then
                    txtTipoVeiculo.Text = m_ComponenteED.tipoVeiculoED.txtDescricao
                End If

                If Not m_ComponenteED.pecaED Is Nothing Then
                    txtComponente.Text = m_ComponenteED.pecaED.nomeReduzido
                End If

                If Not m_ComponenteED.componenteED1 Is Nothing Then
                    miComponenteOrig = m_ComponenteED.componenteED1.nroIntComponente
                    If Not m_ComponenteED.componenteED1.pecaED Is Nothing Then
                        txtComponenteOrig.Text = m_ComponenteED.componenteED1.pecaED.nomeReduzido
                    End If
                End If

                ' The Specified flag tells whether the optional number was actually sent, so an
                ' unspecified 0 leaves the box empty.
                If m_ComponenteED.nroOrdenacaoComponenteSpecified Then
                    txtNroOrdenacao.Text = m_ComponenteED.nroOrdenacaoComponente
                End If

                ' Only an exact "S" selects Sim; Nothing, empty or any other value selects Não.
                If Not String.IsNullOrEmpty(m_ComponenteED.indDesmonteObrigatorio) AndAlso m_ComponenteED.indDesmonteObrigatorio.Equals("S") Then
                    rdoDesmonteObrigatorioSim.Checked = True
                Else
                    rdoDesmonteObrigatorioNao.Checked = True
                End If
            End If
        Catch Ex As Exception
            TrataErro(Ex)
        End Try
    End Sub

    Private Function Salvar() As Boolean
        Try
            Dim sDesmonteObrigatorio As String
            Dim lServ As CdvComponenteRNImplClient = FunServ.CreateObjWebService(GetType(CdvComponenteRNImplClient))

            If rdoDesmonteObrigatorioSim.Checked Then
                sDesmonteObrigatorio = "S"
            Else
                sDesmonteObrigatorio = "N"
            End If
            m_ComponenteED.indDesmonteObrigatorio = sDesmonteObrigatorio

            ' An empty box sends no number by clearing the Specified flag; non-numeric text such
            ' as "1a" makes Int32.Parse throw, so Salvar returns False.
            If Not String.IsNullOrEmpty(txtNroOrdenacao.Text) Then
                m_ComponenteED.nroOrdenacaoComponente = Int32.Parse(txtNroOrdenacao.Text)
                m_ComponenteED.nroOrdenacaoComponenteSpecified = True
            Else
                m_ComponenteED.nroOrdenacaoComponente = 0
                m_ComponenteED.nroOrdenacaoComponenteSpecified = False
            End If

            lServ.altera(m_ComponenteED)

            ' The function result stays False unless altera returns without an exception.
            Salvar = True
        Catch Ex As Exception
            TrataErro(Ex)
        End Try
    End Function

#End Region

#Region " Eventos "

    Private Sub prOk_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles prOk.OKClick
        ' On failure the form stays open so the user can correct the input.
        If Salvar() Then
            MsgBox("Alteração realizada com sucesso.", MsgBoxStyle.OkOnly, "Editar Componente")
            RaiseEvent componenteAtualizado()
            Me.Close()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Raised without arguments after a successful save and before closing, so listeners can
    ''' refresh their data.
    ''' </summary>
    Event componenteAtualizado()
End Class
