' Environment codes 0 to 4; Teste aliases Testes, so the two compare equal.
Option Strict Off

Namespace Servidor

Public Enum AmbienteLogado
    Producao = 0
    Desenvolvimento = 1
    Treinamento = 2
    Homologacao = 3
    Testes = 4
    Teste = Testes
End Enum
End Namespace
