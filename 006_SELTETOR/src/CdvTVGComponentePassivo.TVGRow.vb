' Defines one row of the passive-component grid as a panel nested in CdvTVGComponentePassivo. The
' constructor places the row under the owner's last row, works out limits from the component
' record, and builds the cell controls, indented 20 more per tree level when the row has a parent
' row. Edit handlers for the invoice and barcode cells call web services, fill the invoice,
' vehicle, brand, model, year and component cells, and lock them. CopiarLinha and DuplicaCombos
' clone that data from another row. m_MontandoDetalhes stops NFEditado from running while cells
' are written by code, and the owner's shared barcode map, keyed by row index, records the code
' each row read.
Option Explicit On
Imports System.Windows.Forms
Imports System.ComponentModel
Imports NorteNix
Imports NorteNix.Controls
Imports NorteNix.Controls.Wizards
Imports NorteNix.Servidor


Partial Public Class CdvTVGComponentePassivo
    Inherits UserControl

    Partial Public Class TVGRow
        Inherits Panel
        Implements ICdvTVGRow

#Region "Variaveis de instancia"

        ''' <summary>
        ''' The constructor replaces this initial provider with one whose ValidacaoAutomatica is
        ''' False, so errors appear only when ErroAdicionar and related calls place them.
        ''' </summary>
        Friend m_prValRowEditing As PRErrorProvider = New PRErrorProvider
        ' Esses objetos são específicos para cada nova instância criada

        Private m_MontandoDetalhesPlaca As Boolean = False

        'Indica se o veiculo exige placa para emplacamento
        Private m_ExigePlaca As Boolean = False

        ''' <summary>
        ''' Engine-restriction flag passed to HabilitaComponente; CopiarLinha resets it to False,
        ''' then sets it True only when the copied plate's vehicle has no engine restriction ("S"
        ''' keeps it False).
        ''' </summary>
        Private m_IgnoraRestMotor As Boolean = False
        ''' <summary>
        ''' Plate-restriction counterpart of m_IgnoraRestMotor.
        ''' </summary>
        Private m_IgnoraRestPlaca As Boolean = False

        ''' <summary>
        ''' Person web-service client created once per row, when the row is constructed.
        ''' </summary>
        Private mPessoaRN As CdvPessoaSoapWS.PessoaSoapClient = CCdvGen.CreateWS(GetType(CdvPessoaSoapWS.PessoaSoapClient))

#End Region

        ''' <summary>
        ''' While True, NFEditado does nothing; CodBarrasEditado raises it around SetaNF and clears
        ''' it at the end of its fill branch or in its Catch.
        ''' </summary>
        Private m_MontandoDetalhes As Boolean = False


        ''' <summary>
        ''' Child rows of this row; LinhasFilhas hands out this same list, so changes made through
        ''' the property change the row's children.
        ''' </summary>
        Private g_LinhasFilhas As List(Of ICdvTVGRow) = New List(Of ICdvTVGRow)
        ''' <summary>
        ''' Set only in the constructor: 1 for a component with children, the owner's
        ''' c_QtdMaxComponentes for a multi-piece component, otherwise the record's qtdMaxPermitida;
        ''' it stays 0 when no component record is given.
        ''' </summary>
        Private m_iQtdMaximaPermitida As Integer = 0

        ''' <summary>
        ''' True when the component record has no child list and no parent component number
        ''' (nroIntComponentePai = 0).
        ''' </summary>
        Private m_bComponenteAvulso As Boolean = False

        ''' <summary>
        ''' Lista de todas os valores 
        ''' </summary>
        Private m_ValoresColunas As List(Of ValorCelula) = New List(Of ValorCelula)

        ''' <summary>
        ''' Objeto ED do componente setado
        ''' </summary>
        Private m_componenteED As CdvComponenteSoapWS.componenteHierarquicoVO = New CdvComponenteSoapWS.componenteHierarquicoVO

