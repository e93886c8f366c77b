' Builds two kinds of cell panel for a grid row (TVGRow): PlacaTextCell, which hosts a masked
' plate text box (CtrlPlaca), and ComboCell, which hosts a CtrlCombo. Each wrapper member expects
' its inner control to be Controls(0) and forwards the call to it. Changes in the inner controls
' travel the other way: the handlers go from the sender to sender.Parent (the cell) and then
' sender.Parent.Parent (the row), and call the row's matching handler with the cell as sender. The
' combo handlers do nothing while the row's m_MontandoDetalhesPlaca flag is True.
Partial Public Class CdvTVGComponentePassivo
    Inherits System.Windows.Forms.UserControl

    Partial Public Class TVGRow
        Inherits System.Windows.Forms.Panel
        Implements ICdvTVGRow

        Partial Public Class PlacaTextCell
            Inherits System.Windows.Forms.Panel

            ''' <summary>
            ''' Writes the plate or chassis text into the inner box. This raises TextChanged and so
            ''' PlacaChanged, which may notify the row. Any failure is rethrown with the same
            ''' message and the original kept as the inner exception.
            ''' </summary>
            Public Sub SetaPlacaChassi(ByVal sPlacaChassi As String)
                Try
                    ' If the first child is not a CtrlPlaca, TryCast yields Nothing and the
                    ' assignment raises a NullReferenceException, which is rewrapped below.
                    TryCast(Me.Controls(0), CtrlPlaca).Text = sPlacaChassi
                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub


            '----------------------------------------------------------------------------------------------------------
            'data:           06/10/2009
            ' Descrição:     Valor do Controle Placa
            '----------------------------------------------------------------------------------------------------------
            Public Property Value() As Object
                Get
                    ' Returns the same text as PlacaChassi, but typed as Object.
                    Return TryCast(Me.Controls(0), CtrlPlaca).Text
                End Get
                Set(ByVal value As Object)
                    ' The Object is converted implicitly to the String Text. Like SetaPlacaChassi,
                    ' this fires PlacaChanged. The setter has no Try, so errors reach the caller
                    ' unwrapped.
                    TryCast(Me.Controls(0), CtrlPlaca).Text = value
                End Set
            End Property

            '----------------------------------------------------------------------------------------------------------
            'data:           04/07/2012
            ' Descrição:     Valor do Controle Placa
            '----------------------------------------------------------------------------------------------------------
            Public ReadOnly Property PlacaChassi() As String
                Get
                    ' PlacaChanged compares this value with the row's stored plate to decide
                    ' whether to notify the row.
                    Return TryCast(Me.Controls(0), CtrlPlaca).Text
                End Get
            End Property

            '----------------------------------------------------------------------------------------------------------
            'data:           06/10/2009
            ' Descrição:     Limpa o controle placa
            '----------------------------------------------------------------------------------------------------------
            Public Sub Limpa()
                Try
                    ' Clearing goes through CtrlPlaca.Limpa, which empties Text, so it can also
                    ' reach PlacaChanged.
                    TryCast(Me.Controls(0), CtrlPlaca).Limpa()
                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            '----------------------------------------------------------------------------------------------------------
            'data:           16/07/2012
            ' Descrição:     Trava/destrava o controle placa
            '----------------------------------------------------------------------------------------------------------
            Public Property Travado() As Boolean
                Get
                    ' Locking the cell is just the ReadOnly flag of the inner box.
                    Return TryCast(Me.Controls(0), CtrlPlaca).ReadOnly
                End Get
                Set(ByVal value As Boolean)
                    TryCast(Me.Controls(0), CtrlPlaca).ReadOnly = value
                End Set
            End Property

            '----------------------------------------------------------------------------------------------------------
            'data:           06/10/2009
            ' Descrição:     Componentes Internos da Telas
            '----------------------------------------------------------------------------------------------------------
            Public Class CtrlPlaca
                Inherits NorteNix.Controls.Gerais.prMask

                ''' <summary>
                ''' Holds a reference to this same control, typed as the base Control, so the
                ''' MouseWheel subscription in the constructor is made through Control's event.
                ''' </summary>
                Private controleInterno As System.Windows.Forms.Control

                ''' <summary>
                ''' Setting Parent places the box inside the cell's Controls collection. The cell's
                ''' wrapper members read it back as Controls(0).
                ''' </summary>
                Public Sub New(ByVal Parent As PlacaTextCell)
                    Try
                        MyBase.Parent = Parent

                        Me.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
                        MyBase.Top = 0
                        MyBase.Left = Parent.Left
                        MyBase.Height = Parent.Height
                        MyBase.Width = Parent.Width
                        ' Caps the input at 21 characters, so it can take a chassis number as well
                        ' as a plate.
                        MyBase.MaxLength = 21
                        MyBase.TipoTexto = NorteNix.Controls.TipoDigitacao.TextoSemEspaço
                        MyBase.AutoSize = False
                        ' Dock Top overrides the Top, Left and Width set above; the box keeps its
                        ' own height (docked to fill, its resize to the cell's height looped).
                        MyBase.Dock = System.Windows.Forms.DockStyle.Top
                        ' Every text change, from the user or from code, passes through
                        ' PlacaChanged.
                        AddHandler MyBase.TextChanged, AddressOf Me.PlacaChanged

                        controleInterno = Me
                        ' Mouse-wheel input on the plate box is routed to the outer control's
                        ' shared comboMouseWheelHandler.
                        AddHandler controleInterno.MouseWheel, AddressOf CdvTVGComponentePassivo.comboMouseWheelHandler

                    Catch ex As System.Exception
                        Throw New System.Exception(ex.Message, ex)
                    End Try
                End Sub

                ''' <summary>
                ''' The sender is the CtrlPlaca: sender.Parent is the PlacaTextCell and
                ''' sender.Parent.Parent is the TVGRow. The access is late-bound. A box whose cell
                ''' is not yet inside a row notifies nothing. Errors are reported through
                ''' FunGen.TrataErro and not raised back into the code that changed the text.
                ''' </summary>
                Private Sub PlacaChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                    Try
                        If sender.Parent.Parent IsNot Nothing Then
                            ' If the grandparent is not a TVGRow, DirectCast throws
                            ' InvalidCastException, which is caught and reported below.
                            With DirectCast(sender.Parent.Parent, CdvTVGComponentePassivo.TVGRow)

                                ' Only an actual change is propagated. If the row already holds
                                ' plate "ABC" and the box is set to "ABC" again, the method
                                ' returns. When VeiculoEDPlaca is Nothing, every change is passed
                                ' on.
                                If (.VeiculoEDPlaca IsNot Nothing AndAlso .VeiculoEDPlaca.txtPlaca = TryCast(sender.parent, TVGRow.PlacaTextCell).PlacaChassi) Then
                                    ' se a placa não mudou, não propague o evento
                                    Return
                                End If

                                ' The row receives the cell, not the inner box, as sender.
                                .PlacaChanged(sender.parent, e)
                            End With
                        End If

                    Catch ex As System.Exception
                        NorteNix.Util.FunGen.TrataErro(ex)
                    End Try
                End Sub

                Public Sub Limpa()
                    MyBase.Text = ""
                End Sub

            End Class

        End Class

        Partial Public Class ComboCell
            Inherits System.Windows.Forms.Panel

            ''' <summary>
            ''' Forwards the bStatus flag unchanged; its meaning is decided by CtrlCombo.Limpa.
            ''' </summary>
            Public Sub Limpa(ByVal bStatus As Boolean)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).Limpa(bStatus)
                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            '----------------------------------------------------------------------------------------------------------
            'data:           05/08/2013
            ' Descrição:     adicona um ano no combo
            '----------------------------------------------------------------------------------------------------------
            Public Sub addAno(ByVal nroAno As Integer)
                ' Year entries are added through the inner combo's own addAno.
                Try
                    TryCast(Me.Controls(0), CtrlCombo).addAno(nroAno)
                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' When no vehicle type is given, the default Nothing is forwarded as is.
            ''' </summary>
            Public Sub montaComboMarca(Optional ByVal tipoVeiculoED As CdvMarcaSoapWS.tipoVeiculoED = Nothing)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).montaComboMarca(tipoVeiculoED)
                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Shared handler reached through the inner combo: sender.Parent is this cell and
            ''' sender.Parent.Parent is the row. While the row is filling the plate details itself
            ''' (m_MontandoDetalhesPlaca = True), the change is not forwarded, so programmatic fills
            ''' do not trigger the row's reactions.
            ''' </summary>
            Private Shared Sub TipoChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                Try

                    If sender.Parent.Parent IsNot Nothing Then
                        ' If the grandparent is not a TVGRow, TryCast gives Nothing and reading
                        ' the flag throws; the Catch reports it through TrataErro.
                        If Not TryCast(sender.parent.parent, TVGRow).m_MontandoDetalhesPlaca Then
                            With DirectCast(sender.Parent.Parent, CdvTVGComponentePassivo.TVGRow)
                                .TipoChanged(sender.parent, e)
                            End With
                        End If
                    End If

                Catch ex As System.Exception
                    NorteNix.Util.FunGen.TrataErro(ex)
                End Try
            End Sub

            ''' <summary>
            ''' Same guard and forwarding as TipoChanged, delivered to the row's MarcaChanged.
            ''' </summary>
            Private Shared Sub MarcaChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                Try
                    If sender.Parent.Parent IsNot Nothing Then
                        If Not TryCast(sender.parent.parent, TVGRow).m_MontandoDetalhesPlaca Then
                            With DirectCast(sender.Parent.Parent, CdvTVGComponentePassivo.TVGRow)
                                .MarcaChanged(sender.parent, e)

                            End With
                        End If
                    End If

                Catch ex As System.Exception
                    NorteNix.Util.FunGen.TrataErro(ex)
                End Try
            End Sub

            ''' <summary>
            ''' Same guard and forwarding as TipoChanged, delivered to the row's ModeloChanged.
            ''' </summary>
            Private Shared Sub ModeloChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                Try

                    If sender.Parent.Parent IsNot Nothing Then
                        If Not TryCast(sender.parent.parent, TVGRow).m_MontandoDetalhesPlaca Then
                            With DirectCast(sender.Parent.Parent, CdvTVGComponentePassivo.TVGRow)
                                .ModeloChanged(sender.parent, e)
                            End With
                        End If
                    End If

                Catch ex As System.Exception
                    NorteNix.Util.FunGen.TrataErro(ex)
                End Try
            End Sub

            ''' <summary>
            ''' Same guard and forwarding as TipoChanged, delivered to the row's ComponenteChanged.
            ''' </summary>
            Private Shared Sub ComponenteChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                Try
                    If sender.Parent.Parent IsNot Nothing Then
                        If Not TryCast(sender.parent.parent, TVGRow).m_MontandoDetalhesPlaca Then
                            With DirectCast(sender.Parent.Parent, CdvTVGComponentePassivo.TVGRow)
                                .ComponenteChanged(sender.parent, e)
                            End With
                        End If
                    End If
                Catch ex As System.Exception
                    NorteNix.Util.FunGen.TrataErro(ex)
                End Try
            End Sub

            ''' <summary>
            ''' Index -1 clears the current selection but leaves the item list intact.
            ''' </summary>
            Public Sub Desmarca()
                TryCast(Me.Controls(0), CtrlCombo).SelectedIndex = -1
            End Sub
            ''' <summary>
            ''' Same guard and forwarding as TipoChanged, delivered to the row's ModeloAnoChanged.
            ''' </summary>
            Private Shared Sub ModeloAnoChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                Try

                    If sender.Parent.Parent IsNot Nothing Then
                        If Not TryCast(sender.parent.parent, TVGRow).m_MontandoDetalhesPlaca Then
                            With DirectCast(sender.Parent.Parent, CdvTVGComponentePassivo.TVGRow)
                                .ModeloAnoChanged(sender.parent, e)
                            End With
                        End If
                    End If
                Catch ex As System.Exception
                    NorteNix.Util.FunGen.TrataErro(ex)
                End Try
            End Sub
            ''' <summary>
            ''' Turns Enter into a Tab keystroke through SendKeys, so pressing Enter in a combo
            ''' moves focus to the next control the way Tab does.
            ''' </summary>
            Private Shared Sub handlerComboKeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
                Try
                    If sender IsNot Nothing Then
                        If e.KeyValue = System.Windows.Forms.Keys.Enter Then
                            System.Windows.Forms.SendKeys.Send("{TAB}")
                        End If
                    End If
                Catch ex As Exception
                    Throw New Exception(ex.Message, ex)
                End Try
            End Sub
            ''' <summary>
            ''' Validates the year typed in the year combo when focus leaves it. The range is 1900
            ''' up to the current year plus one. If the current year is Y, then Y+1 is accepted and
            ''' Y+2 is rejected, as is 1899. A valid year clears row error 3. Non-empty invalid text
            ''' adds error 3. Empty text does neither, so an existing error 3 stays.
            ''' </summary>
            Private Shared Sub handlerComboAnoLeave(ByVal sender As Object, ByVal e As System.EventArgs)
                Dim oTVGRow As TVGRow = Nothing

                Try
                    'role o TAB no combo de ano com ano digitado e errado
                    If sender IsNot Nothing AndAlso sender.Parent IsNot Nothing Then
                        ' Read-only combos are never validated.
                        If Not TryCast(sender, CtrlCombo).ReadOnly Then
                            oTVGRow = TryCast(sender.parent.parent, TVGRow)

                            ' AndAlso makes CLng run only after IsNumeric has passed. Numeric text
                            ' is rounded by CLng: "2000.6" becomes 2001, which is then checked
                            ' against the range. Numeric text too large for a Long makes CLng
                            ' throw, which lands in the Catch below.
                            If oTVGRow IsNot Nothing AndAlso IsNumeric(TryCast(sender, CtrlCombo).Text) AndAlso (CLng(TryCast(sender, CtrlCombo).Text) >= 1900 And CLng(TryCast(sender, CtrlCombo).Text) <= Now.Year + 1) Then
                                oTVGRow.ErroRemover(3)
                                ' The year is stored and child rows are refreshed only when the
                                ' row is not filling its own details. The error is cleared either
                                ' way.
                                If Not oTVGRow.m_MontandoDetalhesPlaca Then
                                    oTVGRow.m_anoModelo = CLng(TryCast(sender, CtrlCombo).Text)
                                    ' The row passes itself as the argument to its own refresh.
                                    oTVGRow.linhasFilhasAtualizar(oTVGRow)
                                End If
                            Else
                                If oTVGRow IsNot Nothing Then
                                    If Not String.IsNullOrEmpty(TryCast(sender, CtrlCombo).Text) Then
                                        TryCast(sender.parent.parent, TVGRow).ErroAdicionar("Ano informado é inválido", 3)
                                    End If
                                End If
                            End If
                        End If
                    End If

                Catch ex As System.Exception
                    ' An error message is shown only if the row was already found. Exceptions
                    ' raised before oTVGRow is assigned are swallowed without a message.
                    If oTVGRow IsNot Nothing Then
                        TryCast(sender.parent.parent, TVGRow).ErroAdicionar("Erro ao validar ano, selecione um modelo válido.", 3)
                    End If
                End Try
            End Sub

            ''' <summary>
            ''' The cell takes the row's height and the left and width of the owner's column iCol.
            ''' Then it creates its CtrlCombo. Only the vehicle-type column is filled here; the
            ''' other columns get their items later through AddItem or the montaCombo and addAno
            ''' calls.
            ''' </summary>
            Public Sub New(ByVal Parent As TVGRow, ByVal iCol As Integer)
                Try
                    Me.Parent = Parent
                    Me.Top = 0
                    Me.Height = Parent.Height
                    Me.Left = Parent.m_Owner.g_Columns(iCol).Left
                    Me.Width = Parent.m_Owner.g_Columns(iCol).Width

                    Dim cmb As New CtrlCombo(Me, iCol)

                    If (iCol = c_coluna_TIPOVEICULO) Then
                        ' An empty tipoVeiculoED is added ahead of the owner's ListaTPVeiculos, so
                        ' the list has a blank entry. The display and value members are set before
                        ' the bulk add.
                        Dim oTipoVeiculo As New CdvTipoVeiculoSoapWS.tipoVeiculoED
                        cmb.AddItem(oTipoVeiculo, -1)
                        cmb.DisplayMember = "txtDescricao"
                        cmb.ValueMember = "codTipoVeiculo"

                        cmb.AddItem(Parent.m_Owner.ListaTPVeiculos)
                    End If
                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Every AddItem overload follows the same steps: add the item, rebind DisplayMember
            ''' and ValueMember to that type's properties, then set Value to the item's key so the
            ''' new entry becomes current. A combo filled through more than one overload is left
            ''' bound to the members of the last type added.
            ''' </summary>
            Public Sub AddItem(ByVal ano As SELTETOR.CdvVeiculoSoapWS.veiculoED)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).AddItem(ano, -1)

                    ' For years, the shown text and the key are the same property, anoModelo.
                    TryCast(Me.Controls(0), CtrlCombo).DisplayMember = "anoModelo"
                    TryCast(Me.Controls(0), CtrlCombo).ValueMember = "anoModelo"

                    TryCast(Me.Controls(0), CtrlCombo).Value = ano.anoModelo

                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Brands are shown by nomeMarca and keyed by nroIntMarca.
            ''' </summary>
            Public Sub AddItem(ByVal marca As SELTETOR.CdvMarcaSoapWS.marcaVO)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).AddItem(marca, -1)

                    TryCast(Me.Controls(0), CtrlCombo).DisplayMember = "nomeMarca"
                    TryCast(Me.Controls(0), CtrlCombo).ValueMember = "nroIntMarca"

                    TryCast(Me.Controls(0), CtrlCombo).Value = marca.nroIntMarca

                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Models are shown by nomeModelo and keyed by nroIntModelo.
            ''' </summary>
            Public Sub AddItem(ByVal modelo As SELTETOR.CdvModeloSoapWS.modeloVO)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).AddItem(modelo, -1)

                    TryCast(Me.Controls(0), CtrlCombo).DisplayMember = "nomeModelo"
                    TryCast(Me.Controls(0), CtrlCombo).ValueMember = "nroIntModelo"

                    TryCast(Me.Controls(0), CtrlCombo).Value = modelo.nroIntModelo

                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Components are shown by nomeComponente and keyed by nroIntComponente.
            ''' </summary>
            Public Sub AddItem(ByVal componente As SELTETOR.CdvComponenteSoapWS.componenteVO)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).AddItem(componente, -1)

                    TryCast(Me.Controls(0), CtrlCombo).DisplayMember = "nomeComponente"
                    TryCast(Me.Controls(0), CtrlCombo).ValueMember = "nroIntComponente"

                    TryCast(Me.Controls(0), CtrlCombo).Value = componente.nroIntComponente

                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            ''' <summary>
            ''' Vehicle types use the same members as the blank entry the constructor adds:
            ''' txtDescricao for display and codTipoVeiculo for the key.
            ''' </summary>
            Public Sub AddItem(ByVal tipoVeiculo As SELTETOR.CdvTipoVeiculoSoapWS.tipoVeiculoED)
                Try
                    TryCast(Me.Controls(0), CtrlCombo).AddItem(tipoVeiculo, -1)

                    TryCast(Me.Controls(0), CtrlCombo).DisplayMember = "txtDescricao"
                    TryCast(Me.Controls(0), CtrlCombo).ValueMember = "codTipoVeiculo"

                    TryCast(Me.Controls(0), CtrlCombo).Value = tipoVeiculo.codTipoVeiculo

                Catch ex As System.Exception
                    Throw New System.Exception(ex.Message, ex)
                End Try
            End Sub

            '----------------------------------------------------------------------------------------------------------
            'data:           06/10/2009
            ' Descrição:     Retorna o objeto que determina o valor do combo
            '----------------------------------------------------------------------------------------------------------
            Public Property Value() As Object
                Get
                    ' Value is the key selected through the current ValueMember, not the displayed
                    ' text.
                    Return TryCast(Me.Controls(0), CtrlCombo).Value
                End Get
                Set(ByVal value As Object)
                    TryCast(Me.Controls(0), CtrlCombo).Value = value
                End Set
            End Property

            Public Property TextValue() As String
                Get
                    ' TextValue is the text shown or typed in the combo. In the year column, this
                    ' is what handlerComboAnoLeave checks.
                    Return TryCast(Me.Controls(0), CtrlCombo).Text
                End Get
                Set(ByVal Value As String)
                    TryCast(Me.Controls(0), CtrlCombo).Text = Value
                End Set
            End Property
            '----------------------------------------------------------------------------------------------------------
            'data:           06/10/2009
            ' Descrição:     Retorna o objeto que determina o item selecionado
            '----------------------------------------------------------------------------------------------------------
            Public ReadOnly Property SelectedItem() As Object
                Get
                    Return TryCast(Me.Controls(0), CtrlCombo).SelectedItem
                End Get
            End Property

            '----------------------------------------------------------------------------------------------------------
            'data:           06/10/2009
            ' Descrição:     Retorna o objeto que determina o indice selecionado
            '----------------------------------------------------------------------------------------------------------
            Public ReadOnly Property SelectedIndex() As Object
                Get
                    ' Returned as Object. It is -1 when nothing is selected, for example after
                    ' Desmarca.
                    Return TryCast(Me.Controls(0), CtrlCombo).SelectedIndex
                End Get
            End Property

            '----------------------------------------------------------------------------------------------------------
            'data:           06/10/2009
            ' Descrição:     Trava/DesTrava Combos
            '----------------------------------------------------------------------------------------------------------
            Public Property Travado() As Boolean
                Get
                    ' Locking maps to the combo's ReadOnly flag, which also makes
                    ' handlerComboAnoLeave skip validation.
                    Return TryCast(Me.Controls(0), CtrlCombo).ReadOnly
                End Get
                Set(ByVal value As Boolean)
                    TryCast(Me.Controls(0), CtrlCombo).ReadOnly = value
                End Set
            End Property

        End Class

    End Class 'TVGRow
End Class 'Class CdvTVGComponentePassivo
