Namespace Util.Credenciamento
    ''' <summary>
    ''' Shared helpers of the accreditation (credenciamento) area: types of accredited parties,
    ''' descriptions from the domain tables and the centre's parameters. The database handler and the
    ''' parameters are created on first use and dropped when the server raises Logoff.
    ''' </summary>
    Public Class FunSoldaren

        Private Shared WithEvents moEventosServidor As Servidor.FunServ.EventosServidor
        Private Shared moTrataBD As MDI.GDD.ManutBD = Nothing
        Private Shared moParametros As Parametros = Nothing

#Region "Enumeradores"

        Public Enum TiposDeCredenciado
            Empresa
            Profissional
            Ambos
        End Enum

        ''' <summary>
        ''' Configuravel uses the list given in the control's GrupoEmpresasConfiguravel.
        ''' </summary>
        Public Enum GruposDeEmpresas
            Configuravel
            Escolas_GFC
            ElementosMOE
            ElementosMOE_GFC_MED
            Fiscalizados_CAF
        End Enum

        Public Enum GruposDeProfissionais
            Configuravel
            Fiscalizados_CAF
        End Enum

#End Region

#Region "Classes"

        ''' <summary>
        ''' One company type or professional activity code, with the permission that lets the user
        ''' choose it.
        ''' </summary>
        Public Class TipoEmpresaProfissinal
            Public TipoEmpresaProfissional As Integer
            Public Permissao As Servidor.Permissoes.Permissao

            ''' <summary>
            ''' Without a permission the type is always allowed.
            ''' </summary>
            Public Sub New(ByVal iTipoEmpresaProfissional As Integer, Optional ByVal oPermissao As Servidor.Permissoes.Permissao = Nothing)
                TipoEmpresaProfissional = iTipoEmpresaProfissional
                If oPermissao Is Nothing Then
                    Permissao = New Servidor.Permissoes.SistemaAutorizado("SOLDAREN")
                Else
                    Permissao = oPermissao
                End If
            End Sub
        End Class

        Public Class ListaTipoEmpresaProfissinal
            Inherits List(Of TipoEmpresaProfissinal)

            Public Overloads Function Contains(ByVal iTipoEmpresaProfissional As Integer) As Boolean
                For Each item As TipoEmpresaProfissinal In Me
                    If item.TipoEmpresaProfissional = iTipoEmpresaProfissional Then Return True
                Next
                Return False
            End Function

            ''' <summary>
            ''' The codes whose permission is granted, in list order, typed as the web-service
            ''' search criteria expect them.
            ''' </summary>
            Public ReadOnly Property TipoEmpresaProfissionalAutorizado() As List(Of Nullable(Of Short))
                Get
                    Dim oLst As New List(Of Nullable(Of Short))
                    For Each item As TipoEmpresaProfissinal In Me
                        If item.Permissao.Autorizado Then oLst.Add(CShort(item.TipoEmpresaProfissional))
                    Next
                    Return oLst
                End Get
            End Property
        End Class

#End Region

#Region "Funções"

        Friend Shared Function getTrataBD() As MDI.GDD.ManutBD
            ' Same rules as the other module helpers: not created in design mode, all tables
            ' refreshed once per creation, and released on Logoff.
            If moTrataBD Is Nothing AndAlso Not FunGen.DesignMode Then
                moTrataBD = New MDI.GDD.ManutBD("GPR", 1, True)
                moTrataBD.AtualizaTodasTabelas()

                moEventosServidor = Servidor.FunServ.getObjetoEventos
            End If
            Return moTrataBD
        End Function

        ''' <summary>
        ''' The centre's parameters, loaded once per logon (the constructor needs the system
        ''' logged on).
        ''' </summary>
        Public Shared Function getParametros() As Parametros
            If moParametros Is Nothing Then
                moParametros = New Parametros()
                moEventosServidor = Servidor.FunServ.getObjetoEventos
            End If
            Return moParametros
        End Function

        Public Shared Function DescricaoCredenciado(ByVal iTipoCredenciado As Integer) As String
            Return getTrataBD.DescrDominio("TPCREDEN", iTipoCredenciado)
        End Function

        Public Shared Function DescricaoTipoProf(ByVal iTipoProf As Integer) As String
            Return getTrataBD.DescrDominio("TPPROFIS", iTipoProf)
        End Function

        Private Shared Sub moEventosServidor_Logoff() Handles moEventosServidor.Logoff
            moTrataBD = Nothing
            moParametros = Nothing
        End Sub

#End Region

    End Class

End Namespace
