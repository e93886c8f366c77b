Imports NorteNix.MDI.GDD
Imports NorteNix.Util
Imports NorteNix.Servidor
Imports NorteNix.Servidor.Permissoes
Imports NorteNix.Util.Workflow
Imports Teltalix.Service.Dne
Imports NorteNix.Servidor.Webservices.WorkflowWS
Imports System.ComponentModel

Namespace MDI.Automodulos
Public MustInherit Class GeralPRA

    ''' <summary>
    ''' Only stored and exposed through InstanciarFormsClickMenu. The constructor sets it to False.
    ''' </summary>
    Private mbInstanciarFormsClickMenu As Boolean
    ''' <summary>
    ''' Reset to False at the start of each ClickMenu. MenuClicado can set RetornoClickMenu to
    ''' report a handled item without returning a form.
    ''' </summary>
    Private mbRetClickMenu As Boolean

    Private moApp As AppInfo = Nothing 'Informações do AutoMódulo
    Private moTrataBD As ManutBD = Nothing 'Manutenção do Banco de Dados
    ''' <summary>
    ''' True between Logon and Logoff, and keeps LogonConcluido from running twice.
    ''' </summary>
    Private mbLogonConcluido As Boolean = False

    Public Sub New()
        Try

            mbInstanciarFormsClickMenu = False 'A varíavel goMDI.InstanciarFormsClickMenu deve ficar jogada para cá
        Catch ex As Exception
            Throw New Exception("Erro na inicialização da classe Geral de um automódulo!", ex)
        End Try
    End Sub

    Public Overridable Sub Encerra()
        moApp = Nothing
        If moTrataBD IsNot Nothing Then
            moTrataBD.Finaliza()
            moTrataBD = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Created lazily from the subclass's GDDModuloID and GDDVersaoModulo. Later calls reuse the
    ''' same instance until Encerra or Logoff finalizes it and clears the field.
    ''' </summary>
    Public Function getManutBD() As ManutBD
        If Me.moTrataBD Is Nothing Then
            moTrataBD = New ManutBD(Me.GDDModuloID, Me.GDDVersaoModulo, True)
        End If

        Return moTrataBD
    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns whatever pTrataBDvb6 gives back, as an Object. It
    ''' creates the ManutBD first if none exists.
    ''' </summary>
    Public Function TrataBD()
        Try
            Return Me.getManutBD.pTrataBDvb6()
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

#Region "Verificações e Instâncias de Classes e Forms"

    Public Property RetornoClickMenu() As Boolean
        Get
            Return mbRetClickMenu
        End Get
        Set(ByVal Value As Boolean)
            mbRetClickMenu = Value
        End Set
    End Property

    Public Property InstanciarFormsClickMenu() As Boolean
        Get
            InstanciarFormsClickMenu = mbInstanciarFormsClickMenu
        End Get
        Set(ByVal Value As Boolean)
            mbInstanciarFormsClickMenu = Value
        End Set
    End Property

    Public Function Modulo() As AppInfo
        If moApp Is Nothing Then
            ' Built from the assembly of the concrete subclass, not this base class, together with
            ' that assembly's simple name.
            moApp = New AppInfo(System.Reflection.Assembly.GetAssembly(Me.GetType), System.Reflection.Assembly.GetAssembly(Me.GetType).GetName.Name)
        End If
        Return moApp
    End Function

