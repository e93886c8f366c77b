' Runs a modal editor for a late-bound collection of grid columns or menu items, chosen by the
' shared mode field, where the user can reorder, add, remove and edit items in a property grid.
' Altera loads the collection into the list box, shows the dialog and, only when OK passes
' ValidaCampos, rebuilds the collection in list order. Until then the button and grid handlers
' touch only the list box, so the collection's membership and order stay as given, though item
' objects are edited in place. In column mode, auxiliary parent columns are kept out of the list
' and are dropped on rebuild.
Imports NorteNix.Util

Namespace Controls.Listas
Public Class prDataGridConfiguracao

    ''' <summary>
    ''' Shared by every instance, so it must be set before Altera is called and stays in effect for
    ''' later dialogs until changed; every handler branches on it.
    ''' </summary>
    Public Shared gTipoEdicaoPrList As enTipoEdicaoPrList = enTipoEdicaoPrList.Colunas

    Public Enum enTipoEdicaoPrList
        Colunas
        Menus_Padrao
        Menus_Personalizado
    End Enum

    ''' <summary>
    ''' Becomes True only in btnOK_Click after validation passes; closing the dialog any other way
    ''' leaves it False, so Altera keeps the collection as it was.
    ''' </summary>
    Private mbOK As Boolean = False
    ''' <summary>
    ''' The collection given to Altera, kept so btnAdd_Click can ask it for a new item through
    ''' NovoObj.
    ''' </summary>
    Private moObjs

    ''' <summary>
    ''' Shows the dialog for oObjs and returns True only if it was confirmed, after writing the list
    ''' back into oObjs; any exception is reported through TrataErro and yields False.
    ''' </summary>
    Public Function Altera(ByVal oObjs) As Boolean
        Try
            Dim oObj As Object
            Dim sColunaPai As New List(Of String)

            ' Columns found to hang under an auxiliary parent column, checked again after the
            ' dialog closes.
            Dim oSemPai As New List(Of Object)

            moObjs = oObjs

            If Not oObjs Is Nothing Then
                If oObjs.Count > 0 Then
                    For Each oObj In oObjs
                        If gTipoEdicaoPrList = enTipoEdicaoPrList.Colunas Then
                            ' Names of auxiliary parent columns are kept in a list and matched
                            ' exactly. Only auxiliary columns appearing earlier in the collection
                            ' are matched. The blanking happens only when the dialog is confirmed.
                            If sColunaPai.Contains(oObj.ColunaPai) Then
                                oSemPai.Add(oObj)
                            End If
                            ' Auxiliary parent columns never reach the list, so they cannot be
                            ' edited and are left out when the collection is rebuilt.
                            If oObj.Type = BaseColunaED.enTypeColunm.ColunaPaiAuxiliar Then
                                sColunaPai.Add(oObj.Name)
                            Else
                                lstObjetos.Items.Add(oObj)
                            End If
                        Else
                            lstObjetos.Items.Add(oObj)
                        End If
                    Next
                End If
            End If

            Select Case gTipoEdicaoPrList
                Case enTipoEdicaoPrList.Colunas
                    lstObjetos.DisplayMember = "HeaderText"
                    grpObjetos.Text = "Colunas:"
                    grpPropriedades.Text = "Propriedade da coluna selecionada:"
                Case enTipoEdicaoPrList.Menus_Padrao, enTipoEdicaoPrList.Menus_Personalizado
                    lstObjetos.DisplayMember = "Nome"
                    grpObjetos.Text = "Menus:"
                    grpPropriedades.Text = "Propriedade do menu selecionado:"
                    ' Standard menus keep their membership and order, so only property edits
                    ' remain possible.
                    If gTipoEdicaoPrList = enTipoEdicaoPrList.Menus_Padrao Then
                        btnAdd.Enabled = False
                        btnRemover.Enabled = False
                        btnParaCima.Enabled = False
                        btnParaBaixo.Enabled = False
                    End If
            End Select

            ' Setting the index fires SelectedIndexChanged, which loads the first item into the
            ' property grid.
            If lstObjetos.Items.Count > 0 Then
                lstObjetos.SelectedIndex = 0
            End If

            ' Blocks until a button handler closes the form; mbOK then tells which button it was.
            Me.ShowDialog()

            If mbOK Then
                ' Header flags are reset and recomputed below from the items that are kept.
                If gTipoEdicaoPrList = enTipoEdicaoPrList.Colunas Then
                    oObjs.CabecalhoMultiLinha = False
                    oObjs.Profundidade = 0
                End If
                ' Clearing before re-adding makes the collection follow the list's final order,
                ' including removals and additions.
                oObjs.Clear()
                For Each oItem As Object In lstObjetos.Items
                    If gTipoEdicaoPrList = enTipoEdicaoPrList.Colunas Then
                        ' For example, with an auxiliary column "Grupo" followed by a column whose
                        ' ColunaPai is "Grupo", the column is written back with ColunaPai blank,
                        ' because "Grupo" itself is dropped.
                        If oSemPai.Contains(oItem) AndAlso sColunaPai.Contains(oItem.ColunaPai) Then
                            oItem.ColunaPai = ""
                        End If
                        ' Any remaining parent reference switches the collection to a multi-line
                        ' header.
                        If oItem.ColunaPai <> "" Then
                            oObjs.CabecalhoMultiLinha = True
                        End If
                    End If
                    oObjs.Add(oItem)
                Next
            End If

            Return mbOK

        Catch Excecao As Exception
            TrataErro(Excecao)
            Return False
        End Try
    End Function

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click

        mbOK = False
        Me.Close()

    End Sub

    ''' <summary>
    ''' Binds the property grid to whichever object is selected, so edits go straight to that item.
    ''' </summary>
    Private Sub lstColunas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstObjetos.SelectedIndexChanged

        Try
            If Not lstObjetos.SelectedItem Is Nothing Then
                Me.pgrObjeto.SelectedObject = lstObjetos.SelectedItem
                pgrObjeto.Refresh()
            End If
        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim oItem

        Try

            ' The collection builds the item, so its concrete type matches the existing items.
            oItem = moObjs.NovoObj

            Select Case gTipoEdicaoPrList
                Case enTipoEdicaoPrList.Colunas
                    ' The suffix is the count before adding, e.g. with 3 items the new one is
                    ' "Coluna3"; names may still repeat after removals.
                    oItem.Name = "Coluna" & lstObjetos.Items.Count
                    oItem.HeaderText = "Coluna" & lstObjetos.Items.Count
                    oItem.Type = BaseColunaED.enTypeColunm.TextBox
                Case enTipoEdicaoPrList.Menus_Personalizado
                    oItem.Name = "Menu" & lstObjetos.Items.Count
                    oItem.Titulo = "Menu " & lstObjetos.Items.Count
            End Select

            lstObjetos.Items.Add(oItem)

            ' Selecting the new item shows it in the property grid at once.
            lstObjetos.SelectedIndex = lstObjetos.Items.Count - 1

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        Try

            ' On a failed check the form stays open, with the offending item already selected by
            ' ValidaCampos.
            If ValidaCampos() Then
                mbOK = True
                Me.Close()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub btnRemover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemover.Click

        Try
            ' Kept so the selection can stay at the same position after removal.
            Dim i As Integer = lstObjetos.SelectedIndex

            lstObjetos.Items.Remove(Me.lstObjetos.SelectedItem)

            If lstObjetos.Items.Count > 0 Then
                ' Removing the last item moves the selection up one, e.g. removing index 2 of 3
                ' selects index 1.
                If lstObjetos.Items.Count - 1 < i Then
                    lstObjetos.SelectedIndex = lstObjetos.Items.Count - 1
                Else
                    lstObjetos.SelectedIndex = i
                End If
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub btnParaCima_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParaCima.Click

        Try

            If lstObjetos.SelectedIndex > 0 Then
                Dim i As Integer = lstObjetos.SelectedIndex
                ' Inserting first shifts the original down by one, so it is then removed at i + 1;
                ' for i = 2 the item ends at index 1.
                lstObjetos.Items.Insert(i - 1, lstObjetos.SelectedItem)
                lstObjetos.Items.RemoveAt(i + 1)
                lstObjetos.SelectedIndex = i - 1
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub btnParaBaixo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnParaBaixo.Click

        Try

            If lstObjetos.SelectedIndex < lstObjetos.Items.Count - 1 Then
                Dim i As Integer = lstObjetos.SelectedIndex
                ' Inserting at i + 2 places the copy after the next item; removing the original at
                ' i then leaves it at i + 1, e.g. [A,B,C] with A selected becomes [B,A,C].
                lstObjetos.Items.Insert(i + 2, lstObjetos.SelectedItem)
                lstObjetos.Items.RemoveAt(i)
                lstObjetos.SelectedIndex = i + 1
            End If

        Catch ex As Exception
            TrataErro(ex)
        End Try

    End Sub

    Private Sub pgrColuna_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) Handles pgrObjeto.PropertyValueChanged

        Try

            Select Case gTipoEdicaoPrList
                Case enTipoEdicaoPrList.Colunas
                    ' A ListBox does not redraw an item's text when its property changes, so the
                    ' item is reinserted at the same position to show the new header.
                    If e.ChangedItem.Label.ToUpper = "HEADERTEXT" Then
                        Dim i As Integer = lstObjetos.SelectedIndex
                        lstObjetos.Items.Insert(i + 1, lstObjetos.SelectedItem)
                        lstObjetos.Items.RemoveAt(i)
                        lstObjetos.SelectedIndex = i
                        lstObjetos.Refresh()
                    End If
                    If e.ChangedItem.Label.ToUpper = "TYPE" Then
                        ' ComboBox is refused and the previous type is put back.
                        If DirectCast(lstObjetos.SelectedItem, BaseColunaED).Type = BaseColunaED.enTypeColunm.ComboBox Then
                            MsgBox("Type ComboBox ainda não implementado!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                            DirectCast(lstObjetos.SelectedItem, BaseColunaED).Type = e.OldValue
                        End If
                    End If
                Case enTipoEdicaoPrList.Menus_Padrao, enTipoEdicaoPrList.Menus_Personalizado
                    If e.ChangedItem.Label.ToUpper = "NOME" Then
                        Dim i As Integer = lstObjetos.SelectedIndex
                        lstObjetos.Items.Insert(i + 1, lstObjetos.SelectedItem)
                        lstObjetos.Items.RemoveAt(i)
                        lstObjetos.SelectedIndex = i
                        lstObjetos.Refresh()
                    End If
                    ' ItemMenuPai and GerarBotao cannot both be set; whichever was just changed is
                    ' cleared when the other is already in use.
                    If e.ChangedItem.Label.ToUpper = "ITEMMENUPAI" AndAlso
                            DirectCast(DirectCast(s, PropertyGrid).SelectedObject, ItemMenu).GerarBotao Then
                        MsgBox("Propriedade ItemMenuPai não pode ser informada quando GerarBotao for TRUE.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                        DirectCast(DirectCast(s, PropertyGrid).SelectedObject, ItemMenu).ItemMenuPai = ""
                    End If
                    If e.ChangedItem.Label.ToUpper = "GERARBOTAO" AndAlso
                            DirectCast(DirectCast(s, PropertyGrid).SelectedObject, ItemMenu).ItemMenuPai <> "" Then
                        MsgBox("Propriedade GerarBotao não pode ser TRUE quando ItemMenuPai for informado.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                        DirectCast(DirectCast(s, PropertyGrid).SelectedObject, ItemMenu).GerarBotao = False
                    End If
                    ' Standard menus allow only the six listed properties; any other change is
                    ' undone.
                    If gTipoEdicaoPrList = enTipoEdicaoPrList.Menus_Padrao Then
                        If e.ChangedItem.Label.ToUpper <> "TITULO" And
                                e.ChangedItem.Label.ToUpper <> "TITULOBOTAO" And
                                e.ChangedItem.Label.ToUpper <> "VISIBLE" And
                                e.ChangedItem.Label.ToUpper <> "GERARBOTAO" And
                                e.ChangedItem.Label.ToUpper <> "TOOLTIP" And
                                e.ChangedItem.Label.ToUpper <> "ALTURABOTAO" Then
                            MsgBox("A propriedade " & e.ChangedItem.Label & " de menu padrão não pode ser modificada.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
                            ' Writes the old value back through the property named by the grid
                            ' label, so this relies on the label matching the property name.
                            CallByName(DirectCast(s, PropertyGrid).SelectedObject, e.ChangedItem.Label, CallType.Set, e.OldValue)
                        End If
                    End If
            End Select


        Catch Excecao As Exception
            TrataErro(Excecao)
        End Try

    End Sub

    ''' <summary>
    ''' Checks items in list order and stops at the first failure, selecting that item so the grid
    ''' shows it; Name is required in every mode, Type must not be NoSet for columns, and Titulo is
    ''' required for menus.
    ''' </summary>
    Private Function ValidaCampos() As Boolean

        Dim oItem
        Dim i As Integer

        Try

            For i = 0 To lstObjetos.Items.Count - 1

                oItem = lstObjetos.Items(i)

                If oItem.Name = "" Then
                    lstObjetos.SelectedIndex = i
                    MsgBox("Propriedade Name não informada para o item selecionado.")
                    Return False
                End If

                Select Case gTipoEdicaoPrList
                    Case enTipoEdicaoPrList.Colunas
                        If oItem.Type = BaseColunaED.enTypeColunm.NoSet Then
                            lstObjetos.SelectedIndex = i
                            MsgBox("Propriedade Type não pode ser NoSet")
                            Return False
                        End If
                    Case enTipoEdicaoPrList.Menus_Padrao, enTipoEdicaoPrList.Menus_Personalizado
                        If oItem.Titulo = "" Then
                            lstObjetos.SelectedIndex = i
                            MsgBox("Propriedade Titulo não informada para o item selecionado.")
                            Return False
                        End If
                End Select

            Next

            Return True

        Catch ex As Exception
            ' Errors are passed on to btnOK_Click, which shows the message instead of closing.
            Throw ex
        End Try

    End Function

End Class
End Namespace
