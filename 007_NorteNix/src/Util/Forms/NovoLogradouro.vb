' Dialog that registers a new street for a caller-given municipality through the mainframe SGILOG
' transaction and hands back the created record. CapturaNovoLogradouro stores the municipality
' code, name, state and CEP in fields, then shows the form modally. The two combo handlers switch
' the inputs between name/neighbourhood mode and highway prefix/number mode. cmdOK_Click validates
' the inputs, fills the outgoing E01 fields, sends the transaction and builds a LogradouroED from
' the returned S01 fields. That record is written to the local table and is what
' CapturaNovoLogradouro returns.
Imports NorteNix.Servidor.Mainframe.TransacaoCobol
Imports NorteNix.VBant
Imports NorteNix.Util.Enderecos
Imports NorteNix.Util.Enderecos.ED
Imports NorteNix.Servidor
Imports System.Windows.Forms
Imports NorteNix.Servidor.Cliente

Namespace Util.Forms
Friend Class NovoLogradouro
	Inherits System.Windows.Forms.Form
	Dim mbComponentesInicializados As Boolean = False
	''' <summary>
	''' Result of the dialog: assigned only in cmdOK_Click after the transaction succeeds, so it
	''' stays Nothing when the user cancels or the send fails.
	''' </summary>
	Dim edLograd As LogradouroED = Nothing
	''' <summary>
	''' CodMunic, CEP, NomeMunic and UF are copied in by CapturaNovoLogradouro before ShowDialog, so
	''' the handlers see caller values only when the form is opened through that function.
	''' </summary>
	Dim CodMunic As Integer
	Dim CEP As Object
	Dim NomeMunic As String
	Dim UF As String
	''' <summary>
	''' Guards the Activated handler so the municipality name is filled only on the first
	''' activation, not each time the form regains focus.
	''' </summary>
	Dim mbAtivo As Boolean = False
	''' <summary>
	''' Layout of the SGILOG transaction: Cout holds the E01 fields this form fills and sends, Cin
	''' the S01 fields read back after a successful call.
	''' </summary>
	Private Class CSgiLog
		Inherits NorteNix.Servidor.Mainframe.TransacaoCobol


		Protected Overrides Sub InicializaCampos()

			Dim tamanho As Integer


			sTransacao = "SGILOG"
			sWindow = "GID"

			Call DefineHeader90(sTransacao, Cin, Cout)

			Cout.Item("HDR-VERSAO-LAYOUT").Valor = 3    'Versão da transação de IMEDIATO

			' Field definitions for each direction start from that direction's header size, in the
			' order listed, each with its width and picture.
			tamanho = SIZE_NOVO_HDR_IN
			DefineCampos(Cin, "S01_TIPO_RUA", 6, PIC_ALFA, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cin, "S01_NOME_RUA", 40, PIC_ALFA, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cin, "S01_NOME_BAIRRO", 20, PIC_ALFA, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cin, "S01_COD_MUNICIPIO", 5, PIC_NUM, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cin, "S01_COD_LOGRADOURO", 5, PIC_NUM, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cin, "S01_CEP_EBCT", 8, PIC_NUM, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cin, "S01_PRC_LOGR", 8, PIC_NUM, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cin, "S01_IND_TRECHO", 1, PIC_NUM, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cin, "S01_INATIVO", 1, PIC_NUM, tamanho, False, 0, "", True, True, False)

			tamanho = SIZE_NOVO_HDR_OUT
			DefineCampos(Cout, "E01_TIPO_RUA", 6, PIC_ALFA, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cout, "E01_NOME_RUA", 40, PIC_ALFA, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cout, "E01_NOME_BAIRRO", 20, PIC_ALFA, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cout, "E01_COD_MUNICIPIO", 5, PIC_NUM, tamanho, False, 0, "", True, True, False)
			DefineCampos(Cout, "E01_CEP", 8, PIC_ALFA, tamanho, False, 0, "", True, True, False)

		End Sub


	End Class
