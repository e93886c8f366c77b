' Dialog that creates or renames a generic model through a SOAP service client. The parameterless
' constructor sets include mode, and the record constructor chains to it, switches to edit mode,
' reloads the record by its internal number and fills the name box. On OK the trimmed name is
' checked, passed to the include or alter call by mode, the returned number is raised, and the
' form closes.
Imports SELTETOR
Imports SELTETOR.CdvModeloSoapWS
Imports NorteNix.Controls
Imports NorteNix.Util
Imports NorteNix.Servidor

Public Class FrmModeloGenerico

    ''' <summary>
    ''' Field initializers run before either constructor body, so the client exists when the edit
    ''' constructor queries it.
    ''' </summary>
    Private modeloRN As ModeloSoapClient = CCdvGen.CreateWS(GetType(ModeloSoapClient))
    Private mModeloGeneridoED As modeloGenericoED
    Private mTpTela As SELTETOR.tpAcaoTela

    Public Event ModeloGenericoAlterado(ByVal iNroIntModeloGenerico As Integer)

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Try

            mTpTela = tpAcaoTela.Inclui
            Me.Text = "Novo Modelo Genérico"

        Catch ex As Exception

            FunGen.TrataErro(ex)

        End Try

    End Sub

    Public Sub New(ByVal modeloGenericoED As modeloGenericoED)

        ' Chaining first sets include mode and its title; the lines below overwrite both.
        Me.New()

        Try

            mTpTela = tpAcaoTela.Altera
            Me.Text = "Editar Modelo Genérico"
            ' The reloaded record is what OK edits and sends back, though the text box is filled
            ' from the argument.
            mModeloGeneridoED = modeloRN.consultaModeloGenerico(New modeloGenericoED With {.nroIntModeloGenericoSpecified = True _
                                                                     , .nroIntModeloGenerico = modeloGenericoED.nroIntModeloGenerico})

            If modeloGenericoED IsNot Nothing Then

                Me.txtModeloGenerico.Text = modeloGenericoED.nomeModeloGenerico

            End If

        Catch ex As Exception

            FunGen.TrataErro(ex)

        End Try

    End Sub

    ''' <summary>
    ''' Quando o Botão OK(Incluir ou Alterar)
    ''' </summary>
    Private Sub PrOkCancelarAjuda_OKClick(sender As Object, e As EventArgs) Handles PrOkCancelarAjuda.OKClick

        Try

            Dim sNomeModeloGenerico As String = String.Empty

            ' Whitespace-only input counts as empty: "  " trims to "" and the form stays open.
            If Not String.IsNullOrEmpty(txtModeloGenerico.Text.Trim()) Then

                sNomeModeloGenerico = txtModeloGenerico.Text.Trim

            Else

                prValidacao.SetError(txtModeloGenerico, "Campo Modelo Genérico é obrigatório.")
                Exit Sub

            End If

            If (mTpTela = tpAcaoTela.Inclui) Then

                mModeloGeneridoED = New modeloGenericoED With {.nomeModeloGenerico = sNomeModeloGenerico, _
                                                              .tpSituacao = "A"}

                Me.mModeloGeneridoED = modeloRN.inlcuiModeloGenerico(mModeloGeneridoED)

            ElseIf (mTpTela = tpAcaoTela.Altera) Then

                Me.mModeloGeneridoED.nomeModeloGenerico = sNomeModeloGenerico
                Me.mModeloGeneridoED = modeloRN.alteraModeloGenerico(mModeloGeneridoED)

            End If

            ' Listeners receive the number from the record the service returned.
            RaiseEvent ModeloGenericoAlterado(mModeloGeneridoED.nroIntModeloGenerico)

            Me.Close()

        Catch ex As Exception

            FunGen.TrataErro(ex)

        End Try

    End Sub

End Class
