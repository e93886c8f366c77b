' A modal dialog captures one address. CarregaForm fills the controls from a ManutEndereco, shows
' the form, and returns an EnderecoED that exists only after OK passes validation. Every field
' edit funnels into TestaDadosCompletos, which decides whether OK and the new-street button are
' enabled. A street search runs through BotaoLogradouro into ucLogradouros1. Picking a result
' copies the street name and code, and leaving the number field looks up the postal code (CEP) for
' that street and number. Changing UF reloads the municipality list, and user edits to
' municipality, country or street text clear the search results so stale street codes are not
' returned.
Option Strict Off
Option Explicit On

Imports NorteNix.Util.Enderecos.ED
Imports NorteNix.Util.Enderecos
Imports NorteNix.Servidor

Namespace Util.Forms
Friend Class CapturaEndereco
	Inherits System.Windows.Forms.Form
#Region "Declarações"
	
	''' <summary>
	''' Set only at the end of the constructor, so opts_CheckedChanged ignores radio events raised
	''' while the designer initializes controls, before mntEndereco exists.
	''' </summary>
	Private mbComponentesInicializados As Boolean = False
	
	''' <summary>
	''' Source of the initial values and behaviour flags; assigned in CarregaForm, so handlers that
	''' read it depend on CarregaForm having run first.
	''' </summary>
	Private mntEndereco As ManutEndereco
	''' <summary>
	''' Result of CarregaForm; stays Nothing unless OKClick validates and builds it, and is reset to
	''' Nothing if building it throws.
	''' </summary>
	Private moEnderecoED As ED.EnderecoED = Nothing
	
	Private NroPar As Boolean
	''' <summary>
	''' Number parsed from txtNro in txtNro_LostFocus and passed to the CEP lookup.
	''' </summary>
	Private Nro As Integer
	
	''' <summary>
	''' Street code of the row picked in the search list; zero means no row was picked, which skips
	''' the CEP lookup by number.
	''' </summary>
	Private CodCorreio As Integer
	
	''' <summary>
	''' True initially and after each search, so the first user edit of the municipality clears CEP
	''' and results once, then stays False until the next search.
	''' </summary>
	Private mbLograd As Boolean
	Private mbPais As Boolean
    ''' <summary>
    ''' Copied from the login state in CarregaForm; TestaDadosCompletos uses it to gate cmdNovo.
    ''' </summary>
    Private mbPermNovo As Boolean
    ''' <summary>
    ''' Makes the Activated handler apply the initial focus only the first time the form activates.
    ''' </summary>
    Private mbAtivo As Boolean = False
#End Region
	
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' In design mode only the component flag is set; runtime defaults are skipped.
        If Not FunGen.DesignMode Then
            mbLograd = True

            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        End If

        mbComponentesInicializados = True
    End Sub
	
#Region "Métodos Públicos"
	Public Function CarregaForm(ByVal objMntEndereco As ManutEndereco, ByVal bComUF As Boolean, ByVal bComMunicipio As Boolean) As ED.EnderecoED
        Try
            mntEndereco = objMntEndereco
            optContenham.Checked = True
            ' Only a logged-in user may create new streets or search statewide.
            mbPermNovo = FunServ.getMTM.Logado
            optEstadual.Enabled = FunServ.getMTM.Logado
            optLocal.Checked = True
            fmBase.Visible = True
            ' The statewide default applies only when statewide search is enabled, so a logged-out
            ' user keeps the local search.
            If mntEndereco.OptEstadualDefault Then
                If optEstadual.Enabled Then
                    optEstadual.Checked = True
                End If
            End If

            ' Countries are loaded before the text is assigned so the text can match a list item.
            CarregaCboPais()
            cboPais.Enabled = mntEndereco.EnderecoComPais
            cboPais.Text = mntEndereco.Pais

            cboUF.Enabled = bComUF
            ' An empty UF defaults to "RS". The handler is then called directly so municipalities
            ' for that UF are loaded before the municipality text is set.
            cboUF.Value = IIf(mntEndereco.UF = "", "RS", mntEndereco.UF)
            cboUF_Change(Me, Nothing)
            cboMunicipio.Enabled = bComMunicipio
            cboMunicipio.Text = mntEndereco.Municipio
            txtLogradouro.Text = mntEndereco.Logradouro
            Dim bAutonumero As Boolean = True


            ' For a non-highway address, the second space-separated word of the complement becomes
            ' the number; e.g. Compl "N 45" splits to {"N","45"} and txtNro shows "45". Otherwise
            ' Nro is used if above zero, else blank.
            If mntEndereco.Compl <> "" And mntEndereco.TipoLogradouro.ToUpper <> "ROD" Then
                Dim Aux() As String = mntEndereco.Compl.Split(" "c)
                If Aux.Length > 1 Then
                    txtNro.Text = Aux(1)
                    bAutonumero = False
                End If

            End If

            If bAutonumero Then
                txtNro.Text = IIf(mntEndereco.Nro > 0, mntEndereco.Nro.ToString, "")
            End If

            txtCompl.Text = mntEndereco.Compl
            txtCEP.Text = mntEndereco.CEP
            ' The CEP of a residential address cannot be edited here.
            If mntEndereco.EnderecoResidencial Then
                txtCEP.ReadOnly = True
            Else
                txtCEP.ReadOnly = False
            End If

            ' A known street code is preloaded as a single list row, so OK can return its codes
            ' without a new search.
            If mntEndereco.CodLogradouro > 0 Then
                PrOkCancelarAjuda1.OKEnabled = True
                ucLogradouros1.AddItem(mntEndereco.Logradouro, mntEndereco.TipoLogradouro, CInt(Val(mntEndereco.CEP)), mntEndereco.Bairro, mntEndereco.CodMunicipio, mntEndereco.CodLogradouro, mntEndereco.CodLogradouroTeltalix, 0, 0)
            Else
                PrOkCancelarAjuda1.OKEnabled = False
            End If
            cmdNovo.Visible = mntEndereco.PodeIncluirLograd

            TestaDadosCompletos()
            ' Blocks until OKClick closes the form or the user cancels; cancelling leaves
            ' moEnderecoED as Nothing.
            Me.ShowDialog()
        Catch excep As System.Exception
            Call FunGen.TrataErro(excep)
        End Try
        Return moEnderecoED

    End Function

    Private Sub CarregaCboPais()
        Try
            cboPais.Clear()
            Call FunEnd.MontaComboPaises(cboPais, False)
        Catch e As Exception
            Throw New Exception(e.Message, e)
        End Try


    End Sub

    Private Sub CarregaCboMunicipio()
        On Error GoTo goErr

        ' Tag records the UF the list was loaded for; reload is skipped for the same UF with a
        ' non-empty list. cboUF_Change clears the list first, so that path always reloads.
        If cboMunicipio.Tag = cboUF.Value AndAlso cboMunicipio.ListCount > 0 Then
            Exit Sub
        End If

        Call cboMunicipio.Clear()

        If Not mntEndereco Is Nothing Then
            Call FunEnd.MontaComboMunicCep(cboMunicipio, cboUF.Value, False, True, False)
            cboMunicipio.Tag = cboUF.Value
        End If


        Exit Sub
goErr:
        ' Re-raises the same error with this method's name appended to the source.
        Err.Raise(Err.Number, Err.Source & " < frmPEndereco.CarregaCboMunicipio", Err.Description)

    End Sub
	
	
#End Region
	
#Region "Eventos dos Componentes"
	Private Sub cboMunicipio_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles cboMunicipio.TextChanged
		
		Try 
			
			' Only a change typed by the user (control has focus) clears CEP and results;
			' programmatic changes only recompute buttons.
			If cboMunicipio.HasFocus Then
				If mbLograd Then
					txtCEP.Text = ""
					ucLogradouros1.Clear() 
					mbLograd = False
				End If
			End If
			
			TestaDadosCompletos()
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub
	
	Private Sub cboPais_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles cboPais.TextChanged
		
		Try 
			
			If cboPais.HasFocus Then
				
				' Outside Brazil, UF, CEP and street search are disabled and the CEP and results
				' are cleared.
				If Not Trim(cboPais.Text) = "BRASIL" Then
					txtCEP.Text = ""
					ucLogradouros1.Clear() 
					cboUF.Enabled = False
					cmdLogradouro.Enabled = False
					txtCEP.Enabled = False
					
					' A typed municipality that matches no list item (empty Value) survives the
					' list being cleared; a selected item is replaced by blank text.
					If cboMunicipio.ListCount > 0 Then
						Dim sMunicipio As String = ""
						If cboMunicipio.Value = "" Then
							
							sMunicipio = Trim(cboMunicipio.Text)
						End If
						cboMunicipio.Clear()
						cboMunicipio.Text = sMunicipio
					End If
					
					TestaDadosCompletos()
				Else
					
					cboUF.Enabled = True
					txtCEP.Enabled = True
					' Back in Brazil, municipalities are reloaded for the current UF only if the
					' list was emptied.
					If cboMunicipio.ListCount = 0 Then
						cboUF_Change(cboUF, Nothing)
					End If
					
				End If
			End If
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
		
	End Sub
	
	''' <summary>
	''' Any UF change invalidates the search and municipality. OK falls back to EnderecoSemCodigos,
	''' and the municipality handler then recomputes the buttons.
	''' </summary>
	Public Sub cboUF_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles cboUF.TextChanged
		
		Try 
			cmdLogradouro.Enabled = True
			cmdNovo.Enabled = False
			PrOkCancelarAjuda1.OKEnabled = mntEndereco.EnderecoSemCodigos
			
			cboMunicipio.Clear()
			CarregaCboMunicipio()
			cboMunicipio_Change(cboMunicipio, Nothing)
			
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub
	
	Private Sub cmdLogradouro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdLogradouro.Click
		Try 
			' The form is disabled while the search runs, and Finally re-enables it even when the
			' search throws.
			Me.Enabled = False
			Call BotaoLogradouro()
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        Finally
            Me.Enabled = True
		End Try
		
	End Sub

    Private Sub lblContenham_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblContenham.Click
        optContenham.Checked = True

    End Sub
	
	Private Sub lblExata_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblExata.Click
        optExata.Checked = True

    End Sub
	Private Sub lblIniciam_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles lblIniciam.Click
        optIniciam.Checked = True
    End Sub
	
	Private Sub BotaoLogradouro()
		Dim strLog As String = ""
        Dim tipoPesqLogradouro As TiposPesquisaLogradouro

		' A search needs some street text and a municipality selected from the list, because its
		' code is passed to the search.
		If Trim(txtLogradouro.Text) = "" Then
			Call FunGen.Aviso("Informe pelo menos uma parte do logradouro!", txtLogradouro)
			Exit Sub
		End If

        If cboMunicipio.ListIndex < 0 Then
            FunGen.Aviso("Selecione um município", Nothing)
            Exit Sub
        End If
    
		' A leading type word is stripped first, so "RUA FLORES" searches "FLORES".
		txtLogradouro.Text = EliminaTipoLogradouro(txtLogradouro.Text)
		' Pattern per option: "FLORES" becomes "FLORES%" (starts with), "%FLORES%" (contains) or
		' "FLORES" (exact).
		If optIniciam.Checked Then
			strLog = txtLogradouro.Text & "%"
			
		ElseIf optContenham.Checked Then 
			strLog = "%" & txtLogradouro.Text & "%"
			
		ElseIf optExata.Checked Then 
			strLog = txtLogradouro.Text
		End If
		
		' Scope is local or statewide by radio, and DNE when neither is checked.
		If optLocal.Checked Then
            tipoPesqLogradouro = TiposPesquisaLogradouro.Local
			
		ElseIf optEstadual.Checked Then 
            tipoPesqLogradouro = TiposPesquisaLogradouro.Estadual
		Else
            tipoPesqLogradouro = TiposPesquisaLogradouro.DNE
        End If
		ucLogradouros1.Localizar2(CInt(cboMunicipio.Value), strLog, tipoPesqLogradouro, "", True, mntEndereco.MostrarSomenteComBairo)
		' A statewide search error is shown in the status line instead of the column caption.
		If ucLogradouros1.UltimaMsgErro <> "" And optEstadual.Checked Then
			ucLogradouros1.SetaInfoStatus(ucLogradouros1.UltimaMsgErro)
			fmBase.Visible = True
			ucLogradouros1.SetaInfoColuna("")
		Else
			Dim strMsg As String = ""
			If optExata.Checked Then
				strMsg = "Logradouros iguais à '" & txtLogradouro.Text & "'"
				
			ElseIf optIniciam.Checked Then 
				strMsg = "Logradouros que iniciam com '" & txtLogradouro.Text & "'"
				
			Else
				strMsg = "Logradouros que possuem a expressão '" & txtLogradouro.Text & "'"
				
			End If
			ucLogradouros1.SetaInfoColuna(strMsg) 
			
		End If
		' Re-arms the one-time clearing done by cboMunicipio_Change.
		mbLograd = True
		
		
	End Sub
	
	''' <summary>
	''' Drops the first word when it is a known street type. InStr("RUA", sTemp) is true when that
	''' word is a prefix or other substring of the type name, so "R FLORES" yields "FLORES".
	''' Comparisons are case-sensitive, text without a space is returned unchanged, and an unknown
	''' first word is kept, e.g. "BECO X" stays "BECO X".
	''' </summary>
	Private Function EliminaTipoLogradouro(ByVal sLograd As String) As String
		Dim sTemp As String
		Dim sLograd2 As String
		Dim i As Short
		
		sTemp = Trim(sLograd)
		i = InStr(sTemp, " ")
		
		If i = 0 Then
			EliminaTipoLogradouro = sLograd
		Else
			sTemp = Mid(sTemp, 1, i - 1)
			
			sLograd2 = Mid(sLograd, i)
			
			If sTemp = "AVENIDA" Or sTemp = "AV" Then
				sTemp = ""
				
			ElseIf InStr("RUA", sTemp) Then 
				sTemp = ""
				
			ElseIf InStr("RODOVIA", sTemp) Then 
				sTemp = ""
				
			ElseIf InStr("ESTRADA", sTemp) Then 
				sTemp = ""
				
			ElseIf InStr("LARGO", sTemp) Then 
				sTemp = ""
				
			ElseIf sTemp = "PRACA" Or sTemp = "PCA" Then 
				sTemp = ""
			End If
			
			EliminaTipoLogradouro = Trim(sTemp & sLograd2)
		End If
	End Function
	
	Private Sub cmdNovo_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdNovo.Click
		
		Dim iCodMunic As Integer
		Dim sUF As String
		Dim sNomeMunic As String

        Try
			optIniciam.Checked = True
			' ValueCol picks the column Value reads: column 0 gives the municipality name, column
			' 1 its code. It is left at 1, which the rest of the form reads as the code.
			cboMunicipio.ValueCol = 0
			sNomeMunic = cboMunicipio.Value
			cboMunicipio.ValueCol = 1
			iCodMunic = cboMunicipio.Value
			
			sUF = cboUF.Value
			ucLogradouros1.NovoLogradouro(iCodMunic, sNomeMunic, sUF)
			
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub
	
	Private Sub CapturaEndereco_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If mbAtivo Then
            Exit Sub
        End If
        mbAtivo = True
		' Focus is set in Activated because controls cannot take focus before the form is shown.
		Select Case mntEndereco.FocoInicial
			Case ManutEndereco.OpcoesDeFocoInicial.Logradouro
				txtLogradouro.Focus()
			Case ManutEndereco.OpcoesDeFocoInicial.Municipio
				cboMunicipio.Focus()
			Case ManutEndereco.OpcoesDeFocoInicial.Pais
				cboPais.Focus()
		End Select
	End Sub
	
	Private Sub txtNro_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles txtNro.TextChanged
		
		Try 
			TestaDadosCompletos()
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub
	
	Private Sub ucLogradouros1_ListClear(ByVal sender As Object, ByVal e As System.EventArgs) Handles ucLogradouros1.ListClear
		
		Try 
			ucLogradouros1.SetaInfoColuna("")
			
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub
	
	Private Sub ucLogradouros1_lvwClick(ByVal sender As Object, ByVal e As NorteNix.Controls.Listas.prDataGrid.SelectionChangedEventArgs) Handles ucLogradouros1.lvwClick
		Try 
			' Pending messages are processed first, so the grid's selection is settled before its
			' properties are read.
			Application.DoEvents()
			
			txtLogradouro.Text = ucLogradouros1.NomeLograd
			CodCorreio = ucLogradouros1.CodCorreio
			
			' A highway takes a kilometre of up to 4 digits; any other street takes a number of up
			' to 5.
			If ucLogradouros1.TipoLOGRAD = "ROD" Then
				txtNro.MaxLength = 4
				txtNro.LabelText = "Km:"
			Else
				txtNro.MaxLength = 5
				txtNro.LabelText = "Número:"
			End If
			
			' Called directly to refresh the CEP for the newly picked street with the number
			' already typed.
			txtNro_LostFocus(txtNro, Nothing)
			TestaDadosCompletos()
			
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub
	
	Private Sub opts_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles optEstadual.CheckedChanged, optLocal.CheckedChanged
		Try 
			If mbComponentesInicializados Then
				' Both radios raise CheckedChanged on a switch; only the newly checked one clears
				' the results, since a different scope invalidates them.
				If eventSender.Checked Then
                    Call ucLogradouros1.Clear()
                    PrOkCancelarAjuda1.OKEnabled = mntEndereco.EnderecoSemCodigos
                End If

            End If
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub

    Private Sub txtCep_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles txtCEP.TextChanged

        Try
            TestaDadosCompletos()
        Catch exc As Exception
            Call FunGen.TrataErro(exc)
        End Try

    End Sub

    Private Sub TestaDadosCompletos()

        ' Brazil with a municipality code above zero: with an empty street, OK is allowed unless
        ' the street is required. With a number or complement plus a CEP, OK is allowed if the
        ' list has rows, else only per EnderecoSemCodigos. Without a municipality code, free
        ' municipality text allows OK only per EnderecoSemCodigos. For another listed country, OK
        ' needs municipality and street text.
        If cboPais.Text = "BRASIL" Then
            If Val(cboMunicipio.Value) > 0 Then
                cmdNovo.Enabled = mbPermNovo
                If txtLogradouro.Text = "" Then
                    PrOkCancelarAjuda1.OKEnabled = Not mntEndereco.LogradouroObrigatorio

                ElseIf (Val(txtNro.Text) > 0 Or Trim(txtCompl.Text) <> "") And txtCEP.Text <> "" Then
                    If ucLogradouros1.lvwCount > 0 Then
                        PrOkCancelarAjuda1.OKEnabled = True
                    Else
                        PrOkCancelarAjuda1.OKEnabled = mntEndereco.EnderecoSemCodigos
                        ' Enter runs the street search while the address still lacks list codes.
                        Me.AcceptButton = cmdLogradouro
                    End If
                Else

                    PrOkCancelarAjuda1.OKEnabled = mntEndereco.EnderecoSemCodigos

                End If
            Else
                cmdNovo.Enabled = False


                If cboMunicipio.Text <> "" Then
                    PrOkCancelarAjuda1.OKEnabled = mntEndereco.EnderecoSemCodigos
                Else
                    PrOkCancelarAjuda1.OKEnabled = False
                End If
                Me.AcceptButton = cmdLogradouro
            End If
        ElseIf cboPais.Value = "" Then
            PrOkCancelarAjuda1.OKEnabled = False
        Else
            If cboMunicipio.Text <> "" And txtLogradouro.Text <> "" Then
                PrOkCancelarAjuda1.OKEnabled = True
            Else
                PrOkCancelarAjuda1.OKEnabled = False
            End If
        End If
    End Sub

    Private Sub txtCompl_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles txtCompl.TextChanged

        Try
            TestaDadosCompletos()
        Catch exc As Exception
            Call FunGen.TrataErro(exc)
        End Try

    End Sub
	
	Private Sub txtLogradouro_Change(ByVal Sender As Object, ByVal e As EventArgs) Handles txtLogradouro.TextChanged
		
		Try 
            ' Typing a street while results are shown discards them, because the codes would no
            ' longer match the text.
            If txtLogradouro.HasFocus Then
                If ucLogradouros1.lvwCount > 0 Then
                    ucLogradouros1.Clear()
                    PrOkCancelarAjuda1.OKEnabled = mntEndereco.EnderecoSemCodigos
                End If
            End If

            ' The option captions echo the current text so each search mode shows what it will
            ' match.
            lblIniciam.Text = "Logradouros que iniciem com '" & txtLogradouro.Text & "'."
            lblContenham.Text = "Logradouros que contenham '" & txtLogradouro.Text & "'."
            lblExata.Text = "Logradouros que sejam iguais à '" & txtLogradouro.Text & "'."

            TestaDadosCompletos()

        Catch exc As Exception
            Call FunGen.TrataErro(exc)
        End Try

	End Sub
	
	Private Sub txtLogradouro_GotFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtLogradouro.GotFocus
		Try 
			Me.AcceptButton = cmdLogradouro
			
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub
	Private Sub txtNro_LostFocus(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles txtNro.LostFocus
		
		Dim sCep As Object
		Try 
			' Outside Brazil the number triggers no CEP lookup.
			If cboPais.Text = "BRASIL" Then
				Nro = CInt(Val(txtNro.Text))
				' With no number or no picked street code, the CEP falls back to the list's CEP,
				' if the list has rows.
				If Nro = 0 Or CodCorreio = 0 Then
					If ucLogradouros1.lvwCount > 0 Then
						txtCEP.Text = ucLogradouros1.CEP
					End If
					
					TestaDadosCompletos()
					Exit Sub
				End If
				
				' Looks up the CEP for this street code and number; a result above zero is used,
				' otherwise the list's CEP is kept.
				sCep = FunEnd.PesqCepCorreio(CodCorreio, Nro)
				
				If Val(sCep) > 0 Then
					txtCEP.Text = sCep
					TestaDadosCompletos()
				Else
					txtCEP.Text = ucLogradouros1.CEP
					TestaDadosCompletos()
				End If
				
			End If
			
		Catch exc As Exception 
            Call FunGen.TrataErro(exc)
        End Try
		
	End Sub
	
	Private Sub PrOkCancelarAjuda1_OKClick(ByVal sender As Object, ByVal e As EventArgs) Handles PrOkCancelarAjuda1.OKClick
		
		Try 
			
			Dim sErro As String = ""
			
			' Buttons are recomputed before validating, so a stale enabled state cannot slip
			' through.
			TestaDadosCompletos()
			If Not PrOkCancelarAjuda1.OKEnabled Then
				Exit Sub
			End If
			
			If cboPais.Text = "BRASIL" Then
				
                If Val(cboMunicipio.Value) = 0 Then
                    Call FunGen.Aviso("Informe Município válido!", cboMunicipio)
                    Exit Sub
                ElseIf txtLogradouro.Text = "" Then

                    ' Without a street, number, complement and CEP must all be empty.
                    If Val(txtNro.Text) > 0 Then
                        Call FunGen.Aviso("Logradouro não informado: não informe o número!", txtNro)
                        Exit Sub
                    ElseIf txtCompl.Text <> "" Then
                        Call FunGen.Aviso("Logradouro não informado: não informe o complemento!", txtCompl)
                        Exit Sub
                    ElseIf Val(txtCEP.Text) > 0 Then
                        Call FunGen.Aviso("Logradouro não informado: não informe o CEP!", txtCEP)
                        Exit Sub
                    End If
                Else

                    ' With a street, the number must pass NumeroValido, a highway needs a km above
                    ' zero, and the CEP must be numeric and valid for the selected UF.
                    If Not mntEndereco.NumeroValido(CInt(Val(txtNro.Text))) Then
                        Call FunGen.Aviso("Informe um número válido", txtNro)
                        Exit Sub
                    End If

                    If ucLogradouros1.TipoLOGRAD = "ROD" And Val(txtNro.Text) = 0 Then
                        Call FunGen.Aviso("Informe o quilômetro", txtNro)
                        Exit Sub
                    End If

                    If Not IsNumeric(txtCEP.Text) Then
                        Call FunGen.Aviso("Informe um CEP válido", txtCEP)
                        Exit Sub
                    End If

                    If cboUF.Value = "" Then
                        Call FunGen.Aviso("UF Inválida.", Nothing)
                        Exit Sub
                    End If

                    If Not FunEnd.CepValido(cboUF.Value, CInt(Val(txtCEP.Text)), sErro) Then
                        Call FunGen.Aviso(sErro, txtCEP)
                        Exit Sub
                    End If
                End If
			End If
			
			moEnderecoED = New ED.EnderecoED
			
			moEnderecoED.Pais.NomePais = cboPais.Text
			' Column 1 of the country combo is read as the numeric country code.
			moEnderecoED.Pais.CodigoPais = CInt(cboPais.Value(1))
            moEnderecoED.Logradouro.Municipio.NomeMunicipio = cboMunicipio.Text
            moEnderecoED.Logradouro.Municipio.CodigoMunicipio = CInt(Val(cboMunicipio.Value))
			
			If cboPais.Text.ToUpper = "BRASIL" Then
				' UF is stored only for Brazil; other countries get an empty UF.
				moEnderecoED.Logradouro.Municipio.UF = cboUF.Value
			Else
				moEnderecoED.Logradouro.Municipio.UF = ""
			End If
			moEnderecoED.Logradouro.NomeLogradouro = txtLogradouro.Text
			' Street codes, type and bairro come from the search list, while the name, number and
			' CEP come from the text boxes.
			moEnderecoED.Logradouro.CodigoLogradouro = ucLogradouros1.CodLograd
			moEnderecoED.Logradouro.TipoLogradouro = ucLogradouros1.TipoLOGRAD
			moEnderecoED.Logradouro.CodigoLogradouroCorreio = ucLogradouros1.CodCorreio
			moEnderecoED.Nro = CInt(Val(txtNro.Text))
			moEnderecoED.Complemento = Trim(txtCompl.Text)
			moEnderecoED.Logradouro.CEP = txtCEP.Text
            moEnderecoED.Logradouro.Bairro = ucLogradouros1.BairroInicial

            ' Closing ends ShowDialog, so CarregaForm returns the built object.
            Me.Close()

        Catch exc As Exception
            Call FunGen.TrataErro(exc)
            moEnderecoED = Nothing
        End Try
		
	End Sub
#End Region
	
End Class
End Namespace
