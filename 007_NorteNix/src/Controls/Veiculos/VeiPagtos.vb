' Asks the mainframe for a vehicle's pending payments by plate and lays them out in blocks for
' IPVA, licensing, insurance, infractions, other fees and debts, plus a grand total. CTPAGRES
' defines the PAG-RES transaction: MontaTela writes the plate into Cout, sends it, and reads every
' result field from Cin. Alongside the labels, MontaTela builds a Pagamento with summary values
' and a Tarifa list, exposed through getPagamentos. mbEnviouTrans makes repeat MontaTela calls
' return True without resending until UserClear resets the screen and drops the Pagamento. The
' constructor takes permissions from the transaction object, and the print interface hands over
' the whole control as a single print object.
Imports NorteNix.Servidor
Imports NorteNix.Util
Imports NorteNix.Controls.FunCtrl
Imports NorteNix.Controls.Veiculos.VeiPagtos
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Namespace Controls.Veiculos
''' <summary>
''' Screen control for the PAG-RES payment summary; all screen data comes from one transaction call
''' in MontaTela.
''' </summary>
Public Class VeiPagtos
    Inherits prBaseControl
    Implements IprControleComPermissao
    Implements Util.Relatorios.IprPrintControls

    Private mbResize As Boolean
    ''' <summary>
    ''' Set only after a successful send in MontaTela and cleared by UserClear; while True,
    ''' MontaTela returns immediately and the screen keeps its current content.
    ''' </summary>
    Private mbEnviouTrans As Boolean
    ''' <summary>
    ''' Nothing until MontaTela succeeds, and Nothing again after UserClear.
    ''' </summary>
    Private mcPagtos As VeiPagtos.Pagamento
    ''' <summary>
    ''' Assigned in the constructor; UsuarioAutorizado and InfoPermissao call it directly and assume
    ''' it was set.
    ''' </summary>
    Private moPermissoes As Permissoes.Permissao = Nothing

    Public Sub New()

        InitializeComponent()

        ' The permission comes from a throwaway CTPAGRES instance, so it follows the transaction
        ' this screen sends. It is set before UserClear runs.
        SetaPermissao(New VeiPagtos.CTPAGRES().getPermissao)

        Me.UserClear()

    End Sub

    ''' <summary>
    ''' Recomputes lstTarifas' BackColor with FunCtrl.getBackColorParentNoTransparent, passing White
    ''' as the second argument, each time this control's own BackColor changes.
    ''' </summary>
    Protected Overrides Sub OnBackColorChanged(ByVal e As System.EventArgs)
        MyBase.OnBackColorChanged(e)
        lstTarifas.BackColor = FunCtrl.getBackColorParentNoTransparent(lstTarifas, System.Drawing.Color.White)
    End Sub
    ''' <summary>
    ''' Field layout of the PAG-RES transaction. Cout carries the plate sent to the mainframe and
    ''' Cin holds the fields that MontaTela reads back.
    ''' </summary>
    Private Class CTPAGRES
        Inherits Servidor.Mainframe.TransacaoCobol

        Protected Overrides Sub InicializaCampos()

            Try

                ' Both collections are rebuilt each time the fields are initialised, so every
                ' CTPAGRES instance has its own field set.
                Cin = NorteNix.VBant.AutomoduloVB6.getNewVB6Collection
                Cout = NorteNix.VBant.AutomoduloVB6.getNewVB6Collection
                Me.sTransacao = "PAG-RES"
                Me.sWindow = "VIN"
                Me.DefineHeader90(Me.sTransacao, Cin, Cout)
                ' The outgoing header carries layout version 3, which must match the Cin field
                ' list below.
                Cout.Item("HDR-VERSAO-LAYOUT").Valor = 3
                ' Cin fields are declared in order from the end of the incoming header; adding,
                ' removing or resizing a field shifts every field after it.
                Dim iBuffOffSet As Integer = SIZE_NOVO_HDR_IN
                ' picX fields hold text and picZ fields hold numbers. MontaTela divides the money
                ' fields by 100, so they hold whole cents.
                Me.DefineCampos2(Cin, "PLACA", 7, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet, False, 0, "")
                Me.DefineCampos2(Cin, "POINTER", 8, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "CAT-SEGURO", 2, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                ' Three insurance entries of 4 + 44 + 10 = 58 characters, read by MontaTela as
                ' SEG-EXE1..3, SEG-MSG1..3 and SEG-VAL1..3.
                For x As Int16 = 1 To 3
                    Me.DefineCampos2(Cin, "SEG-EXE" & x, 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                    Me.DefineCampos2(Cin, "SEG-MSG" & x, 44, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet)
                    Me.DefineCampos2(Cin, "SEG-VAL" & x, 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Next

                ' One licensing block: a 73-character area text, the exercise, a message and a
                ' 14-digit value in cents.
                Me.DefineCampos2(Cin, "LIC-AREA", 73, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet)
                Me.DefineCampos2(Cin, "LIC-EXE", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "LIC-MSG", 38, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet)
                Me.DefineCampos2(Cin, "LIC-VALOR", 14, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                ' Seven IPVA entries of 4 + 30 + 10 = 44 characters. MontaTela treats entry 1 as
                ' the current year and entries 2 to 7 as previous years.
                For x As Int16 = 1 To 7
                    Me.DefineCampos2(Cin, "IPVA-ANO" & x, 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                    Me.DefineCampos2(Cin, "IPVA-MSG" & x, 30, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet)
                    Me.DefineCampos2(Cin, "IPVA-VLR" & x, 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Next

                ' Each infraction category below has a 4-digit count and a 10-digit value in
                ' cents.
                Me.DefineCampos2(Cin, "INFR-TOTAL", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-AGPRAZODEF", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-AGPRAZODEF", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-AGPRAZOJULG", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-AGPRAZOJULG", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-AVENCER", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-AVENCER", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-SUSPENSAS", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-SUSPENSAS", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-VENCPARC", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-VENCPARC", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-PARCELADAS", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-PARCELADAS", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-PARCELAS", 2, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-VENCIDAS", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-VENCIDAS", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                Me.DefineCampos2(Cin, "QT-PAGAS", 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-PAGAS", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                ' Each fee entry takes 4 + 40 + 40 + 14 = 98 characters. MontaTela treats an entry
                ' whose TAR-EXE is 0 as empty.
                For x As Int16 = 1 To 10 'reorganizado para 10 itens
                    Me.DefineCampos2(Cin, "TAR-EXE" & x, 4, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                    Me.DefineCampos2(Cin, "TAR-DESC" & x, 40, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet)
                    Me.DefineCampos2(Cin, "TAR-MSG" & x, 40, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet)
                    Me.DefineCampos2(Cin, "TAR-VAL" & x, 14, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)
                Next

                ' Any value above 0 makes MontaTela show "Valor não disponível" instead of the
                ' current IPVA value, the previous-years total and the grand total.
                Me.DefineCampos2(Cin, "FLAG-ERRO", 1, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                ' A zero VL-DEBITO together with an empty TP-DEBITO hides the debt block in
                ' MontaTela.
                Me.DefineCampos2(Cin, "TP-DEBITO", 35, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet)
                Me.DefineCampos2(Cin, "VL-DEBITO", 10, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picZ, iBuffOffSet)

                ' Outgoing fields start after the outgoing header; the plate is the only request
                ' field.
                iBuffOffSet = SIZE_NOVO_HDR_OUT
                Me.DefineCampos2(Cout, "PLACA", 7, Servidor.Mainframe.TransacaoCobol.TiposDeCampoMainframe.picX, iBuffOffSet)

            Catch ex As Exception
                ' Rethrows with the same message and keeps the original exception as
                ' InnerException.
                Throw New Exception(ex.Message, ex)
            End Try

        End Sub
    End Class

#Region "Classes auxiliares"
    ''' <summary>
    ''' One "Outras Taxas" entry: Codigo holds the TAR-EXE value, Valor holds the amount in currency
    ''' units and Descricao holds the TAR-DESC text.
    ''' </summary>
    Public Class Tarifa
        Private iCodigo As Integer
        Private dblValor As Double
        Private sDescricao As String

        Public Property Codigo() As Integer
            Get
                Return Me.iCodigo
            End Get
            Set(ByVal Value As Integer)
                Me.iCodigo = Value
            End Set
        End Property
        Public Property Valor() As Double
            Get
                Return Me.dblValor
            End Get
            Set(ByVal Value As Double)
                Me.dblValor = Value
            End Set
        End Property
        Public Property Descricao() As String
            Get
                Return Me.sDescricao
            End Get
            Set(ByVal Value As String)
                Me.sDescricao = Value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Summary of one PAG-RES result, filled by MontaTela, plus an ordered list of Tarifa objects
    ''' in the order they were added.
    ''' </summary>
    Public Class Pagamento
        Private aArrayItems As ArrayList      'vetor das tarifas
        Private aArrayItemsAux As ArrayList   'utilizada para guardar itens retirados da coleção

        Private iAnoIPVAAtual As Int16
        Private sMsgAtuIPVA As String
        Private sTotalAtuIPVA As String
        Private sTotalAntIPVA As String
        Private sSeguroValor As String
        Private sSeguroValorAnt As String
        Private sInfracaoValor As String
        Private dblLicencValor As Double
        Private iQtdSusp As Int16
        Private iQtdVenc As Int16
        Private iQtdAVenc As Int16

        ''' <summary>
        ''' Both lists start empty, so Count is 0 until a tarifa is added.
        ''' </summary>
        Public Sub New()
            Me.aArrayItems = New ArrayList
            Me.aArrayItemsAux = New ArrayList
        End Sub

        Public Property AnoIPVAAtual() As Int16
            Get
                Return Me.iAnoIPVAAtual
            End Get
            Set(ByVal Value As Int16)
                Me.iAnoIPVAAtual = Value
            End Set
        End Property
        Public Property MsgAtuIPVA() As String
            Get
                Return Me.sMsgAtuIPVA
            End Get
            Set(ByVal Value As String)
                Me.sMsgAtuIPVA = Value
            End Set
        End Property
        Public Property TotalAtuIPVA() As String
            Get
                Return Me.sTotalAtuIPVA
            End Get
            Set(ByVal Value As String)
                Me.sTotalAtuIPVA = Value
            End Set
        End Property
        Public Property TotalAntIPVA() As String
            Get
                Return Me.sTotalAntIPVA
            End Get
            Set(ByVal Value As String)
                Me.sTotalAntIPVA = Value
            End Set
        End Property
        Public Property SeguroValor() As String
            Get
                Return Me.sSeguroValor
            End Get
            Set(ByVal Value As String)
                Me.sSeguroValor = Value
            End Set
        End Property
        Public Property SeguroValorAnt() As String
            Get
                Return Me.sSeguroValorAnt
            End Get
            Set(ByVal Value As String)
                Me.sSeguroValorAnt = Value
            End Set
        End Property
        Public Property InfracaoValor() As String
            Get
                Return Me.sInfracaoValor
            End Get
            Set(ByVal Value As String)
                Me.sInfracaoValor = Value
            End Set
        End Property
        Public Property LicencValor() As Double
            Get
                Return Me.dblLicencValor * 10
            End Get
            Set(ByVal Value As Double)
                Me.dblLicencValor = Value * 10
            End Set
        End Property
        Public Property QtdSusp() As Int16
            Get
                Return Me.iQtdSusp
            End Get
            Set(ByVal Value As Int16)
                Me.iQtdSusp = Value
            End Set
        End Property
        Public Property QtdVenc() As Int16
            Get
                Return Me.iQtdVenc
            End Get
            Set(ByVal Value As Int16)
                Me.iQtdVenc = Value
            End Set
        End Property
        Public Property QtdAVenc() As Int16
            Get
                Return Me.iQtdAVenc
            End Get
            Set(ByVal Value As Int16)
                Me.iQtdAVenc = Value
            End Set
        End Property

        'funcoes adicionadas para replicar a classe de pagamento do VB6, e dessa forma manter o layout na janela de pagto do VIN no Struts

        Public Function Count() As Integer
            Return Me.aArrayItems.Count
        End Function

        ''' <summary>
        ''' The key is untyped and can be read two ways. A number below 1000 is a zero-based
        ''' position: a key of 3 returns the fourth tarifa added. A number of 1000 or more is
        ''' matched against Codigo: a key of 1500 returns the first tarifa whose Codigo is 1500. A
        ''' non-numeric key, or a code with no match, returns Nothing.
        ''' </summary>
        Public Function getTarifa(ByVal sChave) As VeiPagtos.Tarifa

            If IsNumeric(sChave) Then
                ' A position outside 0..Count-1 makes ArrayList raise ArgumentOutOfRangeException;
                ' it does not return Nothing.
                If CInt(sChave) < 1000 Then
                    Return DirectCast(Me.aArrayItems(CInt(sChave)), VeiPagtos.Tarifa)

                Else
                    Dim i As Integer
                    ' Linear scan in insertion order, so when codes repeat the earliest tarifa
                    ' wins.
                    For i = 0 To Me.aArrayItems.Count - 1
                        If Me.aArrayItems(i).Codigo = CInt(sChave) Then
                            Return DirectCast(Me.aArrayItems(i), VeiPagtos.Tarifa)
                        End If
                    Next i
                End If
            End If
            Return Nothing
        End Function

        ''' <summary>
        ''' Appends without checking for an existing code. The new Tarifa is returned so the caller
        ''' can adjust it further.
        ''' </summary>
        Public Function AddTarifaComDescricao(ByVal iCodigo As Integer, ByVal sDescricao As String, ByVal dblValor As Double) As VeiPagtos.Tarifa
            Dim nTarifa As New VeiPagtos.Tarifa   'cria objeto novo e adiciona itens ao mesmo
            nTarifa.Codigo = iCodigo
            nTarifa.Valor = dblValor
            nTarifa.Descricao = sDescricao
            Me.aArrayItems.Add(nTarifa)
            Return nTarifa
        End Function

        ''' <summary>
        ''' Same as AddTarifaComDescricao but leaves Descricao unset.
        ''' </summary>
        Public Function AddTarifa(ByVal iCodigo As Integer, ByVal dblValor As Double) As VeiPagtos.Tarifa
            Dim nTarifa As New VeiPagtos.Tarifa    'cria objeto novo e adiciona itens ao mesmo
            nTarifa.Codigo = iCodigo
            nTarifa.Valor = dblValor
            Me.aArrayItems.Add(nTarifa)
            Return nTarifa
        End Function

        ''' <summary>
        ''' Uses getTarifa's rules, so a numeric key below 1000 is checked as a position, not as a
        ''' code.
        ''' </summary>
        Public Function ExisteTarifa(ByVal sChave) As Boolean
            Return Not Me.getTarifa(sChave) Is Nothing
        End Function

        ''' <summary>
        ''' Empties both lists but leaves the summary properties unchanged.
        ''' </summary>
        Public Sub Clear()
            Me.aArrayItems.Clear()
            Me.aArrayItemsAux.Clear()
        End Sub
    End Class
