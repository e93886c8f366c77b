Option Strict Off

Imports System.Windows.Forms

Namespace Controls
''' <summary>
''' Classe Base para todos os Buttons de "Windows e/ou Sistemas"
''' </summary>
Public Interface IprButton

#Region "Métodos"

    ''' <summary>
    ''' Indica se, ao acionar um botão, bloqueia o formulário, evitando um duplo clique.
    ''' Esse assunto é bastante complexo. A explicação do método está no código de PRBaseButton.
    ''' </summary>
    ''' <remarks>Um <b>"default button"</b> irá receber o efeito da propriedade Default.
    ''' Os não "default" irão receber o efeito contrário, isto é, se Default=true então LockFormOnClick=false e vice-versa.</remarks>
    Property LockFormOnClick() As Boolean

    ''' <summary>
    ''' Define o Buttom como Default, assim como a interface Nativa. Utilizado na criação do
    ''' Wizard, pois o mesmo possui uma interface customizada e não deriva de Form.
    ''' </summary>
    ''' <remarks>O botão Cancelar, sempre que possível, deve receber Default = False. O contrário pode acarretar em uma
    ''' gravação indevida, quando o usuário, sem perceber, digita ENTER e salva acidentalmente o que está sendo editado.</remarks>
    Sub SetDefault(ByVal [Default] As Boolean)

    ''' <summary>
    ''' Gera um clique programaticamente no botão
    ''' </summary>
    Sub PerformClick()


#End Region

End Interface
End Namespace
