' Restriction kinds numbered 0 to 3 in order, each Description holding the message shown.
Imports System.ComponentModel

Public Enum tipoRestricoes
    <Description("")> Nenhum
    <Description("Alerta")> Alerta
    <Description("Maiores informações consulte um CRVA.")> ContatarCRVA
    <Description("Consulte a Divisão de Desmanches do CALMETEC/RS")> ContatarDIVDES
End Enum