#End Region

    ''' <summary>
    ''' Returns the Pagamento built by the last successful MontaTela, or Nothing if none has run
    ''' since construction or UserClear.
    ''' </summary>
    Public ReadOnly Property getPagamentos() As VeiPagtos.Pagamento
        Get
            Return Me.mcPagtos
        End Get
    End Property

    ''' <summary>
    ''' Blanks the labels, empties the fee list and drops the Pagamento. Resetting mbEnviouTrans
    ''' makes the next MontaTela send the transaction again.
    ''' </summary>
    Public Sub UserClear()

        Try
            mbResize = False
            mbEnviouTrans = False
            lblCategoria.Text = ""
            'inicia o vetor de labels do bloco IPVA
            lblMsgAtuIPVA.Text = ""
            lblTotalAtuIPVA.Text = ""
            lblTotalAntIPVA.Text = ""
            ' Six previous-year labels, indexes 0 to 5, match IPVA entries 2 to 7 in MontaTela.
            lblExerAntSit.Item(0).Text = ""
            lblExerAntSit.Item(1).Text = ""
            lblExerAntSit.Item(2).Text = ""
            lblExerAntSit.Item(3).Text = ""
            lblExerAntSit.Item(4).Text = ""
            lblExerAntSit.Item(5).Text = ""
            'inicia o vetor de labels do bloco LICENCIAMENTO
            lblMsgLicenc.Text = ""
            lblMsgLicencAtual.Text = ""
            lblTotalLicenc.Text = ""
            'inicia vetor de labels do bloco SEGURO
            lblMsgSeg.Item(0).Text = ""
            lblMsgSeg.Item(1).Text = ""
            lblMsgSeg.Item(2).Text = ""
            lblTotalSeg.Item(0).Text = ""
            lblTotalSeg.Item(1).Text = ""
            lblTotalSeg.Item(2).Text = ""
            'inicia vetor de labels do bloco INFRAÇÕES
            lblQtdInfra.Item(0).Text = ""
            lblQtdInfra.Item(1).Text = ""
            lblQtdInfra.Item(2).Text = ""
            lblQtdInfra.Item(4).Text = ""
            lblQtdInfra.Item(5).Text = ""
            lblValInfra.Item(0).Text = ""
            lblValInfra.Item(1).Text = ""
            lblValInfra.Item(2).Text = ""
            lblValInfra.Item(4).Text = ""
            lblValInfra.Item(5).Text = ""
            lblTotalInfra.Item(1).Text = ""
            lblTotalGeral.Text = ""
            lblTotalDebitos.Text = ""
            lblMsgDebito.Text = ""
            ' Only the debt caption is hidden here; MontaTela sets the visibility of the debt
            ' value and message on each send.
            lblDebDeposito.Visible = False
            lstTarifas.Items.Clear() 'inicializa 'Outras Taxas'
            mcPagtos = Nothing
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Sub

    ''' <summary>
    ''' Sends PAG-RES for the plate and fills every block from the reply, summing a grand total
    ''' along the way. It returns True after a successful send, or at once if one has already
    ''' succeeded. If the send fails it returns the default False and leaves the screen and mcPagtos
    ''' unchanged.
    ''' </summary>
    Public Function MontaTela(ByVal pPlaca As String) As Boolean

        Dim lTotalDeb As Decimal
        Dim lTotalAnt As Decimal
        Dim lTotalGeral As Decimal
        Dim x As Int16
        Dim lTotalSeg As Decimal
        Dim bTemTarifa As Boolean
        Dim iItem As Integer

        Try

            ' Acts as a cache: the mainframe is called at most once between UserClear calls,
            ' whatever plate is passed.
            If mbEnviouTrans Then
                Return True
            End If

            Dim Trans As New CTPAGRES
            ' The plate goes in Cout; every result below is read from Cin.
            Trans.Cout("PLACA").Valor = pPlaca
            lTotalAnt = 0

            If NorteNix.Servidor.FunServ.EnviaTransacaoH90(Me, Trans, True) Then

                ' A new Pagamento is created on each successful send, so earlier tarifas are never
                ' carried over.
                mcPagtos = New Pagamento

                'IPVA atual
                For x = 0 To 6
                    ' Pass 0 reads entry 1 as the current year; passes 1 to 6 read entries 2 to 7
                    ' as previous years.
                    If x = 0 Then
                        'IPVA atual
                        lblExerAtuIPVA.Text = "Exercício " & Trans.Cin("IPVA-ANO" & (x + 1)).Valor
                        mcPagtos.AnoIPVAAtual = Trans.Cin("IPVA-ANO" & (x + 1)).Valor
                        lblMsgAtuIPVA.Text = Trans.Cin("IPVA-MSG" & (x + 1)).Valor
                        mcPagtos.MsgAtuIPVA = Trans.Cin("IPVA-MSG" & (x + 1)).Valor

                        If Val(Trans.Cin("FLAG-ERRO").Valor) > 0 Then
                            lblTotalAtuIPVA.Text = "Valor não disponível"
                            mcPagtos.TotalAtuIPVA = "Valor não disponível"
                        Else
                            ' Amounts arrive in cents; an IPVA-VLR1 of 0000123456 becomes 1234.56
                            ' and is shown with two decimals and group separators.
                            lblTotalAtuIPVA.Text = VB6.Format(Val(Trans.Cin("IPVA-VLR" & (x + 1)).Valor) / 100, "#,###,##0.00")
                            mcPagtos.TotalAtuIPVA = (VB6.Format(Val(Trans.Cin("IPVA-VLR" & (x + 1)).Valor) / 100, "#,###,##0.00"))
                        End If

                    Else
                        'IPVA antigo
                        If Val(Trans.Cin("IPVA-ANO" & (x + 1)).Valor) > 0 Then
                            ' A previous year counts only when its IPVA-ANO is above 0. Its value
                            ' goes into lTotalAnt, so years with a zero year field add nothing.
                            lblExerAntSit.Item(x - 1).Text = Trans.Cin("IPVA-ANO" & (x + 1)).Valor & " " & Trans.Cin("IPVA-MSG" & (x + 1)).Valor
                            lTotalAnt += Val(Trans.Cin("IPVA-VLR" & (x + 1)).Valor) / 100
                        Else
                            ' A single space blanks the label.
                            lblExerAntSit.Item(x - 1).Text = " "
                        End If
                    End If
                Next x

                ' The debt block is hidden only when the value is zero and the type is also empty;
                ' either one alone shows the block.
                If Val(Trans.Cin("VL-DEBITO").Valor) / 100 = 0 And Trans.Cin("TP-DEBITO").Valor = "" Then
                    lblDebDeposito.Visible = False
                    lblTotalDebitos.Visible = False
                    lblMsgDebito.Visible = False
                    lTotalDeb = 0
                Else
                    lblDebDeposito.Visible = True
                    lblTotalDebitos.Visible = True
                    lblMsgDebito.Visible = True
                    ' The debt joins the grand total only in this branch; otherwise lTotalDeb
                    ' stays 0.
                    lTotalDeb = CDec(Val(Trans.Cin("VL-DEBITO").Valor) / 100)
                    lblTotalDebitos.Text = VB6.Format(Val(Trans.Cin("VL-DEBITO").Valor) / 100, "#,###,##0.00")
                    lblMsgDebito.Text = Trans.Cin("TP-DEBITO").Valor
                End If

                ' The grand total starts from current IPVA + previous-year IPVA + debt. For
                ' example, 100.00 + 250.50 + 0 = 350.50 before licensing, insurance, infractions
                ' and fees are added.
                lTotalGeral = Val(Trans.Cin("IPVA-VLR1").Valor) / 100 + lTotalAnt + lTotalDeb

                If Val(Trans.Cin("FLAG-ERRO").Valor) > 0 Then
                    'caso existe alguma regra que requer IPVA, e o cadastro do IDP do cidadao nao retorna o ano de referencia do IPVA, prejudicando o total geral da transacao
                    lblTotalAntIPVA.Text = "Valor não disponível"
                    mcPagtos.TotalAntIPVA = "Valor não disponível"
                Else
                    lblTotalAntIPVA.Text = VB6.Format(lTotalAnt, "#,###,##0.00")
                    mcPagtos.TotalAntIPVA = VB6.Format(lTotalAnt, "#,###,##0.00")
                End If

                'Licenciamento
                lblMsgLicenc.Text = Trans.Cin("LIC-AREA").Valor
                lblExerLicencAtu.Text = "Exercício " & Trans.Cin("LIC-EXE").Valor
                lblMsgLicencAtual.Text = Trans.Cin("LIC-MSG").Valor
                lblTotalLicenc.Text = VB6.Format(Val(Trans.Cin("LIC-VALOR").Valor) / 100, "###,###,###,##0.00")
                mcPagtos.LicencValor = VB6.Format(Val(Trans.Cin("LIC-VALOR").Valor) / 100, "###,###,###,##0.00")
                lTotalGeral = lTotalGeral + Val(Trans.Cin("LIC-VALOR").Valor) / 100

                'Seguro: segregado por nro de exercício e valor para permitir cobrança individualizada
                'por ano
                lblCategoria.Text = Trans.Cin("CAT-SEGURO").Valor

                ' lTotalSeg sums only the insurance entries with an exercise above 0. The same
                ' amounts also go into the grand total.
                lTotalSeg = 0
                For x = 0 To 2
                    ' Entries with no exercise get blank labels, so leftovers from a previous fill
                    ' do not stay on screen.
                    If Val(Trans.Cin("SEG-EXE" & (x + 1)).Valor) > 0 Then
                        lblExerSeg(x).Text = "Exercício " & Trans.Cin("SEG-EXE" & (x + 1)).Valor
                        lblMsgSeg(x).Text = Trans.Cin("SEG-MSG" & (x + 1)).Valor
                        lblTotalSeg(x).Text = VB6.Format(Val(Trans.Cin("SEG-VAL" & (x + 1)).Valor) / 100, "##,###,##0.00")
                        lTotalSeg += Val(Trans.Cin("SEG-VAL" & (x + 1)).Valor) / 100
                        lTotalGeral = lTotalGeral + Val(Trans.Cin("SEG-VAL" & (x + 1)).Valor) / 100
                    Else
                        lblExerSeg(x).Text = ""
                        lblMsgSeg(x).Text = ""
                        lblTotalSeg(x).Text = ""
                    End If
                Next x
                ' The Decimal sum is stored in the String property as-is, without the two-decimal
                ' format used for the labels.
                mcPagtos.SeguroValor = lTotalSeg

                'Infração
                lblQtdInfra.Item(0).Text = VB6.Format(Val(Trans.Cin("QT-AGPRAZODEF").Valor), "#,##0") & ""
                ' Counts are formatted with no decimals, and values are divided by 100 like the
                ' other amounts.
                lblValInfra.Item(0).Text = VB6.Format(Val(Trans.Cin("VL-AGPRAZODEF").Valor) / 100, "##,###,##0.00")

                lblQtdInfra.Item(5).Text = VB6.Format(Val(Trans.Cin("QT-AGPRAZOJULG").Valor), "#,##0") & ""
                lblValInfra.Item(5).Text = VB6.Format(Val(Trans.Cin("VL-AGPRAZOJULG").Valor) / 100, "##,###,##0.00")

                lblQtdInfra.Item(1).Text = VB6.Format(Val(Trans.Cin("QT-AVENCER").Valor), "#,##0") & ""
                lblValInfra.Item(1).Text = VB6.Format(Val(Trans.Cin("VL-AVENCER").Valor) / 100, "##,###,##0.00")
                ' QtdAVenc, QtdSusp and QtdVenc get the formatted count text and convert it to
                ' Int16 on assignment.
                mcPagtos.QtdAVenc = VB6.Format(Val(Trans.Cin("QT-AVENCER").Valor), "#,##0")

                lblQtdInfra.Item(2).Text = VB6.Format(Val(Trans.Cin("QT-SUSPENSAS").Valor), "#,##0") & ""
                lblValInfra.Item(2).Text = VB6.Format(Val(Trans.Cin("VL-SUSPENSAS").Valor) / 100, "##,###,##0.00")
                mcPagtos.QtdSusp = VB6.Format(Val(Trans.Cin("QT-SUSPENSAS").Valor), "#,##0")

                lblQtdInfra.Item(4).Text = VB6.Format(Val(Trans.Cin("QT-VENCIDAS").Valor), "#,##0") & ""
                lblValInfra.Item(4).Text = VB6.Format(Val(Trans.Cin("VL-VENCIDAS").Valor) / 100, "##,###,##0.00")
                mcPagtos.QtdVenc = VB6.Format(Val(Trans.Cin("QT-VENCIDAS").Valor), "#,##0")
                ' VL-VENCIDAS is the only infraction value that feeds lblTotalInfra, InfracaoValor
                ' and the grand total. The other categories are shown but not summed.
                lblTotalInfra.Item(1).Text = VB6.Format(Val(Trans.Cin("VL-VENCIDAS").Valor) / 100, "##,###,##0.00")
                mcPagtos.InfracaoValor = VB6.Format(Val(Trans.Cin("VL-VENCIDAS").Valor) / 100, "##,###,##0.00")
                lTotalGeral = lTotalGeral + Val(Trans.Cin("VL-VENCIDAS").Valor) / 100
                'preenchimento dos elementos de 'Outras Taxas'
                lstTarifas.Items.Clear()
                ' bTemTarifa becomes True once any fee entry is filled and decides whether the fee
                ' caption is shown.
                bTemTarifa = False
                For x = 0 To 9
                    ' Fee entries with TAR-EXE 0 are skipped, so the list and Pagamento hold only
                    ' the filled entries, in their original order.
                    If Val(Trans.Cin("TAR-EXE" & (x + 1)).Valor) > 0 Then
                        lstTarifas.Items.Add(Trans.Cin("TAR-EXE" & (x + 1)).Valor & " - " & Trans.Cin("TAR-DESC" & (x + 1)).Valor)
                        iItem = lstTarifas.Items.Count - 1
                        ' The amount is rounded to two decimals through the formatted string
                        ' before it is stored as a Double in the Tarifa.
                        mcPagtos.AddTarifaComDescricao(CInt(Trans.Cin("TAR-EXE" & (x + 1)).Valor), Trans.Cin("TAR-DESC" & (x + 1)).Valor, CDbl(VB6.Format(Val(Trans.Cin("TAR-VAL" & (x + 1)).Valor) / 100, "##,###,##0.00")))
                        ' A newly added ListViewItem has only its main text, so both inserts run;
                        ' column 1 gets the message and column 2 the formatted value.
                        If lstTarifas.Items(iItem).SubItems.Count > 1 Then
                            lstTarifas.Items(iItem).SubItems(1).Text = Trans.Cin("TAR-MSG" & (x + 1)).Valor
                        Else
                            lstTarifas.Items(iItem).SubItems.Insert(1, New ListViewItem.ListViewSubItem(Nothing, Trans.Cin("TAR-MSG" & (x + 1)).Valor))
                        End If
                        If lstTarifas.Items(iItem).SubItems.Count > 2 Then
                            lstTarifas.Items(iItem).SubItems(2).Text = VB6.Format(Val(Trans.Cin("TAR-VAL" & (x + 1)).Valor) / 100, "##,###,##0.00")
                        Else
                            lstTarifas.Items(iItem).SubItems.Insert(2, New ListViewItem.ListViewSubItem(Nothing, VB6.Format(Val(Trans.Cin("TAR-VAL" & (x + 1)).Valor) / 100, "##,###,##0.00")))
                        End If

                        ' Each fee's amount in cents is converted and added to the grand total.
                        lTotalGeral = lTotalGeral + Val(Trans.Cin("TAR-VAL" & (x + 1)).Valor) / 100
                        bTemTarifa = True
                    End If
                Next x

                lblTarifas.Visible = bTemTarifa

                ' When FLAG-ERRO is set, the running total is computed but replaced by the
                ' unavailable text.
                If Val(Trans.Cin("FLAG-ERRO").Valor) > 0 Then
                    'caso existe alguma regra que requer IPVA, e o cadastro do IDP do cidadao nao retorna o ano de referencia do IPVA, prejudicando o total geral da transacao
                    lblTotalGeral.Text = "Valor não disponível"
                Else
                    lblTotalGeral.Text = VB6.Format(lTotalGeral, "##,###,##0.00")
                End If

                Trans = Nothing

                ' Set only here, so mbEnviouTrans and the True result both depend on the send
                ' succeeding; a failed send can be retried.
                MontaTela = True
                mbEnviouTrans = True
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try

    End Function

