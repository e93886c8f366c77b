' Small site helpers that pad a value to a fixed width, flag browser strings matching listed names
' or version numbers, and read the site URL from the parameter store.
Imports Teltalix.Infra.Biblioteca

Partial Public Class Apoio

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Adiciona Espaço ao Final ", "00", "00", "0000")> _
  Public Shared Function AdicionaESPACO(ByVal atributo As Object) As String
    ' PadLeft(1) changes only an empty result, which becomes a single space; longer text comes
    ' back unchanged.
    Return CStr(Apoio.Isnull(atributo, "")).PadLeft(1)
  End Function

  Public Shared Function AdicionaESPACO(ByVal atributo As Object, ByVal size As Integer) As String
    ' Pads on the left to size characters, so "ab" with size 5 becomes three spaces followed by
    ' "ab".
    Return CStr(Apoio.Isnull(atributo, "")).PadLeft(size)
  End Function

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Retorna os Browsers Suportados", "00", "00", "0000")> _
  Public Shared Function DepreciaBrowsersNaoHomologado(ByVal Browser As String) As String

    If (Browser.IndexOf("PPC-Mini") <> -1) Or (Browser.IndexOf("Mozilla-Mini") <> -1) Or (Browser.IndexOf("Seamonkey") <> -1) Or (Browser.IndexOf("Erwise") <> -1) Or _
       (Browser.IndexOf("Shiira") <> -1) Then

      Return "Aviso"

    ElseIf (Browser.IndexOf("3.0") <> -1) Or (Browser.IndexOf("4.0") <> -1) Or (Browser.IndexOf("5.2") <> -1) Or (Browser.IndexOf("5.5") <> -1) Or _
       (Browser.IndexOf("6.0") <> -1) Or (Browser.IndexOf("8.5") <> -1) Then

      ' Version fragments match anywhere in the string, so any text containing "6.0" also returns
      ' "Aviso".
      Return "Aviso"

    End If


    Return ""
  End Function

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Retorna os Browsers Suportados", "00", "00", "0000")> _
  Public Shared Function BuscaURL() As String


    Dim Site As String = Teltalix.Infra.Parametros.Parametro.ValorParametro(SiglaParametro.URL_SITE)
    Return Site

  End Function

End Class
