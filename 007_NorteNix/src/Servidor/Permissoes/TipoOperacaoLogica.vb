' Logical operator choice: unset is 0, operacaoAND is implicitly 1 and operacaoOR is implicitly 2.
Namespace Servidor.Permissoes
Public Enum TipoOperacaoLogica
    operacaoNaoInformada = 0

    operacaoAND
    operacaoOR
End Enum
End Namespace
