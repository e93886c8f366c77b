' Web-page helpers that fill a drop-down with error flags, read a browser list parameter, classify
' the current request's browser, and find the client IP. Each one reads the current HttpContext or
' the parameter store on every call and keeps no state.
Imports System.Web
Imports System.Web.UI.WebControls
Imports Teltalix.Infra.Biblioteca

Partial Public Class Apoio

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "CFG Carrega Lista Flags Erro", "00", "00", "0000"), _
  Descricao("Carrega Lista Flags Erro de Configuração")> _
  Public Shared Sub CFG_CarregaLista_FlagsErro(ByVal ddlListaFlag As DropDownList)
    Dim dsFlags As System.Data.DataSet = accFlags.FlagsErroConfiguracao

    ' Binds the first table of the data set, showing Sigla as the item text and posting
    ' CodFlagErro as the value.
    ddlListaFlag.DataSource = dsFlags.Tables(0)
    ddlListaFlag.DataTextField = "Sigla"
    ddlListaFlag.DataValueField = "CodFlagErro"
    ddlListaFlag.DataBind()

    ' The placeholder is inserted after DataBind, which would otherwise replace the item list; it
    ' sits at index 0 with "Selecione" as both text and value.
    ddlListaFlag.Items.Insert(0, "Selecione")

  End Sub


  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Retorna os Browsers Suportados", "00", "00", "0000")> _
  Public Shared Function BuscaBrowsers(ByVal Key As String) As String
    Dim iNdex As Integer
    ' Returns the parameter value for Key unchanged.
    Dim Browser As String = Teltalix.Infra.Parametros.Parametro.ValorParametro(Key)

    iNdex = Browser.LastIndexOf("|")

    Return Browser
  End Function

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Identifica Browser e Atualização Atual", "00", "00", "0000")> _
   Public Shared Function BrowserAtualTipo() As String
    Dim imageversao As String = Nothing
    Dim browseratual As String = Nothing
    Dim Browser As HttpBrowserCapabilities = HttpContext.Current.Request.Browser
    If Not Browser Is Nothing Then

      ' Maiores informações: http://msdn.microsoft.com/en-us/library/e3esk84d.aspx
      Select Case Browser.Browser
        ' Listed families keep their reported version; other families map to the codes "0" or "2"
        ' for the next Select.
        Case "Firefox", "Opera", "GoogleChrome", "InternetExplorer"
          imageversao = Browser.Version
        Case "SeaMonkey", "Safari", "Netscape", "Camino", "Konqueror"
          imageversao = "0"
        Case Else
          imageversao = "2" 'imagem default
      End Select

      ' Only versions "7.0" and "8.0" give "Atual"; a reported "9.0" falls to "Aviso", unknown
      ' families give "Modal", and a missing Browser object returns Nothing.
      Select Case imageversao
        Case "0"
          browseratual = "Aviso"
        Case "2"
          browseratual = "Modal"
        Case "7.0"
          browseratual = "Atual"
        Case "8.0"
          browseratual = "Atual"
        Case Else
          browseratual = "Aviso"
      End Select
    End If
    Return browseratual
  End Function

  <Teltalix.Infra.Biblioteca.Componente(ComponenteAttribute.Tipo.ROTINA, "Busca IP", "00", "00", "0000")> _
   Public Shared Function BuscaIP() As String
    Dim Ip As String
    Ip = System.Web.HttpContext.Current.Request.ServerVariables("HTTP_X_FORWARDED_FOR") 'Ip do cliente
    ' Falls back to REMOTE_ADDR when the forwarded header is absent or empty; the forwarded value
    ' is returned as sent, and it may list several addresses.
    If Ip = "" Or Ip Is Nothing Then
      Ip = System.Web.HttpContext.Current.Request.ServerVariables("REMOTE_ADDR")       'Ip do cliente no qua estiver usando proxy
    End If
    If Not Ip Is Nothing Then
      Return Ip
    Else
      Return String.Empty
    End If

  End Function

End Class