#Region "Accessors de Cabecalho"
        ''' <summary>
        ''' Placa returns the vehicle's plate text only while this is True.
        ''' </summary>
        Private m_placaInformada As Boolean = False

        Private m_nroIntGrupoEstoque As Long = 0

        ''' <summary>
        ''' Set by CodBarrasEnter the first time a 20-character barcode is entered; once set, the
        ''' next full barcode makes CodBarrasEnter open a new row.
        ''' </summary>
        Private m_bCodBarrasLido As Boolean = False
#End Region

#Region "CdvTVGComponente Aggregation Members"

#End Region

#Region "Functions"

        ''' <summary>
        ''' When the provider holds any error, returns the text for the component column only, which
        ''' can be empty if the errors sit on other columns; otherwise returns an empty string.
        ''' </summary>
        Public ReadOnly Property [ErroDescription]() As String Implements ICdvTVGRow.ErroDescription
            Get
                If m_prValRowEditing.Count > 0 Then
                    Return m_prValRowEditing.GetError(Me.Controls(colComponente))
                Else
                    Return String.Empty
                End If

            End Get
        End Property

#End Region

#Region "Properties"

        Public ReadOnly Property LinhasFilhas As List(Of ICdvTVGRow) Implements ICdvTVGRow.LinhasFilhas
            Get
                Return g_LinhasFilhas
            End Get
        End Property

        Public ReadOnly Property QtdMaximaPermitida As Integer
            Get
                Return m_iQtdMaximaPermitida
            End Get
        End Property

        Public ReadOnly Property ComponenteAvulso As Boolean
            Get
                Return m_bComponenteAvulso
            End Get
        End Property

        ''' <summary>
        ''' Adds QtdSelecionada over all cell values, e.g. values of 2, 0 and 3 give 5, and returns
        ''' 0 for an empty list.
        ''' </summary>
        Public ReadOnly Property ValorTotalSelecionado As Integer Implements ICdvTVGRow.ValorTotalSelecionado
            Get
                If m_ValoresColunas.Count = 0 Then
                    Return 0
                Else
                    Return m_ValoresColunas.Sum(Function(valor) valor.QtdSelecionada)
                End If
            End Get
        End Property

        Public ReadOnly Property ValorTotalSalvo As Integer Implements ICdvTVGRow.ValorTotalSalvo
            Get
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' Each checked CheckBoxCell in a column above 0 counts 1, and each ValueBoxCell adds its
        ''' Valor through late binding, since ctrl is typed Object. For example, two checked boxes
        ''' in columns 1 and 2 plus a value box holding 4 give 6. The checkbox in column 0 is never
        ''' counted.
        ''' </summary>
        Public ReadOnly Property ValorTotal As Integer
            Get
                Dim iTotal As Integer = 0
                If Me.Controls IsNot Nothing Then
                    For Each ctrl As Object In Me.Controls
                        If TypeOf ctrl Is CheckBoxCell Then
                            Dim chk As CheckBoxCell = TryCast(ctrl, CheckBoxCell)
                            ' Column 0 is excluded, so the row's own selection box does not add to
                            ' the total.
                            If chk.Coluna > 0 AndAlso chk.Checked Then iTotal += 1
                        ElseIf TypeOf ctrl Is ValueBoxCell Then
                            iTotal = iTotal + ctrl.Valor
                        End If
                    Next
                End If
                Return iTotal
            End Get
        End Property

        ''' <summary>
        ''' Reads the Checked state of the row's first control, which is expected to be a
        ''' CheckBoxCell; the result is False when the row has no controls collection.
        ''' </summary>
        Public ReadOnly Property Selecionada As Boolean
            Get
                Dim bSelecionada As Boolean
                If Me.Controls IsNot Nothing Then
                    bSelecionada = TryCast(Me.Controls(0), CheckBoxCell).Checked
                End If
                Return bSelecionada
            End Get
        End Property

        Public ReadOnly Property Valores As List(Of ValorCelula) Implements ICdvTVGRow.Valores
            Get
                Return m_ValoresColunas
            End Get
        End Property

        Public ReadOnly Property ComponenteED As CdvComponenteSoapWS.componenteHierarquicoVO Implements ICdvTVGRow.ComponenteED
            Get
                Return m_componenteED
            End Get
        End Property

        Public ReadOnly Property DerivadaPrincipal As Boolean Implements ICdvTVGRow.DerivadaPrincipal
            Get
                Return m_bDerivadaPrincipal
            End Get
        End Property

        Public ReadOnly Property PrazoInclusao As Boolean
            Get
                Return m_bPrazoInclusao
            End Get
        End Property

#End Region

#Region "Construtores"

        ''' <summary>
        ''' Builds the row in this order: error provider, owner and parent links, geometry, index
        ''' and name, limits from componenteED when one is given, cell controls, invoice preset, and
        ''' finally attachment to the owner's row panel. Any failure is rethrown with the same
        ''' message and the original exception as inner.
        ''' </summary>
        Public Sub New(Owner As CdvTVGComponentePassivo, Parent As TVGRow, Optional componenteED As CdvComponenteSoapWS.componenteHierarquicoVO = Nothing)
            Try

                Me.m_prValRowEditing = New PRErrorProvider With {.ValidacaoAutomatica = False}
                m_Owner = Owner

                m_linhaPai = Parent

                ' Stacks the new row directly below the owner's last row, at full panel width and
                ' a fixed row height.
                Me.Top = m_Owner.ObtemPosicaoBottomUltimaLinha
                Me.Left = 0
                Me.Height = c_RowHeight
                Me.Width = m_Owner.panTVGRows.Width

                ' Alternating shading: (Bottom / 22) Mod 2 is computed on a floating value. Bottom
                ' 44 gives 2 Mod 2 = 0, so Control; Bottom 66 gives 1, so Window. Any nonzero
                ' remainder, fractional ones included, gives Window.
                Me.BackColor = IIf(Me.Bottom / 22 Mod 2 = 0, SystemColors.Control, SystemColors.Window)
                Me.Anchor = (AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right)

                ' Takes the owner's next line index. That index names the control and keys the
                ' shared barcode map in CodBarrasEditado.
                m_iIndex = Owner.NextLineIndex
                Me.Name = "L    _" & m_iIndex.ToString

                If componenteED IsNot Nothing Then
                    m_componenteED = componenteED

                    m_nroIntComponente = componenteED.nroIntComponente

                    ' A component with a child list may appear only once. A component without
                    ' children takes its limit from the multi-piece flag or from the record.
                    If m_componenteED.listaFilhos IsNot Nothing Then
                        m_iQtdMaximaPermitida = 1
                    Else
                        If m_componenteED.indDiversaPeca = "S" Then
                            m_iQtdMaximaPermitida = CdvTVGComponentePassivo.c_QtdMaxComponentes
                        Else
                            m_iQtdMaximaPermitida = m_componenteED.qtdMaxPermitida
                        End If
                    End If

                    ' And evaluates both sides here; the row counts as standalone only when it has
                    ' no children and no parent component.
                    m_bComponenteAvulso = ((m_componenteED.listaFilhos Is Nothing) And (m_componenteED.nroIntComponentePai = 0))

                    m_bDerivadaPrincipal = (m_componenteED.indComponentePrincipal = "S")

                    m_bPrazoInclusao = (m_componenteED.indPrazoInclusao = "S")

                End If

                ' A top-level row starts at indent 0 and gets ControlesAdicionar(False). A child
                ' row is indented 20 more than its parent and gets ControlesAdicionar(True).
                If Parent Is Nothing Then
                    'cria os controles do componente principal
                    Me.TreeViewTab = 0
                    ControlesAdicionar(False)
                Else
                    'cria os controles para os outros componentes menos principais.
                    Me.TreeViewTab = Parent.TreeViewTab + 20
                    ControlesAdicionar(True)
                End If

                ' A fixed invoice number from the owner is written only into top-level rows; child
                ' rows skip it.
                If Not String.IsNullOrEmpty(m_Owner.NotaFixada) And m_linhaPai Is Nothing Then
                    'Podemos ter alguns problemas aqui se estamos fixando componentes derivados.
                    SetaNF(Owner.NotaFixada)
                End If

                ' The row joins the owner's panel only after its controls and invoice preset are
                ' in place.
                Me.Parent = m_Owner.panTVGRows

            Catch ex As Exception

                Throw New Exception(ex.Message, ex)
            End Try
        End Sub
#End Region
#Region "Rotinas ED"

        ''' <summary>
        ''' Copia a informação da linha zero para as demais linhas criadas de forma automática
        ''' </summary>
        Public Sub CopiarLinha(ByVal linhaZero As TVGRow)
            ' Copies the reference row in a set order: invoice, vehicle type (then locked), brand
            ' and model, plate or combo texts, year, component enablement, and the plate
            ' requirement. MontandoDetalhes is raised for the whole copy and cleared at the end.
            ' The component record is cleared, so the copy starts with no component.
            Try
                MontandoDetalhes = True
                m_componenteED = Nothing


                m_notaFiscalED = linhaZero.NotaFiscalED
                ' The invoice field is written from the reference row's record, so that row must
                ' already hold a NotaFiscalED.
                SetaNF(m_notaFiscalED.nroNumeroInformadoCdv)

                m_iCodTpVeiculo = linhaZero.m_iCodTpVeiculo
                SetaTpVeiculo(m_iCodTpVeiculo)

                TravaTipoVeiculo(True)

                m_nroIntMarca = linhaZero.m_nroIntMarca
                m_nroIntModelo = linhaZero.nroIntModelo

                m_IgnoraRestMotor = False

                Dim sMarca As String
                Dim sModelo As String

                ' With a plate vehicle, brand and model names come from the vehicle's model
                ' record; without one, they come from the text shown in the reference row's brand
                ' and model combos.
                If linhaZero.VeiculoEDPlaca IsNot Nothing Then
                    m_VeiculoEDPlaca = linhaZero.VeiculoEDPlaca

                    ' An "S" engine restriction on the copied vehicle keeps the restriction
                    ' active; any other value sets it to be ignored.
                    m_IgnoraRestMotor = IIf(linhaZero.VeiculoEDPlaca.indRestricaoMotor = "S", False, True)

                    SetaPlaca(m_VeiculoEDPlaca.txtPlaca)

                    sMarca = m_VeiculoEDPlaca.modelo.marcaED.nomeMarca
                    sModelo = m_VeiculoEDPlaca.modelo.nomeModelo
                Else
                    sMarca = TryCast(linhaZero.Controls(colMarca), ComboCell).TextValue
                    sModelo = TryCast(linhaZero.Controls(colModelo), ComboCell).TextValue

                End If

                SetaMarca(m_nroIntMarca, sMarca)
                SetaModelo(m_nroIntModelo, sModelo)

                ' The year is copied only when the reference row holds a positive model year.
                If linhaZero.m_anoModelo > 0 Then
                    m_anoModelo = linhaZero.m_anoModelo
                    SetaAno(linhaZero.m_anoModelo)
                End If

                Dim bIgnoraRestModelo As Boolean = False

                ' Re-enables the component cell for the copied vehicle type, passing the
                ' engine-restriction flag worked out above; the model restriction is always passed
                ' as not ignored.
                HabilitaComponente(New CdvTipoVeiculoSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = m_iCodTpVeiculo}, False, m_IgnoraRestMotor, bIgnoraRestModelo, False)

                m_ExigePlaca = linhaZero.m_ExigePlaca

                MontandoDetalhes = False

            Catch ex As Exception

                Throw New Exception(ex.Message, ex)
            End Try

        End Sub

        ''' <summary>
        ''' Após a inclusão da ultima linha os dropdown com composição mais simples é duplicado para as demais colunas corretamente
        ''' </summary>
        Public Sub DuplicaCombos(ByVal LastRow As TVGRow)
            Try
                ' The flag marks that combos are being filled from the last row and is lowered
                ' after all three combos are copied.
                bDuplicandoInfoUltimaLinha = True

                Me.m_nroIntModelo = LastRow.nroIntModelo

                Dim comboControl1 As ComboCell.CtrlCombo
                Dim comboControl2 As ComboCell.CtrlCombo
                Dim txtControl As PlacaTextCell.CtrlPlaca

                ' The plate text and vehicle record are copied only when the last row has a plate
                ' set.
                If LastRow.PlacaInformada Then
                    txtControl = Me.Controls(colPlacaTXT).Controls(0)
                    txtControl.Text = LastRow.Placa

                    m_VeiculoEDPlaca = LastRow.VeiculoEDPlaca
                End If

                comboControl1 = Me.Controls(colMarca).Controls(0)
                comboControl2 = LastRow.Controls(colMarca).Controls(0)

                ' Each combo is emptied and given the single item selected in the matching combo
                ' of LastRow, built from that combo's text and value. Its ReadOnly state is then
                ' mirrored, so a locked field stays locked in the copy.
                comboControl1.Clear()

                comboControl1.DisplayMember = "nomeMarca"
                comboControl1.ValueMember = "nroIntMarca"

                ' A value of 0 or less means nothing was selected, so the brand combo is left
                ' empty.
                If comboControl2.Value > 0 Then
                    comboControl1.AddItem(New CdvMarcaSoapWS.marcaVO With {.nomeMarca = comboControl2.Text, .nroIntMarca = CLng(comboControl2.Value)}, -1)
                    comboControl1.Value = comboControl2.Value
                End If

                comboControl1.ReadOnly = comboControl2.ReadOnly

                comboControl1 = Me.Controls(colModelo).Controls(0)
                comboControl2 = LastRow.Controls(colModelo).Controls(0)

                comboControl1.Clear()
                comboControl1.DisplayMember = "nomeModelo"
                comboControl1.ValueMember = "nroIntModelo"

                If comboControl2.Value > 0 Then
                    comboControl1.AddItem(New CdvModeloSoapWS.modeloVO With {.nomeModelo = comboControl2.Text, .nroIntModelo = CLng(comboControl2.Value)}, -1)
                    comboControl1.Value = comboControl2.Value
                End If

                comboControl1.ReadOnly = comboControl2.ReadOnly

                comboControl1 = Me.Controls(colAno).Controls(0)
                comboControl2 = LastRow.Controls(colAno).Controls(0)

                comboControl1.Clear()
                comboControl1.DisplayMember = "anoModelo"
                comboControl1.ValueMember = "anoModelo"


                Dim modeloAnoED As CdvVeiculoSoapWS.veiculoED

                ' The year item is built by parsing the source combo's text as a number; an empty
                ' text leaves the year combo empty.
                If Not String.IsNullOrEmpty(comboControl2.Text) Then
                    modeloAnoED = New CdvVeiculoSoapWS.veiculoED With {.anoModelo = CLng(comboControl2.Text)}
                    comboControl1.AddItem(modeloAnoED, -1)
                    comboControl1.Value = comboControl2.Value
                End If

                comboControl1.ReadOnly = comboControl2.ReadOnly


                bDuplicandoInfoUltimaLinha = False

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Runs when the barcode cell is entered and acts only on a full 20-character code. The
        ''' first time, it marks the code as read. Afterwards, it asks the owner for a new row and
        ''' focuses that row's barcode cell.
        ''' </summary>
        Public Sub CodBarrasEnter(sender As Object, e As EventArgs)
            Try
                'vamos colocar a proteção aqui dele também ter que preencher corretamente o cod barras.
                Dim campoCodBarras As TextBoxCell = CType(sender, TextBoxCell)
                If campoCodBarras.Valor.Length = 20 Then
                    'vamos manter a matematica certinha, sem passar do ponto da continuação
                    If Not Me.CodBarrasLido Then
                        'se o código de barras foi lido não deixa mais na linha corrente e força uma nova linha
                        m_bCodBarrasLido = True

                    Else
                        'força uma nova linha
                        Dim ln As TVGRow = CType(m_Owner.addMyRow(False), TVGRow)
                        ' Focus moves to the barcode column of the newly added row so the next
                        ' scan goes there.
                        ln.ControleFocar(True, colCodBarra)
                    End If
                End If

            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Any change to the invoice text first clears the row's save-time errors and its
        ''' component, and re-enables the component for the current vehicle type when one is set. It
        ''' then drops the invoice record and looks the number up again. All of this is skipped
        ''' while m_MontandoDetalhes is True, so programmatic writes through SetaNF do not trigger a
        ''' lookup.
        ''' </summary>
        Public Sub NFEditado(sender As Object, e As EventArgs)
            Try
                If sender IsNot Nothing Then

                    If Not m_MontandoDetalhes Then
                        Dim txtCampo As TextBoxCell = CType(sender, TextBoxCell)
                        LimparErrosAdicionadosDuranteSalvar(Me)

                        LimpaComponente()

                        If m_iCodTpVeiculo > 0 Then HabilitaComponente(New CdvTipoVeiculoSoapWS.tipoVeiculoED With {.codTipoVeiculoSpecified = True, .codTipoVeiculo = m_iCodTpVeiculo}, True, False, False, False)


                        m_notaFiscalED = Nothing

                        If txtCampo.Valor.Length > 0 Then

                            ' The credentialed code comes from the selected CDV property when not
                            ' logged in as a CDV and one is selected; otherwise it comes from the
                            ' client of FunServ.getMTM.
                            If Not CCdvGen.CDVLogado And Not String.IsNullOrEmpty(CdvPropriedades.CdvSelecionado) Then
                                m_CodCredenciado = CdvPropriedades.CdvSelecionado
                            Else
                                m_CodCredenciado = FunServ.getMTM.Cliente
                            End If

                            ErroAdicionar(LogMsg, colNF)
                            Dim nota As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
                            ' Searches by informed number and credentialed code; when several
                            ' invoices match, only the first is used.
                            Dim ListaNotas() As CdvNotaFiscalSoapWS.notaFiscalED = nota.lista(New CdvNotaFiscalSoapWS.notaFiscalPesqED With {.nroNumeroInformadoCdv = txtCampo.Valor, .codCredenciado = m_CodCredenciado})
                            If ListaNotas IsNot Nothing AndAlso ListaNotas.Count > 0 Then

                                m_notaFiscalED = ListaNotas(0)

                                ' An invoice with a linked NF-e access key makes the whole row
                                ' read-only and shows an error; otherwise the plate cell is
                                ' unlocked and editing is allowed.
                                If Not String.IsNullOrEmpty(m_notaFiscalED.nroChaveAcessoNFeVinculada) Then
                                    ErroAdicionar("Não é permitido editar notas vinculadas!", colNF)
                                    SomenteLeitura(True)
                                Else
                                    TryCast(Me.Controls(colPlacaTXT), PlacaTextCell).Travado = False
                                    SomenteLeitura(False)
                                End If

                                ' Uses the acquisition date when present, otherwise the emission
                                ' date. When that date is on or after the configured
                                ' plate-requirement date, the row is cleared, the vehicle type
                                ' locked, and a plate becomes required. Every other case,
                                ' including no usable date or no configured date, unlocks the type
                                ' and drops the requirement.
                                If m_notaFiscalED.dthAquisicaoSpecified Then
                                    'Trava o Tipo de Veiculo e Limpa a LINHA ZERO quando a data da nota não é anterior à data de exigência de placa
                                    If Not String.IsNullOrEmpty(CdvPropriedades.CdvDataExigePlaca) AndAlso m_notaFiscalED.dthAquisicao.ToShortDateString >= CType(CdvPropriedades.CdvDataExigePlaca, Date) Then
                                        LimpaLinha(True)
                                        TravaTipoVeiculo(True)
                                        m_ExigePlaca = True
                                    Else
                                        TravaTipoVeiculo(False)
                                        m_ExigePlaca = False
                                    End If
                                Else
                                    If m_notaFiscalED.dthEmissaoSpecified Then
                                        'Trava o Tipo de Veiculo e Limpa a LINHA ZERO quando a data da nota não é anterior à data de exigência de placa
                                        If Not String.IsNullOrEmpty(CdvPropriedades.CdvDataExigePlaca) AndAlso m_notaFiscalED.dthEmissao.ToShortDateString >= CType(CdvPropriedades.CdvDataExigePlaca, Date) Then
                                            LimpaLinha(True)
                                            TravaTipoVeiculo(True)
                                            m_ExigePlaca = True
                                        Else
                                            TravaTipoVeiculo(False)
                                            m_ExigePlaca = False
                                        End If

                                    Else
                                        TravaTipoVeiculo(False)
                                        m_ExigePlaca = False
                                    End If
                                End If

                            Else
                                ' No matching invoice leaves an error on the invoice cell and
                                ' keeps the plate cell locked.
                                ErroAdicionar("Obrigatório informar uma NF válida!", colNF)
                                TryCast(Me.Controls(colPlacaTXT), PlacaTextCell).Travado = True
                            End If
                        Else
                            ' An empty invoice field unlocks the vehicle type and removes the
                            ' plate requirement.
                            TravaTipoVeiculo(False)
                            m_ExigePlaca = False
                        End If
                    End If
                End If
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Acts only on a 20-character code. Any other length removes the component error, drops
        ''' this row's entry from the shared barcode map, and clears the row with LimpaLinha(False).
        ''' </summary>
        Public Sub CodBarrasEditado(sender As Object, e As EventArgs)
            Try
                If sender IsNot Nothing Then

                    Dim campoCodBarras As TextBoxCell = CType(sender, TextBoxCell)

                    If campoCodBarras.Valor.Length = 20 Then
                        ' Splits the code by position: character 1 is the record type, characters
                        ' 2 to 16 the invoice item number, and characters 17 to 20 the component
                        ' number. For example, "1" + "000000000000123" + "0045" gives type 1, item
                        ' 123 and component 45.
                        Dim piTipoRegistroBarras As Integer = CInt(Mid(campoCodBarras.Valor, 1, 1))
                        Dim pidNroItemNota As Integer = CInt(Mid(campoCodBarras.Valor, 2, 15))
                        Dim pidNroItemComponente As Integer = CInt(Mid(campoCodBarras.Valor, 17, 4))

                        If pidNroItemNota > 0 Then
                            'Código de Barras completo da Nota
                            Dim Nota As CdvNotaFiscalSoapWS.NotaFiscalSoapClient = CCdvGen.CreateWS(GetType(CdvNotaFiscalSoapWS.NotaFiscalSoapClient))
                            ' The cells are filled only when the item lookup returns exactly one
                            ' record; with no record or several, the row is still propagated and a
                            ' new row added below.
                            Dim ListaNotas As CdvNotaFiscalSoapWS.notaFiscalItemED() = Nota.listaNotaFiscalItem(New CdvNotaFiscalSoapWS.notaFiscalItemED With {.nroIntNotaFiscalItemSpecified = True, .nroIntNotaFiscalItem = pidNroItemNota})
                            If ListaNotas IsNot Nothing Then

                                If ListaNotas.Count = 1 Then

                                    Dim lNota As CdvNotaFiscalSoapWS.notaFiscalItemED = ListaNotas(0)

                                    ' Suppresses NFEditado while SetaNF writes the invoice field,
                                    ' so the lookup and clearing there do not undo this fill. The
                                    ' flag is reset at the end of this branch, or in the Catch
                                    ' when something throws.
                                    m_MontandoDetalhes = True

                                    If lNota.notaFiscalCompra IsNot Nothing Then
                                        SetaNF(lNota.notaFiscalCompra.nroNumeroInformadoCdv)
                                        m_notaFiscalED = lNota.notaFiscalCompra
                                        TryCast(Me.Controls(colNF), TextBoxCell).Travado = True
                                    End If
                                    ' The vehicle is registered from the item's plate, and the
                                    ' result is copied into the row's plate vehicle record.
                                    If lNota.veiculo IsNot Nothing Then
                                        SetaPlaca(lNota.veiculo.txtPlaca)
                                        CCdvGen.PreencheVeiculoED(CCdvGen.registraVeiculo(New CdvVeiculoSoapWS.veiculoED With {.txtPlaca = lNota.veiculo.txtPlaca}), m_VeiculoEDPlaca)
                                    End If
                                    TryCast(Me.Controls(colPlacaTXT), PlacaTextCell).Travado = True
                                    If lNota.tipoVeiculoED IsNot Nothing Then
                                        SetaTpVeiculo(lNota.tipoVeiculoED.codTipoVeiculo)
                                        m_iCodTpVeiculo = lNota.tipoVeiculoED.codTipoVeiculo
                                        TryCast(Me.Controls(colTpVeiculo), ComboCell).Travado = True
                                    End If
                                    ' When the item has no model, brand selection is enabled
                                    ' instead for the vehicle type held in the row.
                                    If lNota.modelo IsNot Nothing Then

                                        If lNota.modelo.marcaED IsNot Nothing Then
                                            SetaMarca(lNota.modelo.marcaED.nroIntMarca, lNota.modelo.marcaED.nomeMarca)
                                            m_nroIntMarca = lNota.modelo.marcaED.nroIntMarca
                                            TryCast(Me.Controls(colMarca), ComboCell).Travado = True
                                            TryCast(Me.Controls(colPlacaTXT), PlacaTextCell).Travado = True
                                        End If

                                        SetaModelo(lNota.modelo.nroIntModelo, lNota.modelo.nomeModelo)
                                        m_nroIntModelo = lNota.modelo.nroIntModelo
                                        TryCast(Me.Controls(colModelo), ComboCell).Travado = True
                                        TryCast(Me.Controls(colPlacaTXT), PlacaTextCell).Travado = True
                                    Else
                                        Dim ED As New CdvTipoVeiculoSoapWS.tipoVeiculoED
                                        ED.codTipoVeiculo = m_iCodTpVeiculo
                                        ED.codTipoVeiculoSpecified = True
                                        HabilitaMarca(ED)
                                    End If
                                    If lNota.modeloAno IsNot Nothing Then
                                        SetaAno(lNota.modeloAno.ano)
                                        m_anoModelo = lNota.modeloAno.ano
                                        TryCast(Me.Controls(colAno), ComboCell).Travado = True
                                    End If

                                    Dim cdvComp As CdvComponenteSoapWS.ComponenteSoapClient =
                                        CCdvGen.CreateWS(GetType(CdvComponenteSoapWS.ComponenteSoapClient))
                                    'período - Instalando componente - e não foi para uma placa - e não foi para mot/chassi
                                    If piTipoRegistroBarras = 2 And lNota.componente IsNot Nothing Then
                                        SetaComponente(lNota.componente.nroIntComponente, lNota.componente.nomeComponente)
                                        m_nroIntComponente = lNota.componente.nroIntComponente

                                        Me.m_componenteED = cdvComp.consultaHierarquicaComponenteReduzido(New CdvComponenteSoapWS.componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = lNota.componente.nroIntComponente, .tpSituacao = "A"})
                                        Me.AjustaControlesComponente()
                                        TryCast(Me.Controls(colComponente), ComboCell).Travado = True
                                        'período - Instalando componente - e foi direto para uma placa
                                    ElseIf piTipoRegistroBarras = 1 And pidNroItemComponente > 0 Then
                                        Me.m_componenteED = cdvComp.consultaHierarquicaComponenteReduzido(New CdvComponenteSoapWS.componenteED With {.nroIntComponenteSpecified = True, .nroIntComponente = pidNroItemComponente, .tpSituacao = "A"})
                                        ' For type 1 the lookup may return nothing; the component
                                        ' cell is then left untouched.
                                        If Me.m_componenteED IsNot Nothing Then

                                            SetaComponente(m_componenteED.nroIntComponente, m_componenteED.nomeComponente)
                                            m_nroIntComponente = m_componenteED.nroIntComponente
                                            Me.AjustaControlesComponente()
                                            TryCast(Me.Controls(colComponente), ComboCell).Travado = True
                                        End If
                                    End If

                                    'recupera o primeiro campo que está com foco e destrava apenas ele se tiver alguma informação
                                    If m_iPrimeiroValor > 0 Then
                                        ' Returns focus to the first field with a value, per the
                                        ' existing note, when m_iPrimeiroValor points at one.
                                        ControleFocar(True, m_iPrimeiroValor)
                                    End If

                                    m_MontandoDetalhes = False
                                End If

                            End If
                        End If

                        'Replica para todas as linhas
                        linhasFilhasAtualizar(Me)


                        ' Stores the code under this row's index in the owner's shared map, adding
                        ' or replacing the entry, before a new row is added for the next scan.
                        CdvTVGComponentePassivo.m_ListaCodBarras(m_iIndex) = campoCodBarras.Valor
                        m_Owner.AddRow(False)

                    Else
                        If Me.ErroExiste Then
                            Me.ErroRemover(colComponente)
                        End If
                        If CdvTVGComponentePassivo.m_ListaCodBarras.ContainsKey(m_iIndex) Then CdvTVGComponentePassivo.m_ListaCodBarras.Remove(m_iIndex)

                        LimpaLinha(False)
                    End If

                End If
            Catch ex As Exception
                ' Clears the suppression flag so a failure in the fill does not leave NFEditado
                ' disabled for this row.
                m_MontandoDetalhes = False
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

#End Region

#Region "Accessors"

#Region "Accessors de Cabecalho"

        Public ReadOnly Property nroIntMarca() As Integer
            Get
                Return m_nroIntMarca
            End Get
        End Property

        Public ReadOnly Property CodTpVeiculo() As Integer
            Get
                Return m_iCodTpVeiculo
            End Get
        End Property

        Public ReadOnly Property nroIntModelo() As Integer
            Get
                Return m_nroIntModelo
            End Get
        End Property

        Public ReadOnly Property nroIntComponente() As Integer
            Get
                Return m_nroIntComponente
            End Get
        End Property
        Public ReadOnly Property AnoModelo() As Long
            Get
                Return m_anoModelo
            End Get
        End Property
        Public ReadOnly Property PlacaInformada() As Boolean
            Get
                Return m_placaInformada
            End Get
        End Property

        Public ReadOnly Property NroIntGrupoEstoque() As Long Implements ICdvTVGRow.NroIntGrupoEstoque
            Get
                Return m_nroIntGrupoEstoque
            End Get
        End Property

        Public ReadOnly Property TipoEntradaEstoque As tpEntradaEstoque Implements ICdvTVGRow.TipoEntradaEstoque
            Get
                ' Rows of this grid always report the component stock-entry type.
                Return tpEntradaEstoque.Componente
            End Get
        End Property

        ''' <summary>
        ''' The plate is exposed only when a plate has been flagged as entered and a vehicle record
        ''' exists; otherwise the result is an empty string.
        ''' </summary>
        Public ReadOnly Property Placa() As String Implements ICdvTVGRow.Placa
            Get
                If m_placaInformada AndAlso m_VeiculoEDPlaca IsNot Nothing Then
                    Return m_VeiculoEDPlaca.txtPlaca
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        ''' <summary>
        ''' Unlike Placa, the chassis is returned whenever a vehicle record exists, regardless of
        ''' whether a plate was entered.
        ''' </summary>
        Public ReadOnly Property Chassi() As String Implements ICdvTVGRow.Chassi
            Get
                If m_VeiculoEDPlaca IsNot Nothing Then
                    Return m_VeiculoEDPlaca.txtChassi
                Else
                    Return String.Empty
                End If
            End Get
        End Property

        Public Property NroIntGrupoComponenteSalvar() As Long
            Get
                Return m_NroIntGrupoComponenteSalvar
            End Get
            Set(value As Long)
                m_NroIntGrupoComponenteSalvar = value
            End Set
        End Property

        Public ReadOnly Property VeiculoEDPlaca() As CdvEstoqueSoapWS.veiculoED
            Get
                Return m_VeiculoEDPlaca
            End Get
        End Property

        ''' <summary>
        ''' Read by CodBarrasEnter to decide whether a full code opens a new row.
        ''' </summary>
        Public Property CodBarrasLido As Boolean
            Get
                Return m_bCodBarrasLido
            End Get
            Set(value As Boolean)
                m_bCodBarrasLido = value
            End Set
        End Property

        Public ReadOnly Property NotaFiscalED() As CdvNotaFiscalSoapWS.notaFiscalED
            Get
                Return m_notaFiscalED
            End Get
        End Property

        ''' <summary>
        ''' Column index used by CodBarrasEditado to refocus the first filled field; 0 means no
        ''' refocus.
        ''' </summary>
        Public ReadOnly Property PrimeiroValor As Integer
            Get
                Return m_iPrimeiroValor
            End Get

        End Property
#End Region

#End Region

#Region "CdvTVGComponente Aggregation Properties"


        ''' <summary>
        ''' Controla se o registro não foi salvo porém deve ser apresentado
        ''' Valido para uso com registros não salvos porém sendo incluidos no grid.
        ''' </summary>
        Public Overloads Property LinhaSalva() As Boolean
            Get
                ' Marks whether the row is already persisted, so unsaved rows can still be shown
                ' in the grid.
                Return m_bLinhaSalva
            End Get
            Set(ByVal value As Boolean)
                m_bLinhaSalva = value
            End Set
        End Property

#End Region

    End Class

End Class