#Region "Windows Form Designer generated code "
	Public Sub New()

		MyBase.New()
		'Chamada requerida pelo Windows Form Designer
		InitializeComponent()
		' Lists are filled only at run time; each entry pairs a display label with the short code
		' the handlers compare against Value, e.g. RODOVIA with ROD, and the main list's OUTROS
		' entry (OT) opens the full list in cboTipo.
		If FunGen.DesignMode = False Then
			Me.cboTipoPrinc.setContents("AVENIDA|AV??ESTRADA|ESTR??RODOVIA|ROD??RUA|RUA??OUTROS|OT")

			Me.cboTipo.setContents("ACESSO|AC??ALAMEDA|AL??AVENIDA|AV??BALNEARIO|BALN??BECO|BC??CAMINHO|CAM??COLONIA|COLON??ACESSO SECUND.|AS??" & "CONJUNTO|CJ??DESCIDA|DESC??DISTRITO|DISTR??BELVEDERE|BV??ESCADARIA|ESC??" & "ESTRADA|ESTR??GALERIA|GL??CANAL|CN??ILHA|ILHA??JARDIM|JD??LADEIRA|LAD??LARGO|" & "LG??LINHA|LINHA??LOTEAMENTO|LOT??OUTROS|OUTROS??PARQUE|PRQ??PASSARELA|PASS??" & "PASSAGEM|PSG??PICADA|PICADA??POVOADO|POVD??PRACA|PCA??QUADRA|QD??PASSEIO|" & "PSO??RESIDENCIAL|RES??RODOVIA|ROD??ROTULA|ROT??RUA|RUA??SETOR|ST??SUPER QUADRA|" & "SQ??TRAVESSA|TV??TRAVESSÃO|TVSAO??TREVO|TREVO??UNIDADE VICINAL|UV??" & "VIA|VIA??VIADUTO|VDT??VIA ACESSO|VA??VIELA|VIELA??VILA|VL??ZONA|ZN??")
		End If
		'Inicializa variáveis que indicam que todos os componentes foram inicializados
		mbComponentesInicializados = True
	End Sub
