<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDocOrigemLista
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListViewAnexos = New System.Windows.Forms.ListView()
        Me.ColumnHeaderTipo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderArquivo = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderDescricao = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderPlacaChassi = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderSituação = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeaderAvaliador = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnFechar = New System.Windows.Forms.Button()
        Me.LabelStatus = New System.Windows.Forms.Label()
        Me.BackgroundWorkerListar = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundWorkerAbrir = New System.ComponentModel.BackgroundWorker()
        Me.GroupBoxFornecedor = New System.Windows.Forms.GroupBox()
        Me.lblNomeRazaoSocial = New System.Windows.Forms.Label()
        Me.lblNomeRazaoSocialDesc = New System.Windows.Forms.Label()
        Me.lblCpfCnpj = New System.Windows.Forms.Label()
        Me.rbCnpj = New System.Windows.Forms.RadioButton()
        Me.rbCpf = New System.Windows.Forms.RadioButton()
        Me.GroupBoxNota = New System.Windows.Forms.GroupBox()
        Me.lblItensNf = New System.Windows.Forms.Label()
        Me.lblItensNfDesc = New System.Windows.Forms.Label()
        Me.lblNumeroSerie = New System.Windows.Forms.Label()
        Me.lblNumeroSerieDesc = New System.Windows.Forms.Label()
        Me.lblNfe = New System.Windows.Forms.Label()
        Me.lblNFeDesc = New System.Windows.Forms.Label()
        Me.lblDataEmissao = New System.Windows.Forms.Label()
        Me.lblDataEmissaoDesc = New System.Windows.Forms.Label()
        Me.lblTipoOperacao = New System.Windows.Forms.Label()
        Me.lblTipoOperacaoDesc = New System.Windows.Forms.Label()
        Me.btnAnexar = New System.Windows.Forms.Button()
        Me.gbObservacoesNFe = New System.Windows.Forms.GroupBox()
        Me.txtObservacoesNF = New System.Windows.Forms.TextBox()
        Me.gbObservacoesSucata = New System.Windows.Forms.GroupBox()
        Me.txtObservacoesSucata = New System.Windows.Forms.TextBox()
        Me.btExcluir = New System.Windows.Forms.Button()
        Me.btAvaliarAnexo = New System.Windows.Forms.Button()
        Me.GroupBoxFornecedor.SuspendLayout()
        Me.GroupBoxNota.SuspendLayout()
        Me.gbObservacoesNFe.SuspendLayout()
        Me.gbObservacoesSucata.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListViewAnexos
        '
        Me.ListViewAnexos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewAnexos.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderTipo, Me.ColumnHeaderArquivo, Me.ColumnHeaderDescricao, Me.ColumnHeaderPlacaChassi, Me.ColumnHeaderSituação, Me.ColumnHeaderAvaliador})
        Me.ListViewAnexos.FullRowSelect = True
        Me.ListViewAnexos.GridLines = True
        Me.ListViewAnexos.HideSelection = False
        Me.ListViewAnexos.Location = New System.Drawing.Point(21, 369)
        Me.ListViewAnexos.Margin = New System.Windows.Forms.Padding(4)
        Me.ListViewAnexos.MultiSelect = False
        Me.ListViewAnexos.Name = "ListViewAnexos"
        Me.ListViewAnexos.Size = New System.Drawing.Size(883, 243)
        Me.ListViewAnexos.TabIndex = 4
        Me.ListViewAnexos.UseCompatibleStateImageBehavior = False
        Me.ListViewAnexos.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderTipo
        '
        Me.ColumnHeaderTipo.Text = "Documentação"
        Me.ColumnHeaderTipo.Width = 128
        '
        'ColumnHeaderArquivo
        '
        Me.ColumnHeaderArquivo.Text = "Arquivo"
        Me.ColumnHeaderArquivo.Width = 160
        '
        'ColumnHeaderDescricao
        '
        Me.ColumnHeaderDescricao.Text = "Descrição"
        Me.ColumnHeaderDescricao.Width = 150
        '
        'ColumnHeaderPlacaChassi
        '
        Me.ColumnHeaderPlacaChassi.Text = "Placa/Chassi"
        Me.ColumnHeaderPlacaChassi.Width = 100
        '
        'ColumnHeaderSituação
        '
        Me.ColumnHeaderSituação.Text = "Situação"
        Me.ColumnHeaderSituação.Width = 90
        '
        'ColumnHeaderAvaliador
        '
        Me.ColumnHeaderAvaliador.Tag = "1"
        Me.ColumnHeaderAvaliador.Text = "Avaliador"
        '
        'btnFechar
        '
        Me.btnFechar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFechar.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnFechar.Location = New System.Drawing.Point(920, 21)
        Me.btnFechar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(100, 28)
        Me.btnFechar.TabIndex = 1
        Me.btnFechar.Text = "Fechar"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'LabelStatus
        '
        Me.LabelStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelStatus.AutoSize = True
        Me.LabelStatus.Location = New System.Drawing.Point(19, 628)
        Me.LabelStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelStatus.Name = "LabelStatus"
        Me.LabelStatus.Size = New System.Drawing.Size(227, 16)
        Me.LabelStatus.TabIndex = 2
        Me.LabelStatus.Text = "Consultando documentos. Aguarde..."
        '
        'BackgroundWorkerListar
        '
        '
        'BackgroundWorkerAbrir
        '
        '
        'GroupBoxFornecedor
        '
        Me.GroupBoxFornecedor.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxFornecedor.Controls.Add(Me.lblNomeRazaoSocial)
        Me.GroupBoxFornecedor.Controls.Add(Me.lblNomeRazaoSocialDesc)
        Me.GroupBoxFornecedor.Controls.Add(Me.lblCpfCnpj)
        Me.GroupBoxFornecedor.Controls.Add(Me.rbCnpj)
        Me.GroupBoxFornecedor.Controls.Add(Me.rbCpf)
        Me.GroupBoxFornecedor.Location = New System.Drawing.Point(21, 15)
        Me.GroupBoxFornecedor.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxFornecedor.Name = "GroupBoxFornecedor"
        Me.GroupBoxFornecedor.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxFornecedor.Size = New System.Drawing.Size(884, 96)
        Me.GroupBoxFornecedor.TabIndex = 0
        Me.GroupBoxFornecedor.TabStop = False
        Me.GroupBoxFornecedor.Text = " Dados do fornecedor "
        '
        'lblNomeRazaoSocial
        '
        Me.lblNomeRazaoSocial.AutoSize = True
        Me.lblNomeRazaoSocial.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNomeRazaoSocial.Location = New System.Drawing.Point(181, 62)
        Me.lblNomeRazaoSocial.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNomeRazaoSocial.Name = "lblNomeRazaoSocial"
        Me.lblNomeRazaoSocial.Size = New System.Drawing.Size(17, 16)
        Me.lblNomeRazaoSocial.TabIndex = 4
        Me.lblNomeRazaoSocial.Text = "..."
        '
        'lblNomeRazaoSocialDesc
        '
        Me.lblNomeRazaoSocialDesc.AutoSize = True
        Me.lblNomeRazaoSocialDesc.Location = New System.Drawing.Point(27, 62)
        Me.lblNomeRazaoSocialDesc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNomeRazaoSocialDesc.Name = "lblNomeRazaoSocialDesc"
        Me.lblNomeRazaoSocialDesc.Size = New System.Drawing.Size(137, 16)
        Me.lblNomeRazaoSocialDesc.TabIndex = 3
        Me.lblNomeRazaoSocialDesc.Text = "Nome / Razão social:"
        '
        'lblCpfCnpj
        '
        Me.lblCpfCnpj.AutoSize = True
        Me.lblCpfCnpj.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblCpfCnpj.Location = New System.Drawing.Point(181, 33)
        Me.lblCpfCnpj.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCpfCnpj.Name = "lblCpfCnpj"
        Me.lblCpfCnpj.Size = New System.Drawing.Size(120, 16)
        Me.lblCpfCnpj.TabIndex = 2
        Me.lblCpfCnpj.Text = "00.000.000/0001-00"
        '
        'rbCnpj
        '
        Me.rbCnpj.AutoSize = True
        Me.rbCnpj.Enabled = False
        Me.rbCnpj.Location = New System.Drawing.Point(97, 31)
        Me.rbCnpj.Margin = New System.Windows.Forms.Padding(4)
        Me.rbCnpj.Name = "rbCnpj"
        Me.rbCnpj.Size = New System.Drawing.Size(64, 20)
        Me.rbCnpj.TabIndex = 1
        Me.rbCnpj.TabStop = True
        Me.rbCnpj.Text = "CNPJ"
        Me.rbCnpj.UseVisualStyleBackColor = True
        '
        'rbCpf
        '
        Me.rbCpf.AutoSize = True
        Me.rbCpf.Enabled = False
        Me.rbCpf.Location = New System.Drawing.Point(29, 31)
        Me.rbCpf.Margin = New System.Windows.Forms.Padding(4)
        Me.rbCpf.Name = "rbCpf"
        Me.rbCpf.Size = New System.Drawing.Size(55, 20)
        Me.rbCpf.TabIndex = 0
        Me.rbCpf.TabStop = True
        Me.rbCpf.Text = "CPF"
        Me.rbCpf.UseVisualStyleBackColor = True
        '
        'GroupBoxNota
        '
        Me.GroupBoxNota.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBoxNota.Controls.Add(Me.lblItensNf)
        Me.GroupBoxNota.Controls.Add(Me.lblItensNfDesc)
        Me.GroupBoxNota.Controls.Add(Me.lblNumeroSerie)
        Me.GroupBoxNota.Controls.Add(Me.lblNumeroSerieDesc)
        Me.GroupBoxNota.Controls.Add(Me.lblNfe)
        Me.GroupBoxNota.Controls.Add(Me.lblNFeDesc)
        Me.GroupBoxNota.Controls.Add(Me.lblDataEmissao)
        Me.GroupBoxNota.Controls.Add(Me.lblDataEmissaoDesc)
        Me.GroupBoxNota.Controls.Add(Me.lblTipoOperacao)
        Me.GroupBoxNota.Controls.Add(Me.lblTipoOperacaoDesc)
        Me.GroupBoxNota.Location = New System.Drawing.Point(21, 117)
        Me.GroupBoxNota.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBoxNota.Name = "GroupBoxNota"
        Me.GroupBoxNota.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBoxNota.Size = New System.Drawing.Size(884, 142)
        Me.GroupBoxNota.TabIndex = 2
        Me.GroupBoxNota.TabStop = False
        Me.GroupBoxNota.Text = " Dados da nota fiscal "
        '
        'lblItensNf
        '
        Me.lblItensNf.AutoSize = True
        Me.lblItensNf.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblItensNf.Location = New System.Drawing.Point(143, 87)
        Me.lblItensNf.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblItensNf.MaximumSize = New System.Drawing.Size(827, 43)
        Me.lblItensNf.Name = "lblItensNf"
        Me.lblItensNf.Size = New System.Drawing.Size(17, 16)
        Me.lblItensNf.TabIndex = 12
        Me.lblItensNf.Text = "..."
        '
        'lblItensNfDesc
        '
        Me.lblItensNfDesc.AutoSize = True
        Me.lblItensNfDesc.Location = New System.Drawing.Point(25, 87)
        Me.lblItensNfDesc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblItensNfDesc.Name = "lblItensNfDesc"
        Me.lblItensNfDesc.Size = New System.Drawing.Size(110, 16)
        Me.lblItensNfDesc.TabIndex = 11
        Me.lblItensNfDesc.Text = "Itens Nota Fiscal:"
        '
        'lblNumeroSerie
        '
        Me.lblNumeroSerie.AutoSize = True
        Me.lblNumeroSerie.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNumeroSerie.Location = New System.Drawing.Point(143, 60)
        Me.lblNumeroSerie.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNumeroSerie.Name = "lblNumeroSerie"
        Me.lblNumeroSerie.Size = New System.Drawing.Size(17, 16)
        Me.lblNumeroSerie.TabIndex = 10
        Me.lblNumeroSerie.Text = "..."
        '
        'lblNumeroSerieDesc
        '
        Me.lblNumeroSerieDesc.AutoSize = True
        Me.lblNumeroSerieDesc.Location = New System.Drawing.Point(25, 60)
        Me.lblNumeroSerieDesc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNumeroSerieDesc.Name = "lblNumeroSerieDesc"
        Me.lblNumeroSerieDesc.Size = New System.Drawing.Size(93, 16)
        Me.lblNumeroSerieDesc.TabIndex = 9
        Me.lblNumeroSerieDesc.Text = "Número/série:"
        '
        'lblNfe
        '
        Me.lblNfe.AutoSize = True
        Me.lblNfe.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblNfe.Location = New System.Drawing.Point(475, 60)
        Me.lblNfe.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNfe.Name = "lblNfe"
        Me.lblNfe.Size = New System.Drawing.Size(17, 16)
        Me.lblNfe.TabIndex = 8
        Me.lblNfe.Text = "..."
        '
        'lblNFeDesc
        '
        Me.lblNFeDesc.AutoSize = True
        Me.lblNFeDesc.Location = New System.Drawing.Point(368, 60)
        Me.lblNFeDesc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNFeDesc.Name = "lblNFeDesc"
        Me.lblNFeDesc.Size = New System.Drawing.Size(79, 16)
        Me.lblNFeDesc.TabIndex = 7
        Me.lblNFeDesc.Text = "Chave NFe:"
        '
        'lblDataEmissao
        '
        Me.lblDataEmissao.AutoSize = True
        Me.lblDataEmissao.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblDataEmissao.Location = New System.Drawing.Point(475, 33)
        Me.lblDataEmissao.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDataEmissao.Name = "lblDataEmissao"
        Me.lblDataEmissao.Size = New System.Drawing.Size(17, 16)
        Me.lblDataEmissao.TabIndex = 6
        Me.lblDataEmissao.Text = "..."
        '
        'lblDataEmissaoDesc
        '
        Me.lblDataEmissaoDesc.AutoSize = True
        Me.lblDataEmissaoDesc.Location = New System.Drawing.Point(368, 33)
        Me.lblDataEmissaoDesc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDataEmissaoDesc.Name = "lblDataEmissaoDesc"
        Me.lblDataEmissaoDesc.Size = New System.Drawing.Size(95, 16)
        Me.lblDataEmissaoDesc.TabIndex = 5
        Me.lblDataEmissaoDesc.Text = "Data emissão:"
        '
        'lblTipoOperacao
        '
        Me.lblTipoOperacao.AutoSize = True
        Me.lblTipoOperacao.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.lblTipoOperacao.Location = New System.Drawing.Point(143, 33)
        Me.lblTipoOperacao.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoOperacao.Name = "lblTipoOperacao"
        Me.lblTipoOperacao.Size = New System.Drawing.Size(17, 16)
        Me.lblTipoOperacao.TabIndex = 4
        Me.lblTipoOperacao.Text = "..."
        '
        'lblTipoOperacaoDesc
        '
        Me.lblTipoOperacaoDesc.AutoSize = True
        Me.lblTipoOperacaoDesc.Location = New System.Drawing.Point(25, 33)
        Me.lblTipoOperacaoDesc.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTipoOperacaoDesc.Name = "lblTipoOperacaoDesc"
        Me.lblTipoOperacaoDesc.Size = New System.Drawing.Size(101, 16)
        Me.lblTipoOperacaoDesc.TabIndex = 3
        Me.lblTipoOperacaoDesc.Text = "Tipo operação:"
        '
        'btnAnexar
        '
        Me.btnAnexar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAnexar.Location = New System.Drawing.Point(920, 334)
        Me.btnAnexar.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAnexar.Name = "btnAnexar"
        Me.btnAnexar.Size = New System.Drawing.Size(100, 28)
        Me.btnAnexar.TabIndex = 5
        Me.btnAnexar.Text = "Anexar"
        Me.btnAnexar.UseVisualStyleBackColor = True
        '
        'gbObservacoesNFe
        '
        Me.gbObservacoesNFe.Controls.Add(Me.txtObservacoesNF)
        Me.gbObservacoesNFe.Location = New System.Drawing.Point(21, 263)
        Me.gbObservacoesNFe.Margin = New System.Windows.Forms.Padding(4)
        Me.gbObservacoesNFe.Name = "gbObservacoesNFe"
        Me.gbObservacoesNFe.Padding = New System.Windows.Forms.Padding(4)
        Me.gbObservacoesNFe.Size = New System.Drawing.Size(435, 96)
        Me.gbObservacoesNFe.TabIndex = 3
        Me.gbObservacoesNFe.TabStop = False
        Me.gbObservacoesNFe.Text = "Avaliação da nota fiscal"
        '
        'txtObservacoesNF
        '
        Me.txtObservacoesNF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservacoesNF.Location = New System.Drawing.Point(8, 23)
        Me.txtObservacoesNF.Margin = New System.Windows.Forms.Padding(4)
        Me.txtObservacoesNF.Multiline = True
        Me.txtObservacoesNF.Name = "txtObservacoesNF"
        Me.txtObservacoesNF.ReadOnly = True
        Me.txtObservacoesNF.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtObservacoesNF.Size = New System.Drawing.Size(417, 64)
        Me.txtObservacoesNF.TabIndex = 0
        '
        'gbObservacoesSucata
        '
        Me.gbObservacoesSucata.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gbObservacoesSucata.Controls.Add(Me.txtObservacoesSucata)
        Me.gbObservacoesSucata.Location = New System.Drawing.Point(471, 263)
        Me.gbObservacoesSucata.Margin = New System.Windows.Forms.Padding(4)
        Me.gbObservacoesSucata.Name = "gbObservacoesSucata"
        Me.gbObservacoesSucata.Padding = New System.Windows.Forms.Padding(4)
        Me.gbObservacoesSucata.Size = New System.Drawing.Size(435, 96)
        Me.gbObservacoesSucata.TabIndex = 16
        Me.gbObservacoesSucata.TabStop = False
        Me.gbObservacoesSucata.Text = "Avaliação do item selecionado"
        '
        'txtObservacoesSucata
        '
        Me.txtObservacoesSucata.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtObservacoesSucata.Location = New System.Drawing.Point(8, 23)
        Me.txtObservacoesSucata.Margin = New System.Windows.Forms.Padding(4)
        Me.txtObservacoesSucata.Multiline = True
        Me.txtObservacoesSucata.Name = "txtObservacoesSucata"
        Me.txtObservacoesSucata.ReadOnly = True
        Me.txtObservacoesSucata.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtObservacoesSucata.Size = New System.Drawing.Size(417, 64)
        Me.txtObservacoesSucata.TabIndex = 0
        '
        'btExcluir
        '
        Me.btExcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btExcluir.Enabled = False
        Me.btExcluir.Location = New System.Drawing.Point(920, 406)
        Me.btExcluir.Margin = New System.Windows.Forms.Padding(4)
        Me.btExcluir.Name = "btExcluir"
        Me.btExcluir.Size = New System.Drawing.Size(100, 28)
        Me.btExcluir.TabIndex = 17
        Me.btExcluir.Text = "Excluir"
        Me.btExcluir.UseVisualStyleBackColor = True
        '
        'btAvaliarAnexo
        '
        Me.btAvaliarAnexo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btAvaliarAnexo.Enabled = False
        Me.btAvaliarAnexo.Location = New System.Drawing.Point(920, 370)
        Me.btAvaliarAnexo.Margin = New System.Windows.Forms.Padding(4)
        Me.btAvaliarAnexo.Name = "btAvaliarAnexo"
        Me.btAvaliarAnexo.Size = New System.Drawing.Size(100, 28)
        Me.btAvaliarAnexo.TabIndex = 18
        Me.btAvaliarAnexo.Text = "Avaliar Anexo"
        Me.btAvaliarAnexo.UseVisualStyleBackColor = True
        '
        'FrmDocOrigemLista
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1039, 662)
        Me.Controls.Add(Me.btAvaliarAnexo)
        Me.Controls.Add(Me.btExcluir)
        Me.Controls.Add(Me.gbObservacoesSucata)
        Me.Controls.Add(Me.gbObservacoesNFe)
        Me.Controls.Add(Me.btnAnexar)
        Me.Controls.Add(Me.GroupBoxNota)
        Me.Controls.Add(Me.GroupBoxFornecedor)
        Me.Controls.Add(Me.LabelStatus)
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.ListViewAnexos)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(1054, 663)
        Me.Name = "FrmDocOrigemLista"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Documentação"
        Me.GroupBoxFornecedor.ResumeLayout(False)
        Me.GroupBoxFornecedor.PerformLayout()
        Me.GroupBoxNota.ResumeLayout(False)
        Me.GroupBoxNota.PerformLayout()
        Me.gbObservacoesNFe.ResumeLayout(False)
        Me.gbObservacoesNFe.PerformLayout()
        Me.gbObservacoesSucata.ResumeLayout(False)
        Me.gbObservacoesSucata.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListViewAnexos As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderArquivo As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderDescricao As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnFechar As System.Windows.Forms.Button
    Friend WithEvents LabelStatus As System.Windows.Forms.Label
    Friend WithEvents BackgroundWorkerListar As System.ComponentModel.BackgroundWorker
    Friend WithEvents BackgroundWorkerAbrir As System.ComponentModel.BackgroundWorker
    Friend WithEvents GroupBoxFornecedor As System.Windows.Forms.GroupBox
    Friend WithEvents lblNomeRazaoSocial As System.Windows.Forms.Label
    Friend WithEvents lblNomeRazaoSocialDesc As System.Windows.Forms.Label
    Friend WithEvents lblCpfCnpj As System.Windows.Forms.Label
    Friend WithEvents rbCnpj As System.Windows.Forms.RadioButton
    Friend WithEvents rbCpf As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxNota As System.Windows.Forms.GroupBox
    Friend WithEvents lblNumeroSerie As System.Windows.Forms.Label
    Friend WithEvents lblNumeroSerieDesc As System.Windows.Forms.Label
    Friend WithEvents lblNfe As System.Windows.Forms.Label
    Friend WithEvents lblNFeDesc As System.Windows.Forms.Label
    Friend WithEvents lblDataEmissao As System.Windows.Forms.Label
    Friend WithEvents lblDataEmissaoDesc As System.Windows.Forms.Label
    Friend WithEvents lblTipoOperacao As System.Windows.Forms.Label
    Friend WithEvents lblTipoOperacaoDesc As System.Windows.Forms.Label
    Friend WithEvents btnAnexar As System.Windows.Forms.Button
    Friend WithEvents gbObservacoesNFe As System.Windows.Forms.GroupBox
    Friend WithEvents txtObservacoesNF As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeaderTipo As System.Windows.Forms.ColumnHeader
    Friend WithEvents gbObservacoesSucata As System.Windows.Forms.GroupBox
    Friend WithEvents txtObservacoesSucata As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeaderSituação As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderPlacaChassi As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblItensNf As Windows.Forms.Label
    Friend WithEvents lblItensNfDesc As Windows.Forms.Label
    Friend WithEvents btExcluir As Windows.Forms.Button
    Friend WithEvents ColumnHeaderAvaliador As System.Windows.Forms.ColumnHeader
    Friend WithEvents btAvaliarAnexo As Windows.Forms.Button
End Class
