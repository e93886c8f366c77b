Namespace MDI.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseDadosControle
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BaseDadosControle))
        Me.pnlRodape = New System.Windows.Forms.Panel
        Me.pnlDadosControle = New System.Windows.Forms.Panel
        Me.txtCliOperAtu = New NorteNix.Controls.Gerais.prMask
        Me.txtCliOperInc = New NorteNix.Controls.Gerais.prMask
        Me.txtDataHoraAtu = New NorteNix.Controls.Gerais.prMask
        Me.txtDataHoraInc = New NorteNix.Controls.Gerais.prMask
        Me.pnlForm = New System.Windows.Forms.Panel
        Me.pnlDadosControle.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlRodape
        '
        Me.pnlRodape.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlRodape.Location = New System.Drawing.Point(0, 213)
        Me.pnlRodape.Name = "pnlRodape"
        Me.pnlRodape.Size = New System.Drawing.Size(600, 29)
        Me.pnlRodape.TabIndex = 1
        '
        'pnlDadosControle
        '
        Me.pnlDadosControle.Controls.Add(Me.txtCliOperAtu)
        Me.pnlDadosControle.Controls.Add(Me.txtCliOperInc)
        Me.pnlDadosControle.Controls.Add(Me.txtDataHoraAtu)
        Me.pnlDadosControle.Controls.Add(Me.txtDataHoraInc)
        Me.pnlDadosControle.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDadosControle.Location = New System.Drawing.Point(0, 152)
        Me.pnlDadosControle.Name = "pnlDadosControle"
        Me.pnlDadosControle.Size = New System.Drawing.Size(600, 61)
        Me.pnlDadosControle.TabIndex = 2
        '
        'txtCliOperAtu
        '
        Me.txtCliOperAtu.AcceptsReturn = False
        Me.txtCliOperAtu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliOperAtu.CaracteresAceitos = ""
        Me.txtCliOperAtu.CaracteresNaoAceitos = ""
        Me.txtCliOperAtu.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCliOperAtu.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliOperAtu.LabelText = "por"
        Me.txtCliOperAtu.LeftControl = 26
        Me.txtCliOperAtu.Location = New System.Drawing.Point(239, 38)
        Me.txtCliOperAtu.Mask = ""
        Me.txtCliOperAtu.MaxLength = 0
        Me.txtCliOperAtu.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliOperAtu.Multiline = False
        Me.txtCliOperAtu.Name = "txtCliOperAtu"
        Me.txtCliOperAtu.NoBorderReadOnly = True
        Me.txtCliOperAtu.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCliOperAtu.ReadOnly = True
        Me.txtCliOperAtu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliOperAtu.SelTextNoFoco = False
        Me.txtCliOperAtu.Size = New System.Drawing.Size(152, 20)
        Me.txtCliOperAtu.SomenteMaiusculas = True
        Me.txtCliOperAtu.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCliOperAtu.TabIndex = 4
        Me.txtCliOperAtu.TabStop = False
        Me.txtCliOperAtu.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliOperAtu.TextMask = ""
        Me.txtCliOperAtu.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtCliOperAtu.ToolTipText = ""
        '
        'txtCliOperInc
        '
        Me.txtCliOperInc.AcceptsReturn = False
        Me.txtCliOperInc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtCliOperInc.CaracteresAceitos = ""
        Me.txtCliOperInc.CaracteresNaoAceitos = ""
        Me.txtCliOperInc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtCliOperInc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliOperInc.LabelText = "por"
        Me.txtCliOperInc.LeftControl = 26
        Me.txtCliOperInc.Location = New System.Drawing.Point(192, 18)
        Me.txtCliOperInc.Mask = ""
        Me.txtCliOperInc.MaxLength = 0
        Me.txtCliOperInc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtCliOperInc.Multiline = False
        Me.txtCliOperInc.Name = "txtCliOperInc"
        Me.txtCliOperInc.NoBorderReadOnly = True
        Me.txtCliOperInc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtCliOperInc.ReadOnly = True
        Me.txtCliOperInc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtCliOperInc.SelTextNoFoco = False
        Me.txtCliOperInc.Size = New System.Drawing.Size(152, 20)
        Me.txtCliOperInc.SomenteMaiusculas = True
        Me.txtCliOperInc.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtCliOperInc.TabIndex = 1
        Me.txtCliOperInc.TabStop = False
        Me.txtCliOperInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtCliOperInc.TextMask = ""
        Me.txtCliOperInc.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtCliOperInc.ToolTipText = ""
        '
        'txtDataHoraAtu
        '
        Me.txtDataHoraAtu.AcceptsReturn = False
        Me.txtDataHoraAtu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataHoraAtu.CaracteresAceitos = ""
        Me.txtDataHoraAtu.CaracteresNaoAceitos = ""
        Me.txtDataHoraAtu.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataHoraAtu.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataHoraAtu.LabelText = "Última atualização em"
        Me.txtDataHoraAtu.LeftControl = 120
        Me.txtDataHoraAtu.Location = New System.Drawing.Point(6, 38)
        Me.txtDataHoraAtu.Mask = ""
        Me.txtDataHoraAtu.MaxLength = 0
        Me.txtDataHoraAtu.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataHoraAtu.Multiline = False
        Me.txtDataHoraAtu.Name = "txtDataHoraAtu"
        Me.txtDataHoraAtu.NoBorderReadOnly = True
        Me.txtDataHoraAtu.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataHoraAtu.ReadOnly = True
        Me.txtDataHoraAtu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataHoraAtu.SelTextNoFoco = False
        Me.txtDataHoraAtu.Size = New System.Drawing.Size(231, 20)
        Me.txtDataHoraAtu.SomenteMaiusculas = True
        Me.txtDataHoraAtu.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtDataHoraAtu.TabIndex = 5
        Me.txtDataHoraAtu.TabStop = False
        Me.txtDataHoraAtu.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataHoraAtu.TextMask = ""
        Me.txtDataHoraAtu.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtDataHoraAtu.ToolTipText = ""
        '
        'txtDataHoraInc
        '
        Me.txtDataHoraInc.AcceptsReturn = False
        Me.txtDataHoraInc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.txtDataHoraInc.CaracteresAceitos = ""
        Me.txtDataHoraInc.CaracteresNaoAceitos = ""
        Me.txtDataHoraInc.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.txtDataHoraInc.LabelAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataHoraInc.LabelText = "Inclusão em"
        Me.txtDataHoraInc.LeftControl = 72
        Me.txtDataHoraInc.Location = New System.Drawing.Point(6, 18)
        Me.txtDataHoraInc.Mask = ""
        Me.txtDataHoraInc.MaxLength = 0
        Me.txtDataHoraInc.MinimumSize = New System.Drawing.Size(5, 20)
        Me.txtDataHoraInc.Multiline = False
        Me.txtDataHoraInc.Name = "txtDataHoraInc"
        Me.txtDataHoraInc.NoBorderReadOnly = True
        Me.txtDataHoraInc.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.txtDataHoraInc.ReadOnly = True
        Me.txtDataHoraInc.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtDataHoraInc.SelTextNoFoco = False
        Me.txtDataHoraInc.Size = New System.Drawing.Size(185, 20)
        Me.txtDataHoraInc.SomenteMaiusculas = True
        Me.txtDataHoraInc.TabelaCaracteres = NorteNix.Controls.prBaseText.UsoTabelaCaracteres.NaoUsar
        Me.txtDataHoraInc.TabIndex = 2
        Me.txtDataHoraInc.TabStop = False
        Me.txtDataHoraInc.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.txtDataHoraInc.TextMask = ""
        Me.txtDataHoraInc.Tipo = NorteNix.Controls.TipoDigitacao.QualquerCaracter
        Me.txtDataHoraInc.ToolTipText = ""
        '
        'pnlForm
        '
        Me.pnlForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlForm.Location = New System.Drawing.Point(0, 0)
        Me.pnlForm.Name = "pnlForm"
        Me.pnlForm.Size = New System.Drawing.Size(600, 152)
        Me.pnlForm.TabIndex = 3
        '
        'BaseDadosControle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 242)
        Me.Controls.Add(Me.pnlForm)
        Me.Controls.Add(Me.pnlDadosControle)
        Me.Controls.Add(Me.pnlRodape)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(551, 116)
        Me.Name = "BaseDadosControle"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Base"
        Me.pnlDadosControle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected WithEvents pnlRodape As System.Windows.Forms.Panel
    Private WithEvents pnlDadosControle As System.Windows.Forms.Panel
    Private WithEvents txtCliOperAtu As NorteNix.Controls.Gerais.prMask
    Private WithEvents txtCliOperInc As NorteNix.Controls.Gerais.prMask
    Private WithEvents txtDataHoraAtu As NorteNix.Controls.Gerais.prMask
    Private WithEvents txtDataHoraInc As NorteNix.Controls.Gerais.prMask
    Protected WithEvents pnlForm As System.Windows.Forms.Panel
End Class
End Namespace
