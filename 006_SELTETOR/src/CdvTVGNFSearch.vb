' A user control that loads an invoice record, either from a search run by an auto-module fetched
' by name or by querying the invoice web service with an internal number, and shows its number,
' series, code and the issuer's CNPJ or CPF. Both load paths call LimpaDados first, which discards
' the held record and raises NFChange, then fill the labels through CarregaDados and raise
' NFChange again. The loaded record lives in m_NotaFiscalED and is exposed by the two properties.
Imports NorteNix.Controls.Gerais
Imports NorteNix
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports System.ComponentModel
Imports SELTETOR.CdvNotaFiscalWS


Public Class CdvTVGNFSearch

#Region "MÉTODOS & SUB"

    ''' <summary>
    ''' Raised after clearing and after every load attempt, including failed ones, so handlers must
    ''' read the properties to learn whether a record is present.
    ''' </summary>
    Public Event NFChange()


    Private Sub btnLocalizarNF_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles btnLocalizarNF.Click
        Try
            LimpaDados()

            ' If the auto-module cannot be obtained, only a warning is shown and the control stays
            ' cleared.
            Dim oManutAM As Object = FunGen.getManutAM.PegaAutoModulo("RALDALIN")
            If oManutAM Is Nothing = False Then

                m_NotaFiscalED = oManutAM.PesquisaNFCompra()
                CarregaDados(m_NotaFiscalED)
            Else
                FunGen.Aviso("Erro carregando automódulo RaldaLin", Nothing)
            End If


            RaiseEvent NFChange()

        Catch ex As Exception
            ' Errors are rewrapped with the same message and the original as inner exception, as
            ' in every method here.
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


#End Region

#Region "Propriedades"

    Public ReadOnly Property NotaFiscalLocalizada() As String
        Get
            ' True only when a record is held and its internal number is nonzero, so after
            ' LimpaDados or a failed CarregaNF it is False.
            If m_NotaFiscalED Is Nothing = False AndAlso m_NotaFiscalED.nroIntNotaFiscal <> 0 Then
                Return True
            Else
                Return False
            End If
        End Get
    End Property
    Public ReadOnly Property NotaFiscalED() As CdvNotaFiscalWS.notaFiscalED
        Get
            Return m_NotaFiscalED
        End Get
    End Property

#End Region

#Region "DECLARAÇÕES"

    Dim m_NotaFiscalED As CdvNotaFiscalWS.notaFiscalED
#End Region

#Region "Construtor padrão"

    Public Sub New()

        ' Essa chamada é exigida pelo Windows Form Designer.
        InitializeComponent()

        ' Adicione qualquer inicialização depois da chamada InitializeComponent().
        Try

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

#End Region

#Region "SUBS & METODOS GERAIS"

    Public Sub LockSearch(ByVal bLocked As Boolean)
        Try
            ' The argument goes straight to Enabled, so passing True makes the search button
            ' clickable.
            btnLocalizarNF.Enabled = bLocked

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub


    Public Sub CarregaNF(ByVal nroIntNF As Integer)
        Try
            LimpaDados()
            ' PesquisaNF stores the record itself on success; on failure m_NotaFiscalED stays
            ' Nothing from LimpaDados.
            If PesquisaNF(nroIntNF) = True Then
                CarregaDados(m_NotaFiscalED)
            End If
            RaiseEvent NFChange()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Sub LimpaDados()
        Try
            m_NotaFiscalED = Nothing
            lblNFNumero.Text = String.Empty
            lblNFSerie.Text = String.Empty
            lblNFCodigo.Text = String.Empty
            lblDocumento.Text = String.Empty
            lblDocumento.LabelText = "Documento:"
            RaiseEvent NFChange()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Private Function PesquisaNF(ByVal nroIntNF As Integer) As Boolean

        Try
            Dim objProxyNF = CType(FunServ.CreateObjWebService(GetType(CdvNotaFiscalWS.CdvNotaFiscalRNImplClient)), CdvNotaFiscalWS.CdvNotaFiscalRNImplClient)
            Dim objrNF As CdvNotaFiscalWS.notaFiscalED
            ' The proxy sends the number only when its Specified flag is set.
            objrNF = objProxyNF.consulta(New CdvNotaFiscalWS.notaFiscalED With { _
                                        .nroIntNotaFiscalSpecified = True, _
                                        .nroIntNotaFiscal = nroIntNF})

            ' A reply of Nothing or with a number of zero or below counts as not found; for
            ' example, a reply whose nroIntNotaFiscal is 0 returns False.
            If objrNF Is Nothing = False AndAlso objrNF.nroIntNotaFiscal > 0 Then
                m_NotaFiscalED = objrNF
                PesquisaNF = True
            Else
                Return False
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    Private Sub CarregaDados(ByVal NotaFiscalED As CdvNotaFiscalWS.notaFiscalED)

        Try
            ' Labels are filled only for a record with a positive internal number; otherwise they
            ' keep what LimpaDados set.
            If NotaFiscalED Is Nothing = False AndAlso NotaFiscalED.nroIntNotaFiscal > 0 Then

                lblNFNumero.Text = NotaFiscalED.nroNumero
                lblNFSerie.Text = NotaFiscalED.nroSerie
                lblNFCodigo.Text = NotaFiscalED.nroNumeroInformadoCdv

                If NotaFiscalED.pessoa Is Nothing = False Then

                    ' Person type "J" selects CNPJ formatting; any other value falls back to CPF.
                    If m_NotaFiscalED.pessoa.tpPessoa = "J" Then
                        lblDocumento.LabelText = "CNPJ: "
                        lblDocumento.Tipo = prCPFCNPJ.TipoDocumento.CNPJ
                    Else
                        lblDocumento.LabelText = "CPF: "
                        lblDocumento.Tipo = prCPFCNPJ.TipoDocumento.CPF
                    End If

                    lblDocumento.Text = NotaFiscalED.pessoa.nroCnpjcpf
                End If
            End If
            ' The argument is stored even when nothing was displayed, so the held record matches
            ' the last value passed in.
            m_NotaFiscalED = NotaFiscalED

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub


#End Region


End Class
