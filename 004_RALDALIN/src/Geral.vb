' Supplies the inherited base class with a module identifier, a version and two lookups keyed by
' menu name. One lookup gives the permission that guards a menu item, and the other builds the
' form that item opens. Both lookups recognise the same five names and return Nothing for any
' other. The constructor publishes the instance through a shared field that Modulo reads to reach
' the database.
Imports NorteNix.Servidor.Permissoes
Imports SELTETOR

Public Class Geral
    Inherits NorteNix.MDI.Automodulos.GeralPRA
    '--------------------------------------------------------------------------------------------------------------
    Friend Shared goGeral As Geral    'Singleton da classe geral
    '--------------------------------------------------------------------------------------------------------------
    Public Overrides ReadOnly Property GDDModuloID() As String
        Get
            Return "CCI"
        End Get
    End Property
    '--------------------------------------------------------------------------------------------------------------
    Public Overrides ReadOnly Property GDDVersaoModulo() As Short
        Get
            Return 1
        End Get
    End Property
    '--------------------------------------------------------------------------------------------------------------
    Public Sub New()
        ' Each new instance overwrites the shared reference, so later constructions replace
        ' earlier ones for every reader.
        goGeral = Me
    End Sub
    '--------------------------------------------------------------------------------------------------------------
    Public Overrides Function PermissaoItemMenu(ByVal sNomeMenu As String) As NorteNix.Servidor.Permissoes.Permissao
        Try
            ' mnuEstoqueEntradaPorSucata, mnuEstoqueEntradaInserviveis and mnuComponentePassivo
            ' require VINCULAR, while mnuNotaFiscalEntrada and mnuItensNFCompra require CONSULTAR,
            ' all on NOTAFISCALENTRADA under "CDV".
            Select Case sNomeMenu
                Case "mnuNotaFiscalEntrada"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "CONSULTAR")
                Case "mnuEstoqueEntradaPorSucata"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR")
                Case "mnuEstoqueEntradaInserviveis"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR")
                Case "mnuItensNFCompra"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "CONSULTAR")
                Case "mnuComponentePassivo"
                    Return CCdvGen.goPermObjAcao("CDV").getPermissao("NOTAFISCALENTRADA", "VINCULAR")
                Case Else
                    ' Nothing is returned for a menu name this class does not handle.
                    Return Nothing
            End Select
        Catch ex As Exception
            ' Rewraps the error with the same message and keeps the original as InnerException.
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
    Protected Overrides Function MenuClicado(ByVal sNomeMenu As String) As Object
        Try
            ' These cases must list the same names as PermissaoItemMenu so that each guarded item
            ' opens a form. Each click returns a fresh form instance.
            Select Case sNomeMenu
                Case "mnuNotaFiscalEntrada"
                    Return New frmNotaFiscalEntradaLista
                Case "mnuEstoqueEntradaPorSucata"
                    Return New FrmEstoqueEntradaPorSucata
                Case "mnuEstoqueEntradaInserviveis"
                    Return New frmEstoqueEntradaInserviveis
                Case "mnuItensNFCompra"
                    Return New FrmItensNotaFiscalCompra
                Case "mnuComponentePassivo"
                    Return New FrmComponentePassivo
                Case Else
                    Return Nothing
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Function PesquisaNFCompra() As SELTETOR.CdvNotaFiscalWS.notaFiscalED
        Try
            ' The caller gets back this same instance after the form constructor has received it,
            ' so whatever the form writes into it becomes the result.
            Dim loNotaFiscal As New SELTETOR.CdvNotaFiscalWS.notaFiscalED
            ' The target object and the ListaSelecao situation are both handed to the form's
            ' constructor.
            Dim lofrmNotaFiscalEntradaLista As New frmNotaFiscalEntradaLista(loNotaFiscal, SELTETOR.tpSituacao.ListaSelecao)
            lofrmNotaFiscalEntradaLista = Nothing
            Return loNotaFiscal
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

End Class
