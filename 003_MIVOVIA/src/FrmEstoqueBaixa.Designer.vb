<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstoqueBaixa
    Inherits NorteNix.MDI.Forms.BaseDadosControle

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEstoqueBaixa))
        Me.grpBoxComponente = New System.Windows.Forms.GroupBox()
        Me.txtCompenteAcoplado = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponenteEtiqueta = New NorteNix.Controls.Gerais.prMask()
        Me.txtSituacaoEstoque = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponente = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponenteDataEntrada = New NorteNix.Controls.Gerais.prMask()
        Me.txtComponenteCodigo = New NorteNix.Controls.Gerais.prMask()
        Me.grpBoxVeiculo = New System.Windows.Forms.GroupBox()
        Me.txtVeiculoPlaca = New NorteNix.Controls.Gerais.prMask()
        Me.txtVeiculoAnoModelo = New NorteNix.Controls.Gerais.prMask()
        Me.txtVeiculoMarcaModelo = New NorteNix.Controls.Gerais.prMask()
        Me.grpBoxNFEntrada = New System.Windows.Forms.GroupBox()
        Me.txtNFENomeRazao = New NorteNix.Controls.Gerais.prMask()
        Me.txtNFECPFCNPJ = New NorteNix.Controls.Gerais.prMask()
        Me.txtNFENroSerie = New NorteNix.Controls.Gerais.prMask()
        Me.txtNFECodigo = New NorteNix.Controls.Gerais.prMask()
        Me.grpBoxNFSaida = New System.Windows.Forms.GroupBox()
        Me.txtNFSSerie = New NorteNix.Controls.Gerais.prMask()
        Me.txtNFSNumero = New NorteNix.Controls.Gerais.prMask()
        Me.chkFixarNF = New System.Windows.Forms.CheckBox()
        Me.btnNFSLimpar = New NorteNix.Controls.Gerais.prButton()
        Me.btnNFSEditar = New NorteNix.Controls.Gerais.prButton()
        Me.btnNFSNovo = New NorteNix.Controls.Gerais.prButton()
        Me.txtNFSDataEmissao = New NorteNix.Controls.Gerais.prMask()
        Me.txtNFSCPFCNPJ = New NorteNix.Controls.Gerais.prMask()
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda()
        Me.prValidacao = New NorteNix.Controls.Wizards.PRErrorProvider(Me.components)
        Me.lblDerivadosNaoAceitos = New System.Windows.Forms.Label()
        Me.pnlRodape.SuspendLayout()
        Me.pnlForm.SuspendLayout()
        Me.grpBoxComponente.SuspendLayout()
        Me.grpBoxVeiculo.SuspendLayout()
        Me.grpBoxNFEntrada.SuspendLayout()
        Me.grpBoxNFSaida.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Controls.Add(Me.prOk)
        Me.pnlRodape.Location = New System.Drawing.Point(0, 591)
        Me.pnlRodape.Size = New System.Drawing.Size(535, 29)
        '
        'pnlForm
        '
        Me.pnlForm.Controls.Add(Me.lblDerivadosNaoAceitos)
        Me.pnlForm.Controls.Add(Me.grpBoxComponente)
        Me.pnlForm.Controls.Add(Me.grpBoxNFEntrada)
        Me.pnlForm.Controls.Add(Me.grpBoxNFSaida)
        Me.pnlForm.Controls.Add(Me.grpBoxVeiculo)
        Me.pnlForm.Size = New System.Drawing.Size(535, 530)
        '
        'grpBoxComponente
        '
        Me.grpBoxComponente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxComponente.Controls.Add(Me.txtCompenteAcoplado)
        Me.grpBoxComponente.Controls.Add(Me.txtComponenteEtiqueta)
        Me.grpBoxComponente.Controls.Add(Me.txtSituacaoEstoque)
        Me.grpBoxComponente.Controls.Add(Me.txtComponente)
        Me.grpBoxComponente.Controls.Add(Me.txtComponenteDataEntrada)
        Me.grpBoxComponente.Controls.Add(Me.txtComponenteCodigo)
        Me.grpBoxComponente.Location = New System.Drawing.Point(18, 12)
        Me.grpBoxComponente.Name = "grpBoxComponente"
        Me.grpBoxComponente.Size = New System.Drawing.Size(501, 152)
        Me.grpBoxComponente.TabIndex = 0
        Me.grpBoxComponente.TabStop = False
        Me.grpBoxComponente.Text = " Componente estoque "
        '
        'txtCompenteAcoplado
        '
        Me.txtCompenteAcoplado.AcceptsReturn = False
        Me.txtCompenteAcoplado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCompenteAcoplado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCompenteAcoplado.CaracteresAceitos = ""
        Me.txtCompenteAcoplado.CaracteresNaoAceitos = ""
        Me.txtCompenteAcoplado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtCompenteAcoplado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCompenteAcoplado.LabelText = "Componente acoplado:"
        Me.txtCompenteAcoplado.LeftControl = 130
        Me.txtCompenteAcoplado.Location = New System.Drawing.Point(6, 123)
        Me.txtCompenteAcoplado.Mask = ""
        Me.txtCompenteAcoplado.MaxLength = 0
        Me.txtCompenteAcoplado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCompenteAcoplado.Multiline = False
        Me.txtCompenteAcoplado.Name = "txtCompenteAcoplado"
        Me.txtCompenteAcoplado.NoBorderReadOnly = True
        Me.txtCompenteAcoplado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCompenteAcoplado.ReadOnly = True
        Me.txtCompenteAcoplado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCompenteAcoplado.SelTextNoFoco = False
        Me.txtCompenteAcoplado.Size = New System.Drawing.Size(488, 20)
        Me.txtCompenteAcoplado.SomenteMaiusculas = False
        Me.txtCompenteAcoplado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtCompenteAcoplado.TabIndex = 11
        Me.txtCompenteAcoplado.TabStop = False
        Me.txtCompenteAcoplado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCompenteAcoplado.TextMask = ""
        Me.txtCompenteAcoplado.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtCompenteAcoplado.ToolTipText = ""
        '
        'txtComponenteEtiqueta
        '
        Me.txtComponenteEtiqueta.AcceptsReturn = False
        Me.txtComponenteEtiqueta.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComponenteEtiqueta.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponenteEtiqueta.CaracteresAceitos = ""
        Me.txtComponenteEtiqueta.CaracteresNaoAceitos = ""
        Me.txtComponenteEtiqueta.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComponenteEtiqueta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteEtiqueta.LabelText = "Etiqueta emitida:"
        Me.txtComponenteEtiqueta.LeftControl = 130
        Me.txtComponenteEtiqueta.Location = New System.Drawing.Point(6, 97)
        Me.txtComponenteEtiqueta.Mask = ""
        Me.txtComponenteEtiqueta.MaxLength = 0
        Me.txtComponenteEtiqueta.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComponenteEtiqueta.Multiline = False
        Me.txtComponenteEtiqueta.Name = "txtComponenteEtiqueta"
        Me.txtComponenteEtiqueta.NoBorderReadOnly = True
        Me.txtComponenteEtiqueta.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComponenteEtiqueta.ReadOnly = True
        Me.txtComponenteEtiqueta.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComponenteEtiqueta.SelTextNoFoco = False
        Me.txtComponenteEtiqueta.Size = New System.Drawing.Size(488, 20)
        Me.txtComponenteEtiqueta.SomenteMaiusculas = False
        Me.txtComponenteEtiqueta.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtComponenteEtiqueta.TabIndex = 10
        Me.txtComponenteEtiqueta.TabStop = False
        Me.txtComponenteEtiqueta.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteEtiqueta.TextMask = ""
        Me.txtComponenteEtiqueta.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtComponenteEtiqueta.ToolTipText = ""
        '
        'txtSituacaoEstoque
        '
        Me.txtSituacaoEstoque.AcceptsReturn = False
        Me.txtSituacaoEstoque.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtSituacaoEstoque.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtSituacaoEstoque.CaracteresAceitos = ""
        Me.txtSituacaoEstoque.CaracteresNaoAceitos = ""
        Me.txtSituacaoEstoque.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtSituacaoEstoque.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacaoEstoque.LabelText = "Situação estoque:"
        Me.txtSituacaoEstoque.LeftControl = 130
        Me.txtSituacaoEstoque.Location = New System.Drawing.Point(6, 71)
        Me.txtSituacaoEstoque.Mask = ""
        Me.txtSituacaoEstoque.MaxLength = 0
        Me.txtSituacaoEstoque.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtSituacaoEstoque.Multiline = False
        Me.txtSituacaoEstoque.Name = "txtSituacaoEstoque"
        Me.txtSituacaoEstoque.NoBorderReadOnly = True
        Me.txtSituacaoEstoque.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtSituacaoEstoque.ReadOnly = True
        Me.txtSituacaoEstoque.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtSituacaoEstoque.SelTextNoFoco = False
        Me.txtSituacaoEstoque.Size = New System.Drawing.Size(488, 20)
        Me.txtSituacaoEstoque.SomenteMaiusculas = False
        Me.txtSituacaoEstoque.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtSituacaoEstoque.TabIndex = 9
        Me.txtSituacaoEstoque.TabStop = False
        Me.txtSituacaoEstoque.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtSituacaoEstoque.TextMask = ""
        Me.txtSituacaoEstoque.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtSituacaoEstoque.ToolTipText = ""
        '
        'txtComponente
        '
        Me.txtComponente.AcceptsReturn = False
        Me.txtComponente.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComponente.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponente.CaracteresAceitos = ""
        Me.txtComponente.CaracteresNaoAceitos = ""
        Me.txtComponente.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComponente.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.LabelText = "Componente:"
        Me.txtComponente.LeftControl = 130
        Me.txtComponente.Location = New System.Drawing.Point(6, 45)
        Me.txtComponente.Mask = ""
        Me.txtComponente.MaxLength = 0
        Me.txtComponente.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComponente.Multiline = False
        Me.txtComponente.Name = "txtComponente"
        Me.txtComponente.NoBorderReadOnly = True
        Me.txtComponente.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComponente.ReadOnly = True
        Me.txtComponente.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComponente.SelTextNoFoco = False
        Me.txtComponente.Size = New System.Drawing.Size(488, 20)
        Me.txtComponente.SomenteMaiusculas = False
        Me.txtComponente.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtComponente.TabIndex = 8
        Me.txtComponente.TabStop = False
        Me.txtComponente.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponente.TextMask = ""
        Me.txtComponente.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtComponente.ToolTipText = ""
        '
        'txtComponenteDataEntrada
        '
        Me.txtComponenteDataEntrada.AcceptsReturn = False
        Me.txtComponenteDataEntrada.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComponenteDataEntrada.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponenteDataEntrada.CaracteresAceitos = ""
        Me.txtComponenteDataEntrada.CaracteresNaoAceitos = ""
        Me.txtComponenteDataEntrada.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComponenteDataEntrada.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteDataEntrada.LabelText = "Data entrada:"
        Me.txtComponenteDataEntrada.LeftControl = 80
        Me.txtComponenteDataEntrada.Location = New System.Drawing.Point(212, 19)
        Me.txtComponenteDataEntrada.Mask = ""
        Me.txtComponenteDataEntrada.MaxLength = 0
        Me.txtComponenteDataEntrada.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComponenteDataEntrada.Multiline = False
        Me.txtComponenteDataEntrada.Name = "txtComponenteDataEntrada"
        Me.txtComponenteDataEntrada.NoBorderReadOnly = True
        Me.txtComponenteDataEntrada.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComponenteDataEntrada.ReadOnly = True
        Me.txtComponenteDataEntrada.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComponenteDataEntrada.SelTextNoFoco = False
        Me.txtComponenteDataEntrada.Size = New System.Drawing.Size(276, 20)
        Me.txtComponenteDataEntrada.SomenteMaiusculas = False
        Me.txtComponenteDataEntrada.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtComponenteDataEntrada.TabIndex = 7
        Me.txtComponenteDataEntrada.TabStop = False
        Me.txtComponenteDataEntrada.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteDataEntrada.TextMask = ""
        Me.txtComponenteDataEntrada.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtComponenteDataEntrada.ToolTipText = ""
        '
        'txtComponenteCodigo
        '
        Me.txtComponenteCodigo.AcceptsReturn = False
        Me.txtComponenteCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtComponenteCodigo.CaracteresAceitos = ""
        Me.txtComponenteCodigo.CaracteresNaoAceitos = ""
        Me.txtComponenteCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtComponenteCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteCodigo.LabelText = "Código:"
        Me.txtComponenteCodigo.LeftControl = 130
        Me.txtComponenteCodigo.Location = New System.Drawing.Point(6, 19)
        Me.txtComponenteCodigo.Mask = ""
        Me.txtComponenteCodigo.MaxLength = 0
        Me.txtComponenteCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtComponenteCodigo.Multiline = False
        Me.txtComponenteCodigo.Name = "txtComponenteCodigo"
        Me.txtComponenteCodigo.NoBorderReadOnly = True
        Me.txtComponenteCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtComponenteCodigo.ReadOnly = True
        Me.txtComponenteCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtComponenteCodigo.SelTextNoFoco = False
        Me.txtComponenteCodigo.Size = New System.Drawing.Size(187, 20)
        Me.txtComponenteCodigo.SomenteMaiusculas = False
        Me.txtComponenteCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtComponenteCodigo.TabIndex = 6
        Me.txtComponenteCodigo.TabStop = False
        Me.txtComponenteCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtComponenteCodigo.TextMask = ""
        Me.txtComponenteCodigo.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtComponenteCodigo.ToolTipText = ""
        '
        'grpBoxVeiculo
        '
        Me.grpBoxVeiculo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxVeiculo.Controls.Add(Me.txtVeiculoPlaca)
        Me.grpBoxVeiculo.Controls.Add(Me.txtVeiculoAnoModelo)
        Me.grpBoxVeiculo.Controls.Add(Me.txtVeiculoMarcaModelo)
        Me.grpBoxVeiculo.Location = New System.Drawing.Point(18, 170)
        Me.grpBoxVeiculo.Name = "grpBoxVeiculo"
        Me.grpBoxVeiculo.Size = New System.Drawing.Size(501, 98)
        Me.grpBoxVeiculo.TabIndex = 1
        Me.grpBoxVeiculo.TabStop = False
        Me.grpBoxVeiculo.Text = " Veículo: "
        '
        'txtVeiculoPlaca
        '
        Me.txtVeiculoPlaca.AcceptsReturn = False
        Me.txtVeiculoPlaca.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeiculoPlaca.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoPlaca.CaracteresAceitos = ""
        Me.txtVeiculoPlaca.CaracteresNaoAceitos = ""
        Me.txtVeiculoPlaca.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtVeiculoPlaca.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoPlaca.LabelText = "Placa:"
        Me.txtVeiculoPlaca.LeftControl = 110
        Me.txtVeiculoPlaca.Location = New System.Drawing.Point(6, 71)
        Me.txtVeiculoPlaca.Mask = ""
        Me.txtVeiculoPlaca.MaxLength = 0
        Me.txtVeiculoPlaca.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtVeiculoPlaca.Multiline = False
        Me.txtVeiculoPlaca.Name = "txtVeiculoPlaca"
        Me.txtVeiculoPlaca.NoBorderReadOnly = True
        Me.txtVeiculoPlaca.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoPlaca.ReadOnly = True
        Me.txtVeiculoPlaca.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoPlaca.SelTextNoFoco = False
        Me.txtVeiculoPlaca.Size = New System.Drawing.Size(488, 20)
        Me.txtVeiculoPlaca.SomenteMaiusculas = False
        Me.txtVeiculoPlaca.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtVeiculoPlaca.TabIndex = 10
        Me.txtVeiculoPlaca.TabStop = False
        Me.txtVeiculoPlaca.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoPlaca.TextMask = ""
        Me.txtVeiculoPlaca.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtVeiculoPlaca.ToolTipText = ""
        '
        'txtVeiculoAnoModelo
        '
        Me.txtVeiculoAnoModelo.AcceptsReturn = False
        Me.txtVeiculoAnoModelo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeiculoAnoModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoAnoModelo.CaracteresAceitos = ""
        Me.txtVeiculoAnoModelo.CaracteresNaoAceitos = ""
        Me.txtVeiculoAnoModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtVeiculoAnoModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoAnoModelo.LabelText = "Ano modelo:"
        Me.txtVeiculoAnoModelo.LeftControl = 110
        Me.txtVeiculoAnoModelo.Location = New System.Drawing.Point(6, 45)
        Me.txtVeiculoAnoModelo.Mask = ""
        Me.txtVeiculoAnoModelo.MaxLength = 0
        Me.txtVeiculoAnoModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtVeiculoAnoModelo.Multiline = False
        Me.txtVeiculoAnoModelo.Name = "txtVeiculoAnoModelo"
        Me.txtVeiculoAnoModelo.NoBorderReadOnly = True
        Me.txtVeiculoAnoModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoAnoModelo.ReadOnly = True
        Me.txtVeiculoAnoModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoAnoModelo.SelTextNoFoco = False
        Me.txtVeiculoAnoModelo.Size = New System.Drawing.Size(487, 20)
        Me.txtVeiculoAnoModelo.SomenteMaiusculas = False
        Me.txtVeiculoAnoModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtVeiculoAnoModelo.TabIndex = 8
        Me.txtVeiculoAnoModelo.TabStop = False
        Me.txtVeiculoAnoModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoAnoModelo.TextMask = ""
        Me.txtVeiculoAnoModelo.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtVeiculoAnoModelo.ToolTipText = ""
        '
        'txtVeiculoMarcaModelo
        '
        Me.txtVeiculoMarcaModelo.AcceptsReturn = False
        Me.txtVeiculoMarcaModelo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtVeiculoMarcaModelo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtVeiculoMarcaModelo.CaracteresAceitos = ""
        Me.txtVeiculoMarcaModelo.CaracteresNaoAceitos = ""
        Me.txtVeiculoMarcaModelo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtVeiculoMarcaModelo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoMarcaModelo.LabelText = "Marca/Modelo:"
        Me.txtVeiculoMarcaModelo.LeftControl = 110
        Me.txtVeiculoMarcaModelo.Location = New System.Drawing.Point(6, 19)
        Me.txtVeiculoMarcaModelo.Mask = ""
        Me.txtVeiculoMarcaModelo.MaxLength = 0
        Me.txtVeiculoMarcaModelo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtVeiculoMarcaModelo.Multiline = False
        Me.txtVeiculoMarcaModelo.Name = "txtVeiculoMarcaModelo"
        Me.txtVeiculoMarcaModelo.NoBorderReadOnly = True
        Me.txtVeiculoMarcaModelo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtVeiculoMarcaModelo.ReadOnly = True
        Me.txtVeiculoMarcaModelo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtVeiculoMarcaModelo.SelTextNoFoco = False
        Me.txtVeiculoMarcaModelo.Size = New System.Drawing.Size(487, 20)
        Me.txtVeiculoMarcaModelo.SomenteMaiusculas = False
        Me.txtVeiculoMarcaModelo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtVeiculoMarcaModelo.TabIndex = 6
        Me.txtVeiculoMarcaModelo.TabStop = False
        Me.txtVeiculoMarcaModelo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtVeiculoMarcaModelo.TextMask = ""
        Me.txtVeiculoMarcaModelo.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtVeiculoMarcaModelo.ToolTipText = ""
        '
        'grpBoxNFEntrada
        '
        Me.grpBoxNFEntrada.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxNFEntrada.Controls.Add(Me.txtNFENomeRazao)
        Me.grpBoxNFEntrada.Controls.Add(Me.txtNFECPFCNPJ)
        Me.grpBoxNFEntrada.Controls.Add(Me.txtNFENroSerie)
        Me.grpBoxNFEntrada.Controls.Add(Me.txtNFECodigo)
        Me.grpBoxNFEntrada.Location = New System.Drawing.Point(18, 275)
        Me.grpBoxNFEntrada.Name = "grpBoxNFEntrada"
        Me.grpBoxNFEntrada.Size = New System.Drawing.Size(501, 125)
        Me.grpBoxNFEntrada.TabIndex = 2
        Me.grpBoxNFEntrada.TabStop = False
        Me.grpBoxNFEntrada.Text = " Nota fiscal entrada: "
        '
        'txtNFENomeRazao
        '
        Me.txtNFENomeRazao.AcceptsReturn = False
        Me.txtNFENomeRazao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNFENomeRazao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFENomeRazao.CaracteresAceitos = ""
        Me.txtNFENomeRazao.CaracteresNaoAceitos = ""
        Me.txtNFENomeRazao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNFENomeRazao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFENomeRazao.LabelText = "Razão Social/Nome:"
        Me.txtNFENomeRazao.LeftControl = 110
        Me.txtNFENomeRazao.Location = New System.Drawing.Point(6, 97)
        Me.txtNFENomeRazao.Mask = ""
        Me.txtNFENomeRazao.MaxLength = 0
        Me.txtNFENomeRazao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFENomeRazao.Multiline = False
        Me.txtNFENomeRazao.Name = "txtNFENomeRazao"
        Me.txtNFENomeRazao.NoBorderReadOnly = True
        Me.txtNFENomeRazao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFENomeRazao.ReadOnly = True
        Me.txtNFENomeRazao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFENomeRazao.SelTextNoFoco = False
        Me.txtNFENomeRazao.Size = New System.Drawing.Size(487, 20)
        Me.txtNFENomeRazao.SomenteMaiusculas = False
        Me.txtNFENomeRazao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtNFENomeRazao.TabIndex = 11
        Me.txtNFENomeRazao.TabStop = False
        Me.txtNFENomeRazao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFENomeRazao.TextMask = ""
        Me.txtNFENomeRazao.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtNFENomeRazao.ToolTipText = ""
        '
        'txtNFECPFCNPJ
        '
        Me.txtNFECPFCNPJ.AcceptsReturn = False
        Me.txtNFECPFCNPJ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNFECPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFECPFCNPJ.CaracteresAceitos = ""
        Me.txtNFECPFCNPJ.CaracteresNaoAceitos = ""
        Me.txtNFECPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNFECPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFECPFCNPJ.LabelText = "CNPJ/CPF:"
        Me.txtNFECPFCNPJ.LeftControl = 110
        Me.txtNFECPFCNPJ.Location = New System.Drawing.Point(6, 71)
        Me.txtNFECPFCNPJ.Mask = ""
        Me.txtNFECPFCNPJ.MaxLength = 0
        Me.txtNFECPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFECPFCNPJ.Multiline = False
        Me.txtNFECPFCNPJ.Name = "txtNFECPFCNPJ"
        Me.txtNFECPFCNPJ.NoBorderReadOnly = True
        Me.txtNFECPFCNPJ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFECPFCNPJ.ReadOnly = True
        Me.txtNFECPFCNPJ.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFECPFCNPJ.SelTextNoFoco = False
        Me.txtNFECPFCNPJ.Size = New System.Drawing.Size(487, 20)
        Me.txtNFECPFCNPJ.SomenteMaiusculas = False
        Me.txtNFECPFCNPJ.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtNFECPFCNPJ.TabIndex = 10
        Me.txtNFECPFCNPJ.TabStop = False
        Me.txtNFECPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFECPFCNPJ.TextMask = ""
        Me.txtNFECPFCNPJ.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtNFECPFCNPJ.ToolTipText = ""
        '
        'txtNFENroSerie
        '
        Me.txtNFENroSerie.AcceptsReturn = False
        Me.txtNFENroSerie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNFENroSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFENroSerie.CaracteresAceitos = ""
        Me.txtNFENroSerie.CaracteresNaoAceitos = ""
        Me.txtNFENroSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNFENroSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFENroSerie.LabelText = "Número/Série:"
        Me.txtNFENroSerie.LeftControl = 110
        Me.txtNFENroSerie.Location = New System.Drawing.Point(6, 45)
        Me.txtNFENroSerie.Mask = ""
        Me.txtNFENroSerie.MaxLength = 0
        Me.txtNFENroSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFENroSerie.Multiline = False
        Me.txtNFENroSerie.Name = "txtNFENroSerie"
        Me.txtNFENroSerie.NoBorderReadOnly = True
        Me.txtNFENroSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFENroSerie.ReadOnly = True
        Me.txtNFENroSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFENroSerie.SelTextNoFoco = False
        Me.txtNFENroSerie.Size = New System.Drawing.Size(487, 20)
        Me.txtNFENroSerie.SomenteMaiusculas = False
        Me.txtNFENroSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtNFENroSerie.TabIndex = 8
        Me.txtNFENroSerie.TabStop = False
        Me.txtNFENroSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFENroSerie.TextMask = ""
        Me.txtNFENroSerie.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtNFENroSerie.ToolTipText = ""
        '
        'txtNFECodigo
        '
        Me.txtNFECodigo.AcceptsReturn = False
        Me.txtNFECodigo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNFECodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFECodigo.CaracteresAceitos = ""
        Me.txtNFECodigo.CaracteresNaoAceitos = ""
        Me.txtNFECodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNFECodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFECodigo.LabelText = "Código NF:"
        Me.txtNFECodigo.LeftControl = 110
        Me.txtNFECodigo.Location = New System.Drawing.Point(6, 19)
        Me.txtNFECodigo.Mask = ""
        Me.txtNFECodigo.MaxLength = 0
        Me.txtNFECodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFECodigo.Multiline = False
        Me.txtNFECodigo.Name = "txtNFECodigo"
        Me.txtNFECodigo.NoBorderReadOnly = True
        Me.txtNFECodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFECodigo.ReadOnly = True
        Me.txtNFECodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFECodigo.SelTextNoFoco = False
        Me.txtNFECodigo.Size = New System.Drawing.Size(487, 20)
        Me.txtNFECodigo.SomenteMaiusculas = False
        Me.txtNFECodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtNFECodigo.TabIndex = 6
        Me.txtNFECodigo.TabStop = False
        Me.txtNFECodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFECodigo.TextMask = ""
        Me.txtNFECodigo.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtNFECodigo.ToolTipText = ""
        '
        'grpBoxNFSaida
        '
        Me.grpBoxNFSaida.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBoxNFSaida.Controls.Add(Me.txtNFSSerie)
        Me.grpBoxNFSaida.Controls.Add(Me.txtNFSNumero)
        Me.grpBoxNFSaida.Controls.Add(Me.chkFixarNF)
        Me.grpBoxNFSaida.Controls.Add(Me.btnNFSLimpar)
        Me.grpBoxNFSaida.Controls.Add(Me.btnNFSEditar)
        Me.grpBoxNFSaida.Controls.Add(Me.btnNFSNovo)
        Me.grpBoxNFSaida.Controls.Add(Me.txtNFSDataEmissao)
        Me.grpBoxNFSaida.Controls.Add(Me.txtNFSCPFCNPJ)
        Me.grpBoxNFSaida.Location = New System.Drawing.Point(18, 406)
        Me.grpBoxNFSaida.Name = "grpBoxNFSaida"
        Me.grpBoxNFSaida.Size = New System.Drawing.Size(501, 121)
        Me.grpBoxNFSaida.TabIndex = 3
        Me.grpBoxNFSaida.TabStop = False
        Me.grpBoxNFSaida.Text = " Nota fiscal saída: "
        '
        'txtNFSSerie
        '
        Me.txtNFSSerie.AcceptsReturn = False
        Me.txtNFSSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFSSerie.CaracteresAceitos = ""
        Me.txtNFSSerie.CaracteresNaoAceitos = ""
        Me.txtNFSSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNFSSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSSerie.LabelText = "Série:"
        Me.txtNFSSerie.LeftControl = 85
        Me.txtNFSSerie.Location = New System.Drawing.Point(6, 48)
        Me.txtNFSSerie.Mask = ""
        Me.txtNFSSerie.MaxLength = 3
        Me.txtNFSSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFSSerie.Multiline = False
        Me.txtNFSSerie.Name = "txtNFSSerie"
        Me.txtNFSSerie.NoBorderReadOnly = False
        Me.txtNFSSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFSSerie.ReadOnly = False
        Me.txtNFSSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFSSerie.SelTextNoFoco = False
        Me.txtNFSSerie.Size = New System.Drawing.Size(164, 20)
        Me.txtNFSSerie.SomenteMaiusculas = True
        Me.txtNFSSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtNFSSerie.TabIndex = 1
        Me.txtNFSSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSSerie.TextMask = ""
        Me.txtNFSSerie.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtNFSSerie.ToolTipText = ""
        '
        'txtNFSNumero
        '
        Me.txtNFSNumero.AcceptsReturn = False
        Me.txtNFSNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFSNumero.CaracteresAceitos = ""
        Me.txtNFSNumero.CaracteresNaoAceitos = ""
        Me.txtNFSNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNFSNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSNumero.LabelText = "Número:"
        Me.txtNFSNumero.LeftControl = 85
        Me.txtNFSNumero.Location = New System.Drawing.Point(6, 22)
        Me.txtNFSNumero.Mask = ""
        Me.txtNFSNumero.MaxLength = 0
        Me.txtNFSNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFSNumero.Multiline = False
        Me.txtNFSNumero.Name = "txtNFSNumero"
        Me.txtNFSNumero.NoBorderReadOnly = False
        Me.txtNFSNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFSNumero.ReadOnly = False
        Me.txtNFSNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFSNumero.SelTextNoFoco = False
        Me.txtNFSNumero.Size = New System.Drawing.Size(164, 20)
        Me.txtNFSNumero.SomenteMaiusculas = True
        Me.txtNFSNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtNFSNumero.TabIndex = 0
        Me.txtNFSNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSNumero.TextMask = ""
        Me.txtNFSNumero.Tipo = NorteNix.Controls.TipoDigitacao.prLong
        Me.txtNFSNumero.ToolTipText = ""
        '
        'chkFixarNF
        '
        Me.chkFixarNF.AutoSize = True
        Me.chkFixarNF.Location = New System.Drawing.Point(188, 51)
        Me.chkFixarNF.Name = "chkFixarNF"
        Me.chkFixarNF.Size = New System.Drawing.Size(104, 17)
        Me.chkFixarNF.TabIndex = 5
        Me.chkFixarNF.Text = "Fixar Nota Fiscal"
        Me.chkFixarNF.UseVisualStyleBackColor = True
        '
        'btnNFSLimpar
        '
        Me.btnNFSLimpar.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnNFSLimpar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNFSLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnNFSLimpar.Image = CType(resources.GetObject("btnNFSLimpar.Image"), System.Drawing.Image)
        Me.btnNFSLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNFSLimpar.Location = New System.Drawing.Point(236, 20)
        Me.btnNFSLimpar.LockFormOnClick = False
        Me.btnNFSLimpar.Name = "btnNFSLimpar"
        Me.btnNFSLimpar.Size = New System.Drawing.Size(24, 23)
        Me.btnNFSLimpar.TabIndex = 4
        Me.btnNFSLimpar.TabStop = False
        Me.btnNFSLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNFSLimpar.ToolTipText = "Limpar"
        '
        'btnNFSEditar
        '
        Me.btnNFSEditar.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnNFSEditar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNFSEditar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnNFSEditar.Image = CType(resources.GetObject("btnNFSEditar.Image"), System.Drawing.Image)
        Me.btnNFSEditar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNFSEditar.Location = New System.Drawing.Point(212, 20)
        Me.btnNFSEditar.LockFormOnClick = False
        Me.btnNFSEditar.Name = "btnNFSEditar"
        Me.btnNFSEditar.Size = New System.Drawing.Size(24, 23)
        Me.btnNFSEditar.TabIndex = 3
        Me.btnNFSEditar.TabStop = False
        Me.btnNFSEditar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNFSEditar.ToolTipText = "Editar"
        '
        'btnNFSNovo
        '
        Me.btnNFSNovo.AccessibleRole = System.Windows.Forms.AccessibleRole.DropList
        Me.btnNFSNovo.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnNFSNovo.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnNFSNovo.Image = CType(resources.GetObject("btnNFSNovo.Image"), System.Drawing.Image)
        Me.btnNFSNovo.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNFSNovo.Location = New System.Drawing.Point(188, 20)
        Me.btnNFSNovo.LockFormOnClick = False
        Me.btnNFSNovo.Name = "btnNFSNovo"
        Me.btnNFSNovo.Size = New System.Drawing.Size(24, 23)
        Me.btnNFSNovo.TabIndex = 2
        Me.btnNFSNovo.TabStop = False
        Me.btnNFSNovo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNFSNovo.ToolTipText = "Novo"
        '
        'txtNFSDataEmissao
        '
        Me.txtNFSDataEmissao.AcceptsReturn = False
        Me.txtNFSDataEmissao.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNFSDataEmissao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFSDataEmissao.CaracteresAceitos = ""
        Me.txtNFSDataEmissao.CaracteresNaoAceitos = ""
        Me.txtNFSDataEmissao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNFSDataEmissao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSDataEmissao.LabelText = "Data emissão:"
        Me.txtNFSDataEmissao.LeftControl = 85
        Me.txtNFSDataEmissao.Location = New System.Drawing.Point(6, 71)
        Me.txtNFSDataEmissao.Mask = ""
        Me.txtNFSDataEmissao.MaxLength = 0
        Me.txtNFSDataEmissao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFSDataEmissao.Multiline = False
        Me.txtNFSDataEmissao.Name = "txtNFSDataEmissao"
        Me.txtNFSDataEmissao.NoBorderReadOnly = True
        Me.txtNFSDataEmissao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFSDataEmissao.ReadOnly = True
        Me.txtNFSDataEmissao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFSDataEmissao.SelTextNoFoco = False
        Me.txtNFSDataEmissao.Size = New System.Drawing.Size(482, 20)
        Me.txtNFSDataEmissao.SomenteMaiusculas = False
        Me.txtNFSDataEmissao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtNFSDataEmissao.TabIndex = 11
        Me.txtNFSDataEmissao.TabStop = False
        Me.txtNFSDataEmissao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSDataEmissao.TextMask = ""
        Me.txtNFSDataEmissao.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtNFSDataEmissao.ToolTipText = ""
        '
        'txtNFSCPFCNPJ
        '
        Me.txtNFSCPFCNPJ.AcceptsReturn = False
        Me.txtNFSCPFCNPJ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNFSCPFCNPJ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNFSCPFCNPJ.CaracteresAceitos = ""
        Me.txtNFSCPFCNPJ.CaracteresNaoAceitos = ""
        Me.txtNFSCPFCNPJ.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.txtNFSCPFCNPJ.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSCPFCNPJ.LabelText = "CNPJ/CPF:"
        Me.txtNFSCPFCNPJ.LeftControl = 85
        Me.txtNFSCPFCNPJ.Location = New System.Drawing.Point(6, 99)
        Me.txtNFSCPFCNPJ.Mask = ""
        Me.txtNFSCPFCNPJ.MaxLength = 0
        Me.txtNFSCPFCNPJ.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNFSCPFCNPJ.Multiline = False
        Me.txtNFSCPFCNPJ.Name = "txtNFSCPFCNPJ"
        Me.txtNFSCPFCNPJ.NoBorderReadOnly = True
        Me.txtNFSCPFCNPJ.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNFSCPFCNPJ.ReadOnly = True
        Me.txtNFSCPFCNPJ.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNFSCPFCNPJ.SelTextNoFoco = False
        Me.txtNFSCPFCNPJ.Size = New System.Drawing.Size(482, 20)
        Me.txtNFSCPFCNPJ.SomenteMaiusculas = False
        Me.txtNFSCPFCNPJ.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.prNenhum
        Me.txtNFSCPFCNPJ.TabIndex = 10
        Me.txtNFSCPFCNPJ.TabStop = False
        Me.txtNFSCPFCNPJ.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNFSCPFCNPJ.TextMask = ""
        Me.txtNFSCPFCNPJ.Tipo = NorteNix.Controls.TipoDigitacao.prTexto
        Me.txtNFSCPFCNPJ.ToolTipText = ""
        '
        'prOk
        '
        Me.prOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        Me.prOk.LarguraBotoes = NorteNix.Util.Enumeradores.LarguraBotoes.l75
        Me.prOk.Location = New System.Drawing.Point(294, 3)
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.EspacamentoEsquerda
        Me.prOk.ReadOnly = False
        Me.prOk.Size = New System.Drawing.Size(238, 23)
        Me.prOk.TabIndex = 6
        Me.prOk.ToolTipText = ""
        '
        'prValidacao
        '
        Me.prValidacao.CodigoErro = Nothing
        Me.prValidacao.IntervaloValidacaoAutomatica = 0
        Me.prValidacao.ValidacaoAutomatica = False
        '
        'lblDerivadosNaoAceitos
        '
        Me.lblDerivadosNaoAceitos.AutoSize = True
        Me.lblDerivadosNaoAceitos.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDerivadosNaoAceitos.ForeColor = System.Drawing.Color.Red
        Me.lblDerivadosNaoAceitos.Location = New System.Drawing.Point(15, 530)
        Me.lblDerivadosNaoAceitos.Name = "lblDerivadosNaoAceitos"
        Me.lblDerivadosNaoAceitos.Size = New System.Drawing.Size(365, 13)
        Me.lblDerivadosNaoAceitos.TabIndex = 4
        Me.lblDerivadosNaoAceitos.Text = "Componente 'aceito' possui derivados na situação 'não aceito'."
        Me.lblDerivadosNaoAceitos.Visible = False
        '
        'FrmEstoqueBaixa
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(535, 620)
        Me.MinimumSize = New System.Drawing.Size(200, 116)
        Me.Name = "FrmEstoqueBaixa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Baixa estoque"
        Me.pnlRodape.ResumeLayout(False)
        Me.pnlForm.ResumeLayout(False)
        Me.pnlForm.PerformLayout()
        Me.grpBoxComponente.ResumeLayout(False)
        Me.grpBoxVeiculo.ResumeLayout(False)
        Me.grpBoxNFEntrada.ResumeLayout(False)
        Me.grpBoxNFSaida.ResumeLayout(False)
        Me.grpBoxNFSaida.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpBoxComponente As System.Windows.Forms.GroupBox
    Friend WithEvents txtSituacaoEstoque As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponente As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponenteDataEntrada As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponenteCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtCompenteAcoplado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtComponenteEtiqueta As NorteNix.Controls.Gerais.prMask
    Friend WithEvents grpBoxVeiculo As System.Windows.Forms.GroupBox
    Friend WithEvents txtVeiculoPlaca As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtVeiculoAnoModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtVeiculoMarcaModelo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents grpBoxNFEntrada As System.Windows.Forms.GroupBox
    Friend WithEvents txtNFECPFCNPJ As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNFENroSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNFECodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNFENomeRazao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents grpBoxNFSaida As System.Windows.Forms.GroupBox
    Friend WithEvents txtNFSDataEmissao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNFSCPFCNPJ As NorteNix.Controls.Gerais.prMask
    Friend WithEvents btnNFSLimpar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnNFSEditar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnNFSNovo As NorteNix.Controls.Gerais.prButton
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents chkFixarNF As System.Windows.Forms.CheckBox
    Friend WithEvents txtNFSNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNFSSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents prValidacao As NorteNix.Controls.Wizards.PRErrorProvider
    Friend WithEvents lblDerivadosNaoAceitos As System.Windows.Forms.Label
End Class
