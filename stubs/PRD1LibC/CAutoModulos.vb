' Stand-in for PRD1LibC.CAutoModulos (VB6 library), the automodule manager the session gives out
' through CSysCom.CreateCAutoModulos. Written from its caller NorteNix MDI/Automodulos/ManutAM.vb
' and from the members NorteNix GeralPRA keeps for its host (Parametros, ObjInterface, Logon,
' Logoff, Encerra, ClickMenu).
' Modules are registered by name, loaded through the host's ManutAM.CarregaAutomoduloVB6 and started
' through their GeralPRA members. A module that can't be loaded is left out: it answers Nothing.
Public Class CAutoModulos

    Private ReadOnly moSysCom As CSysCom
    ''' <summary>Registered names, in the order registered.</summary>
    Private ReadOnly msRegistrados As New List(Of String)
    ''' <summary>Loaded modules by name (their GeralPRA objects).</summary>
    Private ReadOnly moCarregados As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Names whose load failed, so they are not tried again.</summary>
    Private ReadOnly msFalhas As New List(Of String)
    ''' <summary>Menu item → name of the module that checked it (MontaEstruturaMenus).</summary>
    Private ReadOnly msDonoMenu As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>What the host passed to Carregar2, kept for modules loaded later on demand.</summary>
    Private moManutAM As Object
    Private moFormMDI, moMenuDestino, moRelatorios, moAppEXE, moInterface As Object

    Friend Sub New(ByVal oSysCom As CSysCom)
        moSysCom = oSysCom
    End Sub

    Public Sub RegistraAM(ByVal sNome As String, ByVal sClasse As String, ByVal sCodeNameApp As String)
        If Not msRegistrados.Contains(sNome.ToUpper) Then msRegistrados.Add(sNome.ToUpper)
    End Sub

    ''' <summary>
    ''' Loads every registered module not yet loaded and, with the session open, signs each loaded
    ''' module on.
    ''' </summary>
    Public Sub Carregar2(ByVal oFormMDI As Object, ByVal oManutAM As Object, ByVal oMenuDestino As Object,
                         ByVal oRelatorios As Object, ByVal oAppEXE As Object, ByVal oInterface As Object)
        moFormMDI = oFormMDI
        moManutAM = oManutAM
        moMenuDestino = oMenuDestino
        moRelatorios = oRelatorios
        moAppEXE = oAppEXE
        moInterface = oInterface
        For Each sNome As String In msRegistrados
            If Not moCarregados.ContainsKey(sNome) Then Carrega(sNome)
        Next
        If moSysCom.Logado Then
            For Each oAM As Object In moCarregados.Values
                oAM.Logon(moSysCom, PegaCarregado("PRASCA"), CStr(moSysCom.CodMunic))
            Next
        End If
    End Sub

    Private Function Carrega(ByVal sNome As String) As Object
        If moManutAM Is Nothing OrElse msFalhas.Contains(sNome) Then Return Nothing
        Try
            Dim oAM As Object = moManutAM.CarregaAutomoduloVB6(sNome).AM
            oAM.Parametros(moFormMDI, moMenuDestino, moRelatorios, Nothing, Nothing, moAppEXE)
            If moInterface IsNot Nothing Then oAM.ObjInterface = moInterface
            moCarregados.Add(sNome, oAM)
            Return oAM
        Catch ex As Exception
            Console.Out.WriteLine("automódulo " & sNome & " não carregado: " & ex.Message)
            msFalhas.Add(sNome)
            Return Nothing
        End Try
    End Function

    Private Function PegaCarregado(ByVal sNome As String) As Object
        Dim oAM As Object = Nothing
        moCarregados.TryGetValue(sNome, oAM)
        Return oAM
    End Function

    ''' <summary>
    ''' The loaded module of that name. A module never registered is loaded (and signed on) the first
    ''' time it is asked for; one that can't be loaded gives Nothing.
    ''' </summary>
    Public Function PegaAutoModulo(ByVal sNome As String) As Object
        sNome = sNome.ToUpper
        Dim oAM As Object = PegaCarregado(sNome)
        If oAM Is Nothing AndAlso Not msRegistrados.Contains(sNome) Then
            oAM = Carrega(sNome)
            If oAM IsNot Nothing AndAlso moSysCom.Logado Then oAM.Logon(moSysCom, PegaCarregado("PRASCA"), CStr(moSysCom.CodMunic))
        End If
        Return oAM
    End Function

    Public Sub MontaEstruturaMenus(ByVal sTool As String, ByVal sAM As String)
        msDonoMenu(sTool) = sAM
    End Sub

    ''' <summary>
    ''' Hands the click to the module that checked the item, else to each loaded module in turn
    ''' until one handles it. True when one did.
    ''' </summary>
    Public Function ClickMenu(ByVal sTool As String) As Boolean
        Dim sDono As String = Nothing
        If msDonoMenu.TryGetValue(sTool, sDono) AndAlso PegaCarregado(sDono) IsNot Nothing Then
            If PegaCarregado(sDono).ClickMenu(sTool) Then Return True
        End If
        For Each oPar As KeyValuePair(Of String, Object) In moCarregados.ToList
            If oPar.Key <> sDono AndAlso oPar.Value.ClickMenu(sTool) Then Return True
        Next
        Return False
    End Function

    Public Function AutoModulosCarregados() As List(Of Object)
        Return moCarregados.Values.ToList
    End Function

    Friend Sub Logoff()
        For Each oAM As Object In moCarregados.Values
            oAM.Logoff()
        Next
    End Sub

    Public Sub Descarregar()
        For Each oAM As Object In moCarregados.Values
            oAM.Encerra()
        Next
        moCarregados.Clear()
        msFalhas.Clear()
        msDonoMenu.Clear()
    End Sub

End Class
