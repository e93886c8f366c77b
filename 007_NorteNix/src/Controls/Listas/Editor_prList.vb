Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports NorteNix.Util

Namespace Controls.Listas
Friend Class Editor_prList
    Inherits UITypeEditor

#Region " Funções de Manipulação "

    ''' <summary>Efetua a manipulação da edição dos itens do controle.</summary>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim oListaItem As Object

        Try
            ' The dialog edits the copy oListaItem, while the original value is
            ' returned on cancel, so the property only takes the edits when Altera returns
            ' True.
            oListaItem = value.Clone

            Dim frmColuns As New prDataGridConfiguracao
            If frmColuns.Altera(oListaItem) Then
                'Atribui o clone modificado 
                Return oListaItem
            Else
                'Retorna o objeto original
                Return value
            End If
        Catch ex As Exception
            TrataErro(ex)
            ' Any failure, such as a Nothing value, is reported and the editor returns the original value.
            Return value
        End Try
    End Function

    ''' <summary>Retorna o tipo de estilo que será parametrizado pela propriedade Collections.</summary>
    ''' <remarks>O estilo Modal abre uma janela disponibilizando os elementos definidos para a coleção.</remarks>
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As UITypeEditorEditStyle
        Try
            Return UITypeEditorEditStyle.Modal
        Catch ex As Exception
            TrataErro(ex)
        End Try
    End Function

#End Region

End Class
End Namespace
