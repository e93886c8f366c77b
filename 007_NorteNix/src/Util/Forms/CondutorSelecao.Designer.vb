Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CondutorSelecao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CondutorSelecao))
        Me.frmCriterio = New System.Windows.Forms.GroupBox
        Me.lblToolTip = New System.Windows.Forms.Label
        Me.lblToolTipBinco = New System.Windows.Forms.Label
        Me.fraIdentificacao = New System.Windows.Forms.Panel
        Me.frmSexo = New System.Windows.Forms.Panel
        Me.optAmbos = New System.Windows.Forms.RadioButton
        Me.optFeminino = New System.Windows.Forms.RadioButton
        Me.optMasculino = New System.Windows.Forms.RadioButton
        Me.cboNome = New NorteNix.Controls.Gerais.prCombo
        Me.txtNomePai = New NorteNix.Controls.Gerais.prMask
        Me.txtNomeMae = New NorteNix.Controls.Gerais.prMask
        Me.lblSexoCri = New System.Windows.Forms.Label
        Me.prData1 = New NorteNix.Controls.Gerais.prDataHora
        Me.cboCriterio = New NorteNix.Controls.Gerais.prCombo
        Me.fraUFConsulta = New System.Windows.Forms.Panel
        Me.cboUFConsulta = New NorteNix.Controls.Gerais.prUF
        Me.fraDocumento = New System.Windows.Forms.Panel
        Me.cboUFDocumento = New NorteNix.Controls.Gerais.prUF
        Me.cboDocumento = New NorteNix.Controls.Gerais.prCombo
        Me.frmInformacao = New System.Windows.Forms.GroupBox
        Me.lblPropEnd2 = New NorteNix.Controls.Gerais.prMask
        Me.lblAviso = New NorteNix.Controls.Gerais.prMask
        Me.lblSitCNH = New NorteNix.Controls.Gerais.prMask
        Me.lblPGU = New NorteNix.Controls.Gerais.prMask
        Me.lblUFPrimHab = New NorteNix.Controls.Gerais.prMask
        Me.lblDtPrimHab = New NorteNix.Controls.Gerais.prMask
        Me.lblFormCNH = New NorteNix.Controls.Gerais.prMask
        Me.lblDtValidade = New NorteNix.Controls.Gerais.prMask
        Me.lblCategDuasRodas = New NorteNix.Controls.Gerais.prMask
        Me.lblUFDominio = New NorteNix.Controls.Gerais.prMask
        Me.lblRegistro = New NorteNix.Controls.Gerais.prMask
        Me.lblTpRegistro = New NorteNix.Controls.Gerais.prMask
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblPropEnd1 = New NorteNix.Controls.Gerais.prMask
        Me.lblSitCondutor = New NorteNix.Controls.Gerais.prMask
        Me.lblNomeMae = New NorteNix.Controls.Gerais.prMask
        Me.lblNomePai = New NorteNix.Controls.Gerais.prMask
        Me.lblSexo = New NorteNix.Controls.Gerais.prMask
        Me.lblNacionalidade = New NorteNix.Controls.Gerais.prMask
        Me.lblLocNasc = New NorteNix.Controls.Gerais.prMask
        Me.lblDtNasc = New NorteNix.Controls.Gerais.prMask
        Me.lblCPF = New NorteNix.Controls.Gerais.prMask
        Me.lblDocOrgao = New NorteNix.Controls.Gerais.prMask
        Me.lblDocUF = New NorteNix.Controls.Gerais.prMask
        Me.lblDocNum = New NorteNix.Controls.Gerais.prMask
        Me.lblDocTipo = New NorteNix.Controls.Gerais.prMask
        Me.lblNomeCondutor = New NorteNix.Controls.Gerais.prMask
        Me.lblCondutor = New System.Windows.Forms.Label
        Me.frmLista = New System.Windows.Forms.Panel
        Me.prlCondutores = New NorteNix.Controls.Listas.prDataGrid
        Me.prOk = New NorteNix.Controls.Gerais.prOkCancelarAjuda
        Me.cmdAvancar = New NorteNix.Controls.Gerais.prButton
        Me.cmdVoltar = New NorteNix.Controls.Gerais.prButton
        Me.cmdInicio = New NorteNix.Controls.Gerais.prButton
        Me.frmCriterio.SuspendLayout()
        Me.fraIdentificacao.SuspendLayout()
        Me.frmSexo.SuspendLayout()
        Me.fraUFConsulta.SuspendLayout()
        Me.fraDocumento.SuspendLayout()
        Me.frmInformacao.SuspendLayout()
        Me.frmLista.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmCriterio
        '
        Me.frmCriterio.Controls.Add(Me.lblToolTip)
        Me.frmCriterio.Controls.Add(Me.lblToolTipBinco)
        Me.frmCriterio.Controls.Add(Me.fraIdentificacao)
        Me.frmCriterio.Controls.Add(Me.cboCriterio)
        resources.ApplyResources(Me.frmCriterio, "frmCriterio")
        Me.frmCriterio.Name = "frmCriterio"
        Me.frmCriterio.TabStop = False
        '
        'lblToolTip
        '
        Me.lblToolTip.BackColor = System.Drawing.SystemColors.Info
        Me.lblToolTip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblToolTip, "lblToolTip")
        Me.lblToolTip.Name = "lblToolTip"
        '
        'lblToolTipBinco
        '
        Me.lblToolTipBinco.BackColor = System.Drawing.SystemColors.Info
        Me.lblToolTipBinco.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lblToolTipBinco, "lblToolTipBinco")
        Me.lblToolTipBinco.Name = "lblToolTipBinco"
        '
        'fraIdentificacao
        '
        Me.fraIdentificacao.Controls.Add(Me.frmSexo)
        Me.fraIdentificacao.Controls.Add(Me.cboNome)
        Me.fraIdentificacao.Controls.Add(Me.txtNomePai)
        Me.fraIdentificacao.Controls.Add(Me.txtNomeMae)
        Me.fraIdentificacao.Controls.Add(Me.lblSexoCri)
        Me.fraIdentificacao.Controls.Add(Me.prData1)
        resources.ApplyResources(Me.fraIdentificacao, "fraIdentificacao")
        Me.fraIdentificacao.Name = "fraIdentificacao"
        '
        'frmSexo
        '
        Me.frmSexo.Controls.Add(Me.optAmbos)
        Me.frmSexo.Controls.Add(Me.optFeminino)
        Me.frmSexo.Controls.Add(Me.optMasculino)
        resources.ApplyResources(Me.frmSexo, "frmSexo")
        Me.frmSexo.Name = "frmSexo"
        '
        'optAmbos
        '
        resources.ApplyResources(Me.optAmbos, "optAmbos")
        Me.optAmbos.Name = "optAmbos"
        Me.optAmbos.TabStop = True
        Me.optAmbos.UseVisualStyleBackColor = True
        '
        'optFeminino
        '
        resources.ApplyResources(Me.optFeminino, "optFeminino")
        Me.optFeminino.Name = "optFeminino"
        Me.optFeminino.TabStop = True
        Me.optFeminino.UseVisualStyleBackColor = True
        '
        'optMasculino
        '
        resources.ApplyResources(Me.optMasculino, "optMasculino")
        Me.optMasculino.Name = "optMasculino"
        Me.optMasculino.TabStop = True
        Me.optMasculino.UseVisualStyleBackColor = True
        '
        'cboNome
        '
        Me.cboNome.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboNome.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboNome.ColDelim = ";"
        Me.cboNome.DisplayMember = ""
        Me.cboNome.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboNome.LabelText = "Nome:"
        Me.cboNome.LeftControl = 80
        resources.ApplyResources(Me.cboNome, "cboNome")
        Me.cboNome.MaxLength = 0
        Me.cboNome.Name = "cboNome"
        Me.cboNome.NomeChaveHistorico = ""
        Me.cboNome.ReadOnly = False
        Me.cboNome.SomenteMaiusculas = False
        Me.cboNome.Sorted = False
        Me.cboNome.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboNome.ToolTipText = ""
        Me.cboNome.UsarHistorico = False
        Me.cboNome.ValueCol = 0
        Me.cboNome.ValueMember = ""
        '
        'txtNomePai
        '
        Me.txtNomePai.AcceptsReturn = False
        Me.txtNomePai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomePai.CaracteresAceitos = ""
        Me.txtNomePai.CaracteresNaoAceitos = ""
        Me.txtNomePai.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomePai.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomePai.LabelText = "Pai:"
        Me.txtNomePai.LeftControl = 80
        resources.ApplyResources(Me.txtNomePai, "txtNomePai")
        Me.txtNomePai.Mask = ""
        Me.txtNomePai.MaxLength = 0
        Me.txtNomePai.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomePai.Multiline = False
        Me.txtNomePai.Name = "txtNomePai"
        Me.txtNomePai.NoBorderReadOnly = False
        Me.txtNomePai.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomePai.ReadOnly = False
        Me.txtNomePai.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomePai.SelTextNoFoco = False
        Me.txtNomePai.SomenteMaiusculas = True
        Me.txtNomePai.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNomePai.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomePai.TextMask = ""
        Me.txtNomePai.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtNomePai.ToolTipText = ""
        '
        'txtNomeMae
        '
        Me.txtNomeMae.AcceptsReturn = False
        Me.txtNomeMae.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNomeMae.CaracteresAceitos = ""
        Me.txtNomeMae.CaracteresNaoAceitos = ""
        Me.txtNomeMae.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNomeMae.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeMae.LabelText = "Mãe:"
        Me.txtNomeMae.LeftControl = 80
        resources.ApplyResources(Me.txtNomeMae, "txtNomeMae")
        Me.txtNomeMae.Mask = ""
        Me.txtNomeMae.MaxLength = 0
        Me.txtNomeMae.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNomeMae.Multiline = False
        Me.txtNomeMae.Name = "txtNomeMae"
        Me.txtNomeMae.NoBorderReadOnly = False
        Me.txtNomeMae.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNomeMae.ReadOnly = False
        Me.txtNomeMae.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNomeMae.SelTextNoFoco = False
        Me.txtNomeMae.SomenteMaiusculas = True
        Me.txtNomeMae.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNomeMae.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNomeMae.TextMask = ""
        Me.txtNomeMae.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtNomeMae.ToolTipText = ""
        '
        'lblSexoCri
        '
        resources.ApplyResources(Me.lblSexoCri, "lblSexoCri")
        Me.lblSexoCri.Name = "lblSexoCri"
        '
        'prData1
        '
        Me.prData1.AutoTab = False
        Me.prData1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prData1.DataMaxima = ""
        Me.prData1.DataMinima = ""
        Me.prData1.ExibeCalendario = False
        Me.prData1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.prData1.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prData1.LabelText = "Data Nasc:"
        Me.prData1.LeftControl = 80
        resources.ApplyResources(Me.prData1, "prData1")
        Me.prData1.MinimumSize = New System.Drawing.Size(5, 20)
        Me.prData1.Name = "prData1"
        Me.prData1.NoBorderReadOnly = False
        Me.prData1.Obrigatorio = False
        Me.prData1.ReadOnly = False
        Me.prData1.SelTextNoFoco = False
        Me.prData1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.prData1.Tipo = NorteNix.Controls.Gerais.prDataHora.TipoEstilo.EstiloDiaMesAno
        Me.prData1.ToolTipText = ""
        '
        'cboCriterio
        '
        Me.cboCriterio.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCriterio.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCriterio.ColDelim = "|"
        Me.cboCriterio.DisplayMember = ""
        Me.cboCriterio.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCriterio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboCriterio.LabelText = "Critério: "
        Me.cboCriterio.LeftControl = 80
        resources.ApplyResources(Me.cboCriterio, "cboCriterio")
        Me.cboCriterio.MaxLength = 0
        Me.cboCriterio.Name = "cboCriterio"
        Me.cboCriterio.NomeChaveHistorico = ""
        Me.cboCriterio.ReadOnly = False
        Me.cboCriterio.SomenteMaiusculas = False
        Me.cboCriterio.Sorted = False
        Me.cboCriterio.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboCriterio.ToolTipText = ""
        Me.cboCriterio.UsarHistorico = False
        Me.cboCriterio.ValueCol = 1
        Me.cboCriterio.ValueMember = ""
        '
        'fraUFConsulta
        '
        Me.fraUFConsulta.Controls.Add(Me.cboUFConsulta)
        resources.ApplyResources(Me.fraUFConsulta, "fraUFConsulta")
        Me.fraUFConsulta.Name = "fraUFConsulta"
        '
        'cboUFConsulta
        '
        Me.cboUFConsulta.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboUFConsulta.LabelText = "UF:"
        Me.cboUFConsulta.LeftControl = 80
        resources.ApplyResources(Me.cboUFConsulta, "cboUFConsulta")
        Me.cboUFConsulta.Name = "cboUFConsulta"
        Me.cboUFConsulta.ReadOnly = False
        Me.cboUFConsulta.RetirarUF = ""
        Me.cboUFConsulta.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.cboUFConsulta.ToolTipText = ""
        Me.cboUFConsulta.UFsRENAINF = False
        Me.cboUFConsulta.UsarEstrangeira = False
        '
        'fraDocumento
        '
        Me.fraDocumento.Controls.Add(Me.cboUFDocumento)
        Me.fraDocumento.Controls.Add(Me.cboDocumento)
        resources.ApplyResources(Me.fraDocumento, "fraDocumento")
        Me.fraDocumento.Name = "fraDocumento"
        '
        'cboUFDocumento
        '
        Me.cboUFDocumento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboUFDocumento.LabelText = "UF:"
        Me.cboUFDocumento.LeftControl = 80
        resources.ApplyResources(Me.cboUFDocumento, "cboUFDocumento")
        Me.cboUFDocumento.Name = "cboUFDocumento"
        Me.cboUFDocumento.ReadOnly = False
        Me.cboUFDocumento.RetirarUF = ""
        Me.cboUFDocumento.Tipo = NorteNix.Controls.TipoDigitacao.Alfabetico
        Me.cboUFDocumento.ToolTipText = ""
        Me.cboUFDocumento.UFsRENAINF = False
        Me.cboUFDocumento.UsarEstrangeira = False
        '
        'cboDocumento
        '
        Me.cboDocumento.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboDocumento.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboDocumento.ColDelim = ";"
        Me.cboDocumento.DisplayMember = ""
        Me.cboDocumento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboDocumento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboDocumento.LabelText = "Documento:"
        Me.cboDocumento.LeftControl = 80
        resources.ApplyResources(Me.cboDocumento, "cboDocumento")
        Me.cboDocumento.MaxLength = 0
        Me.cboDocumento.Name = "cboDocumento"
        Me.cboDocumento.NomeChaveHistorico = ""
        Me.cboDocumento.ReadOnly = False
        Me.cboDocumento.SomenteMaiusculas = False
        Me.cboDocumento.Sorted = False
        Me.cboDocumento.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.cboDocumento.ToolTipText = ""
        Me.cboDocumento.UsarHistorico = False
        Me.cboDocumento.ValueCol = 0
        Me.cboDocumento.ValueMember = ""
        '
        'frmInformacao
        '
        Me.frmInformacao.Controls.Add(Me.lblPropEnd2)
        Me.frmInformacao.Controls.Add(Me.lblAviso)
        Me.frmInformacao.Controls.Add(Me.lblSitCNH)
        Me.frmInformacao.Controls.Add(Me.lblPGU)
        Me.frmInformacao.Controls.Add(Me.lblUFPrimHab)
        Me.frmInformacao.Controls.Add(Me.lblDtPrimHab)
        Me.frmInformacao.Controls.Add(Me.lblFormCNH)
        Me.frmInformacao.Controls.Add(Me.lblDtValidade)
        Me.frmInformacao.Controls.Add(Me.lblCategDuasRodas)
        Me.frmInformacao.Controls.Add(Me.lblUFDominio)
        Me.frmInformacao.Controls.Add(Me.lblRegistro)
        Me.frmInformacao.Controls.Add(Me.lblTpRegistro)
        Me.frmInformacao.Controls.Add(Me.Label4)
        Me.frmInformacao.Controls.Add(Me.lblPropEnd1)
        Me.frmInformacao.Controls.Add(Me.lblSitCondutor)
        Me.frmInformacao.Controls.Add(Me.lblNomeMae)
        Me.frmInformacao.Controls.Add(Me.lblNomePai)
        Me.frmInformacao.Controls.Add(Me.lblSexo)
        Me.frmInformacao.Controls.Add(Me.lblNacionalidade)
        Me.frmInformacao.Controls.Add(Me.lblLocNasc)
        Me.frmInformacao.Controls.Add(Me.lblDtNasc)
        Me.frmInformacao.Controls.Add(Me.lblCPF)
        Me.frmInformacao.Controls.Add(Me.lblDocOrgao)
        Me.frmInformacao.Controls.Add(Me.lblDocUF)
        Me.frmInformacao.Controls.Add(Me.lblDocNum)
        Me.frmInformacao.Controls.Add(Me.lblDocTipo)
        Me.frmInformacao.Controls.Add(Me.lblNomeCondutor)
        Me.frmInformacao.Controls.Add(Me.lblCondutor)
        resources.ApplyResources(Me.frmInformacao, "frmInformacao")
        Me.frmInformacao.Name = "frmInformacao"
        Me.frmInformacao.TabStop = False
        '
        'lblPropEnd2
        '
        Me.lblPropEnd2.AcceptsReturn = False
        Me.lblPropEnd2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPropEnd2.CaracteresAceitos = ""
        Me.lblPropEnd2.CaracteresNaoAceitos = ""
        Me.lblPropEnd2.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblPropEnd2.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblPropEnd2.LabelText = ""
        Me.lblPropEnd2.LeftControl = 65
        resources.ApplyResources(Me.lblPropEnd2, "lblPropEnd2")
        Me.lblPropEnd2.Mask = ""
        Me.lblPropEnd2.MaxLength = 0
        Me.lblPropEnd2.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblPropEnd2.Multiline = False
        Me.lblPropEnd2.Name = "lblPropEnd2"
        Me.lblPropEnd2.NoBorderReadOnly = False
        Me.lblPropEnd2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPropEnd2.ReadOnly = True
        Me.lblPropEnd2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblPropEnd2.SelTextNoFoco = False
        Me.lblPropEnd2.SomenteMaiusculas = True
        Me.lblPropEnd2.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblPropEnd2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblPropEnd2.TextMask = ""
        Me.lblPropEnd2.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblPropEnd2.ToolTipText = ""
        '
        'lblAviso
        '
        Me.lblAviso.AcceptsReturn = False
        Me.lblAviso.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAviso.CaracteresAceitos = ""
        Me.lblAviso.CaracteresNaoAceitos = ""
        Me.lblAviso.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblAviso.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblAviso.LabelText = "Aviso:"
        Me.lblAviso.LeftControl = 45
        resources.ApplyResources(Me.lblAviso, "lblAviso")
        Me.lblAviso.Mask = ""
        Me.lblAviso.MaxLength = 0
        Me.lblAviso.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblAviso.Multiline = False
        Me.lblAviso.Name = "lblAviso"
        Me.lblAviso.NoBorderReadOnly = False
        Me.lblAviso.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblAviso.ReadOnly = True
        Me.lblAviso.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblAviso.SelTextNoFoco = False
        Me.lblAviso.SomenteMaiusculas = True
        Me.lblAviso.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblAviso.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblAviso.TextMask = ""
        Me.lblAviso.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblAviso.ToolTipText = ""
        '
        'lblSitCNH
        '
        Me.lblSitCNH.AcceptsReturn = False
        Me.lblSitCNH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSitCNH.CaracteresAceitos = ""
        Me.lblSitCNH.CaracteresNaoAceitos = ""
        Me.lblSitCNH.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblSitCNH.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblSitCNH.LabelText = "Situação CNH:"
        Me.lblSitCNH.LeftControl = 90
        resources.ApplyResources(Me.lblSitCNH, "lblSitCNH")
        Me.lblSitCNH.Mask = ""
        Me.lblSitCNH.MaxLength = 0
        Me.lblSitCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblSitCNH.Multiline = False
        Me.lblSitCNH.Name = "lblSitCNH"
        Me.lblSitCNH.NoBorderReadOnly = False
        Me.lblSitCNH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSitCNH.ReadOnly = True
        Me.lblSitCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblSitCNH.SelTextNoFoco = False
        Me.lblSitCNH.SomenteMaiusculas = True
        Me.lblSitCNH.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblSitCNH.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblSitCNH.TextMask = ""
        Me.lblSitCNH.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblSitCNH.ToolTipText = ""
        '
        'lblPGU
        '
        Me.lblPGU.AcceptsReturn = False
        Me.lblPGU.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPGU.CaracteresAceitos = ""
        Me.lblPGU.CaracteresNaoAceitos = ""
        Me.lblPGU.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblPGU.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblPGU.LabelText = "PGU:"
        Me.lblPGU.LeftControl = 45
        resources.ApplyResources(Me.lblPGU, "lblPGU")
        Me.lblPGU.Mask = ""
        Me.lblPGU.MaxLength = 0
        Me.lblPGU.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblPGU.Multiline = False
        Me.lblPGU.Name = "lblPGU"
        Me.lblPGU.NoBorderReadOnly = False
        Me.lblPGU.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPGU.ReadOnly = True
        Me.lblPGU.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblPGU.SelTextNoFoco = False
        Me.lblPGU.SomenteMaiusculas = True
        Me.lblPGU.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblPGU.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblPGU.TextMask = ""
        Me.lblPGU.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblPGU.ToolTipText = ""
        '
        'lblUFPrimHab
        '
        Me.lblUFPrimHab.AcceptsReturn = False
        Me.lblUFPrimHab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUFPrimHab.CaracteresAceitos = ""
        Me.lblUFPrimHab.CaracteresNaoAceitos = ""
        Me.lblUFPrimHab.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblUFPrimHab.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblUFPrimHab.LabelText = "UF:"
        Me.lblUFPrimHab.LeftControl = 30
        resources.ApplyResources(Me.lblUFPrimHab, "lblUFPrimHab")
        Me.lblUFPrimHab.Mask = ""
        Me.lblUFPrimHab.MaxLength = 0
        Me.lblUFPrimHab.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblUFPrimHab.Multiline = False
        Me.lblUFPrimHab.Name = "lblUFPrimHab"
        Me.lblUFPrimHab.NoBorderReadOnly = False
        Me.lblUFPrimHab.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUFPrimHab.ReadOnly = True
        Me.lblUFPrimHab.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblUFPrimHab.SelTextNoFoco = False
        Me.lblUFPrimHab.SomenteMaiusculas = True
        Me.lblUFPrimHab.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblUFPrimHab.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblUFPrimHab.TextMask = ""
        Me.lblUFPrimHab.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblUFPrimHab.ToolTipText = ""
        '
        'lblDtPrimHab
        '
        Me.lblDtPrimHab.AcceptsReturn = False
        Me.lblDtPrimHab.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDtPrimHab.CaracteresAceitos = ""
        Me.lblDtPrimHab.CaracteresNaoAceitos = ""
        Me.lblDtPrimHab.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblDtPrimHab.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDtPrimHab.LabelText = "Data 1ª Habilitação:"
        Me.lblDtPrimHab.LeftControl = 105
        resources.ApplyResources(Me.lblDtPrimHab, "lblDtPrimHab")
        Me.lblDtPrimHab.Mask = ""
        Me.lblDtPrimHab.MaxLength = 0
        Me.lblDtPrimHab.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblDtPrimHab.Multiline = False
        Me.lblDtPrimHab.Name = "lblDtPrimHab"
        Me.lblDtPrimHab.NoBorderReadOnly = False
        Me.lblDtPrimHab.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDtPrimHab.ReadOnly = True
        Me.lblDtPrimHab.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblDtPrimHab.SelTextNoFoco = False
        Me.lblDtPrimHab.SomenteMaiusculas = True
        Me.lblDtPrimHab.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblDtPrimHab.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDtPrimHab.TextMask = ""
        Me.lblDtPrimHab.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblDtPrimHab.ToolTipText = ""
        '
        'lblFormCNH
        '
        Me.lblFormCNH.AcceptsReturn = False
        Me.lblFormCNH.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFormCNH.CaracteresAceitos = ""
        Me.lblFormCNH.CaracteresNaoAceitos = ""
        Me.lblFormCNH.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblFormCNH.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblFormCNH.LabelText = "Formulário CNH:"
        Me.lblFormCNH.LeftControl = 90
        resources.ApplyResources(Me.lblFormCNH, "lblFormCNH")
        Me.lblFormCNH.Mask = ""
        Me.lblFormCNH.MaxLength = 0
        Me.lblFormCNH.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblFormCNH.Multiline = False
        Me.lblFormCNH.Name = "lblFormCNH"
        Me.lblFormCNH.NoBorderReadOnly = False
        Me.lblFormCNH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblFormCNH.ReadOnly = True
        Me.lblFormCNH.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblFormCNH.SelTextNoFoco = False
        Me.lblFormCNH.SomenteMaiusculas = True
        Me.lblFormCNH.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblFormCNH.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblFormCNH.TextMask = ""
        Me.lblFormCNH.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblFormCNH.ToolTipText = ""
        '
        'lblDtValidade
        '
        Me.lblDtValidade.AcceptsReturn = False
        Me.lblDtValidade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDtValidade.CaracteresAceitos = ""
        Me.lblDtValidade.CaracteresNaoAceitos = ""
        Me.lblDtValidade.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblDtValidade.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDtValidade.LabelText = "Validade:"
        Me.lblDtValidade.LeftControl = 65
        resources.ApplyResources(Me.lblDtValidade, "lblDtValidade")
        Me.lblDtValidade.Mask = ""
        Me.lblDtValidade.MaxLength = 0
        Me.lblDtValidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblDtValidade.Multiline = False
        Me.lblDtValidade.Name = "lblDtValidade"
        Me.lblDtValidade.NoBorderReadOnly = False
        Me.lblDtValidade.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDtValidade.ReadOnly = True
        Me.lblDtValidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblDtValidade.SelTextNoFoco = False
        Me.lblDtValidade.SomenteMaiusculas = True
        Me.lblDtValidade.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblDtValidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDtValidade.TextMask = ""
        Me.lblDtValidade.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblDtValidade.ToolTipText = ""
        '
        'lblCategDuasRodas
        '
        Me.lblCategDuasRodas.AcceptsReturn = False
        Me.lblCategDuasRodas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCategDuasRodas.CaracteresAceitos = ""
        Me.lblCategDuasRodas.CaracteresNaoAceitos = ""
        Me.lblCategDuasRodas.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblCategDuasRodas.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblCategDuasRodas.LabelText = "Categoria:"
        Me.lblCategDuasRodas.LeftControl = 60
        resources.ApplyResources(Me.lblCategDuasRodas, "lblCategDuasRodas")
        Me.lblCategDuasRodas.Mask = ""
        Me.lblCategDuasRodas.MaxLength = 0
        Me.lblCategDuasRodas.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblCategDuasRodas.Multiline = False
        Me.lblCategDuasRodas.Name = "lblCategDuasRodas"
        Me.lblCategDuasRodas.NoBorderReadOnly = False
        Me.lblCategDuasRodas.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCategDuasRodas.ReadOnly = True
        Me.lblCategDuasRodas.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblCategDuasRodas.SelTextNoFoco = False
        Me.lblCategDuasRodas.SomenteMaiusculas = True
        Me.lblCategDuasRodas.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblCategDuasRodas.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblCategDuasRodas.TextMask = ""
        Me.lblCategDuasRodas.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblCategDuasRodas.ToolTipText = ""
        '
        'lblUFDominio
        '
        Me.lblUFDominio.AcceptsReturn = False
        Me.lblUFDominio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUFDominio.CaracteresAceitos = ""
        Me.lblUFDominio.CaracteresNaoAceitos = ""
        Me.lblUFDominio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblUFDominio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblUFDominio.LabelText = "UF Domínio:"
        Me.lblUFDominio.LeftControl = 70
        resources.ApplyResources(Me.lblUFDominio, "lblUFDominio")
        Me.lblUFDominio.Mask = ""
        Me.lblUFDominio.MaxLength = 0
        Me.lblUFDominio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblUFDominio.Multiline = False
        Me.lblUFDominio.Name = "lblUFDominio"
        Me.lblUFDominio.NoBorderReadOnly = False
        Me.lblUFDominio.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblUFDominio.ReadOnly = True
        Me.lblUFDominio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblUFDominio.SelTextNoFoco = False
        Me.lblUFDominio.SomenteMaiusculas = True
        Me.lblUFDominio.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblUFDominio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblUFDominio.TextMask = ""
        Me.lblUFDominio.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblUFDominio.ToolTipText = ""
        '
        'lblRegistro
        '
        Me.lblRegistro.AcceptsReturn = False
        Me.lblRegistro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRegistro.CaracteresAceitos = ""
        Me.lblRegistro.CaracteresNaoAceitos = ""
        Me.lblRegistro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblRegistro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblRegistro.LabelText = "Registro:"
        Me.lblRegistro.LeftControl = 60
        resources.ApplyResources(Me.lblRegistro, "lblRegistro")
        Me.lblRegistro.Mask = ""
        Me.lblRegistro.MaxLength = 0
        Me.lblRegistro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblRegistro.Multiline = False
        Me.lblRegistro.Name = "lblRegistro"
        Me.lblRegistro.NoBorderReadOnly = False
        Me.lblRegistro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblRegistro.ReadOnly = True
        Me.lblRegistro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblRegistro.SelTextNoFoco = False
        Me.lblRegistro.SomenteMaiusculas = True
        Me.lblRegistro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblRegistro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblRegistro.TextMask = ""
        Me.lblRegistro.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblRegistro.ToolTipText = ""
        '
        'lblTpRegistro
        '
        Me.lblTpRegistro.AcceptsReturn = False
        Me.lblTpRegistro.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTpRegistro.CaracteresAceitos = ""
        Me.lblTpRegistro.CaracteresNaoAceitos = ""
        Me.lblTpRegistro.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblTpRegistro.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblTpRegistro.LabelText = "Tipo:"
        Me.lblTpRegistro.LeftControl = 40
        resources.ApplyResources(Me.lblTpRegistro, "lblTpRegistro")
        Me.lblTpRegistro.Mask = ""
        Me.lblTpRegistro.MaxLength = 0
        Me.lblTpRegistro.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblTpRegistro.Multiline = False
        Me.lblTpRegistro.Name = "lblTpRegistro"
        Me.lblTpRegistro.NoBorderReadOnly = False
        Me.lblTpRegistro.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblTpRegistro.ReadOnly = True
        Me.lblTpRegistro.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblTpRegistro.SelTextNoFoco = False
        Me.lblTpRegistro.SomenteMaiusculas = True
        Me.lblTpRegistro.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblTpRegistro.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblTpRegistro.TextMask = ""
        Me.lblTpRegistro.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblTpRegistro.ToolTipText = ""
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'lblPropEnd1
        '
        Me.lblPropEnd1.AcceptsReturn = False
        Me.lblPropEnd1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPropEnd1.CaracteresAceitos = ""
        Me.lblPropEnd1.CaracteresNaoAceitos = ""
        Me.lblPropEnd1.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblPropEnd1.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblPropEnd1.LabelText = "Endereço:"
        Me.lblPropEnd1.LeftControl = 65
        resources.ApplyResources(Me.lblPropEnd1, "lblPropEnd1")
        Me.lblPropEnd1.Mask = ""
        Me.lblPropEnd1.MaxLength = 0
        Me.lblPropEnd1.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblPropEnd1.Multiline = False
        Me.lblPropEnd1.Name = "lblPropEnd1"
        Me.lblPropEnd1.NoBorderReadOnly = False
        Me.lblPropEnd1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblPropEnd1.ReadOnly = True
        Me.lblPropEnd1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblPropEnd1.SelTextNoFoco = False
        Me.lblPropEnd1.SomenteMaiusculas = True
        Me.lblPropEnd1.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblPropEnd1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblPropEnd1.TextMask = ""
        Me.lblPropEnd1.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblPropEnd1.ToolTipText = ""
        '
        'lblSitCondutor
        '
        Me.lblSitCondutor.AcceptsReturn = False
        Me.lblSitCondutor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSitCondutor.CaracteresAceitos = ""
        Me.lblSitCondutor.CaracteresNaoAceitos = ""
        Me.lblSitCondutor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblSitCondutor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblSitCondutor.LabelText = "Situação Condutor:"
        Me.lblSitCondutor.LeftControl = 100
        resources.ApplyResources(Me.lblSitCondutor, "lblSitCondutor")
        Me.lblSitCondutor.Mask = ""
        Me.lblSitCondutor.MaxLength = 0
        Me.lblSitCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblSitCondutor.Multiline = False
        Me.lblSitCondutor.Name = "lblSitCondutor"
        Me.lblSitCondutor.NoBorderReadOnly = False
        Me.lblSitCondutor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSitCondutor.ReadOnly = True
        Me.lblSitCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblSitCondutor.SelTextNoFoco = False
        Me.lblSitCondutor.SomenteMaiusculas = True
        Me.lblSitCondutor.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblSitCondutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblSitCondutor.TextMask = ""
        Me.lblSitCondutor.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblSitCondutor.ToolTipText = ""
        '
        'lblNomeMae
        '
        Me.lblNomeMae.AcceptsReturn = False
        Me.lblNomeMae.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNomeMae.CaracteresAceitos = ""
        Me.lblNomeMae.CaracteresNaoAceitos = ""
        Me.lblNomeMae.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblNomeMae.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNomeMae.LabelText = "Mãe:"
        Me.lblNomeMae.LeftControl = 35
        resources.ApplyResources(Me.lblNomeMae, "lblNomeMae")
        Me.lblNomeMae.Mask = ""
        Me.lblNomeMae.MaxLength = 0
        Me.lblNomeMae.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblNomeMae.Multiline = False
        Me.lblNomeMae.Name = "lblNomeMae"
        Me.lblNomeMae.NoBorderReadOnly = False
        Me.lblNomeMae.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNomeMae.ReadOnly = True
        Me.lblNomeMae.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblNomeMae.SelTextNoFoco = False
        Me.lblNomeMae.SomenteMaiusculas = True
        Me.lblNomeMae.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblNomeMae.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNomeMae.TextMask = ""
        Me.lblNomeMae.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblNomeMae.ToolTipText = ""
        '
        'lblNomePai
        '
        Me.lblNomePai.AcceptsReturn = False
        Me.lblNomePai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNomePai.CaracteresAceitos = ""
        Me.lblNomePai.CaracteresNaoAceitos = ""
        Me.lblNomePai.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblNomePai.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNomePai.LabelText = "Pai:"
        Me.lblNomePai.LeftControl = 35
        resources.ApplyResources(Me.lblNomePai, "lblNomePai")
        Me.lblNomePai.Mask = ""
        Me.lblNomePai.MaxLength = 0
        Me.lblNomePai.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblNomePai.Multiline = False
        Me.lblNomePai.Name = "lblNomePai"
        Me.lblNomePai.NoBorderReadOnly = False
        Me.lblNomePai.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNomePai.ReadOnly = True
        Me.lblNomePai.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblNomePai.SelTextNoFoco = False
        Me.lblNomePai.SomenteMaiusculas = True
        Me.lblNomePai.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblNomePai.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNomePai.TextMask = ""
        Me.lblNomePai.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblNomePai.ToolTipText = ""
        '
        'lblSexo
        '
        Me.lblSexo.AcceptsReturn = False
        Me.lblSexo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSexo.CaracteresAceitos = ""
        Me.lblSexo.CaracteresNaoAceitos = ""
        Me.lblSexo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblSexo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblSexo.LabelText = "Sexo:"
        Me.lblSexo.LeftControl = 40
        resources.ApplyResources(Me.lblSexo, "lblSexo")
        Me.lblSexo.Mask = ""
        Me.lblSexo.MaxLength = 0
        Me.lblSexo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblSexo.Multiline = False
        Me.lblSexo.Name = "lblSexo"
        Me.lblSexo.NoBorderReadOnly = False
        Me.lblSexo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblSexo.ReadOnly = True
        Me.lblSexo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblSexo.SelTextNoFoco = False
        Me.lblSexo.SomenteMaiusculas = True
        Me.lblSexo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblSexo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblSexo.TextMask = ""
        Me.lblSexo.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblSexo.ToolTipText = ""
        '
        'lblNacionalidade
        '
        Me.lblNacionalidade.AcceptsReturn = False
        Me.lblNacionalidade.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNacionalidade.CaracteresAceitos = ""
        Me.lblNacionalidade.CaracteresNaoAceitos = ""
        Me.lblNacionalidade.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblNacionalidade.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNacionalidade.LabelText = "Nacionalidade:"
        Me.lblNacionalidade.LeftControl = 80
        resources.ApplyResources(Me.lblNacionalidade, "lblNacionalidade")
        Me.lblNacionalidade.Mask = ""
        Me.lblNacionalidade.MaxLength = 0
        Me.lblNacionalidade.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblNacionalidade.Multiline = False
        Me.lblNacionalidade.Name = "lblNacionalidade"
        Me.lblNacionalidade.NoBorderReadOnly = False
        Me.lblNacionalidade.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNacionalidade.ReadOnly = True
        Me.lblNacionalidade.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblNacionalidade.SelTextNoFoco = False
        Me.lblNacionalidade.SomenteMaiusculas = True
        Me.lblNacionalidade.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblNacionalidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNacionalidade.TextMask = ""
        Me.lblNacionalidade.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblNacionalidade.ToolTipText = ""
        '
        'lblLocNasc
        '
        Me.lblLocNasc.AcceptsReturn = False
        Me.lblLocNasc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLocNasc.CaracteresAceitos = ""
        Me.lblLocNasc.CaracteresNaoAceitos = ""
        Me.lblLocNasc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblLocNasc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblLocNasc.LabelText = "Local:"
        Me.lblLocNasc.LeftControl = 45
        resources.ApplyResources(Me.lblLocNasc, "lblLocNasc")
        Me.lblLocNasc.Mask = ""
        Me.lblLocNasc.MaxLength = 0
        Me.lblLocNasc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblLocNasc.Multiline = False
        Me.lblLocNasc.Name = "lblLocNasc"
        Me.lblLocNasc.NoBorderReadOnly = False
        Me.lblLocNasc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblLocNasc.ReadOnly = True
        Me.lblLocNasc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblLocNasc.SelTextNoFoco = False
        Me.lblLocNasc.SomenteMaiusculas = True
        Me.lblLocNasc.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblLocNasc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblLocNasc.TextMask = ""
        Me.lblLocNasc.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblLocNasc.ToolTipText = ""
        '
        'lblDtNasc
        '
        Me.lblDtNasc.AcceptsReturn = False
        Me.lblDtNasc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDtNasc.CaracteresAceitos = ""
        Me.lblDtNasc.CaracteresNaoAceitos = ""
        Me.lblDtNasc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblDtNasc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDtNasc.LabelText = "Data Nascimento:"
        Me.lblDtNasc.LeftControl = 100
        resources.ApplyResources(Me.lblDtNasc, "lblDtNasc")
        Me.lblDtNasc.Mask = ""
        Me.lblDtNasc.MaxLength = 0
        Me.lblDtNasc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblDtNasc.Multiline = False
        Me.lblDtNasc.Name = "lblDtNasc"
        Me.lblDtNasc.NoBorderReadOnly = False
        Me.lblDtNasc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDtNasc.ReadOnly = True
        Me.lblDtNasc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblDtNasc.SelTextNoFoco = False
        Me.lblDtNasc.SomenteMaiusculas = True
        Me.lblDtNasc.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblDtNasc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDtNasc.TextMask = ""
        Me.lblDtNasc.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblDtNasc.ToolTipText = ""
        '
        'lblCPF
        '
        Me.lblCPF.AcceptsReturn = False
        Me.lblCPF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCPF.CaracteresAceitos = ""
        Me.lblCPF.CaracteresNaoAceitos = ""
        Me.lblCPF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblCPF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblCPF.LabelText = "CPF:"
        Me.lblCPF.LeftControl = 35
        resources.ApplyResources(Me.lblCPF, "lblCPF")
        Me.lblCPF.Mask = ""
        Me.lblCPF.MaxLength = 0
        Me.lblCPF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblCPF.Multiline = False
        Me.lblCPF.Name = "lblCPF"
        Me.lblCPF.NoBorderReadOnly = False
        Me.lblCPF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblCPF.ReadOnly = True
        Me.lblCPF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblCPF.SelTextNoFoco = False
        Me.lblCPF.SomenteMaiusculas = True
        Me.lblCPF.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblCPF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblCPF.TextMask = ""
        Me.lblCPF.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblCPF.ToolTipText = ""
        '
        'lblDocOrgao
        '
        Me.lblDocOrgao.AcceptsReturn = False
        Me.lblDocOrgao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDocOrgao.CaracteresAceitos = ""
        Me.lblDocOrgao.CaracteresNaoAceitos = ""
        Me.lblDocOrgao.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblDocOrgao.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocOrgao.LabelText = "Órgão:"
        Me.lblDocOrgao.LeftControl = 50
        resources.ApplyResources(Me.lblDocOrgao, "lblDocOrgao")
        Me.lblDocOrgao.Mask = ""
        Me.lblDocOrgao.MaxLength = 0
        Me.lblDocOrgao.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblDocOrgao.Multiline = False
        Me.lblDocOrgao.Name = "lblDocOrgao"
        Me.lblDocOrgao.NoBorderReadOnly = False
        Me.lblDocOrgao.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDocOrgao.ReadOnly = True
        Me.lblDocOrgao.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblDocOrgao.SelTextNoFoco = False
        Me.lblDocOrgao.SomenteMaiusculas = True
        Me.lblDocOrgao.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblDocOrgao.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocOrgao.TextMask = ""
        Me.lblDocOrgao.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblDocOrgao.ToolTipText = ""
        '
        'lblDocUF
        '
        Me.lblDocUF.AcceptsReturn = False
        Me.lblDocUF.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDocUF.CaracteresAceitos = ""
        Me.lblDocUF.CaracteresNaoAceitos = ""
        Me.lblDocUF.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblDocUF.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocUF.LabelText = "UF:"
        Me.lblDocUF.LeftControl = 30
        resources.ApplyResources(Me.lblDocUF, "lblDocUF")
        Me.lblDocUF.Mask = ""
        Me.lblDocUF.MaxLength = 0
        Me.lblDocUF.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblDocUF.Multiline = False
        Me.lblDocUF.Name = "lblDocUF"
        Me.lblDocUF.NoBorderReadOnly = False
        Me.lblDocUF.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDocUF.ReadOnly = True
        Me.lblDocUF.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblDocUF.SelTextNoFoco = False
        Me.lblDocUF.SomenteMaiusculas = True
        Me.lblDocUF.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblDocUF.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocUF.TextMask = ""
        Me.lblDocUF.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblDocUF.ToolTipText = ""
        '
        'lblDocNum
        '
        Me.lblDocNum.AcceptsReturn = False
        Me.lblDocNum.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDocNum.CaracteresAceitos = ""
        Me.lblDocNum.CaracteresNaoAceitos = ""
        Me.lblDocNum.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblDocNum.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocNum.LabelText = "Número:"
        Me.lblDocNum.LeftControl = 60
        resources.ApplyResources(Me.lblDocNum, "lblDocNum")
        Me.lblDocNum.Mask = ""
        Me.lblDocNum.MaxLength = 0
        Me.lblDocNum.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblDocNum.Multiline = False
        Me.lblDocNum.Name = "lblDocNum"
        Me.lblDocNum.NoBorderReadOnly = False
        Me.lblDocNum.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDocNum.ReadOnly = True
        Me.lblDocNum.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblDocNum.SelTextNoFoco = False
        Me.lblDocNum.SomenteMaiusculas = True
        Me.lblDocNum.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblDocNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocNum.TextMask = ""
        Me.lblDocNum.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblDocNum.ToolTipText = ""
        '
        'lblDocTipo
        '
        Me.lblDocTipo.AcceptsReturn = False
        Me.lblDocTipo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDocTipo.CaracteresAceitos = ""
        Me.lblDocTipo.CaracteresNaoAceitos = ""
        Me.lblDocTipo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblDocTipo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocTipo.LabelText = "Documento:"
        Me.lblDocTipo.LeftControl = 70
        resources.ApplyResources(Me.lblDocTipo, "lblDocTipo")
        Me.lblDocTipo.Mask = ""
        Me.lblDocTipo.MaxLength = 0
        Me.lblDocTipo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblDocTipo.Multiline = False
        Me.lblDocTipo.Name = "lblDocTipo"
        Me.lblDocTipo.NoBorderReadOnly = False
        Me.lblDocTipo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblDocTipo.ReadOnly = True
        Me.lblDocTipo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblDocTipo.SelTextNoFoco = False
        Me.lblDocTipo.SomenteMaiusculas = True
        Me.lblDocTipo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblDocTipo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocTipo.TextMask = ""
        Me.lblDocTipo.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblDocTipo.ToolTipText = ""
        '
        'lblNomeCondutor
        '
        Me.lblNomeCondutor.AcceptsReturn = False
        Me.lblNomeCondutor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNomeCondutor.CaracteresAceitos = ""
        Me.lblNomeCondutor.CaracteresNaoAceitos = ""
        Me.lblNomeCondutor.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.lblNomeCondutor.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNomeCondutor.LabelText = "Nome:"
        Me.lblNomeCondutor.LeftControl = 60
        resources.ApplyResources(Me.lblNomeCondutor, "lblNomeCondutor")
        Me.lblNomeCondutor.Mask = ""
        Me.lblNomeCondutor.MaxLength = 0
        Me.lblNomeCondutor.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblNomeCondutor.Multiline = False
        Me.lblNomeCondutor.Name = "lblNomeCondutor"
        Me.lblNomeCondutor.NoBorderReadOnly = False
        Me.lblNomeCondutor.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNomeCondutor.ReadOnly = True
        Me.lblNomeCondutor.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblNomeCondutor.SelTextNoFoco = False
        Me.lblNomeCondutor.SomenteMaiusculas = True
        Me.lblNomeCondutor.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.lblNomeCondutor.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNomeCondutor.TextMask = ""
        Me.lblNomeCondutor.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.lblNomeCondutor.ToolTipText = ""
        '
        'lblCondutor
        '
        resources.ApplyResources(Me.lblCondutor, "lblCondutor")
        Me.lblCondutor.Name = "lblCondutor"
        '
        'frmLista
        '
        Me.frmLista.Controls.Add(Me.prlCondutores)
        resources.ApplyResources(Me.frmLista, "frmLista")
        Me.frmLista.Name = "frmLista"
        '
        'prlCondutores
        '
        resources.ApplyResources(Me.prlCondutores, "prlCondutores")
        Me.prlCondutores.BarraCriteriosAltura = 88
        Me.prlCondutores.BarraCriteriosAtiva = False
        Me.prlCondutores.BarraCriteriosBorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.prlCondutores.BarraCriteriosInfoMsg = ""
        Me.prlCondutores.BarraCriteriosSSTab = Nothing
        Me.prlCondutores.BotaoDetalhesAlturaBotao = 23
        Me.prlCondutores.BotaoDetalhesGerarBotao = True
        Me.prlCondutores.BotaoDetalhesTitulo = "Detalhes..."
        Me.prlCondutores.BotaoDetalhesTituloBotao = "Detalhes..."
        Me.prlCondutores.BotaoDetalhesToolTip = "Detalhes"
        Me.prlCondutores.BotaoDetalhesVisible = False
        Me.prlCondutores.BotaoEditarAlturaBotao = 23
        Me.prlCondutores.BotaoEditarGerarBotao = True
        Me.prlCondutores.BotaoEditarTitulo = "Editar..."
        Me.prlCondutores.BotaoEditarTituloBotao = "Editar..."
        Me.prlCondutores.BotaoEditarToolTip = "Editar"
        Me.prlCondutores.BotaoEditarVisible = False
        Me.prlCondutores.BotaoEliminar = False
        Me.prlCondutores.BotaoExcluirAlturaBotao = 23
        Me.prlCondutores.BotaoExcluirGerarBotao = True
        Me.prlCondutores.BotaoExcluirTitulo = "Excluir"
        Me.prlCondutores.BotaoExcluirTituloBotao = "Excluir"
        Me.prlCondutores.BotaoExcluirToolTip = "Excluir"
        Me.prlCondutores.BotaoExcluirVisible = False
        Me.prlCondutores.BotaoImprimirEnabled = False
        Me.prlCondutores.BotaoImprimirText = "Imprimir"
        Me.prlCondutores.BotaoImprimirVisible = True
        Me.prlCondutores.BotaoLimparVisible = True
        Me.prlCondutores.BotaoLocalizarDefault = True
        Me.prlCondutores.BotaoLocalizarEnabled = True
        Me.prlCondutores.BotaoLocalizarText = "Localizar"
        Me.prlCondutores.BotaoLocalizarVisible = True
        Me.prlCondutores.BotaoMovBaixo = True
        Me.prlCondutores.BotaoMovCima = True
        Me.prlCondutores.BotaoNovoAlturaBotao = 23
        Me.prlCondutores.BotaoNovoGerarBotao = True
        Me.prlCondutores.BotaoNovoTitulo = "Novo..."
        Me.prlCondutores.BotaoNovoTituloBotao = "Novo..."
        Me.prlCondutores.BotaoNovoToolTip = "Novo"
        Me.prlCondutores.BotaoNovoVisible = False
        Me.prlCondutores.BotaoOkEnabled = True
        Me.prlCondutores.BotaoOkTitulo = "OK"
        Me.prlCondutores.BotaoRecolherVisible = True
        Me.prlCondutores.BotaoRodapeEnabled = True
        Me.prlCondutores.BotaoRodapeText = "Mais"
        Me.prlCondutores.BotaoRodapeVisible = True
        Me.prlCondutores.BotoesAlinharAoTopoDoGrid = True
        Me.prlCondutores.BotoesFecharAjuda = True
        Me.prlCondutores.BotoesLaterais = False
        Me.prlCondutores.BotoesMovimentoItens = NorteNix.Controls.Listas.prDataGrid.OpcoesBotoesMovimento.BotoesInvisiveis
        Me.prlCondutores.CabecalhoMultiLinha = False
        Me.prlCondutores.CancelaImpressao = False
        Me.prlCondutores.CheckBoxes = False
        Me.prlCondutores.ColumnHeadersVisible = True
        Me.prlCondutores.ContadorPlural = "itens listados"
        Me.prlCondutores.ContadorSingular = "item listado"
        Me.prlCondutores.Dialogo = False
        Me.prlCondutores.GridLines = False
        Me.prlCondutores.InfoStatus = ""
        Me.prlCondutores.LaguraBotoesLaterais = NorteNix.Controls.Listas.enLarguraBotoesLaterais.Pequeno
        Me.prlCondutores.LinhaColunaBaseZERO = True
        Me.prlCondutores.ListaDragImage = Nothing
        Me.prlCondutores.MargemLateralExterna = 7
        Me.prlCondutores.MargemVerticalExterna = 3
        Me.prlCondutores.MultiSelect = True
        Me.prlCondutores.Name = "prlCondutores"
        Me.prlCondutores.NaoSelecionar = False
        Me.prlCondutores.NiveisTreeView = ""
        Me.prlCondutores.OrientacaoImpressao = NorteNix.Util.Relatorios.OrientacaoImpressao.Automatico
        Me.prlCondutores.PermitirExclusaoLinhasPeloUsuario = False
        Me.prlCondutores.PermitirInclusaoLinhasPeloUsuario = False
        Me.prlCondutores.PermitirOrdenacaoPorColuna = True
        Me.prlCondutores.PodeCopiar = True
        Me.prlCondutores.ReadOnly = False
        Me.prlCondutores.SmallIcons = Nothing
        Me.prlCondutores.StatusBarVisible = True
        Me.prlCondutores.TipoDeVisualizacaoSelecionado = NorteNix.Controls.Listas.prDataGrid.OpcoesVisualizacao.Lista
        Me.prlCondutores.TituloItemTreeView = ""
        Me.prlCondutores.ToolTipText = ""
        Me.prlCondutores.TotalizacaoAtiva = False
        Me.prlCondutores.VisualizacaoListaArvore = False
        '
        'prOk
        '
        Me.prOk.BotaoImprimirVisible = False
        Me.prOk.CancelarEnabled = True
        Me.prOk.CancelarText = "Cancelar"
        Me.prOk.FecharText = "Fechar"
        resources.ApplyResources(Me.prOk, "prOk")
        Me.prOk.Name = "prOk"
        Me.prOk.OKEnabled = True
        Me.prOk.OKText = "OK"
        Me.prOk.Orientacao = NorteNix.Controls.Gerais.prOkCancelarAjuda.OpcoesDeOrientacaoDosBotoes.Horizontal
        Me.prOk.ReadOnly = False
        Me.prOk.ToolTipText = ""
        '
        'cmdAvancar
        '
        Me.cmdAvancar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdAvancar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdAvancar.Image = Nothing
        Me.cmdAvancar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        resources.ApplyResources(Me.cmdAvancar, "cmdAvancar")
        Me.cmdAvancar.LockFormOnClick = False
        Me.cmdAvancar.Name = "cmdAvancar"
        Me.cmdAvancar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdAvancar.ToolTipText = ""
        '
        'cmdVoltar
        '
        Me.cmdVoltar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdVoltar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdVoltar.Image = Nothing
        Me.cmdVoltar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        resources.ApplyResources(Me.cmdVoltar, "cmdVoltar")
        Me.cmdVoltar.LockFormOnClick = False
        Me.cmdVoltar.Name = "cmdVoltar"
        Me.cmdVoltar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdVoltar.ToolTipText = ""
        '
        'cmdInicio
        '
        Me.cmdInicio.DialogResult = System.Windows.Forms.DialogResult.None
        Me.cmdInicio.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.cmdInicio.Image = Nothing
        Me.cmdInicio.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        resources.ApplyResources(Me.cmdInicio, "cmdInicio")
        Me.cmdInicio.LockFormOnClick = False
        Me.cmdInicio.Name = "cmdInicio"
        Me.cmdInicio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmdInicio.ToolTipText = ""
        '
        'CondutorSelecao
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.fraDocumento)
        Me.Controls.Add(Me.frmLista)
        Me.Controls.Add(Me.frmInformacao)
        Me.Controls.Add(Me.fraUFConsulta)
        Me.Controls.Add(Me.prOk)
        Me.Controls.Add(Me.cmdAvancar)
        Me.Controls.Add(Me.cmdVoltar)
        Me.Controls.Add(Me.cmdInicio)
        Me.Controls.Add(Me.frmCriterio)
        Me.Name = "CondutorSelecao"
        Me.frmCriterio.ResumeLayout(False)
        Me.fraIdentificacao.ResumeLayout(False)
        Me.fraIdentificacao.PerformLayout()
        Me.frmSexo.ResumeLayout(False)
        Me.frmSexo.PerformLayout()
        Me.fraUFConsulta.ResumeLayout(False)
        Me.fraDocumento.ResumeLayout(False)
        Me.frmInformacao.ResumeLayout(False)
        Me.frmInformacao.PerformLayout()
        Me.frmLista.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents frmCriterio As System.Windows.Forms.GroupBox
    Friend WithEvents fraIdentificacao As System.Windows.Forms.Panel
    Friend WithEvents cboCriterio As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents lblToolTipBinco As System.Windows.Forms.Label
    Friend WithEvents lblToolTip As System.Windows.Forms.Label
    Friend WithEvents fraUFConsulta As System.Windows.Forms.Panel
    Friend WithEvents cboUFConsulta As NorteNix.Controls.Gerais.prUF
    Friend WithEvents txtNomePai As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNomeMae As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblSexoCri As System.Windows.Forms.Label
    Friend WithEvents fraDocumento As System.Windows.Forms.Panel
    Friend WithEvents cboUFDocumento As NorteNix.Controls.Gerais.prUF
    Friend WithEvents cboDocumento As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cboNome As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents cmdInicio As NorteNix.Controls.Gerais.prButton
    Friend WithEvents cmdVoltar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents cmdAvancar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents prOk As NorteNix.Controls.Gerais.prOkCancelarAjuda
    Friend WithEvents frmInformacao As System.Windows.Forms.GroupBox
    Friend WithEvents lblPropEnd1 As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblSitCondutor As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblNomeMae As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblNomePai As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblSexo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblNacionalidade As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblLocNasc As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDtNasc As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblCPF As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDocOrgao As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDocUF As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDocNum As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDocTipo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblNomeCondutor As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblCondutor As System.Windows.Forms.Label
    Friend WithEvents lblAviso As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblSitCNH As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblPGU As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblUFPrimHab As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDtPrimHab As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblFormCNH As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDtValidade As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblCategDuasRodas As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblUFDominio As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblRegistro As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblTpRegistro As NorteNix.Controls.Gerais.prMask
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents frmLista As System.Windows.Forms.Panel
    Friend WithEvents prlCondutores As NorteNix.Controls.Listas.prDataGrid
    Friend WithEvents prData1 As NorteNix.Controls.Gerais.prDataHora
    Friend WithEvents frmSexo As System.Windows.Forms.Panel
    Friend WithEvents optAmbos As System.Windows.Forms.RadioButton
    Friend WithEvents optFeminino As System.Windows.Forms.RadioButton
    Friend WithEvents optMasculino As System.Windows.Forms.RadioButton
    Friend WithEvents lblPropEnd2 As NorteNix.Controls.Gerais.prMask
End Class
End Namespace
