' A form fills three labels from Servidor.FunServ.getMTM and getParametros, then lists up to
' twenty identity documents from getParametros, each with its state, professional type description
' and two formatted due dates. The list is built once, in the constructor, unless the form is in
' design mode. Each time the form is activated it shows a renewal warning. The help and cancel
' buttons open help by the form's caption and close the form.
Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports NorteNix.Controls.Gerais
Imports NorteNix.Util.Atendimento
Imports NorteNix.Util.Credenciamento
Imports NorteNix.Controls


Namespace Util.Forms
Partial Friend Class PrazoHomologacao
    Inherits Form

    ''' <summary>
    ''' Becomes True only at the end of the constructor, after the list has been loaded.
    ''' </summary>
    Private mbComponentesInicializados As Boolean = False

    Public Sub New()

        ' O método 'Inicializador de Componentes' é necessário para Windows Form Designer.
        InitializeComponent()
        ' In the designer the loading is skipped, so the form can be drawn without reading
        ' getParametros.
        If Not FunGen.DesignMode() Then
            CarregaInformacoes()
        End If
        mbComponentesInicializados = True

    End Sub

    Private Sub CarregaInformacoes()
        Dim objDetalhe As ListViewItem
        Dim intCntr As Short

        lblRazao.Text = Servidor.FunServ.getMTM.RzSocial
        lblCodCredenciado.Text = Servidor.FunServ.getMTM.Cliente
        lblUsuario.Text = Trim(getParametros.Nome)

        With lvwVinculo
            lvwVinculo.Items.Clear()
            intCntr = 1
            ' Indexes start at 1. The loop stops at the first blank identity document or after
            ' index 20, so a blank at index 3 shows only rows 1 and 2.
            Do
                If Trim(getParametros.DocIdentidade(intCntr)) = "" Then
                    Exit Do
                End If
                objDetalhe = lvwVinculo.Items.Add(Trim(getParametros.DocIdentidade(intCntr)))
                ' A freshly added item holds one subitem, its own text, so the Insert branches
                ' normally run.
                If objDetalhe.SubItems.Count > 1 Then
                    objDetalhe.SubItems(1).Text = Trim(getParametros.UFDocIdent(intCntr))
                Else
                    objDetalhe.SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Trim(getParametros.UFDocIdent(intCntr))))
                End If
                If objDetalhe.SubItems.Count > 2 Then
                    ' Val gives 0 for non-numeric text, so DescricaoTipoProf then receives 0.
                    objDetalhe.SubItems(2).Text = DescricaoTipoProf(CShort(Val(getParametros.TipoProfissional(intCntr))))
                Else
                    objDetalhe.SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, DescricaoTipoProf(CShort(Val(getParametros.TipoProfissional(intCntr))))))
                End If
                If objDetalhe.SubItems.Count > 3 Then
                    objDetalhe.SubItems(3).Text = ForData(getParametros.SAMDVenc(intCntr), False)
                Else
                    objDetalhe.SubItems.Insert(3, New ListViewItem.ListViewSubItem(Nothing, ForData(getParametros.SAMDVenc(intCntr), False)))
                End If
                If objDetalhe.SubItems.Count > 4 Then
                    objDetalhe.SubItems(4).Text = ForData(getParametros.SAMDVencGAD(intCntr), False)
                Else
                    objDetalhe.SubItems.Insert(4, New ListViewItem.ListViewSubItem(Nothing, ForData(getParametros.SAMDVencGAD(intCntr), False)))
                End If
                intCntr = CShort(intCntr + 1)
            Loop While intCntr <= 20
        End With

    End Sub

    ''' <summary>
    ''' This handler runs on every activation, so the warning appears again whenever the form
    ''' regains focus.
    ''' </summary>
    Private Sub frmPrazoHomologacao_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated
        Dim strMensagem As String
        strMensagem = "O prazo do seu credenciamento está vencido ou" & vbLf
        strMensagem = strMensagem & "a vencer em breve, providencie a renovação da homologação" & vbLf
        strMensagem = strMensagem & "do mesmo junto ao CALMETEC/RS."
        Aviso(strMensagem, Nothing)
    End Sub

    Private Sub cmdAjuda_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAjuda.Click
        ' Text is the form's caption, used as the help key.
        TrataAjuda(Text)
    End Sub

    Private Sub cmdCancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub


End Class
End Namespace
