' Stand-in for PRD1LibC (VB6 library): the logon window of the session (CSysCom). It asks for the
' operator and the client code; the stand-in session has no password to check.
Friend Class FrmLogon
    Inherits Form

    Private ReadOnly txtOperador As New TextBox With {.Left = 100, .Top = 15, .Width = 180, .CharacterCasing = CharacterCasing.Upper}
    Private ReadOnly txtCliente As New TextBox With {.Left = 100, .Top = 45, .Width = 180, .CharacterCasing = CharacterCasing.Upper}

    Friend Sub New(ByVal sTitulo As String, ByVal sOperador As String, ByVal sCliente As String)
        Text = IIf(sTitulo = "", "Logon", sTitulo)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        MinimizeBox = False
        MaximizeBox = False
        ClientSize = New Size(300, 120)
        txtOperador.Text = sOperador
        txtOperador.ReadOnly = sOperador <> ""
        txtCliente.Text = sCliente
        txtCliente.ReadOnly = sOperador <> ""
        Dim btnOk As New Button With {.Text = "OK", .Left = 120, .Top = 82, .DialogResult = DialogResult.OK}
        Dim btnCancelar As New Button With {.Text = "Cancelar", .Left = 205, .Top = 82, .DialogResult = DialogResult.Cancel}
        Controls.AddRange(New Control() {New Label With {.Text = "Operador:", .Left = 15, .Top = 18, .AutoSize = True}, txtOperador,
                                         New Label With {.Text = "Cliente:", .Left = 15, .Top = 48, .AutoSize = True}, txtCliente,
                                         btnOk, btnCancelar})
        AcceptButton = btnOk
        CancelButton = btnCancelar
    End Sub

    Friend ReadOnly Property Operador As String
        Get
            Return txtOperador.Text.Trim
        End Get
    End Property

    Friend ReadOnly Property Cliente As String
        Get
            Return txtCliente.Text.Trim
        End Get
    End Property

End Class
