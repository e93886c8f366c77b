' Wizard contract: Carregar, a read-only Carregado flag, and Validar and Salvar, which both return
' Boolean.
Imports System.Windows.Forms

Namespace Controls.Wizards
Public Interface IprWizard

    ReadOnly Property Carregado() As Boolean
    Function Salvar() As Boolean
    Sub Carregar()
    Function Validar() As Boolean

End Interface
End Namespace
