' Supplies the design-time smart-tag actions for the control being designed, with nested child
' controls supported by the parent designer base.
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design

Namespace Controls.Listas
Public Class prDataGridDesigner
    Inherits ParentControlDesigner

#Region " Herança de Objetos "

    Dim _actionListCollection As DesignerActionListCollection
    Public Overrides ReadOnly Property ActionLists() As DesignerActionListCollection
        Get
            ' Built once on first request, then reused, so every later query returns the same list
            ' bound to this control.
            If _actionListCollection Is Nothing Then
                _actionListCollection = New DesignerActionListCollection()
                _actionListCollection.Add(New prDataGridActionList(Me.Control))
            End If
            Return _actionListCollection
        End Get
    End Property

#End Region

End Class
End Namespace
