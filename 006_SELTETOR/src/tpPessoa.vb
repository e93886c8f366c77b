' Person type codes 1 and 2; each alias repeats its target's one-letter Description.
Imports System.ComponentModel

Public Enum tpPessoa

    <Description("F")> PessoaFisica = 1
    <Description("J")> PessoaJuridica = 2
    <Description("F")> Fisica = PessoaFisica
    <Description("J")> Juridica = PessoaJuridica

End Enum
