''' <summary>
''' Asks for the number of the vehicle's certidão de baixa. The caller shows it, then reads
''' temCertidao and veiculoED; saving the vehicle is left to the caller.
''' </summary>
Public Class FrmCertidaoBaixa

#Region " Propriedades "
    Private m_veiculoED As CdvVeiculoSoapWS.veiculoED
    ''' <summary>
    ''' The vehicle read from the service, with txtCertidaoBaixa set when the user saved one.
    ''' </summary>
    Public ReadOnly Property veiculoED() As CdvVeiculoSoapWS.veiculoED
        Get
            Return m_veiculoED
        End Get
    End Property

    Private m_temCertidao As Boolean
    ''' <summary>
    ''' False unless Salvar accepted a number; closing the window any other way leaves it False.
    ''' </summary>
    Public ReadOnly Property temCertidao() As Boolean
        Get
            Return m_temCertidao
        End Get
    End Property
#End Region

#Region " Metodos "
    ''' <summary>
    ''' When the vehicle cannot be read the form disposes itself, so callers test IsDisposed.
    ''' </summary>
    Public Sub New(ByVal nroIntVeiculo As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try
            Dim ws As CdvVeiculoSoapWS.VeiculoSoapClient = CCdvGen.CreateWS(GetType(CdvVeiculoSoapWS.VeiculoSoapClient))
            Dim lista() As CdvVeiculoSoapWS.veiculoED = ws.lista(New CdvVeiculoSoapWS.veiculoED With {.nroIntVeiculoSpecified = True, .nroIntVeiculo = nroIntVeiculo})

            If lista Is Nothing OrElse lista.Length = 0 OrElse lista(0) Is Nothing Then
                CCdvGen.Aviso("Veículo não encontrado.", Me.Text, MsgBoxStyle.OkOnly)
                Me.Dispose()
                Exit Sub
            End If

            m_veiculoED = lista(0)
            lblVeiculo.Text = "Placa: " & m_veiculoED.txtPlaca & "    Chassi: " & m_veiculoED.txtChassi
            txtCertidao.Text = m_veiculoED.txtCertidaoBaixa
        Catch ex As Exception
            NorteNix.Util.FunGen.TrataErro(ex)
            Me.Dispose()
        End Try

    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalvar.Click
        prValidacao.Clear()
        If String.IsNullOrEmpty(txtCertidao.Text.Trim) Then
            prValidacao.SetError(txtCertidao, "Informe o número da Certidão de Baixa.")
        Else
            m_veiculoED.txtCertidaoBaixa = txtCertidao.Text.Trim
            m_temCertidao = True
            Me.Close()
        End If
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        m_temCertidao = False
        Me.Close()
    End Sub
#End Region

End Class
