Namespace Controls.Wizards
''' <summary>
''' One step of a prWizard: the control shown in the panel and its state in the tree. Setting Text,
''' Visible, Enabled, Status or ReadOnly to a new value raises the change notice that the list
''' passes to the wizard as ObjetoModificado.
''' </summary>
Public Class PassoWizardED
    Inherits Listas.BaseObjED

    ''' <summary>
    ''' Starts as an empty string. VB string comparison treats Nothing and "" as equal, so assigning
    ''' Nothing to Text while it is "" raises no notice and leaves the field at "".
    ''' </summary>
    Private mText As String = ""
    Private mEnabled As Boolean = True, mVisible As Boolean = True, mReadOnly As Boolean = False
    ''' <summary>
    ''' A new step starts as NaoVisitado. Moving Status to any other member raises a Status notice,
    ''' but the Visitado field below is set separately and raises none.
    ''' </summary>
    Private mStatus As SituacoesPassoWizard = SituacoesPassoWizard.NaoVisitado

    ''' <summary>
    ''' The step's UserControl. It implements IprWizard and exposes ucPrWizard and errValidador,
    ''' which the wizard uses late-bound.
    ''' </summary>
    Public Controle As Object = Nothing
    ''' <summary>
    ''' These are plain fields, unlike the properties. Writing Visitado, PassoObrigatorio or
    ''' ValidarAntesDeSalvar raises no change notice, so the wizard sees these values only when it
    ''' reads them.
    ''' </summary>
    Public Visitado As Boolean = False
    Public PassoObrigatorio As Boolean = True
    Public ValidarAntesDeSalvar As Boolean = True

    Public Property Text() As String
        Get
            Return mText
        End Get
        Set(ByVal value As String)
            ' The old value is kept before the assignment so the notice carries both values. For
            ' example, changing Text from "A" to "B" sends ("Text", "A", "B", Name).
            Dim sValorAntigo As String = mText
            ' Only a real change raises the notice. Assigning the current value again does
            ' nothing, so repeated sets of the same text never reach the list.
            If mText <> value Then
                mText = value
                EventoPropriedadeModificada(New Listas.ObjEDEventArgs("Text", sValorAntigo, value, Me.Name))
            End If
        End Set
    End Property

    Public Property Enabled() As Boolean
        Get
            Return mEnabled
        End Get
        Set(ByVal value As Boolean)
            Dim bValorAntigo As Boolean = mEnabled
            If mEnabled <> value Then
                mEnabled = value
                EventoPropriedadeModificada(New Listas.ObjEDEventArgs("Enabled", bValorAntigo, value, Me.Name))
            End If
        End Set
    End Property

    Public Property Visible() As Boolean
        Get
            Return mVisible
        End Get
        Set(ByVal value As Boolean)
            Dim bValorAntigo As Boolean = mVisible
            If mVisible <> value Then
                mVisible = value
                EventoPropriedadeModificada(New Listas.ObjEDEventArgs("Visible", bValorAntigo, value, Me.Name))
            End If
        End Set
    End Property

    Public Property [ReadOnly]() As Boolean
        Get
            Return mReadOnly
        End Get
        Set(ByVal value As Boolean)
            Dim bValorAntigo As Boolean = mReadOnly
            If mReadOnly <> value Then
                mReadOnly = value
                EventoPropriedadeModificada(New Listas.ObjEDEventArgs("ReadOnly", bValorAntigo, value, Me.Name))
            End If
        End Set
    End Property

    Public Property Status() As SituacoesPassoWizard
        Get
            Return mStatus
        End Get
        Set(ByVal value As SituacoesPassoWizard)
            Dim iValorAntigo As SituacoesPassoWizard = mStatus
            ' Status is compared by its enum value, so only a move to a different
            ' SituacoesPassoWizard member raises the notice.
            If mStatus <> value Then
                mStatus = value
                EventoPropriedadeModificada(New Listas.ObjEDEventArgs("Status", iValorAntigo, value, Me.Name))
            End If
        End Set
    End Property
End Class

Public Class ListaPassoWizardED
    Inherits Listas.BaseListaObjED(Of PassoWizardED)

    ''' <summary>
    ''' Builds an empty list of the same type and passes this list's mbBaseIndiceZERO through
    ''' SetaBaseIndiceZERO, so the new list keeps the same index-base setting. No items are copied.
    ''' </summary>
    Public Overrides Function NovaLista() As Listas.BaseListaObjED(Of PassoWizardED)
        Dim oNovaLista As New ListaPassoWizardED
        oNovaLista.SetaBaseIndiceZERO(Me.mbBaseIndiceZERO)
        Return oNovaLista
    End Function

    ''' <summary>
    ''' Each call returns a fresh step with the field defaults: empty Text, enabled, visible, not
    ''' read-only, NaoVisitado and no Controle.
    ''' </summary>
    Public Overrides Function NovoObj() As PassoWizardED
        Return New PassoWizardED
    End Function
End Class
End Namespace
