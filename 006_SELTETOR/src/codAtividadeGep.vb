' Activity codes 1 to 4 with full names in Description; 1 to 3 follow tpAtividadeCredenciado's
' numbering.
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports System.Web.UI.WebControls

Public Enum codAtividadeGep
    <Description("Desmanche de Veículos Automotores")> Desmanche = 1
    <Description("Comercio de Peças Usadas")> Comercio = 2
    <Description("Reciclagem de Sucatas")> Reciclagem = 3
    <Description("Comércio de Peças Usadas de Motocicletas e Motonetas")> Comercio_Moto = 4
End Enum
