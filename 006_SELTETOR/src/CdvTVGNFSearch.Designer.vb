<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CdvTVGNFSearch
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CdvTVGNFSearch))
        Me.gboxNotaFiscal = New System.Windows.Forms.GroupBox
        Me.lblDocumento = New NorteNix.Controls.Gerais.prCPFCNPJ
        Me.lblNFCodigo = New NorteNix.Controls.Gerais.prMask
        Me.btnLocalizarNF = New NorteNix.Controls.Gerais.prButton
        Me.lblNFSerie = New NorteNix.Controls.Gerais.prMask
        Me.lblNFNumero = New NorteNix.Controls.Gerais.prMask
        Me.gboxNotaFiscal.SuspendLayout()
        Me.SuspendLayout()
        '
        'gboxNotaFiscal
        '
        Me.gboxNotaFiscal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gboxNotaFiscal.Controls.Add(Me.lblDocumento)
        Me.gboxNotaFiscal.Controls.Add(Me.lblNFCodigo)
        Me.gboxNotaFiscal.Controls.Add(Me.btnLocalizarNF)
        Me.gboxNotaFiscal.Controls.Add(Me.lblNFSerie)
        Me.gboxNotaFiscal.Controls.Add(Me.lblNFNumero)
        Me.gboxNotaFiscal.Location = New System.Drawing.Point(3, 3)
        Me.gboxNotaFiscal.Name = "gboxNotaFiscal"
        Me.gboxNotaFiscal.Size = New System.Drawing.Size(656, 40)
        Me.gboxNotaFiscal.TabIndex = 1
        Me.gboxNotaFiscal.TabStop = False
        Me.gboxNotaFiscal.Text = "Nota Fiscal"
        '
        'lblDocumento
        '
        Me.lblDocumento.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDocumento.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.lblDocumento.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocumento.LabelText = "Documento:"
        Me.lblDocumento.LeftControl = 70
        Me.lblDocumento.Location = New System.Drawing.Point(405, 14)
        Me.lblDocumento.Margin = New System.Windows.Forms.Padding(0)
        Me.lblDocumento.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblDocumento.Name = "lblDocumento"
        Me.lblDocumento.NoBorderReadOnly = False
        Me.lblDocumento.ReadOnly = True
        Me.lblDocumento.SelTextNoFoco = False
        Me.lblDocumento.Size = New System.Drawing.Size(203, 20)
        Me.lblDocumento.TabIndex = 4
        Me.lblDocumento.TabStop = False
        Me.lblDocumento.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblDocumento.TextMask = "   .   .   -"
        Me.lblDocumento.Tipo = NorteNix.Controls.Gerais.prCPFCNPJ.TipoDocumento.CPF
        Me.lblDocumento.ToolTipText = ""
        '
        'lblNFCodigo
        '
        Me.lblNFCodigo.AcceptsReturn = False
        Me.lblNFCodigo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNFCodigo.CaracteresAceitos = ""
        Me.lblNFCodigo.CaracteresNaoAceitos = ""
        Me.lblNFCodigo.Enabled = False
        Me.lblNFCodigo.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.lblNFCodigo.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNFCodigo.LabelText = "Código:"
        Me.lblNFCodigo.LeftControl = 45
        Me.lblNFCodigo.Location = New System.Drawing.Point(260, 14)
        Me.lblNFCodigo.Mask = ""
        Me.lblNFCodigo.MaxLength = 5
        Me.lblNFCodigo.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblNFCodigo.Multiline = False
        Me.lblNFCodigo.Name = "lblNFCodigo"
        Me.lblNFCodigo.NoBorderReadOnly = True
        Me.lblNFCodigo.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNFCodigo.ReadOnly = True
        Me.lblNFCodigo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblNFCodigo.SelTextNoFoco = True
        Me.lblNFCodigo.Size = New System.Drawing.Size(142, 20)
        Me.lblNFCodigo.SomenteMaiusculas = True
        Me.lblNFCodigo.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.lblNFCodigo.TabIndex = 2
        Me.lblNFCodigo.TabStop = False
        Me.lblNFCodigo.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNFCodigo.TextMask = ""
        Me.lblNFCodigo.Tipo = NorteNix.Controls.TipoDigitacao.CODMOVIMENTO
        Me.lblNFCodigo.ToolTipText = ""
        '
        'btnLocalizarNF
        '
        Me.btnLocalizarNF.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLocalizarNF.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLocalizarNF.Image = CType(resources.GetObject("btnLocalizarNF.Image"), System.Drawing.Image)
        Me.btnLocalizarNF.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarNF.Location = New System.Drawing.Point(625, 11)
        Me.btnLocalizarNF.LockFormOnClick = False
        Me.btnLocalizarNF.Name = "btnLocalizarNF"
        Me.btnLocalizarNF.Size = New System.Drawing.Size(23, 23)
        Me.btnLocalizarNF.TabIndex = 3
        Me.btnLocalizarNF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLocalizarNF.ToolTipText = ""
        '
        'lblNFSerie
        '
        Me.lblNFSerie.AcceptsReturn = False
        Me.lblNFSerie.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNFSerie.CaracteresAceitos = ""
        Me.lblNFSerie.CaracteresNaoAceitos = ""
        Me.lblNFSerie.Enabled = False
        Me.lblNFSerie.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.lblNFSerie.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNFSerie.LabelText = "Série:"
        Me.lblNFSerie.LeftControl = 37
        Me.lblNFSerie.Location = New System.Drawing.Point(168, 14)
        Me.lblNFSerie.Mask = ""
        Me.lblNFSerie.MaxLength = 3
        Me.lblNFSerie.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblNFSerie.Multiline = False
        Me.lblNFSerie.Name = "lblNFSerie"
        Me.lblNFSerie.NoBorderReadOnly = True
        Me.lblNFSerie.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNFSerie.ReadOnly = True
        Me.lblNFSerie.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblNFSerie.SelTextNoFoco = True
        Me.lblNFSerie.Size = New System.Drawing.Size(86, 20)
        Me.lblNFSerie.SomenteMaiusculas = True
        Me.lblNFSerie.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.lblNFSerie.TabIndex = 1
        Me.lblNFSerie.TabStop = False
        Me.lblNFSerie.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNFSerie.TextMask = ""
        Me.lblNFSerie.Tipo = NorteNix.Controls.TipoDigitacao.SOMENTE_NUMEROS
        Me.lblNFSerie.ToolTipText = ""
        '
        'lblNFNumero
        '
        Me.lblNFNumero.AcceptsReturn = False
        Me.lblNFNumero.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNFNumero.CaracteresAceitos = ""
        Me.lblNFNumero.CaracteresNaoAceitos = ""
        Me.lblNFNumero.Enabled = False
        Me.lblNFNumero.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.lblNFNumero.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNFNumero.LabelText = "Número:"
        Me.lblNFNumero.LeftControl = 50
        Me.lblNFNumero.Location = New System.Drawing.Point(7, 14)
        Me.lblNFNumero.Mask = ""
        Me.lblNFNumero.MaxLength = 50
        Me.lblNFNumero.MinimumSize = New System.Drawing.Size(5, 20)
        Me.lblNFNumero.Multiline = False
        Me.lblNFNumero.Name = "lblNFNumero"
        Me.lblNFNumero.NoBorderReadOnly = True
        Me.lblNFNumero.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.lblNFNumero.ReadOnly = True
        Me.lblNFNumero.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.lblNFNumero.SelTextNoFoco = True
        Me.lblNFNumero.Size = New System.Drawing.Size(155, 20)
        Me.lblNFNumero.SomenteMaiusculas = True
        Me.lblNFNumero.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.Padrao
        Me.lblNFNumero.TabIndex = 0
        Me.lblNFNumero.TabStop = False
        Me.lblNFNumero.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.lblNFNumero.TextMask = ""
        Me.lblNFNumero.Tipo = NorteNix.Controls.TipoDigitacao.NUMERONOTAFISCAL
        Me.lblNFNumero.ToolTipText = ""
        '
        'CdvTVGNFSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gboxNotaFiscal)
        Me.Name = "CdvTVGNFSearch"
        Me.Size = New System.Drawing.Size(662, 45)
        Me.gboxNotaFiscal.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gboxNotaFiscal As System.Windows.Forms.GroupBox
    Friend WithEvents lblNFCodigo As NorteNix.Controls.Gerais.prMask
    Friend WithEvents btnLocalizarNF As NorteNix.Controls.Gerais.prButton
    Friend WithEvents lblNFSerie As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblNFNumero As NorteNix.Controls.Gerais.prMask
    Friend WithEvents lblDocumento As NorteNix.Controls.Gerais.prCPFCNPJ

End Class
