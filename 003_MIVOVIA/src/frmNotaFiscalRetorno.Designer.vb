<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotaFiscalRetorno
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Me.components = New System.ComponentModel.Container()
        Me.gbDados = New System.Windows.Forms.GroupBox()
        Me.CdvRemetente = New SELTETOR.CdvFornecedor()
        Me.txtCodigo = New NorteNix.Controls.Gerais.prMask()
        Me.txtNumero = New NorteNix.Controls.Gerais.prMask()
        Me.txtSerie = New NorteNix.Controls.Gerais.prMask()
        Me.txtChaveNfe = New NorteNix.Controls.Gerais.prMask()
        Me.dthEmissao = New NorteNix.Controls.Gerais.prDataHora()
        Me.cboTipoOperacao = New NorteNix.Controls.Gerais.prCombo()
        Me.txtNFSaidaNumero = New NorteNix.Controls.Gerais.prMask()
        Me.txtNFSaidaSerie = New NorteNix.Controls.Gerais.prMask()
        Me.txtObs = New NorteNix.Controls.Gerais.prMask()
        Me.PrOkCancelarAjuda = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.gbDados.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbDados
        '
        Me.gbDados.Controls.Add(Me.txtObs)
        Me.gbDados.Controls.Add(Me.txtNFSaidaSerie)
        Me.gbDados.Controls.Add(Me.txtNFSaidaNumero)
        Me.gbDados.Controls.Add(Me.cboTipoOperacao)
        Me.gbDados.Controls.Add(Me.dthEmissao)
        Me.gbDados.Controls.Add(Me.txtChaveNfe)
        Me.gbDados.Controls.Add(Me.txtSerie)
        Me.gbDados.Controls.Add(Me.txtNumero)
        Me.gbDados.Controls.Add(Me.txtCodigo)
        Me.gbDados.Controls.Add(Me.CdvRemetente)
        Me.gbDados.Location = New System.Drawing.Point(8, 4)
        Me.gbDados.Name = "gbDados"
        Me.gbDados.Size = New System.Drawing.Size(664, 357)
        Me.gbDados.TabIndex = 0
        Me.gbDados.TabStop = False
        '
        'CdvRemetente
        '
        Me.CdvRemetente.Location = New System.Drawing.Point(6, 18)
        Me.CdvRemetente.Name = "CdvRemetente"
        Me.CdvRemetente.Size = New System.Drawing.Size(642, 52)
        Me.CdvRemetente.TabIndex = 0
        '
        'txtCodigo
        '
        Me.txtCodigo.LabelText = "Código:"
        Me.txtCodigo.LeftControl = 130
        Me.txtCodigo.MaxLength = 20
        Me.txtCodigo.Location = New System.Drawing.Point(12, 76)
        Me.txtCodigo.Name = "txtCodigo"
        Me.txtCodigo.Size = New System.Drawing.Size(300, 20)
        Me.txtCodigo.TabIndex = 1
        '
        'txtNumero
        '
        Me.txtNumero.LabelText = "Número:"
        Me.txtNumero.LeftControl = 130
        Me.txtNumero.MaxLength = 17
        Me.txtNumero.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNumero.Location = New System.Drawing.Point(12, 102)
        Me.txtNumero.Name = "txtNumero"
        Me.txtNumero.Size = New System.Drawing.Size(300, 20)
        Me.txtNumero.TabIndex = 2
        '
        'txtSerie
        '
        Me.txtSerie.LabelText = "Série:"
        Me.txtSerie.LeftControl = 130
        Me.txtSerie.MaxLength = 3
        Me.txtSerie.Location = New System.Drawing.Point(12, 128)
        Me.txtSerie.Name = "txtSerie"
        Me.txtSerie.Size = New System.Drawing.Size(200, 20)
        Me.txtSerie.TabIndex = 3
        '
        'txtChaveNfe
        '
        Me.txtChaveNfe.LabelText = "Chave NFe:"
        Me.txtChaveNfe.LeftControl = 130
        Me.txtChaveNfe.MaxLength = 44
        Me.txtChaveNfe.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtChaveNfe.Location = New System.Drawing.Point(12, 154)
        Me.txtChaveNfe.Name = "txtChaveNfe"
        Me.txtChaveNfe.Size = New System.Drawing.Size(640, 20)
        Me.txtChaveNfe.TabIndex = 4
        '
        'dthEmissao
        '
        Me.dthEmissao.LabelText = "Data Emissão:"
        Me.dthEmissao.LeftControl = 130
        Me.dthEmissao.Location = New System.Drawing.Point(12, 180)
        Me.dthEmissao.Name = "dthEmissao"
        Me.dthEmissao.Size = New System.Drawing.Size(210, 20)
        Me.dthEmissao.TabIndex = 5
        '
        'cboTipoOperacao
        '
        Me.cboTipoOperacao.LabelText = "Tipo Operação:"
        Me.cboTipoOperacao.LeftControl = 130
        Me.cboTipoOperacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTipoOperacao.Location = New System.Drawing.Point(12, 206)
        Me.cboTipoOperacao.Name = "cboTipoOperacao"
        Me.cboTipoOperacao.Size = New System.Drawing.Size(350, 21)
        Me.cboTipoOperacao.TabIndex = 6
        '
        'txtNFSaidaNumero
        '
        Me.txtNFSaidaNumero.LabelText = "NF Saída Número:"
        Me.txtNFSaidaNumero.LeftControl = 130
        Me.txtNFSaidaNumero.MaxLength = 17
        Me.txtNFSaidaNumero.Tipo = NorteNix.Controls.TipoDigitacao.Numerico
        Me.txtNFSaidaNumero.Location = New System.Drawing.Point(12, 233)
        Me.txtNFSaidaNumero.Name = "txtNFSaidaNumero"
        Me.txtNFSaidaNumero.Size = New System.Drawing.Size(300, 20)
        Me.txtNFSaidaNumero.TabIndex = 7
        '
        'txtNFSaidaSerie
        '
        Me.txtNFSaidaSerie.LabelText = "NF Saída Série:"
        Me.txtNFSaidaSerie.LeftControl = 130
        Me.txtNFSaidaSerie.MaxLength = 3
        Me.txtNFSaidaSerie.Location = New System.Drawing.Point(12, 259)
        Me.txtNFSaidaSerie.Name = "txtNFSaidaSerie"
        Me.txtNFSaidaSerie.Size = New System.Drawing.Size(200, 20)
        Me.txtNFSaidaSerie.TabIndex = 8
        '
        'txtObs
        '
        Me.txtObs.LabelText = "Observação:"
        Me.txtObs.LeftControl = 130
        Me.txtObs.MaxLength = 500
        Me.txtObs.Multiline = True
        Me.txtObs.SomenteMaiusculas = False
        Me.txtObs.Location = New System.Drawing.Point(12, 285)
        Me.txtObs.Name = "txtObs"
        Me.txtObs.Size = New System.Drawing.Size(640, 60)
        Me.txtObs.TabIndex = 9
        '
        'PrOkCancelarAjuda
        '
        Me.PrOkCancelarAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrOkCancelarAjuda.Location = New System.Drawing.Point(434, 369)
        Me.PrOkCancelarAjuda.Name = "PrOkCancelarAjuda"
        Me.PrOkCancelarAjuda.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.PrOkCancelarAjuda.Size = New System.Drawing.Size(238, 23)
        Me.PrOkCancelarAjuda.TabIndex = 1
        '
        'frmNotaFiscalRetorno
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(680, 400)
        Me.Controls.Add(Me.PrOkCancelarAjuda)
        Me.Controls.Add(Me.gbDados)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNotaFiscalRetorno"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nota Fiscal Retorno"
        Me.gbDados.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbDados As System.Windows.Forms.GroupBox
    Friend WithEvents CdvRemetente As SELTETOR.CdvFornecedor
    Friend WithEvents txtCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtChaveNfe As NorteNix.Controls.Gerais.prMask
    Friend WithEvents dthEmissao As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents cboTipoOperacao As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtNFSaidaNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNFSaidaSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtObs As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrOkCancelarAjuda As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
End Class
