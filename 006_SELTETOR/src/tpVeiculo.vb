' Vehicle kinds with gapped numbering, each carrying accented Portuguese display text in its
' Description attribute.
Imports System.ComponentModel

Public Enum tpVeiculo
    <Description("Indefinido")> Indefinido = 0
    ''' <summary>
    ''' Members without an explicit value count up from the previous one, so Motoneta is 3 and
    ''' SemiReboque 11.
    ''' </summary>
    <Description("Ciclomotor")> Ciclomotor = 2
    <Description("Motoneta")> Motoneta
    <Description("Motocicleta")> Motocicleta
    <Description("Triciclo")> Triciclo
    <Description("Automóvel")> Automovel
    <Description("Microônibus")> Microonibus
    <Description("Ônibus")> Onibus
    <Description("Bonde")> Bonde
    <Description("Reboque")> Reboque
    <Description("Semi-Reboque")> SemiReboque
    ''' <summary>
    ''' Setting 13 leaves 12 unassigned, and Caminhao follows as 14.
    ''' </summary>
    <Description("Camioneta")> Camioneta = 13
    <Description("Caminhão")> Caminhao
    ''' <summary>
    ''' Jumping to 17 leaves 15 and 16 unassigned, and MotorCasa ends at 26.
    ''' </summary>
    <Description("Caminhão Trator")> CaminhaoTrator = 17
    <Description("Trator de Rodas")> TratorDeRodas
    <Description("Trator Esteiras")> TratorEsteiras
    <Description("Trator Misto")> TratorMisto
    <Description("Quadriciclo")> Quadriciclo
    <Description("Platorma")> Plataforma
    <Description("Caminhonete")> Caminhonete
    <Description("Side Bar")> SideBar
    <Description("Utilitário")> Utilitario
    <Description("Motor-Casa")> MotorCasa
End Enum