#End Region
	''' <summary>
	''' Runs when a type is picked in the secondary list; it clears the inputs and repeats the same
	''' mode switch as cboTipoPrinc_Change, so the two branches must be kept alike.
	''' </summary>
	Private Sub cboTipo_Change(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cboTipo.TextChanged
		Try

			txtNome.Text = ""
			txtBairro.Text = ""
			txtCEP.Text = ""
			' Highway mode: Nome becomes a 3-character prefix and Bairro a 3-digit number; the
			' caller's CEP is prefilled and stays editable only when Val gives 0.
			If cboTipo.Value = "ROD" Then
				txtNome.MaxLength = 3
				txtNome.LabelText = "&Prefixo:"
				txtBairro.MaxLength = 3
				txtBairro.LabelText = "&Nro Rod.:"
				txtBairro.Tipo = NorteNix.Controls.TipoDigitacao.Mascarado
				txtBairro.Mask = "%%%"
				txtCEP.Text = CEP
				txtCEP.Enabled = (Val(CEP) = 0)
				txtDica.Text = "Ex: para cadastrar a rodovia RS 040, coloque no campo Prefixo" & Chr(13) & Chr(10) & "" & Chr(34) & "RS" & Chr(34) & " e no campo Nro Rod " & Chr(34) & "040" & Chr(34)
			Else
				txtNome.MaxLength = 40
				txtNome.LabelText = "&Nome:"
				txtBairro.MaxLength = 20
				txtBairro.LabelText = "&Bairro:"
				txtBairro.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumerosEspacoHifen
				txtBairro.Mask = ""
				txtCEP.Text = ""
				txtCEP.Enabled = True
				txtDica.Text = "DICA: não coloque no campo Nome o tipo do logradouro." & Chr(13) & Chr(10) & "Ex: para cadastrar " & Chr(34) & "Av. Bento Goncalves" & Chr(34) & " coloque" & Chr(13) & Chr(10) & "no campo Nome somente " & Chr(34) & "Bento Goncalves" & Chr(34)
			End If
			txtNome.Enabled = True
			txtBairro.Enabled = True
			' Top 92 places the frame lower than the 60 used by cboTipoPrinc_Change, leaving room
			' for the secondary combo, which is visible only when the main type is OT.
			framDados.Visible = True
			framDados.Top = 92

		Catch excpt As Exception
			FunGen.TrataErro(excpt)
		End Try
	End Sub
	Private Sub cboTipoPrinc_Change(ByVal Sender As System.Object, ByVal e As System.EventArgs) Handles cboTipoPrinc.TextChanged
		Try

			txtNome.Text = ""
			txtBairro.Text = ""
			txtCEP.Text = ""
			' OT hides the data frame and waits for a pick in cboTipo, whose handler shows the
			' frame again.
			If cboTipoPrinc.Value = "OT" Then
				cboTipo.Enabled = True
				txtNome.Enabled = False
				txtBairro.Enabled = False
				txtCEP.Enabled = False
				framDados.Visible = False
				cboTipo.Visible = True
				lblOutros.Visible = True
			Else
				cboTipo.Enabled = False
				framDados.Top = 60
				framDados.Visible = True
				txtNome.Enabled = True
				txtBairro.Enabled = True
				txtCEP.Enabled = True
				cboTipo.Visible = False
				lblOutros.Visible = False
			End If
			' Also runs for OT, which leaves the fields in name mode until cboTipo_Change sets
			' them.
			If cboTipoPrinc.Value = "ROD" Then
				txtNome.MaxLength = 3
				txtNome.LabelText = "&Prefixo:"
				txtBairro.MaxLength = 3
				txtBairro.LabelText = "&Nro Rod.:"
				txtBairro.Tipo = NorteNix.Controls.TipoDigitacao.Mascarado
				txtBairro.Mask = "%%%"
				txtCEP.Text = CEP
				txtCEP.Enabled = (Val(CEP) = 0)
				txtDica.Text = "Ex: para cadastrar a rodovia RS 040, coloque no campo Prefixo" & Chr(13) & Chr(10) & "" & Chr(34) & "RS" & Chr(34) & " e no campo Nro Rod " & Chr(34) & "040" & Chr(34)
			Else
				txtNome.MaxLength = 40
				txtNome.LabelText = "&Nome:"
				txtBairro.MaxLength = 20
				txtBairro.LabelText = "&Bairro:"
				txtBairro.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumerosEspacoHifen
				txtBairro.Mask = ""
				txtCEP.Text = ""
				txtCEP.Enabled = True
				txtDica.Text = "DICA: não coloque no campo Nome o tipo do logradouro." & Chr(13) & Chr(10) & "Ex: para cadastrar " & Chr(34) & "Av. Bento Goncalves" & Chr(34) & " coloque" & Chr(13) & Chr(10) & "no campo Nome somente " & Chr(34) & "Bento Goncalves" & Chr(34)
			End If

		Catch excpt As Exception
			FunGen.TrataErro(excpt)
		End Try
	End Sub
	Private Sub txtNome_KeyPress(ByVal Sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNome.KeyPress
		Try

			'numeros somente no caso de rodovias
			If Asc(e.KeyChar) >= Asc("0") And Asc(e.KeyChar) <= Asc("9") Then
				' Digits are accepted only after an "RS " or "BR " prefix and only while the text
				' is shorter than 6 characters: "RS 04" takes one more digit to become "RS 040",
				' after which digits are refused.
				If Microsoft.VisualBasic.Left(txtNome.Text, 3) <> "RS " And Microsoft.VisualBasic.Left(txtNome.Text, 3) <> "BR " Then
					Call Beep()
					' Setting KeyChar to Chr(0) discards the key; non-digit keys pass untouched.
					e.KeyChar = Chr(0)
				ElseIf Len(txtNome.Text) >= 6 Then
					Call Beep()
					e.KeyChar = Chr(0)
				End If
			End If

		Catch excpt As Exception
			FunGen.TrataErro(excpt)
		End Try
	End Sub
	Private Sub cmdOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdOk.Click
        Try

            Dim msgErro As String = ""

            'Construir a transacao SGILOG
            Dim ObjTrans As New CSgiLog


            ' Checks run in this order and stop at the first failure, leaving the dialog open:
            ' type, then name, then highway number, then CEP against the UF the caller gave.
            If (cboTipoPrinc.Value = "" And cboTipo.Value = "") Or (cboTipoPrinc.Value = "OT" And cboTipo.Value = "") Then
                FunGen.Aviso("Tipo invalido", cboTipo)
                Exit Sub
            End If
            If Trim(txtNome.Text) = "" Then
                If cboTipo.Value = "ROD" Then
                    FunGen.Aviso("Prefixo inválido", txtNome)
                Else
                    FunGen.Aviso("Nome inválido", txtNome)
                End If
                Exit Sub
            ElseIf ((cboTipo.Value = "ROD" And (cboTipoPrinc.Value = "OT" Or cboTipoPrinc.Value = "")) Or cboTipoPrinc.Value = "ROD") And Val(txtBairro.Text) = 0 Then
                FunGen.Aviso("Número inválido", txtNome)
                Exit Sub
                'A UF de destino foi passada pelo programa que chamou janela
            ElseIf FunEnd.CepValido(UF, CInt(Val(txtCEP.Text)), msgErro) = False Then
                FunGen.Aviso(msgErro, txtCEP)
                Exit Sub
            End If

            'Em vez de tratar identicamente como rodovias, ruas e avenidas nao estava funcionando
            If (cboTipo.Value = "ROD" And (cboTipoPrinc.Value = "OT" Or cboTipoPrinc.Value = "")) Or cboTipoPrinc.Value = "ROD" Then
                ' The secondary combo's code is sent only when it has text and the main combo is
                ' "OT" or blank; otherwise the main combo's code is sent.
                If cboTipo.Text = "" Or (cboTipoPrinc.Value <> "OT" And cboTipoPrinc.Value <> "") Then
                    ObjTrans.Cout.Item("E01_TIPO_RUA").Valor = cboTipoPrinc.Value
                Else
                    ObjTrans.Cout.Item("E01_TIPO_RUA").Valor = cboTipo.Value
                End If
                ' Prefix and number are joined with one space, so "RS" and "040" are sent as "RS
                ' 040" with a blank bairro.
                ObjTrans.Cout.Item("E01_NOME_RUA").Valor = Trim(txtNome.Text) & " " & txtBairro.Text
                ObjTrans.Cout.Item("E01_NOME_BAIRRO").Valor = ""
                ObjTrans.Cout.Item("E01_COD_MUNICIPIO").Valor = CodMunic
                ObjTrans.Cout.Item("E01_CEP").Valor = txtCEP.Text
            Else
                If cboTipo.Text = "" Or (cboTipoPrinc.Value <> "OT" And cboTipoPrinc.Value <> "") Then
                    ObjTrans.Cout.Item("E01_TIPO_RUA").Valor = cboTipoPrinc.Value
                Else
                    ObjTrans.Cout.Item("E01_TIPO_RUA").Valor = cboTipo.Value
                End If

                ' Other types send name and bairro exactly as typed; only the highway branch trims
                ' the name.
                ObjTrans.Cout.Item("E01_NOME_RUA").Valor = txtNome.Text
                ObjTrans.Cout.Item("E01_NOME_BAIRRO").Valor = txtBairro.Text
                ObjTrans.Cout.Item("E01_COD_MUNICIPIO").Valor = CodMunic
                ObjTrans.Cout.Item("E01_CEP").Valor = txtCEP.Text
            End If

            'Executa transacao SGILOG
            If FunServ.EnviaTransacaoH90(Me, New TransacaoCobolVB6(ObjTrans), True) = False Then
                Exit Sub
            End If

            'tudo ok, atualiza tabela local e unload
            edLograd = New LogradouroED
            ' The record is built from the S01 response fields rather than the inputs, so it
            ' carries the street code and other values returned by the transaction.
            edLograd.TipoLogradouro = ObjTrans.Cin.Item("S01_TIPO_RUA").Valtrim
            edLograd.NomeLogradouro = ObjTrans.Cin.Item("S01_NOME_RUA").Valtrim
            edLograd.Bairro = ObjTrans.Cin.Item("S01_NOME_BAIRRO").Valtrim
            edLograd.Municipio.CodigoMunicipio = ObjTrans.Cin.Item("S01_COD_MUNICIPIO").Valtrim
            edLograd.CodigoLogradouro = ObjTrans.Cin.Item("S01_COD_LOGRADOURO").Valtrim
            edLograd.CodigoLogradouroCorreio = ObjTrans.Cin.Item("S01_PRC_LOGR").Valtrim
            edLograd.Trecho = ObjTrans.Cin.Item("S01_IND_TRECHO").Valtrim
            edLograd.CEP = ObjTrans.Cin.Item("S01_CEP_EBCT").Valtrim
            edLograd.Inativo = ObjTrans.Cin.Item("S01_INATIVO").Valtrim

            ' A failed local update only warns; the dialog still closes and the record is still
            ' returned.
            If FunEnd.AtualizaTabLogradouro(edLograd) = False Then
                MsgBox("Não foi possivel atualizar a BASE LOCAL!", MsgBoxStyle.Exclamation)
            End If
            Me.Close()


        Catch excpt As Exception
            FunGen.TrataErro(excpt)

        End Try
    End Sub


    Private Sub cmdCancelar_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCancelar.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Entry point for callers: the ByRef arguments are only read, never written back; it returns
    ''' the new record, or Nothing if the dialog closes before a transaction succeeds.
    ''' </summary>
    Public Function CapturaNovoLogradouro(ByRef iCodMunic As Integer, ByRef sNomeMunic As String, ByRef sUF As String, ByRef vCEP As Object) As LogradouroED
        Try
            NomeMunic = sNomeMunic
            CodMunic = iCodMunic
            UF = sUF
            CEP = vCEP
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.ShowDialog()

        Catch excpt As Exception
            FunGen.TrataErro(excpt)
            Me.Close()

        End Try
        Return edLograd
    End Function
    ''' <summary>
    ''' The name is filled here rather than in the constructor because NomeMunic is set only by
    ''' CapturaNovoLogradouro, after construction.
    ''' </summary>
    Private Sub NovoLogradouro_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If mbAtivo Then Exit Sub
        mbAtivo = True
        'Preenche os campos da tela
        txtMunic.Text = NomeMunic
    End Sub
End Class
End Namespace
