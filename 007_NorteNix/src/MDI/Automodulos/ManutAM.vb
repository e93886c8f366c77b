' Finds, loads and manages automodules for the MDI host. A late-bound collection object created in
' the constructor handles the bulk loading, menu clicks, lookup by name, registration and
' unloading. On top of it this class adds four things: .NET assembly loading from an ordered list
' of folders, a COM fallback, workflow dispatch to loaded modules, and enabling or hiding menu
' items by permission. Permission text for each menu item is kept in a sorted list keyed by item
' name. CarregaTodos and Descarregar clear that list, and getInfoPermissaoItensMenu exposes it.
' Descarregar releases both held objects and then forces a garbage collection.
Imports NorteNix.Util
Imports NorteNix.MDI
Imports NorteNix.Servidor.Webservices.WorkflowWS
Imports System.Windows.Forms

Namespace MDI.Automodulos

    Public Class ManutAM
        ''' <summary>
        ''' Declared As Object, so every call on it is late-bound and resolved only at run time. It
        ''' stays Nothing when the server or its VB6 side is unavailable, and Descarregar sets it
        ''' back to Nothing.
        ''' </summary>
        Private moTrataAM As Object
        ''' <summary>
        ''' Created on the first CriaGeralPRP call and then reused until Descarregar finalizes and
        ''' clears it.
        ''' </summary>
        Private moGeralPRPvb6 As VBant.GeralPrpVB6

        ''' <summary>
        ''' Keys are menu item names and values are the permission text shown for them. Keys are
        ''' unique, so a later write for the same name replaces the earlier text.
        ''' </summary>
        Private moPermissoesItensMenu As New SortedList

        Public Sub New()
            ' Both getters are checked, so a missing server or VB6 side leaves moTrataAM Nothing
            ' instead of failing construction. In that case CarregaTodos and ClickMenu do nothing.
            If Servidor.FunServ.getMTM IsNot Nothing AndAlso Servidor.FunServ.getMTM.getSysComVB6 IsNot Nothing Then
                Me.moTrataAM = Servidor.FunServ.getMTM.getSysComVB6.CreateCAutoModulos()
            End If
        End Sub

        Public Sub CarregaTodos()
            ' The clear comes before the Nothing check, so permission text from an earlier load
            ' never survives a reload, even when nothing can be loaded now.
            moPermissoesItensMenu.Clear()
            If moTrataAM Is Nothing Then Exit Sub

            ' Passes this manager itself along with the current MDI module and the VB6 interface
            ' object. The other three arguments are sent as Nothing.
            moTrataAM.Carregar2(Nothing, Me, Nothing, Nothing, FunGen.getMDI.objPRP.Modulo, FunGen.getMDI.objInterface.pInterfaceVB6)
        End Sub

        Public Sub ClickMenu(ByVal sItemMenu As String)
            Try
                If Not moTrataAM Is Nothing Then
                    moTrataAM.ClickMenu(sItemMenu)
                End If
            Catch ex As Exception
                ' The new exception keeps the original message and carries the original exception
                ' as its inner exception.
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Offers the activity to each loaded automodule in turn. The first answer other than
        ''' NaoPertence_Ao_AutoModulo is returned at once. If no module claims the activity, the
        ''' result is NenhumaAcaoExecutada.
        ''' </summary>
        Public Function AbreWorkflow(ByVal atividade As atividadeED) As Util.Workflow.ListaTrabalho.RetornoAcaoWorkflow
            Try
                For Each oAutoModulo In Me.moTrataAM.AutoModulosCarregados()
                    Try
                        ' A module lacking a CarregaWorkflow member raises MissingMemberException,
                        ' which the empty Catch swallows so the loop moves on. Example: A has no
                        ' such member, B answers NaoPertence_Ao_AutoModulo, C answers anything
                        ' else; the result is C's answer.
                        Dim retorno As Util.Workflow.ListaTrabalho.RetornoAcaoWorkflow = oAutoModulo.CarregaWorkflow(atividade)
                        If retorno <> Util.Workflow.ListaTrabalho.RetornoAcaoWorkflow.NaoPertence_Ao_AutoModulo Then
                            Return retorno
                        End If
                    Catch ex As MissingMemberException
                    Catch ex As Exception
                        Throw New Exception(ex.Message, ex)
                    End Try
                Next

                Return Util.Workflow.ListaTrabalho.RetornoAcaoWorkflow.NenhumaAcaoExecutada
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Public Function CarregaAutomodulo(ByVal sNomeAutomodulo As String) As Object
            Return CarregaAutomoduloInterno(sNomeAutomodulo, False)
        End Function
        ''' <summary>
        ''' Checks nine candidate files in order and loads the first one that exists. fromVB6 only
        ''' suppresses the console "Falha!" line, because CarregaAutomoduloVB6 prints its own
        ''' outcome.
        ''' </summary>
        Private Function CarregaAutomoduloInterno(ByVal sNomeAutomodulo As String, ByVal fromVB6 As Boolean) As Object
            Dim sArquivo As String = ""
            Try
                Dim sCaminhoCompletoAutomodulo As String
                Dim oAutoPath() As String
                Dim I As System.Int16
                Dim objAutomodulo As Object
                Dim sClasseAM As String
                Dim oInstance As GeralPRA

                ' Removes every ".DLL" after uppercasing, so "Abc.dll" and "abc" both become
                ' "ABC".
                sNomeAutomodulo = Replace(UCase(sNomeAutomodulo), ".DLL", "")
                ' The "2.dll" name is tried in the local, server component, remote and shared
                ' folders, then the plain ".dll" name in the same four folders, then the CAF
                ' module folder. A "2.dll" found in any folder therefore wins over any plain dll.
                oAutoPath = {Paths.CaminhoAutomodulosLocais() & sNomeAutomodulo & "2.dll", _
                             Paths.CaminhoServidorComponentes() & sNomeAutomodulo & "2.dll", _
                             Paths.CaminhoAutomodulosRemotos() & sNomeAutomodulo & "2.dll", _
                             Paths.CaminhoComponentesCompartilhados() & sNomeAutomodulo & "2.dll", _
                             Paths.CaminhoAutomodulosLocais() & sNomeAutomodulo & ".dll", _
                             Paths.CaminhoServidorComponentes() & sNomeAutomodulo & ".dll", _
                             Paths.CaminhoAutomodulosRemotos() & sNomeAutomodulo & ".dll", _
                             Paths.CaminhoComponentesCompartilhados() & sNomeAutomodulo & ".dll", _
                             Paths.CaminhoModulo("CAF") & sNomeAutomodulo & ".dll"}

                For I = 0 To oAutoPath.Length - 1
                    sCaminhoCompletoAutomodulo = oAutoPath(I)
                    sArquivo = sCaminhoCompletoAutomodulo
                    If System.IO.File.Exists(sCaminhoCompletoAutomodulo) Then
                        ' For "ABC" found as "ABC2.dll", the class is "ABC2.Geral". If the name
                        ' already ends in "2", as with "XY2", the class is "XY2.Geral". A plain
                        ' "ABC.dll" gives "ABC.Geral".
                        If sCaminhoCompletoAutomodulo.ToUpper.Contains("2.DLL") Then
                            If sNomeAutomodulo.Substring(sNomeAutomodulo.Length - 1, 1) <> "2" Then
                                sClasseAM = sNomeAutomodulo & "2.Geral"
                            Else
                                sClasseAM = sNomeAutomodulo & ".Geral"
                            End If
                        Else
                            sClasseAM = sNomeAutomodulo & ".Geral"
                        End If
                        Console.Out.Write("carregando automodulo " & sClasseAM & "...")
                        ' Loads the file as an assembly into the current AppDomain, creates the
                        ' named type there, and unwraps the handle to get the object itself.
                        objAutomodulo = AppDomain.CurrentDomain.CreateInstanceFrom(sCaminhoCompletoAutomodulo, sClasseAM).Unwrap
                        ' Only a GeralPRA is returned. Any other type in the first existing file
                        ' yields Nothing without trying later candidates, and CarregaAutomoduloVB6
                        ' takes that Nothing as the cue to try COM.
                        If TypeOf objAutomodulo Is GeralPRA Then
                            oInstance = CType(objAutomodulo, NorteNix.MDI.Automodulos.GeralPRA)
                            Console.Out.WriteLine("  VB.NET ok")
                            Return oInstance
                        Else
                            Console.Out.Write("...")
                            Return Nothing
                        End If
                    End If
                Next

                ' Reached only when none of the nine files exists. The Catch below rewraps it,
                ' adding the last candidate path held in sArquivo.
                Throw New Exception("Automódulo '" & sNomeAutomodulo & "' não cadastrado!")
            Catch ex As Exception
                If fromVB6 = False Then
                    Console.Out.WriteLine("   Falha!")
                End If
                ' sArquivo holds the path being tried when the failure happened, so the message
                ' names that file.
                If sArquivo <> "" Then
                    Throw New Exception(ex.Message & vbCrLf & "Carregando automódulo: " & sArquivo, ex)
                Else
                    Throw New Exception(ex.Message, ex)
                End If
            End Try
        End Function

        ''' <summary>
        ''' Only the first call does any work. It installs a new BaseMDI, built from the argument's
        ''' MDI member, as the global MDI and wraps the argument. Later calls ignore their argument
        ''' and return the cached wrapper.
        ''' </summary>
        Public Function CriaGeralPRP(ByVal oGeralPRPvb6 As Object) As Object
            If moGeralPRPvb6 Is Nothing Then
                With oGeralPRPvb6
                    NorteNix.Util.FunGen.SetaMDI(New Forms.BaseMDI(.MDI))
                End With
                Me.moGeralPRPvb6 = New VBant.GeralPrpVB6(oGeralPRPvb6)
            End If

            Return Me.moGeralPRPvb6
        End Function

        ''' <summary>
        ''' The collection object is unloaded first, then the PRP objects are finalized, then the
        ''' permission text is cleared. WaitForPendingFinalizers after Collect makes the finalizers
        ''' of released objects run before the method returns.
        ''' </summary>
        Public Sub Descarregar()
            If Not moTrataAM Is Nothing Then
                moTrataAM.Descarregar()
                moTrataAM = Nothing
            End If
            If Not moGeralPRPvb6 Is Nothing Then
                moGeralPRPvb6.FinalizaObjetos()
                moGeralPRPvb6 = Nothing
            End If

            moPermissoesItensMenu.Clear()
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
        End Sub
        Public Function PegaAutoModulo(ByVal sNomeAutomodulo As String) As Object
            Try
                ' Depends on moTrataAM set by the constructor. HabilitaItensMenu treats a Nothing
                ' result as "module not loaded".
                Return moTrataAM.PegaAutoModulo(sNomeAutomodulo)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Function

        Friend Sub MontaEstruturaMenus(ByVal sTool As String, ByVal sAM As String)
            moTrataAM.MontaEstruturaMenus(sTool, sAM)
        End Sub

        ''' <summary>
        ''' Starts a separate process and returns without waiting for it. The single argument joins
        ''' module and menu with a semicolon; for example "AM1" and "mnuA" give "PRSysGer.exe
        ''' AM1;mnuA".
        ''' </summary>
        Public Sub AbreJanelaAMvb6NaoModal(ByVal sNomeAM As String, ByVal sNomeMenu As String)
            Dim sComando As String = Util.Paths.CaminhoD1("PRSysGer.exe")
            sComando = sComando & " " & sNomeAM & ";" & sNomeMenu
            Try
                Shell(sComando, AppWinStyle.NormalFocus)
            Catch ex As Exception
                Throw New Exceptions.StrException("Erro na abertura do aplicativo '" & sComando & "'", Exceptions.StrException.TipoMensagem.MsgErro, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Tries the .NET load first. A Nothing result or any exception falls back to COM
        ''' CreateObject on "&lt;name&gt;.Geral" and sets isActiveX to True. Only a COM failure
        ''' propagates; the .NET error is discarded.
        ''' </summary>
        Public Function CarregaAutomoduloVB6(ByVal sNomeAutomodulo As String) As VBant.AutomoduloVB6
            Dim oRetorno As New VBant.AutomoduloVB6
            Dim bCarregaAutomodulo As Boolean = False
            Try
                oRetorno.AM = CarregaAutomoduloInterno(sNomeAutomodulo, True)
                If oRetorno.AM Is Nothing Then
                    bCarregaAutomodulo = True
                Else
                    oRetorno.isActiveX = False
                End If
            Catch ex As Exception
                bCarregaAutomodulo = True
            End Try
            If bCarregaAutomodulo Then
                Try
                    oRetorno.AM = CreateObject(sNomeAutomodulo & ".Geral")
                    oRetorno.isActiveX = True
                    Console.Out.WriteLine("   ActiveX ok")
                Catch ex As Exception
                    Console.Out.WriteLine("   Falha!")
                    Throw New Exception(ex.Message, ex)
                End Try
            End If
            Return oRetorno
        End Function

        Public Sub RegistraAM(ByVal sNomeModulo As String)
            ' "Abc" is registered under the key "ABC" with class "abc.geral", together with the
            ' CodeName of the current MDI PRP.
            moTrataAM.RegistraAM(sNomeModulo.ToUpper, sNomeModulo.ToLower & ".geral", FunGen.getMDI.objPRP.CodeName)
        End Sub


        Friend Function getCAutoModulosVB6() As Object
            Return moTrataAM
        End Function

#Region " Habilita itens de menu "

        ''' <summary>
        ''' Returns True at the first enabled item. It returns False for Nothing or an empty
        ''' collection. Only direct children are checked, not nested dropdowns.
        ''' </summary>
        Friend Function AlgumSubItemAtivo(ByVal items As ToolStripItemCollection) As Boolean
            If items IsNot Nothing AndAlso items.Count > 0 Then
                For i As Integer = 0 To items.Count - 1
                    If items(i).Enabled Then
                        Return True
                    End If
                Next
            End If

            Return False
        End Function

        Public Sub HabilitaItemMenu(ByVal itemMenu As System.Windows.Forms.ToolStripItem, ByVal permissao As Servidor.Permissoes.Permissao)
            ' This method overwrites an existing entry. HabilitaItensMenu also overwrites an
            ' entry if the name was already recorded since the last clear.
            If moPermissoesItensMenu.ContainsKey(itemMenu.Name) Then
                moPermissoesItensMenu(itemMenu.Name) = permissao.ToString
            Else
                moPermissoesItensMenu.Add(itemMenu.Name, permissao.ToString)
            End If

            ' Visible follows Enabled, so an unauthorized item is hidden rather than just greyed
            ' out.
            Dim bAutorizado As Boolean = permissao.Autorizado
            itemMenu.Enabled = bAutorizado
            itemMenu.Visible = bAutorizado
        End Sub

        ''' <summary>
        ''' Habilita a visualiação dos itens de menu de utilização do automodulo, carregando e buscando permissões desse automodulo 
        ''' Se o menu é um menu de drop down que contém itens, não habilita verificando dropItems dele, Para habilitar os itens que estão 
        ''' contidos no drop usar o metodo no proprio GeralPRA habilitaItens necessariamente
        ''' </summary>
        ''' <param name="nomeAutomodulo">Automodulo ao qual se refere o menu</param>
        ''' <param name="itensMenu">itens de menu que serão verificados e parametrizados de acordo com a permissão de utilização do automodulo</param>
        Public Sub HabilitaItensMenu(ByVal nomeAutomodulo As String, ByVal ParamArray itensMenu() As ToolStripItem)
            ' A GeralPRA module yields a Permissao object per item. Any other non-Nothing module
            ' is asked through a late-bound HabilitarItem call that returns a Boolean.
            Dim automodulo As Object = Me.PegaAutoModulo(nomeAutomodulo)
            Dim geralPRAAutomodulo As GeralPRA = Nothing
            If automodulo IsNot Nothing Then
                If TypeOf automodulo Is GeralPRA Then
                    geralPRAAutomodulo = automodulo
                End If
            End If

            For Each itemMenu As ToolStripItem In itensMenu
                Dim bHabilitar As Boolean = False
                Dim bTemDropDownPreenchido As Boolean = False
                If TypeOf itemMenu Is ToolStripDropDownItem AndAlso CType(itemMenu, ToolStripDropDownItem).DropDownItems.Count > 0 Then
                    bTemDropDownPreenchido = True
                End If

                ' Parents with subitems are skipped in this first pass and decided only in the
                ' second.
                If bTemDropDownPreenchido Then
                    Continue For
                Else
                    If automodulo Is Nothing Then
                        ' The SortedList indexer adds the key when it is missing and replaces the
                        ' value when it exists.
                        moPermissoesItensMenu(itemMenu.Name) = "Automódulo " & nomeAutomodulo & " não carregado"
                        bHabilitar = False
                    Else
                        If geralPRAAutomodulo Is Nothing Then
                            bHabilitar = automodulo.HabilitarItem(itemMenu.Name)
                            moPermissoesItensMenu(itemMenu.Name) = IIf(bHabilitar, "Autorizado", "Não autorizado")
                        Else
                            Dim oPermissao As Servidor.Permissoes.Permissao = geralPRAAutomodulo.PermissaoItemMenu(itemMenu.Name)
                            If oPermissao Is Nothing Then
                                ' An item the module does not know is hidden, and the reason is
                                ' recorded under its name.
                                moPermissoesItensMenu(itemMenu.Name) = "Item de menu " & itemMenu.Name & " não previsto no automódulo " & nomeAutomodulo
                                bHabilitar = False
                            Else
                                moPermissoesItensMenu(itemMenu.Name) = oPermissao.ToString
                                bHabilitar = oPermissao.Autorizado
                            End If
                        End If
                    End If
                    itemMenu.Enabled = bHabilitar
                    itemMenu.Visible = bHabilitar
                End If
            Next

            ' A parent with subitems is enabled and shown only if at least one direct subitem is
            ' enabled, so the subitems must be set before this call. No permission text is
            ' recorded for such parents.
            Dim bHabilitarDropDown As Boolean
            Dim bTemDropDownPreenchidoExterno As Boolean
            For Each itemMenu As ToolStripItem In itensMenu
                bHabilitarDropDown = False
                bTemDropDownPreenchidoExterno = False

                If TypeOf itemMenu Is ToolStripDropDownItem AndAlso CType(itemMenu, ToolStripDropDownItem).DropDownItems.Count > 0 Then
                    bTemDropDownPreenchidoExterno = True
                End If

                If bTemDropDownPreenchidoExterno Then
                    bHabilitarDropDown = AlgumSubItemAtivo(CType(itemMenu, ToolStripDropDownItem).DropDownItems)
                    itemMenu.Enabled = bHabilitarDropDown
                    itemMenu.Visible = bHabilitarDropDown
                End If
            Next
        End Sub

        ''' <summary>
        ''' Returns the field's own list instance, so callers see later updates and clears.
        ''' </summary>
        Friend Function getInfoPermissaoItensMenu() As SortedList
            Return moPermissoesItensMenu
        End Function
#End Region

    End Class

End Namespace