#End Region

    <EditorBrowsable(EditorBrowsableState.Never)>  Public Sub Parametros(ByVal FormMDI As Object, ByVal MenuDestino As Object, ByVal Relatorios As Object, ByVal Ajuda As Object, ByVal MDB As Object, ByVal oAppEXE As Object)
        Try

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' The setter is late-bound on Value.pMDI. It uses reflection to check that pMDI's type has an
    ''' objPRP property before reading it. The getter always returns Nothing.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)> Public Overridable Property ObjInterface() As Object
        Set(ByVal Value As Object)
            If Value.pMDI.GetType.GetProperty("objPRP") IsNot Nothing Then
                Dim oManAM As New ManutAM()
                oManAM.CriaGeralPRP(Value.pMDI.objPRP)
            End If
        End Set
        Get
            Return Nothing
        End Get
    End Property

    ''' <summary>
    ''' The parameters are not used. The flag is set before LogonConcluido runs, so if that override
    ''' throws, later Logon calls still skip it until Logoff resets the flag.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)>  Public Sub Logon(ByVal objMTM As Object, ByVal objSCA As Object, ByVal sMunicCreden As String)
        Try
            'Com a chamada do logon, podemos instanciar os forms ao chamar 
            'o menu de cada automódulo.
            If mbLogonConcluido Then Exit Sub
            mbLogonConcluido = True

            LogonConcluido()

        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    Public Overridable Sub LogonConcluido()

    End Sub

    Public Sub Logoff()
        Try
            ' Unlike Encerra, this keeps moApp. The next getManutBD call builds a new ManutBD.
            If Me.moTrataBD IsNot Nothing Then Me.moTrataBD.Finaliza()
            Me.moTrataBD = Nothing
            Me.mbLogonConcluido = False
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

    ''' <summary>
    ''' If MenuClicado returns Nothing, the result is whatever RetornoClickMenu holds afterwards
    ''' (False unless the subclass set it). Otherwise the object is shown through ShowForm with
    ''' False and the method returns True. Errors are rewrapped with the menu name and the module's
    ''' EXE name.
    ''' </summary>
    Public Function ClickMenu(ByVal sTool As String) As Boolean
        Try
            RetornoClickMenu = False
            Dim oObj As Object
            oObj = MenuClicado(sTool)
            If oObj Is Nothing Then
                Return RetornoClickMenu
            End If
            Util.FunGen.ShowForm(oObj, False)
            Return True
        Catch ex As Exception
            Throw New Exception("Erro '" & ex.Message & "' ao procurar o item de menu '" & sTool & "' no automódulo '" & Modulo.EXEName & "'.", ex)
        End Try
    End Function

    <EditorBrowsable(EditorBrowsableState.Never)>  Public Function HabilitaItem(ByVal sTool As String) As Boolean
        Return Me.HabilitarItem(sTool)
    End Function

    ''' <summary>
    ''' An item is enabled only when the MTM object exists and the user is logged in or the PRP
    ''' object reports offline. A missing Permissao means disabled. The menu structure for the item
    ''' is built whenever that branch is reached, whatever the permission result.
    ''' </summary>
    Public Function HabilitarItem(ByVal sTool As String) As Boolean
        Dim bHab As Boolean = False

        If Servidor.FunServ.getMTM IsNot Nothing Then
            Dim bOffLine As Boolean = False
            If Util.FunGen.getMDI IsNot Nothing AndAlso Util.FunGen.getMDI.objPRP IsNot Nothing Then
                bOffLine = Util.FunGen.getMDI.objPRP.IsOffline
            End If

            If FunServ.getMTM.Logado Or bOffLine Then
                Dim oPermissao As Permissao = Me.PermissaoItemMenu(sTool)
                If oPermissao Is Nothing Then
                    bHab = False
                Else
                    bHab = oPermissao.Autorizado()
                End If
                FunGen.getManutAM.MontaEstruturaMenus(sTool, Me.Modulo.EXEName)
            End If
        End If

        Return bHab
    End Function

    ''' <summary>
    ''' The default reports that the activity does not belong to this module. Subclasses override it
    ''' to take the activities they handle.
    ''' </summary>
    Public Overridable Function CarregaWorkflow(ByVal atividade As atividadeED) As ListaTrabalho.RetornoAcaoWorkflow
        Return ListaTrabalho.RetornoAcaoWorkflow.NaoPertence_Ao_AutoModulo
    End Function

    ''' <summary>
    ''' Returns this instance itself as an Object.
    ''' </summary>
    <EditorBrowsable(EditorBrowsableState.Never)> Public Function CEspecifica() As Object
        Return Me
    End Function

    Public MustOverride Function PermissaoItemMenu(ByVal sNomeMenu As String) As Permissao
    Protected MustOverride Function MenuClicado(ByVal sNomeMenu As String) As Object
    Public MustOverride ReadOnly Property GDDModuloID() As String
    Public MustOverride ReadOnly Property GDDVersaoModulo() As Short

End Class
End Namespace
