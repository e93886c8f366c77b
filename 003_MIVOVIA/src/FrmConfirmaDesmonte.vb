' Confirms the disassembly or decoupling of one stock item before the stock web service changes
' it. The constructor loads the item's full record and checks three things: whether it has an
' outbound invoice, whether it is flagged as coupled, and whether it has coupled children. From
' these it either shows a question with the matching buttons, asks for decoupling at once in a
' message box and disposes itself, or leaves both buttons hidden. Decoupling always calls
' preparaDesmonte and then desmontaEstoque with the prepared array, while disassembly is handed to
' FrmEstoqueDesmonte.
Imports System.Text
Imports SELTETOR
Imports SELTETOR.CdvEstoqueSoapWS
Imports NorteNix.Util

Public Class FrmConfirmaDesmonte

#Region " Atributos "

    ''' <summary>
    ''' Stock web service client created in the constructor; every query and change below goes
    ''' through it.
    ''' </summary>
    Private mEstoqueRN As EstoqueSoapClient
    ''' <summary>
    ''' Full stock record loaded by Desmontar; both buttons act on this record.
    ''' </summary>
    Private m_EstoqueED As New estoqueED
    Private m_listaDesmonteED As estoqueED() = Nothing
    ''' <summary>
    ''' Raised after decoupling; in the constructor-time path it is raised whether or not the user
    ''' confirmed.
    ''' </summary>
    Public Event estoqueAtualizado()
    ''' <summary>
    ''' Input to preparaDesmonte; its result, kept in mListaPreparaDesmonte, is the exact array sent
    ''' to desmontaEstoque after confirmation.
    ''' </summary>
    Private mListaEstoque As New List(Of estoqueED)
    Private mListaPreparaDesmonte As estoqueED()

#End Region

#Region " Construtores "

    Public Sub New(ByVal estoqueReduzED As estoqueVO)
        InitializeComponent()

        ' Both action buttons start hidden, and Desmontar reveals only those that fit the item.
        Me.btnDesacoplar.Visible = False
        Me.btnDesmontar.Visible = False
        mEstoqueRN = CType(CCdvGen.CreateWS(GetType(EstoqueSoapClient)), EstoqueSoapClient)
        Me.Desmontar(estoqueReduzED)
    End Sub

#End Region

#Region " Métodos "

    Private Function consultaEstoqueED(ByVal estoqueReduzED As estoqueVO) As estoqueED
        Dim estoqueCompletoED As estoqueED
        Try
            estoqueCompletoED = mEstoqueRN.consulta(New estoqueED With {.nroIntEstoqueSpecified = True, _
                                                               .nroIntEstoque = estoqueReduzED.nroIntEstoque})
        Catch ex As Exception
            FunGen.TrataErro(ex)
            estoqueCompletoED = Nothing
        End Try
        Return estoqueCompletoED
    End Function

    Private Sub Desmontar(ByVal estoqueReduzED As estoqueVO)
        Try
            Dim pergunta As New StringBuilder
            Dim mTemCompAcopl As Boolean
            Dim mVeioDeBarramento As Boolean
            Dim mTemFilhoAcoplado As Boolean

            ' If the query fails this is Nothing; the error was already reported, so the form is
            ' disposed and not shown.
            m_EstoqueED = consultaEstoqueED(estoqueReduzED)
            If m_EstoqueED Is Nothing Then
                Me.Dispose()
                Return
            End If
            With m_EstoqueED
                mTemCompAcopl = (.notaFiscalSaidaED IsNot Nothing)
                ' Coupled means indAcoplado is "S" in either case; any other value, including
                ' Nothing, counts as not coupled.
                mVeioDeBarramento = String.Equals(.indAcoplado, "S", StringComparison.OrdinalIgnoreCase)
            End With

            mTemFilhoAcoplado = mEstoqueRN.contaFilhosAcoplados(New estoqueED With {.nroIntEstoqueSpecified = True, _
                                                                              .nroIntEstoque = m_EstoqueED.nroIntEstoque}) > 0
            ' With no outbound invoice this holds whenever at least one coupled child exists,
            ' since the inner clause also needs mTemFilhoAcoplado. An item with an invoice, or
            ' with neither coupling nor coupled children, matches neither branch and keeps both
            ' buttons hidden.
            If Not mTemCompAcopl AndAlso (mTemFilhoAcoplado OrElse (mVeioDeBarramento AndAlso mTemFilhoAcoplado)) Then
                pergunta.Append("Você deseja ")
                ' Example: a coupled item with coupled children gets the full "desacoplar ... ou
                ' desmontar" question and both buttons, while an uncoupled one gets only the
                ' disassembly part.
                If mVeioDeBarramento Then
                    pergunta.Append("desacoplar esta peça de sua origem ou ")
                    Me.btnDesacoplar.Visible = True
                End If
                pergunta.Append("desmontar os componentes desta peça?")
                Me.lblMensagem.Text = pergunta.ToString()
                Me.btnDesmontar.Visible = True
            ElseIf Not mTemCompAcopl AndAlso mVeioDeBarramento Then
                Dim texto As String = "Confirma execução do desacoplamento?"
                Me.mListaEstoque.Add(Me.m_EstoqueED)
                Me.mListaPreparaDesmonte = Me.mEstoqueRN.preparaDesmonte((Me.mListaEstoque.ToArray))
                ' Finds the prepared entry for this item and puts its txtMensagemBaixa above the
                ' question, separated by a blank line; if no entry matches, the plain question is
                ' shown.
                For Each i As estoqueED In mListaPreparaDesmonte
                    If (i.nroIntEstoque = Me.m_EstoqueED.nroIntEstoque) Then
                        texto = i.txtMensagemBaixa & vbCrLf & vbCrLf & texto
                        Exit For
                    End If
                Next
                ' DefaultButton2 makes No the default, so pressing Enter does not decouple.
                If (MsgBox(texto, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                    "Confirmar Desacoplamento") = Microsoft.VisualBasic.MsgBoxResult.Yes) Then
                    Me.mEstoqueRN.desmontaEstoque(Me.mListaPreparaDesmonte)
                    CCdvGen.Aviso("Desacoplamento realizado com sucesso.", "Desacoplamento", MsgBoxStyle.OkOnly)
                End If
                RaiseEvent estoqueAtualizado()
                ' Disposing inside the constructor call hands the caller a disposed form, which is
                ' why an IsDisposed check like the one in btnDesmontar_Click is needed before
                ' showing it.
                Me.Dispose()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

#End Region

#Region " Eventos "

    Private Sub btnDesacoplar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesacoplar.Click
        Try
            Dim texto As String = "Confirma execução do desacoplamento?"
            ' The list is cleared first, so answering No and clicking again sends the item once.
            Me.mListaEstoque.Clear()
            Me.mListaEstoque.Add(Me.m_EstoqueED)
            Me.mListaPreparaDesmonte = Me.mEstoqueRN.preparaDesmonte((Me.mListaEstoque.ToArray))
            For Each i As estoqueED In mListaPreparaDesmonte
                If (i.nroIntEstoque = Me.m_EstoqueED.nroIntEstoque) Then
                    texto = i.txtMensagemBaixa & vbCrLf & vbCrLf & texto
                    Exit For
                End If
            Next
            If (MsgBox(texto, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                "Confirmar Desacoplamento") = Microsoft.VisualBasic.MsgBoxResult.Yes) Then
                Me.mEstoqueRN.desmontaEstoque(Me.mListaPreparaDesmonte)
                CCdvGen.Aviso("Desacoplamento realizado com sucesso.", "Desacoplamento", MsgBoxStyle.OkOnly)
                ' Here the event and closing happen only on Yes, so on No the form stays open for
                ' another choice.
                RaiseEvent estoqueAtualizado()
                Me.Close()
            End If
        Catch ex As Exception
            FunGen.TrataErro(ex)
        End Try
    End Sub

    Private Sub btnDesmontar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDesmontar.Click
        Dim frm As New FrmEstoqueDesmonte(Me.m_EstoqueED)
        ' FrmEstoqueDesmonte may already be disposed after construction, so it is shown only if
        ' still alive; this form closes in both cases.
        If frm.IsDisposed = False Then
            FunGen.ShowForm(frm, True)
        End If
        Me.Close()
    End Sub

    Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
        Me.Close()
    End Sub

#End Region

End Class
