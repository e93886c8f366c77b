' Shared helpers of the Apoio partial class: a blank-value test, a quorum estimate built from a
' service's decider and coordinator counts, a profile description lookup by CPF, a CPF check, and
' two error-logging overloads. Each member is stateless and hands lookups to service, quorum, user
' and log accessors, turning their results into display strings or booleans.
Imports System.Text
Imports Teltalix.Infra.Biblioteca
Imports Teltalix.Infra.Servico.Cliente.Interoperabilizacao

Partial Public Class Apoio
  ''' <summary>
  ''' Nothing and DBNull count as empty; any other value is converted to text and is empty only when
  ''' it trims to nothing, so 0 or False are not empty.
  ''' </summary>
  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Vazio", "00", "00", "0000")> _
  Public Shared Function Vazio(ByVal valor As Object) As Boolean
    Dim sRetorno As String = ""

    If valor Is Nothing Then
      Return True
    ElseIf valor Is System.DBNull.Value Then
      Return True
    Else
      sRetorno = System.Convert.ToString(valor)

      Return (sRetorno.Trim().Equals(""))
    End If

  End Function

  ''' <summary>
  ''' Returns "0" when no service matches the sigla; otherwise returns the quorum as text, or a
  ''' message when the team is empty.
  ''' </summary>
  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Previsão do Quorum para uma aplicação", "00", "00", "0000")> _
  Public Shared Function PrevisaoQuorum(ByVal sigla As String) As String

    Dim valor As String = "0"

    Dim Servico As string = SisServico.ServicoPorSigla(sigla)

    If Not servico Is Nothing Then
      ' Dois membros servem para casos onde o coordenador também tem voto
      Dim membros As Integer = SisQuorum.QuantidadeDeDecisoresDoServico(servico)

      ' Mudar 1 pra 2 se o coordenador só entra no quorum caso estejam em divergência sobre a avaliação
      Dim coordenador As Integer = SisQuorum.QuantidadeDeCoordenadoresDoServico(servico) * 1

      ' Teams of one or two short-circuit to a quorum of 1 before the coordinator count is
      ' applied.
      Select Case membros
        Case 0
          Return "Indefinido (Nenhum membro na equipe do serviço)"
        Case 1
          Return membros.ToString
        Case 2
          Return "1"
      End Select

      If membros Mod 2 = 1 Then ' Equipe ímpar
        membros += coordenador
      Else ' Equipe par
        ' Even teams add one less coordinator seat, so 4 members with 1 coordinator stay at 4.
        membros += coordenador - 1 ' -1 para permitir casos de empate entre apenas os membros 
      End If

      ' Rounds half up and then doubles, so the result is even: 5 members plus 1 coordinator is 6,
      ' (6+1)\2 = 3, and 3 times 2 = 6.
      membros += 1
      membros \= 2

      membros *= 2

      valor = membros.ToString

    End If

    Return valor

  End Function

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "BuscaDescrPerfilPorCpf", "00", "00", "0000")> _
  Public Shared Function BuscaDescrPerfilPorCpf(ByVal cpf As String) As String
    Dim perfil As accSisUsuario.PerfilInfo = accSisUsuario.BuscarPerfilPorCpf(cpf)
    ' A missing profile or a blank description gives the fixed infrastructure message instead of
    ' an empty string.
    If perfil Is Nothing OrElse perfil.dsPerfil.Trim.Equals(String.Empty) Then
      Return "Não foi possível obter o perfil por problema de infraestrutura."
    Else
      Return perfil.dsPerfil
    End If
  End Function

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "ValidaDocumentoCPF", "00", "00", "0000")> _
  Public Shared Function ValidaDocumentoCPF(ByVal cpf As String) As Boolean
    ' A null CPF becomes an empty string first; the result is True only when ValidaCrd classifies
    ' the text as tCrd.CPF.
    Return Apoio.ValidaCrd(CStr(Funcoes.Isnull(cpf, ""))) = Apoio.tCrd.CPF
  End Function

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Grava Log Excecao pela Execao", "00", "00", "0000")> _
  Public Shared Sub LogApplication_SaveEntry(ByVal msgRepasseHost As String, ByVal numPlaca As String, ByVal sigla As String, ByVal ex As Exception)

    ' InStr returns 0 when the text is absent, so this branch runs when the message contains the
    ' marker; it logs the inner exception's text if there is one, and otherwise passes the
    ' exception to ApplicationException.
    If Not InStr(ex.Message, "Error in the application") = 0 Then
      If Not ex.InnerException Is Nothing Then
        Teltalix.Infra.Log.LogApplication.SaveEntry(msgRepasseHost & " Placa:" & numPlaca & " Servico:" & sigla & " Exception:  " & ex.InnerException.ToString, Teltalix.Infra.Log.LogApplication.Categoria.Erro)
      Else
        Teltalix.Infra.Log.LogApplication.ApplicationException(msgRepasseHost & " Placa:" & numPlaca & " Servico: " & sigla, ex)

      End If
    Else
      Teltalix.Infra.Log.LogApplication.SaveEntry(msgRepasseHost & " Placa:" & numPlaca & " Servico: " & sigla & " Exception" & ex.ToString, Teltalix.Infra.Log.LogApplication.Categoria.Erro)
    End If
  End Sub

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Grava Log de Excecao", "00", "00", "0000")> _
  Public Shared Sub LogApplication_SaveEntry(ByVal msgRepasseHost As String, ByVal numPlaca As String, ByVal sigla As String, ByVal ex As String)
    Teltalix.Infra.Log.LogApplication.SaveEntry(msgRepasseHost & " Placa:" & numPlaca & " Servico: " & sigla & " Exception" & ex.ToString, Teltalix.Infra.Log.LogApplication.Categoria.Erro)
  End Sub


End Class
