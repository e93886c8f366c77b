Namespace Util.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AtividadeWkf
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
        Me.PrFrame1 = New NorteNix.Controls.Gerais.prFrame
        Me.txtInicio = New NorteNix.Controls.Gerais.prMask
        Me.txtNome = New NorteNix.Controls.Gerais.prMask
        Me.txtID = New NorteNix.Controls.Gerais.prMask
        Me.PrAtividades1 = New NorteNix.Controls.Workflow.prAtividades
        Me.btnSair = New NorteNix.Controls.Gerais.prButton
        Me.PrFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrFrame1
        '
        Me.PrFrame1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrFrame1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrFrame1.Controls.Add(Me.txtInicio)
        Me.PrFrame1.Controls.Add(Me.txtNome)
        Me.PrFrame1.Controls.Add(Me.txtID)
        Me.PrFrame1.LabelText = ""
        Me.PrFrame1.Location = New System.Drawing.Point(12, 12)
        Me.PrFrame1.Name = "PrFrame1"
        Me.PrFrame1.Size = New System.Drawing.Size(439, 108)
        Me.PrFrame1.TabIndex = 1
        Me.PrFrame1.ToolTipText = ""
        '
        'txtInicio
        '
        Me.txtInicio.AcceptsReturn = False
        Me.txtInicio.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtInicio.CaracteresAceitos = ""
        Me.txtInicio.CaracteresNaoAceitos = ""
        Me.txtInicio.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtInicio.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInicio.LabelText = "Início:"
        Me.txtInicio.LeftControl = 50
        Me.txtInicio.Location = New System.Drawing.Point(15, 67)
        Me.txtInicio.Mask = ""
        Me.txtInicio.MaxLength = 0
        Me.txtInicio.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtInicio.Multiline = False
        Me.txtInicio.Name = "txtInicio"
        Me.txtInicio.NoBorderReadOnly = False
        Me.txtInicio.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtInicio.ReadOnly = True
        Me.txtInicio.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInicio.SelTextNoFoco = False
        Me.txtInicio.Size = New System.Drawing.Size(132, 20)
        Me.txtInicio.SomenteMaiusculas = True
        Me.txtInicio.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtInicio.TabIndex = 4
        Me.txtInicio.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtInicio.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtInicio.ToolTipText = ""
        '
        'txtNome
        '
        Me.txtNome.AcceptsReturn = False
        Me.txtNome.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNome.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtNome.CaracteresAceitos = ""
        Me.txtNome.CaracteresNaoAceitos = ""
        Me.txtNome.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtNome.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.LabelText = "Nome:"
        Me.txtNome.LeftControl = 50
        Me.txtNome.Location = New System.Drawing.Point(15, 41)
        Me.txtNome.Mask = ""
        Me.txtNome.MaxLength = 0
        Me.txtNome.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtNome.Multiline = False
        Me.txtNome.Name = "txtNome"
        Me.txtNome.NoBorderReadOnly = False
        Me.txtNome.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtNome.ReadOnly = True
        Me.txtNome.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtNome.SelTextNoFoco = False
        Me.txtNome.Size = New System.Drawing.Size(407, 20)
        Me.txtNome.SomenteMaiusculas = False
        Me.txtNome.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtNome.TabIndex = 3
        Me.txtNome.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtNome.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtNome.ToolTipText = ""
        '
        'txtID
        '
        Me.txtID.AcceptsReturn = False
        Me.txtID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtID.CaracteresAceitos = ""
        Me.txtID.CaracteresNaoAceitos = ""
        Me.txtID.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtID.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtID.LabelText = "ID:"
        Me.txtID.LeftControl = 50
        Me.txtID.Location = New System.Drawing.Point(15, 15)
        Me.txtID.Mask = ""
        Me.txtID.MaxLength = 0
        Me.txtID.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtID.Multiline = False
        Me.txtID.Name = "txtID"
        Me.txtID.NoBorderReadOnly = False
        Me.txtID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtID.ReadOnly = True
        Me.txtID.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtID.SelTextNoFoco = False
        Me.txtID.Size = New System.Drawing.Size(178, 20)
        Me.txtID.SomenteMaiusculas = False
        Me.txtID.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtID.TabIndex = 2
        Me.txtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtID.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtID.ToolTipText = ""
        '
        'PrAtividades1
        '
        Me.PrAtividades1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrAtividades1.Location = New System.Drawing.Point(288, 125)
        Me.PrAtividades1.Name = "PrAtividades1"
        Me.PrAtividades1.Size = New System.Drawing.Size(82, 39)
        Me.PrAtividades1.TabIndex = 2
        Me.PrAtividades1.ToolTipText = ""
        '
        'btnSair
        '
        Me.btnSair.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSair.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSair.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSair.Image = Nothing
        Me.btnSair.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSair.Location = New System.Drawing.Point(376, 125)
        Me.btnSair.LockFormOnClick = False
        Me.btnSair.Name = "btnSair"
        Me.btnSair.Size = New System.Drawing.Size(75, 39)
        Me.btnSair.TabIndex = 3
        Me.btnSair.Text = "Sair"
        Me.btnSair.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSair.ToolTipText = ""
        '
        'AtividadeWkf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 176)
        Me.Controls.Add(Me.btnSair)
        Me.Controls.Add(Me.PrAtividades1)
        Me.Controls.Add(Me.PrFrame1)
        Me.MinimumSize = New System.Drawing.Size(479, 212)
        Me.Name = "AtividadeWkf"
        Me.Text = "AtividadeWkf"
        Me.PrFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrFrame1 As NorteNix.Controls.Gerais.prFrame
    Friend WithEvents txtInicio As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtNome As NorteNix.Controls.Gerais.prMask
    Friend WithEvents txtID As NorteNix.Controls.Gerais.prMask
    Friend WithEvents PrAtividades1 As NorteNix.Controls.Workflow.prAtividades
    Friend WithEvents btnSair As NorteNix.Controls.Gerais.prButton
End Class
End Namespace
