' Loads one credentialed person from the person web service by internal number, shows its code,
' trade name and integration status, and lets the user change only that status. The constructor
' stores the number and, in alter mode, calls MontaTela to fill mCredenciadoED. Salvar writes the
' chosen status back into that object and sends it with alteraCredenciado. A successful save
' raises AtualizarLista for the caller, then closes the form.
Imports NorteNix
Imports NorteNix.Util
Imports NorteNix.TypesEnums
Imports SELTETOR

Public Class FrmCredenciado

    'Declaração de Variáveis 
    Private mPessoaRN As CdvPessoaWS.CdvPessoaRNImplClient = Servidor.FunServ.CreateObjWebService(GetType(CdvPessoaWS.CdvPessoaRNImplClient))
    Private mCredenciadoED As CdvPessoaWS.pessoaED

    Private mNroIntCredenciado As Integer

    'Eventos
    Public Event AtualizarLista()


    Public Sub New(ByVal credenciadoED As CdvPessoaWS.pessoaED, ByVal tpTela As tpAcaoTela)

        ' Esta chamada é requerida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        Try
            If credenciadoED IsNot Nothing Then mNroIntCredenciado = credenciadoED.nroIntPessoa
            If tpTela = tpAcaoTela.Alterar Then
                MontaTela()
            End If

        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Public Sub MontaTela()
        Try

            mCredenciadoED = New CdvPessoaWS.pessoaED()
            ' The Specified flag makes the web-service serializer send nroIntPessoa; without it
            ' the key would be left out of the query.
            mCredenciadoED.nroIntPessoaSpecified = True
            mCredenciadoED.nroIntPessoa = mNroIntCredenciado

            mCredenciadoED = mPessoaRN.consulta(mCredenciadoED)
            If mCredenciadoED IsNot Nothing Then
                txtCodCredenciado.Text = mCredenciadoED.codCredenciado.Trim
                txtNomeCredenciado.Text = mCredenciadoED.nomeFantasia

                ' Status codes map to radios: "S" to Sim, "A" to Andamento, any other value to
                ' Não.
                If mCredenciadoED.tpIntegrado.Equals("S") Then
                    rbSim.Checked = True
                ElseIf mCredenciadoED.tpIntegrado.Equals("A") Then
                    rbAndamento.Checked = True
                Else
                    rbNao.Checked = True
                End If
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Function Salvar() As Boolean
        Try
            mCredenciadoED.tpIntegrado = IIf(rbSim.Checked, "S", IIf(rbAndamento.Checked, "A", "N"))
            mPessoaRN.alteraCredenciado(mCredenciadoED)

            Return True
        Catch ex As Exception
            ' After the error is reported the function ends without Return, giving False, so the
            ' OK handler keeps the form open.
            FunGen.TrataErro(ex)
        End Try
    End Function
   
    Private Sub PrOkCancelarAjuda_OKClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrOkCancelarAjuda.OKClick
        Try
            If Salvar() Then
                RaiseEvent AtualizarLista()
                Close()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub
End Class
