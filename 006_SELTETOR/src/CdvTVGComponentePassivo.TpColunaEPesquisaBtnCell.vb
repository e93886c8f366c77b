' Supplies the column enum and the cell plumbing for a grid-like user control whose rows are
' panels. Text cells forward their key and text events, late-bound, two Parent levels up to the
' owning row, and pass the cell as sender. A search-button cell placed over the PesquisaModelo
' column opens a model lookup. When a model comes back, the cell pushes its vehicle type, brand
' and model into the row and then enables components for that type.
Imports System.Windows.Forms
Imports SELTETOR.CdvNotaFiscalSoapWS
Imports NorteNix

Partial Public Class CdvTVGComponentePassivo
    Inherits System.Windows.Forms.UserControl

#Region "Enumeradores Públicos"
    ''' <summary>
    ''' Members are positional, and BtnMsg and Valor are aliases that share the numeric values of
    ''' Componente and PrimeiroValor.
    ''' </summary>
    Public Enum tpColuna
        Selecao
        CodBarra
        NF
        Placa
        Tipo
        PesquisaModelo
        Marca
        Modelo
        Ano
        Componente
        PrimeiroValor
        BtnMsg = Componente
        Valor = PrimeiroValor
    End Enum
#End Region

#Region "Eventos Públicos"
    Public Delegate Sub EstadoAlteradoEventHandler(ByVal bExisteSelecao As Boolean)
#End Region

Partial Public Class TVGRow
    Inherits Panel
    Implements ICdvTVGRow

#Region "Membros e Propriedades"
    Partial Class TextBoxCell
        Inherits Panel

        Partial Class TextCtrl
            Inherits TextBox

