' Stand-in for PRD1LibC's interface object (VB6 library): the library's own screens and the
' preferences it keeps for the program. Written from its caller NorteNix Util/CInterface.vb, which
' the program reaches from Arquivo › Bancos de Dados, Atualização de Tabelas and Mensagens
' Recebidas, from the "Bancos de Dados" button of Preferências (MDI/Forms/Preferencias.vb) and
' from prProtocolo (UsarTipoEMailCRDprProtocolo); and from NorteNix MDI/Automodulos/GeralPRA.vb,
' which each automodule given the object asks for its MDI window (pMDI). The screens show the stand-in's own data: the
' local tables of the session (GDD) and the messages the session received.
Imports System.Runtime.InteropServices

<ProgId("PRD1LibC.CInterface")>
Public Class CInterface

    Private mbTipoEMailCRD As Boolean = False

    ''' <summary>The program's MDI window.</summary>
    Public ReadOnly Property pMDI As Form
        Get
            Return Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.IsMdiContainer)
        End Get
    End Property

    ''' <summary>
    ''' Takes the preferences of the library's side from the settings file (section [Interface]):
    ''' UsarTipoEMailCRDprProtocolo=1 offers the protocol type "E-mail CRD".
    ''' </summary>
    Public Sub SetaPreferenciasVB6()
        mbTipoEMailCRD = Configuracao.Le("Interface", "UsarTipoEMailCRDprProtocolo") = "1"
    End Sub

    Public ReadOnly Property UsarTipoEMailCRDprProtocolo As Boolean
        Get
            Return mbTipoEMailCRD
        End Get
    End Property

    ''' <summary>The local database of the session: its tables and their rows.</summary>
    Public Sub CarregaManutencaoMDB()
        Using oFrm As New FrmTabelasLocais(CSysCom.Atual.CreateGDD, False)
            oFrm.ShowDialog()
        End Using
    End Sub

    ''' <summary>The session's tables, read again from their file on request.</summary>
    Public Sub CarregaJanelaAtualizacaoTabelas()
        Using oFrm As New FrmTabelasLocais(CSysCom.Atual.CreateGDD, True)
            oFrm.ShowDialog()
        End Using
    End Sub

    Public Sub CarregaListaMensagensRecebidas()
        Using oFrm As New Form With {.Text = "Mensagens Recebidas", .ClientSize = New Size(560, 300), .StartPosition = FormStartPosition.CenterParent,
                                     .MinimizeBox = False, .ShowInTaskbar = False}
            Dim lvwMensagens As New ListView With {.Name = "lvwMensagens", .Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True}
            lvwMensagens.Columns.Add("Recebida em", 130)
            lvwMensagens.Columns.Add("Mensagem", 400)
            For Each oMensagem As KeyValuePair(Of Date, String) In CSysCom.Atual.MensagensRecebidas
                lvwMensagens.Items.Add(New ListViewItem({Format(oMensagem.Key, "dd/MM/yyyy HH:mm:ss"), oMensagem.Value}))
            Next
            oFrm.Controls.Add(lvwMensagens)
            oFrm.ShowDialog()
        End Using
    End Sub

End Class
