Namespace Controls.Credenciamento
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prCredenciado
    Inherits NorteNix.Controls.prBaseControl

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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(prCredenciado))
        Me.tmrPesquisa = New System.Windows.Forms.Timer(Me.components)
        Me.txtCredenciado = New NorteNix.Controls.Gerais.prMask
        Me.cboCredenciado = New NorteNix.Controls.Gerais.prCombo
        Me.btnPesquisar = New NorteNix.Controls.Gerais.prButton
        Me.btnLimpar = New NorteNix.Controls.Gerais.prButton
        Me.SuspendLayout()
        '
        'tmrPesquisa
        '
        Me.tmrPesquisa.Interval = 200
        '
        'txtCredenciado
        '
        Me.txtCredenciado.AcceptsReturn = False
        Me.txtCredenciado.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.txtCredenciado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCredenciado.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCredenciado.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.txtCredenciado.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCredenciado.CaracteresAceitos = ""
        Me.txtCredenciado.CaracteresNaoAceitos = ""
        Me.txtCredenciado.CausesValidation = False
        Me.txtCredenciado.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.LabelText = Nothing
        Me.txtCredenciado.LeftControl = 0
        Me.txtCredenciado.Location = New System.Drawing.Point(183, 1)
        Me.txtCredenciado.Mask = ""
        Me.txtCredenciado.MaxLength = 0
        Me.txtCredenciado.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCredenciado.Multiline = False
        Me.txtCredenciado.Name = "txtCredenciado"
        Me.txtCredenciado.NoBorderReadOnly = False
        Me.txtCredenciado.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCredenciado.ReadOnly = True
        Me.txtCredenciado.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCredenciado.SelTextNoFoco = True
        Me.txtCredenciado.Size = New System.Drawing.Size(131, 20)
        Me.txtCredenciado.SomenteMaiusculas = False
        Me.txtCredenciado.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCredenciado.TabIndex = 46
        Me.txtCredenciado.TabStop = False
        Me.txtCredenciado.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtCredenciado.ToolTipText = ""
        '
        'cboCredenciado
        '
        Me.cboCredenciado.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.None
        Me.cboCredenciado.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.None
        Me.cboCredenciado.ColDelim = "|"
        Me.cboCredenciado.DisplayMember = ""
        Me.cboCredenciado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.cboCredenciado.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.cboCredenciado.LabelText = "Credenciado:"
        Me.cboCredenciado.LeftControl = 70
        Me.cboCredenciado.Location = New System.Drawing.Point(0, 0)
        Me.cboCredenciado.MaxLength = 8
        Me.cboCredenciado.Name = "cboCredenciado"
        Me.cboCredenciado.NomeChaveHistorico = "cboPRCredenciado"
        Me.cboCredenciado.ReadOnly = False
        Me.cboCredenciado.Size = New System.Drawing.Size(156, 21)
        Me.cboCredenciado.SomenteMaiusculas = True
        Me.cboCredenciado.Sorted = False
        Me.cboCredenciado.TabIndex = 0
        Me.cboCredenciado.Tipo = NorteNix.Controls.TipoDigitacao.AlfabeticoNumeros
        Me.cboCredenciado.ToolTipText = ""
        Me.cboCredenciado.UsarHistorico = True
        Me.cboCredenciado.ValueCol = 0
        Me.cboCredenciado.ValueMember = ""
        '
        'btnPesquisar
        '
        Me.btnPesquisar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnPesquisar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnPesquisar.Image = CType(resources.GetObject("btnPesquisar.Image"), System.Drawing.Image)
        Me.btnPesquisar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnPesquisar.Location = New System.Drawing.Point(157, 0)
        Me.btnPesquisar.LockFormOnClick = False
        Me.btnPesquisar.Name = "btnPesquisar"
        Me.btnPesquisar.Size = New System.Drawing.Size(25, 21)
        Me.btnPesquisar.TabIndex = 1
        Me.btnPesquisar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.btnPesquisar.ToolTipText = "Pesquisar"
        '
        'btnLimpar
        '
        Me.btnLimpar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLimpar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnLimpar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnLimpar.Image = CType(resources.GetObject("btnLimpar.Image"), System.Drawing.Image)
        Me.btnLimpar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.Location = New System.Drawing.Point(315, 0)
        Me.btnLimpar.LockFormOnClick = False
        Me.btnLimpar.Name = "btnLimpar"
        Me.btnLimpar.Size = New System.Drawing.Size(25, 21)
        Me.btnLimpar.TabIndex = 2
        Me.btnLimpar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLimpar.ToolTipText = "Limpar"
        '
        'prCredenciado
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnLimpar)
        Me.Controls.Add(Me.btnPesquisar)
        Me.Controls.Add(Me.txtCredenciado)
        Me.Controls.Add(Me.cboCredenciado)
        Me.MaximumSize = New System.Drawing.Size(10000, 21)
        Me.MinimumSize = New System.Drawing.Size(0, 21)
        Me.Name = "prCredenciado"
        Me.Size = New System.Drawing.Size(340, 21)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboCredenciado As NorteNix.Controls.Gerais.prCombo
    Friend WithEvents txtCredenciado As NorteNix.Controls.Gerais.prMask
    Friend WithEvents tmrPesquisa As System.Windows.Forms.Timer
    Friend WithEvents btnPesquisar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnLimpar As NorteNix.Controls.Gerais.prButton

End Class
End Namespace
