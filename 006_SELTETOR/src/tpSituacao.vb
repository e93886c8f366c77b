Imports System.ComponentModel

''' <summary>
''' Inativos and Excluidos take 3 and 4 implicitly. Inserting a member above them shifts both
''' values.
''' </summary>
Public Enum tpSituacao

    <Description("T")> Todos = 1
    <Description("A")> Ativos = 2
    <Description("I")> Inativos
    <Description("E")> Excluidos

End Enum
