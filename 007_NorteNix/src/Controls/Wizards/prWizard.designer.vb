Namespace Controls.Wizards
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class prWizard
    Inherits prBaseControl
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
        components = New System.ComponentModel.Container()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.tvwWizard = New System.Windows.Forms.TreeView()
        Me.btnAjuda = New NorteNix.Controls.Gerais.prButton()
        Me.btnCancelar = New NorteNix.Controls.Gerais.prButton()
        Me.btnImprimir = New NorteNix.Controls.Gerais.prButton()
        Me.btnConcluir = New NorteNix.Controls.Gerais.prButton()
        Me.btnSalvar = New NorteNix.Controls.Gerais.prButton()
        Me.btnAvancar = New NorteNix.Controls.Gerais.prButton()
        Me.btnVoltar = New NorteNix.Controls.Gerais.prButton()
        Me.pnlContainer = New System.Windows.Forms.Panel()
        Me.tmrSalvarAutomatico = New System.Windows.Forms.Timer(Me.components)
        Me.tmrFoco = New System.Windows.Forms.Timer(Me.components)
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.tvwWizard)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnAjuda)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnCancelar)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnImprimir)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnConcluir)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnSalvar)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnAvancar)
        Me.SplitContainer1.Panel2.Controls.Add(Me.btnVoltar)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlContainer)
        Me.SplitContainer1.Size = New System.Drawing.Size(712, 408)
        Me.SplitContainer1.SplitterDistance = 137
        Me.SplitContainer1.TabIndex = 0
        '
        'tvwWizard
        '
        Me.tvwWizard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvwWizard.HotTracking = True
        Me.tvwWizard.Location = New System.Drawing.Point(0, 0)
        Me.tvwWizard.Name = "tvwWizard"
        Me.tvwWizard.Size = New System.Drawing.Size(137, 408)
        Me.tvwWizard.TabIndex = 1
        '
        'btnAjuda
        '
        Me.btnAjuda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAjuda.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAjuda.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAjuda.Image = Nothing
        Me.btnAjuda.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAjuda.Location = New System.Drawing.Point(489, 384)
        Me.btnAjuda.LockFormOnClick = False
        Me.btnAjuda.Name = "btnAjuda"
        Me.btnAjuda.Size = New System.Drawing.Size(75, 24)
        Me.btnAjuda.TabIndex = 7
        Me.btnAjuda.Text = "Ajuda"
        Me.btnAjuda.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAjuda.ToolTipText = ""
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnCancelar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnCancelar.Image = Nothing
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.Location = New System.Drawing.Point(408, 384)
        Me.btnCancelar.LockFormOnClick = False
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 24)
        Me.btnCancelar.TabIndex = 6
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancelar.ToolTipText = ""
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnImprimir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnImprimir.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnImprimir.Image = Nothing
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnImprimir.Location = New System.Drawing.Point(246, 384)
        Me.btnImprimir.LockFormOnClick = False
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(75, 24)
        Me.btnImprimir.TabIndex = 4
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnImprimir.ToolTipText = ""
        '
        'btnConcluir
        '
        Me.btnConcluir.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnConcluir.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnConcluir.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnConcluir.Image = Nothing
        Me.btnConcluir.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnConcluir.Location = New System.Drawing.Point(327, 384)
        Me.btnConcluir.LockFormOnClick = False
        Me.btnConcluir.Name = "btnConcluir"
        Me.btnConcluir.Size = New System.Drawing.Size(75, 24)
        Me.btnConcluir.TabIndex = 5
        Me.btnConcluir.Text = "Concluir"
        Me.btnConcluir.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnConcluir.ToolTipText = ""
        '
        'btnSalvar
        '
        Me.btnSalvar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSalvar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnSalvar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnSalvar.Image = Nothing
        Me.btnSalvar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.Location = New System.Drawing.Point(165, 384)
        Me.btnSalvar.LockFormOnClick = False
        Me.btnSalvar.Name = "btnSalvar"
        Me.btnSalvar.Size = New System.Drawing.Size(75, 24)
        Me.btnSalvar.TabIndex = 3
        Me.btnSalvar.Text = "Salvar"
        Me.btnSalvar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSalvar.ToolTipText = ""
        '
        'btnAvancar
        '
        Me.btnAvancar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAvancar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnAvancar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnAvancar.Image = Nothing
        Me.btnAvancar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAvancar.Location = New System.Drawing.Point(84, 384)
        Me.btnAvancar.LockFormOnClick = False
        Me.btnAvancar.Name = "btnAvancar"
        Me.btnAvancar.Size = New System.Drawing.Size(75, 24)
        Me.btnAvancar.TabIndex = 2
        Me.btnAvancar.Text = "Avançar >>"
        Me.btnAvancar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAvancar.ToolTipText = ""
        '
        'btnVoltar
        '
        Me.btnVoltar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnVoltar.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnVoltar.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.btnVoltar.Image = Nothing
        Me.btnVoltar.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnVoltar.Location = New System.Drawing.Point(3, 384)
        Me.btnVoltar.LockFormOnClick = False
        Me.btnVoltar.Name = "btnVoltar"
        Me.btnVoltar.Size = New System.Drawing.Size(75, 24)
        Me.btnVoltar.TabIndex = 1
        Me.btnVoltar.Text = "<< Voltar"
        Me.btnVoltar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnVoltar.ToolTipText = ""
        '
        'pnlContainer
        '
        Me.pnlContainer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlContainer.AutoScroll = True
        Me.pnlContainer.Location = New System.Drawing.Point(0, 0)
        Me.pnlContainer.Name = "pnlContainer"
        Me.pnlContainer.Size = New System.Drawing.Size(571, 381)
        Me.pnlContainer.TabIndex = 0
        '
        'tmrFoco
        '
        Me.tmrFoco.Interval = 10
        '
        'prWizard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "prWizard"
        Me.Size = New System.Drawing.Size(712, 408)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents tvwWizard As System.Windows.Forms.TreeView
    Friend WithEvents btnSalvar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAvancar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnVoltar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents pnlContainer As System.Windows.Forms.Panel
    Friend WithEvents btnCancelar As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnImprimir As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnConcluir As NorteNix.Controls.Gerais.prButton
    Friend WithEvents btnAjuda As NorteNix.Controls.Gerais.prButton
    Friend WithEvents tmrSalvarAutomatico As System.Windows.Forms.Timer
    Friend WithEvents tmrFoco As System.Windows.Forms.Timer

End Class
End Namespace
