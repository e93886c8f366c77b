Namespace Util.Relatorios
Public Interface IprPrintControls
    Function getObjetosImpressao() As List(Of ObjetoImpressao)
End Interface

''' <summary>
''' Zero is Automatico, so an unassigned orientation holds Automatico.
''' </summary>
Public Enum OrientacaoImpressao
    Automatico = 0
    Retrato = 1
    Paisagem = 2
    ' Names 003_MIVOVIA's designers use for the same members.
    NaoDefinida_ReportBuilder = Automatico
    PRPage = Automatico
    NaoDefinida = Automatico
End Enum
End Namespace