#Region "Metodos Privados do Form"

            ''' <summary>
            ''' Lets digits and Backspace through and swallows every other character. Enter goes to
            ''' the row's CodBarrasEnter with the cell as sender, and Handled is left false.
            ''' Failures here are rethrown wrapped, while the other handlers report them through
            ''' TrataErro.
            ''' </summary>
            Private Sub handleKeyPressCodBarras(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
                Try
                    If Not IsNumeric(e.KeyChar) Then
                        If (e.KeyChar = ChrW(Keys.Enter)) Then
                            ' sender.Parent is the TextBoxCell and its Parent is the TVGRow. The
                            ' call is late-bound, so it resolves only at run time.
                            sender.Parent.Parent.CodBarrasEnter(sender.Parent, e)
                        ElseIf Not (e.KeyChar = ChrW(Keys.Back)) Then
                            e.Handled = True
                        End If
                    End If
                Catch exc As Exception
                    Throw New Exception(exc.Message, exc)
                End Try
            End Sub

            ''' <summary>
            ''' Selects the whole text, so typing after a click replaces the value. Senders that are
            ''' not a TextBox are ignored.
            ''' </summary>
            Private Sub handleMouseDownEnder(ByVal sender As Object, ByVal e As EventArgs)
                Try
                    If sender Is Nothing Then Return
                    If Not (TypeOf (sender) Is TextBox) Then Return
                    Dim tb As TextBox = sender
                    tb.SelectAll()
                Catch exc As Exception
                    Util.FunGen.TrataErro(exc)
                End Try
            End Sub

            ''' <summary>
            ''' Uses the same two-level forwarding as the handlers below, so the row receives the
            ''' cell rather than the text box as sender.
            ''' </summary>
            Private Sub handleNFChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                Try
                    sender.Parent.Parent.NFEditado(sender.Parent, e)
                Catch exc As Exception
                    Util.FunGen.TrataErro(exc)
                End Try
            End Sub

            Private Sub handleCodBarrasChanged(ByVal sender As Object, ByVal e As System.EventArgs)
                Try
                    sender.Parent.Parent.CodBarrasEditado(sender.Parent, e)
                Catch exc As Exception
                    Util.FunGen.TrataErro(exc)
                End Try
            End Sub

            Private Sub handleTextChanged(ByVal sender As Object, ByVal e As EventArgs)
                Try
                    sender.Parent.Parent.CellEdited(sender.Parent, e)
                Catch exc As Exception
                    Util.FunGen.TrataErro(exc)
                End Try
            End Sub

#End Region

        End Class

    End Class
#End Region

    Class PesquisaBtnCell
        Inherits Panel

        ''' <summary>
        ''' Locked means the button is disabled. Both accessors assume Controls(0) is the button
        ''' added by the constructor; otherwise TryCast yields Nothing and the access throws.
        ''' </summary>
        Public Property Travado() As Boolean
            Get
                Return Not TryCast(Me.Controls(0), Button).Enabled
            End Get
            Set(ByVal value As Boolean)
                TryCast(Me.Controls(0), Button).Enabled = Not value
            End Set
        End Property

        Public Sub New(ByVal Parent As TVGRow)
            Try
                Me.Parent = Parent
                Me.Top = 0
                Me.Height = Parent.Height
                Me.Left = Parent.m_Owner.g_Columns(tpColuna.PesquisaModelo).Left
                ' The cell sits over the PesquisaModelo column, at its full width.
                Me.Width = Parent.m_Owner.g_Columns(tpColuna.PesquisaModelo).Width
                ' ContaLinhas makes the name differ per row, e.g. BTNPESQUISA3 when it returns 3.
                Me.Name = "BTNPESQUISA" & Parent.m_Owner.ContaLinhas
                Me.BackColor = System.Drawing.SystemColors.Control
                Me.Tag = "Pesquisar Modelo de Veículo"

                ' The button attaches itself by setting its Parent to this cell and so becomes
                ' Controls(0), which Travado depends on. The local variable is not used
                ' afterwards.
                Dim ctrBtn As New CtrBtnPequisaModelo(Me)
            Catch exc As Exception
                Throw New Exception(exc.Message, exc)
            End Try
        End Sub

#Region "Control"

        Class CtrBtnPequisaModelo
            Inherits Button

            Public Sub New(ByVal Parent As PesquisaBtnCell)
                Try
                    Me.Parent = Parent
                    Me.Top = 0
                    Me.Left = Parent.Left
                    Me.Height = Parent.Height
                    Me.Width = Parent.Width
                    Me.Image = My.Resources.lupa20
                    Me.Tag = "Pesquisar Modelo de Veículo"
                    ' Fill docking overrides the position and size set above and keeps the button
                    ' matched to the cell.
                    Me.Dock = DockStyle.Fill

                    AddHandler Me.Click, AddressOf BtnClick_Pesquisar
                Catch exc As Exception
                    Throw New Exception(exc.Message, exc)
                End Try
            End Sub

            'metodos
            Private Sub BtnClick_Pesquisar(ByVal sender As Object, ByVal e As EventArgs)
                Try
                    ' Gets a late-bound auto module. PesquisaMarcaModelo receives retModelo to
                    ' fill, and the row changes only if it comes back with nroIntModeloSpecified
                    ' set.
                    Dim oFields As Object = Util.FunGen.getManutAM.PegaAutoModulo("MIVOVIA")

                    Dim retModelo As CdvModeloSoapWS.modeloED = Nothing

                    oFields.PesquisaMarcaModelo(retModelo)

                    If retModelo IsNot Nothing AndAlso retModelo.nroIntModeloSpecified Then
                        ' The button's Parent is this PesquisaBtnCell, whose Parent is the TVGRow.
                        Dim row As TVGRow = Parent.Parent
                        If retModelo.tipoVeiculoED IsNot Nothing Then
                            row.SetaTpVeiculo(retModelo.tipoVeiculoED.codTipoVeiculo)
                        End If
                        If retModelo.marcaED IsNot Nothing Then
                            row.SetaMarca(retModelo.marcaED.nroIntMarca, retModelo.marcaED.nomeMarca)
                        End If
                        row.SetaModelo(retModelo.nroIntModelo, retModelo.nomeModelo)

                        If retModelo.tipoVeiculoED IsNot Nothing Then
                            ' Builds a fresh tipoVeiculoED that carries only the code, with
                            ' codTipoVeiculoSpecified set so the code counts as present.
                            row.HabilitaComponente(New CdvTipoVeiculoSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = retModelo.tipoVeiculoED.codTipoVeiculo}, False, False, False, False)
                        End If
                    End If

                Catch exc As Exception
                    Throw New Exception(exc.Message, exc)
                End Try
            End Sub

        End Class
#End Region

    End Class

End Class

End Class
