Namespace Util.Enderecos
    ''' <summary>
    ''' Criteria of a street search (FunEnd.ListaLogradouros): municipality, street code, RENAVAM
    ''' code and the name or part of it. The host search writes the continuation key back into it.
    ''' </summary>
    Public Class LogradouroPesqED
        Public codMunic As Integer
        Public codLogr As Integer
        Public codRenavam As Integer
        Public nomeLograd As String = ""
    End Class
End Namespace
