''' <summary>
''' A search control that finds one fiscal note, shows its number, series, code and the issuer's CPF
''' or CNPJ, and lets a parent read the result. A note arrives in one of two ways: the search button
''' asks an automation module for it, or CarregaNF looks it up by internal number through the SOAP
''' service. Both ways clear the current state, keep the returned record in m_NotaFiscalED, fill the
''' labels through CarregaDados and then raise NFChange.
''' </summary>
Public Class CdvNotaFiscalPesquisa

    ''' <summary>
    ''' Each load raises this twice when nothing fails: once from LimpaDados with the state cleared,
    ''' and again at the end with the result.
    ''' </summary>
    Public Event NFChange()

    'PROPRIEDADES
    Public ReadOnly Property NotaFiscalLocalizada As Boolean
        Get
            ' A note counts as found only when the record exists and its internal number is not 0.
            ' An empty record with number 0 gives False.
            If Not m_NotaFiscalED Is Nothing AndAlso m_NotaFiscalED.nroIntNotaFiscal <> 0 Then
                Return True
            End If

            Return False
        End Get
    End Property

    Public ReadOnly Property NotaFiscalED() As CdvNotaFiscalSoapWS.notaFiscalED
        Get
            Return Me.m_NotaFiscalED
        End Get
    End Property

    'ATRIBUTOS
    Private m_NotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED

    ''' <summary>
    ''' If the module is not found, the user sees a warning and the state stays cleared, but
    ''' NFChange is still raised.
    ''' </summary>
    Private Sub btnLocalizarNF_Click(ByVal Sender As System.Object, ByVal e As EventArgs) Handles btnLocalizarNF.Click
        Try
            Me.LimpaDados()

            Dim oManutModulo As Object = NorteNix.Util.FunGen.getManutAM.PegaAutoModulo("MIVOVIA")
            If Not oManutModulo Is Nothing Then
                ' The call is late-bound on an Object, so a result of the wrong type fails at the
                ' cast and is wrapped again by the handler.
                Me.m_NotaFiscalED = CType(oManutModulo.PesquisaNFCompra(), CdvNotaFiscalSoapWS.notaFiscalED)
                Call Me.CarregaDados(m_NotaFiscalED)
            Else
                CCdvGen.Aviso("Erro ao carregar a pesquisa!", "Pesquisar Nota de Entrada", MsgBoxStyle.OkOnly)
            End If

            RaiseEvent NFChange()
        Catch ex As Exception
            ' The new exception keeps the original message and holds the original exception as its
            ' inner exception.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Try

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub LockSearch(ByVal bLocked As Boolean)
        Try
            ' A value of True enables the button and False disables it.
            Me.btnLocalizarNF.Enabled = bLocked
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub CarregaNF(ByVal nroIntNF As Integer)
        Try
            Me.LimpaDados()

            If Me.PesquisaNF(nroIntNF) Then
                'Preenche Campos
                Call Me.CarregaDados(Me.m_NotaFiscalED)
            End If

            RaiseEvent NFChange()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub LimpaDados()
        Try
            Me.m_NotaFiscalED = Nothing

            Me.lblNFNumero.Text = String.Empty
            Me.lblNFSerie.Text = String.Empty
            Me.lblNFCodigo.Text = String.Empty
            Me.lblDocumento.Text = String.Empty
            ' This puts back the generic caption that CarregaDados replaces with CPF or CNPJ.
            Me.lblDocumento.LabelText = "Documento:"

            RaiseEvent NFChange()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub AlteraTitulo(ByVal titulo As String)
        gboxNotaFiscal.Text = titulo
    End Sub

    Private Function PesquisaNF(ByVal nroIntNF As Integer) As Boolean
        Try
            Dim WSNotaFiscal As CdvNotaFiscalSoapWS.NotaFiscalSoapClient
            Dim NotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED
            Dim NFRetornada As CdvNotaFiscalSoapWS.notaFiscalED

            WSNotaFiscal = CType(CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient)), CdvNotaFiscalSoapWS.NotaFiscalSoapClient)
            With WSNotaFiscal
                NotaFiscalED = New CdvNotaFiscalSoapWS.notaFiscalED
                ' The XML serializer sends a value-type field that has a Specified companion only
                ' when that flag is True.
                NotaFiscalED.nroIntNotaFiscalSpecified = True
                NotaFiscalED.nroIntNotaFiscal = nroIntNF

                NFRetornada = .consulta(NotaFiscalED)
                ' Only a positive internal number counts as found. On a miss the field stays
                ' Nothing from the clear in CarregaNF.
                If Not NFRetornada Is Nothing AndAlso NFRetornada.nroIntNotaFiscal > 0 Then
                    'Salva NFED Retornada da Pesquisa Caso usuario nao localize a NF no coontrole
                    Me.m_NotaFiscalED = NFRetornada
                    Return True
                Else
                    Return False
                End If
            End With

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Private Sub CarregaDados(ByVal NotaFiscalED As CdvNotaFiscalSoapWS.notaFiscalED)
        Try
            If Not NotaFiscalED Is Nothing Then
                ' The labels are filled only for a positive internal number, but the record is
                ' stored at the end in every case, even when it is Nothing.
                If NotaFiscalED.nroIntNotaFiscal > 0 Then
                    Me.lblNFNumero.Text = CStr(NotaFiscalED.nroNumero)
                    Me.lblNFSerie.Text = NotaFiscalED.nroSerie
                    Me.lblNFCodigo.Text = NotaFiscalED.nroNumeroInformadoCdv

                    If Not NotaFiscalED.pessoa Is Nothing Then
                        ' This reads the field, not the parameter. Both callers set the field to
                        ' the same record first. Any type other than "J", including Nothing, is
                        ' treated as CPF.
                        If m_NotaFiscalED.pessoa.tpPessoa = "J" Then
                            Me.lblDocumento.LabelText = "CNPJ: "
                            Me.lblDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CNPJ
                        Else
                            Me.lblDocumento.LabelText = "CPF: "
                            Me.lblDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
                        End If
                        Me.lblDocumento.Text = NotaFiscalED.pessoa.nroCnpjcpf
                    End If
                End If
            End If

            Me.m_NotaFiscalED = NotaFiscalED
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub
End Class
