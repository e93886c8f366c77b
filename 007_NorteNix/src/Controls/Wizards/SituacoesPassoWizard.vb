' Four wizard-step states numbered 0 to 3; NaoVisitado (0) is the default value.
Namespace Controls.Wizards
Public Enum SituacoesPassoWizard
    NaoVisitado = 0
    Visitado = 1
    Corrigir = 2
    Alerta = 3
End Enum
End Namespace
