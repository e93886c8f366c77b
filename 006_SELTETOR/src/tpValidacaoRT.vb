Imports System.ComponentModel

''' <summary>
''' Sim through NaoReutilizavel are 1 to 4 implicitly. Nulo is 0, which is also the default
''' value.
''' </summary>
Public Enum tpValidacaoRT

    <Description("")> Nulo = 0
    <Description("S")> Sim
    <Description("R")> Reutilizavel
    <Description("P")> PassivelReutilizacao
    <Description("N")> NaoReutilizavel
    <Description("N")> NaoPermitida = NaoReutilizavel
    ' No code of this enum means a registration problem.
    ProblemaCadastro = 5

End Enum