#Region "IprControleComPermissao"
    ''' <summary>
    ''' Delegates to the Permissao taken from CTPAGRES in the constructor.
    ''' </summary>
    Public Function UsuarioAutorizado() As Boolean
        Return moPermissoes.Autorizado()
    End Function

    Public Function InfoPermissao() As String Implements IprControleComPermissao.InfoPermissao
        Return moPermissoes.ToString()
    End Function

    ''' <summary>
    ''' Called from the constructor with the transaction's permission; it replaces any earlier
    ''' value.
    ''' </summary>
    Private Sub SetaPermissao(ByVal permissoes As NorteNix.Servidor.Permissoes.Permissao) Implements IprControleComPermissao.SetaPermissao
        moPermissoes = permissoes
    End Sub
#End Region

#Region "Implementação da Interface IPrintControls"
    'permite usar envio direto para printer apenas neste item, para evitar poluição das classes que chamam este control
    Public Function getObjetosImpressao() As System.Collections.Generic.List(Of Util.Relatorios.ObjetoImpressao) Implements Util.Relatorios.IprPrintControls.getObjetosImpressao

        ' The whole control is printed as one object placed at 0,0, instead of listing its labels
        ' one by one.
        Dim btd As New Util.Relatorios.ObjetoImpressao

        btd.Controle = Me
        btd.X = 0
        btd.Y = 0

        ' The list always holds exactly this one print object.
        Dim btds As System.Collections.Generic.List(Of Util.Relatorios.ObjetoImpressao) = New System.Collections.Generic.List(Of Util.Relatorios.ObjetoImpressao)
        btds.Add(btd)
        Return btds

    End Function
#End Region

End Class
End Namespace
