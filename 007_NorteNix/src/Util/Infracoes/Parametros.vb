Imports NorteNix.Util.Infracoes.Transacoes
Imports NorteNix.Util
Imports NorteNix.Servidor

Namespace Util.Infracoes
''' <summary>
''' Read-only snapshot of the operator's parameters, filled once by the constructor from the
''' OAT-OPE-CS transaction; later changes on the mainframe are not seen by an existing instance.
''' </summary>
Public Class Parametros

    Private m_lCodiOTR As Integer
    Private m_iOperCompetOtr As Short
    Private m_lOperCodOat As Integer
    Private m_lOperCodMunic As Integer
    Private m_bOperExigeNSU As Boolean
    Private m_iTipoCli As Short
    Private m_sNomeOat As String
    Private m_sCodJari As String
    Private m_sNomeJari As String
    Private m_bEhCRVA As Boolean
    Private m_bEhCetran As Boolean
    Private m_bEhPRFColeg As Boolean
    Private m_lOperOatTalao As Integer
    Private m_bOperADMOTR As Boolean

    ''' <summary>
    ''' Expoe parâmetros do operador para o componente "Multas Reais"
    ''' </summary>
    Friend Sub New()
        ' The checks are nested because VB's And does not short-circuit, so Logado must not be
        ' read while getMTM is Nothing.
        Dim bOk As Boolean = False
        If Not FunServ.getMTM Is Nothing Then
            If FunServ.getMTM.Logado Then
                bOk = True
            End If
        End If
        If bOk Then
            BuscaParametros()
        Else
            ' Nothing is sent to the mainframe unless the session is logged in.
            Throw New Exception("Util.Infracoes.FunSit.Parametros só pode ser carregada com o sistema logado!")
        End If
    End Sub

    ''' <summary>
    ''' Código do Talão ou Órgão/Entidade do Talão
    ''' </summary>
    Public ReadOnly Property CodiOTR() As Integer
        Get
            CodiOTR = m_lCodiOTR
        End Get
    End Property

    ''' <summary>
    ''' Competência do Talão
    ''' </summary>
    Public ReadOnly Property OperCompetOtr() As Short
        Get
            OperCompetOtr = m_iOperCompetOtr
        End Get
    End Property

    ''' <summary>
    ''' Código do OAT principal do talonário
    ''' </summary>
    Public ReadOnly Property OperCodOat() As Integer
        Get
            OperCodOat = m_lOperCodOat
        End Get
    End Property

    Public ReadOnly Property OperCodMunic() As Integer
        Get
            OperCodMunic = m_lOperCodMunic
        End Get
    End Property

    ''' <summary>
    ''' Define se o órgão opera com sistema com NSU 
    ''' </summary>
    Public ReadOnly Property OperExigeNSU() As Boolean
        Get
            OperExigeNSU = m_bOperExigeNSU
        End Get
    End Property

    ''' <summary>
    ''' Código do tipo de cliente: 0 - Desconhecido; 1 - CRVA; 2 - CETRAN; 3 - PRF
    ''' </summary>
    Public ReadOnly Property TipoCli() As Short
        Get
            TipoCli = m_iTipoCli
        End Get
    End Property

    ''' <summary>
    ''' Nome do OAT do talonário do operador
    ''' Quando o cliente é PRF ?
    ''' Quando o operador do cliente tem talão associado a uma delegacia sub-jacente a uma JARI?
    ''' </summary>
    Public ReadOnly Property NomeOat() As String
        Get
            NomeOat = m_sNomeOat
        End Get
    End Property

    ''' <summary>
    ''' Código da JARI associada à Delegacia base do Talonário do Operador
    ''' Quando o cliente é PRF ? 
    ''' Quando o cliente tem um operador que emite talões de uma delegacia
    ''' subjacente à uma JARI? 
    ''' </summary>
    Public ReadOnly Property CodJari() As String
        Get
            CodJari = m_sCodJari
        End Get
    End Property

    ''' <summary>
    ''' Nome da JARI associada à Delegacia base do Talonário do Operador
    ''' Quando o cliente é PRF ? 
    ''' Quando o cliente tem um operador que emite talões 
    ''' de uma delegacia subjacente à uma JARI? 
    ''' Pegar ao fim da invocação da propriedade CodJari 
    ''' </summary>
    Public ReadOnly Property NomeJari() As String
        Get
            ' An empty string means "not fetched yet", so the lookup runs on first access only; if
            ' it returns an empty name it runs again on every access.
            If m_sNomeJari = "" AndAlso m_sCodJari <> "" Then
                ' CInt throws when CodJari is not numeric.
                m_sNomeJari = FunSit.BuscaNomeJari(CInt(m_sCodJari))
            End If
            NomeJari = m_sNomeJari
        End Get
    End Property

    ''' <summary>
    ''' Se o cliente for CRVA devolve true, se não devolve false. 
    ''' Nos programas não inibir nenhuma função independentemente do valor de EhCRVA, 
    ''' inibir apenas funções quando EhCetran = true por falta de lógica atualmente implantada 
    ''' </summary>
    Public ReadOnly Property EhCRVA() As Boolean
        Get
            EhCRVA = m_bEhCRVA
        End Get
    End Property

    ''' <summary>
    ''' Se o cliente for Cetran devolve true, se não devolve false
    ''' </summary>
    Public ReadOnly Property EhCETRAN() As Boolean
        Get
            EhCETRAN = m_bEhCetran
        End Get
    End Property

    ''' <summary>
    ''' True se o cliente tiver competência colegiada, 
    ''' False caso o cliente não tenha competência colegiada 
    ''' </summary>
    Public ReadOnly Property EhPRFColegiado() As Boolean
        Get
            EhPRFColegiado = m_bEhPRFColeg
        End Get
    End Property

    ''' <summary>
    ''' Código do OAT associado ao talonário do operador, 
    ''' no caso da PRF diferentemente do OAT do novo 
    ''' talão vem para conferir ao final do processo do 
    ''' cadastramento do auto de infração com ambiguidade, 
    ''' com isto o mesmo requisito de sistema da PRF fica 
    ''' definitivamente concluído 
    ''' </summary>
    Public ReadOnly Property OperOatTalao() As Integer
        Get
            OperOatTalao = m_lOperOatTalao
        End Get
    End Property

    Public ReadOnly Property OperAdministradorOTR() As Boolean
        Get
            OperAdministradorOTR = m_bOperADMOTR
        End Get
    End Property

    Private Sub BuscaParametros()
        Dim cParam As CTOatOpeCs

        Try
            cParam = New CTOatOpeCs

            If FunServ.EnviaTransacaoH90(Nothing, cParam, True) Then
                Me.m_lCodiOTR = cParam.Cin.Item("TS-COD-OTR").Valor
                Me.m_iOperCompetOtr = cParam.Cin.Item("TS-COMPET-OTR").Valor
                Me.m_lOperCodOat = cParam.Cin.Item("TS-COD-OAT").Valor
                Me.m_lOperCodMunic = cParam.Cin.Item("TS-CEP-MUNIC").Valor
                ' The flag is inverted: 0 means NSU is required, and any other value means it is
                ' not.
                If cParam.Cin.Item("TS-EXIGE-NSU").Valor = 0 Then
                    Me.m_bOperExigeNSU = True
                Else
                    Me.m_bOperExigeNSU = False
                End If
                Me.m_iTipoCli = cParam.Cin.Item("TS-COD-CLI").Valor

                ' At most one of these flags is true; code 0 or any value other than 1 to 3 leaves
                ' all three False.
                m_bEhCRVA = (m_iTipoCli = 1)
                m_bEhCetran = (m_iTipoCli = 2)
                m_bEhPRFColeg = (m_iTipoCli = 3)

                ' Trim removes the padding of the fixed-width fields, for example the 40-position
                ' name.
                Me.m_sNomeOat = Trim(cParam.Cin.Item("TS-NOME-OAT").Valor)
                Me.m_sCodJari = Trim(cParam.Cin.Item("TS-COD-JARI").Valor)
                Me.m_lOperOatTalao = cParam.Cin.Item("TS-OAT-TALAO").Valor
                ' Admin only when the indicator is exactly 1.
                Me.m_bOperADMOTR = (cParam.Cin.Item("IND-OPER-ADM").Valor = 1)
            Else
                ' The mainframe's own error text comes from the ERRO field.
                Throw New Exception("Falha no carregamento do objeto Util.Infracoes.FunSit.Parametros: " & cParam.Cin("ERRO").ValTrim)
            End If
        Catch E As Exception
            ' Rewrapping keeps the message and the inner exception; any failure makes the
            ' constructor throw, so no half-filled instance is returned.
            Throw New Exception(E.Message, E)
        End Try
    End Sub

End Class
End Namespace
