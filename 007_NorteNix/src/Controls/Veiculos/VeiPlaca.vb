Namespace Controls.Veiculos
''' <summary>
''' Plate box with entry history under key "PLACA". A national plate has 7 characters (ABC1234 or
''' the Mercosul ABC1D23; the old AB1234 is accepted too); a foreign plate (Estrangeira) only needs
''' letters and digits.
''' </summary>
Public Class VeiPlaca

    Private mbEstrangeira As Boolean = False

    Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        MyBase.Tipo = TipoDigitacao.AlfabeticoNumeros
        Me.NomeChaveHistorico = "PLACA"
        Me.UsarHistorico = True
        Me.SomenteMaiusculas = True
        MaxLength = 7
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' A foreign plate is not held to the national format and may have up to 10 characters.
    ''' </summary>
    Public Property Estrangeira() As Boolean
        Get
            Return mbEstrangeira
        End Get
        Set(ByVal value As Boolean)
            mbEstrangeira = value
            MaxLength = If(value, 10, 7)
        End Set
    End Property

    Public Function IsValid() As Boolean

        Dim s As String = UCase(Trim(Text))
        If s = "" Or InStr(s, " ") > 0 Then
            Return False
        End If

        If mbEstrangeira Then
            Return Not s Like "*[!A-Z0-9]*"
        End If

        Return s Like "[A-Z][A-Z][A-Z]#[A-Z0-9]##" Or s Like "[A-Z][A-Z]####" Or s Like "[A-Z][A-Z]###"

    End Function

End Class
End Namespace
