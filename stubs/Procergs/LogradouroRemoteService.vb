' Stand-in for Procergs.Service.Dne (LogradouroRemoteService, LogradouroED): the client of the
' national postal-address (DNE) lookup service. Written from its callers in NorteNix
' Util/Enderecos/FunEnd.vb (ListaLogradouros with TiposPesquisaLogradouro.DNE, PesquisaCepDne).
' The callers give only an application key, no service address, and the service cannot be had
' here: a search answers an empty list and a CEP query no reply (Nothing), which the callers
' treat as "nothing found".
Namespace Procergs.Service.Dne

    ''' <summary>Street (logradouro) record of the DNE lookup: the query and each answer.</summary>
    Public Class LogradouroED
        Public Property logradouro As String = ""
        Public Property tituloLogradouro As String = ""
        Public Property tipoLogradouro As String = ""
        Public Property bairro As String = ""
        Public Property localidade As String = ""
        Public Property uf As String = ""
        Public Property cep As String = ""
    End Class

    Public Class LogradouroRemoteService

        Private ReadOnly mChaveAplicacao As String
        Private mED As LogradouroED

        Public Sub New(ByVal chaveAplicacao As String)
            mChaveAplicacao = chaveAplicacao
        End Sub

        ''' <summary>Query for the next call: street/town/UF for a search, cep for consultaCep.</summary>
        Public Sub setED(ByVal ed As LogradouroED)
            mED = ed
        End Sub

        ''' <summary>Streets that sound like the query's name in its town and UF.</summary>
        Public Function consultaFoneticaLogradouro() As List(Of LogradouroED)
            Return New List(Of LogradouroED)
        End Function

        ''' <summary>The street of the query's CEP; Nothing when there is none.</summary>
        Public Function consultaCep() As LogradouroED
            Return Nothing
        End Function

    End Class

End Namespace
