Option Explicit On

Imports System.Windows.Forms

Namespace Util.Relatorios
    ''' <summary>
    ''' Classe com rotinas utilitárias para relatórios.
    ''' </summary>
    Public Class FunRel
        ''' <summary>
        ''' Every member is Shared, and the private constructor stops anyone from creating an
        ''' instance.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' Shared state holds one pending set for the whole process. Each successful ImprimirRpt
        ''' call consumes it, whatever the caller.
        ''' </summary>
        Private Shared moRecordSet As List(Of Object) = Nothing
        Private Shared mbPrintPreview As Boolean = False

        Friend Shared Sub ImprimirDataGridView(ByVal dgv As System.Windows.Forms.DataGridView,
                ByVal printPreview As Boolean,
                ByVal tituloRelatorio As String,
                ByVal subTituloRelatorio As String,
                ByVal orientacao As OrientacaoImpressao,
                ByVal somenteItensSelecionados As Boolean,
                ByVal imprimirCabecalhoRodape As Boolean,
                ByVal infoQtdItensLista As String)
            Try
                Dim pc As New PrintControls
                pc.ImprimirDataGridView(dgv, tituloRelatorio, subTituloRelatorio, printPreview,
                                        orientacao, somenteItensSelecionados, imprimirCabecalhoRodape,
                                        infoQtdItensLista)
            Catch ex As Exception
                ' Only the message is kept at the top level. The original exception and its stack
                ' trace stay in InnerException.
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Este método imprime o conteúdo de uma lista para relatório. Somente listas do tipo DataGridView são suportadas.
        ''' </summary>
        ''' <param name="ListaOuTreeView">Parâmetro que deve receber o componente a ser impresso.</param>
        ''' <param name="bPreview">Parâmetro para informar se deve ser apresentado o PrintPreview ou não. True apresenta o PrintPreview, False imprime diretamente.</param>
        ''' <param name="sTituloImpressao">Parâmetro para definir título de impressão do conteúdo sendo impresso.</param>
        ''' <param name="sSubTituloImpressao">Parâmetro para definir subtítulo de impressão do conteúdo sendo impresso.</param>
        Public Shared Sub ImprimirLista(ByRef ListaOuTreeView As Object, ByVal bPreview As Boolean, ByVal sTituloImpressao As String, ByVal sSubTituloImpressao As String)
            If TypeOf ListaOuTreeView Is System.Windows.Forms.DataGridView Then
                ' Always uses automatic orientation, prints every row rather than only the
                ' selected ones, prints the header and footer, and shows no item-count text.
                FunRel.ImprimirDataGridView(DirectCast(ListaOuTreeView, System.Windows.Forms.DataGridView), bPreview, sTituloImpressao, sSubTituloImpressao, OrientacaoImpressao.Automatico, False, True, "")
            Else
                ' Nothing also lands here, because TypeOf Nothing is never a DataGridView.
                ' TypeName then reports "Nothing".
                Throw New Exception("Impressão para controle do tipo " & TypeName(ListaOuTreeView) & " não implementada!")
            End If
        End Sub

        Public Shared Sub ImprimirFrames(ByVal sTitulo As String, ByVal oForm As System.Windows.Forms.Form, ByVal ParamArray oFrames() As Object)
            Try
                Dim pc As New PrintControls
                pc.ImprimirFrames(oForm, True, oFrames)
            Catch ex As Exception
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        Public Shared Sub ImprimirRpt(ByVal nomeRpt As String, ByRef sFormulas() As String, Optional ByVal bRodape As Boolean = True, Optional ByVal iOrientacao As Byte = 0, Optional ByVal bImprimirLabels As Boolean = False, Optional ByRef fForm As Object = Nothing, Optional ByVal sSelectionFormula As String = "", Optional ByRef oPreviewIn As Object = Nothing, Optional ByRef registrosBD As Object = Nothing)
            Dim frm As Object
            Dim bListaCriada As Boolean = False
            Dim bRegistrosAdicionados As Boolean = False
            Try
                ' frm is late-bound, so Imprimir and its arguments are resolved only at run time.
                frm = FunGen.getMDI.objTrataRptCrystalVbNet()

                If frm Is Nothing Then
                    Throw New Exception("Objeto para tratamento de RPTs do Crystal.NET não criado no MDI do executável.")
                End If

                ' registrosBD is added to any sets already registered by
                ' SetRecordSetForNextReport, so both reach the same report.
                If registrosBD IsNot Nothing Then
                    If moRecordSet Is Nothing Then
                        moRecordSet = New List(Of Object)
                        bListaCriada = True
                    End If
                    moRecordSet.Add(registrosBD)
                    bRegistrosAdicionados = True
                End If

                frm.Imprimir(nomeRpt, sFormulas, bRodape, iOrientacao, bImprimirLabels, fForm, sSelectionFormula, oPreviewIn, moRecordSet)

                ' The list and flag are cleared only after Imprimir returns. If it throws, the sets
                ' registered by SetRecordSetForNextReport remain pending for the next report, while
                ' registrosBD is taken back out of the list.
                moRecordSet = Nothing
                mbPrintPreview = False
            Catch ex As Exception
                If bRegistrosAdicionados Then
                    If bListaCriada Then
                        moRecordSet = Nothing
                    ElseIf moRecordSet IsNot Nothing AndAlso moRecordSet.Count > 0 Then
                        moRecordSet.RemoveAt(moRecordSet.Count - 1)
                    End If
                End If
                Throw New Exception(ex.Message, ex)
            End Try
        End Sub

        ''' <summary>
        ''' Uses the default printer, switching to A4 if the printer lists it and otherwise keeping
        ''' its default paper. Bounds are in hundredths of an inch, so A4 portrait gives 827.
        ''' </summary>
        Friend Shared Function DefaultPageWidth() As Integer
            Dim oPrintDoc As New System.Drawing.Printing.PrintDocument
            Dim oPageSize As System.Drawing.Printing.PaperSize
            For Each oPageSize In oPrintDoc.PrinterSettings.PaperSizes
                If oPageSize.Kind = System.Drawing.Printing.PaperKind.A4 Then
                    oPrintDoc.DefaultPageSettings.PaperSize = oPageSize
                    Exit For
                End If
            Next
            DefaultPageWidth = oPrintDoc.DefaultPageSettings.Bounds.Width
        End Function

        ''' <summary>
        ''' Este método seta os <see cref="NorteNix.MDI.GDD.PRRecordSet">PRRecordSet</see>
        ''' a serem passados para o próximo relatório impresso no método <see cref="ImprimirRpt">ImprimirRpt</see>
        ''' </summary>
        ''' <remarks>
        ''' Para executar relatórios Crystal no modo interativo, é preciso passar um ou mais parâmetros
        ''' do tipo <see cref="NorteNix.MDI.GDD.PRRecordSet">PRRecordSet</see>.
        ''' </remarks>
        Public Shared Sub SetRecordSetForNextReport(ByVal ParamArray rsets As NorteNix.MDI.GDD.PRRecordSet())
            ' This replaces any pending sets instead of appending to them. Called with no
            ' arguments, it leaves an empty list, which is still passed to the report.
            moRecordSet = New List(Of Object)
            moRecordSet.AddRange(rsets)
        End Sub

        Public Shared Sub SetPrintPreviewForNextReport(ByVal bPrintPreview As Boolean)
            ' ImprimirRpt clears this flag after a successful print.
            mbPrintPreview = bPrintPreview
        End Sub
    End Class
End Namespace
