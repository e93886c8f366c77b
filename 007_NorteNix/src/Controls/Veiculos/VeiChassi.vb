' Chassis text field that accepts letters and digits, keeps input history under the key "CHASSI"
' and holds at most 21 characters. An asterisk is blocked unless AceitaAsterisco is set.
Imports NorteNix.Util.Veiculos
Namespace Controls.Veiculos
Public Class VeiChassi

    Private mbAceitaAsterisco As Boolean = False

    Sub New()

        ' This call is required by the Windows Form Designer.
        Me.InitializeComponent()
        Me.Tipo()
        Me.NomeChaveHistorico = "CHASSI"
        Me.UsarHistorico = True
        MaxLength = 21
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub Tipo()
        MyBase.Tipo = TipoDigitacao.AlfabeticoNumeros
    End Sub

    Public Property AceitaAsterisco() As Boolean
        Get
            Return mbAceitaAsterisco
        End Get
        Set(ByVal pbAceitaAsterisco As Boolean)
            mbAceitaAsterisco = pbAceitaAsterisco
        End Set
    End Property

    Public Function IsValid() As Boolean

        ' For example, " AB " trims to "AB" and passes; "A B" fails on the inner space, and "A"
        ' fails on length.
        If Trim(Text) = "" Or Len(Trim(Text)) < 2 Or InStr(Trim(Text), " ") > 0 Then
            Return False
        End If

        Return True

    End Function

    Public Function ChassiArtesanal() As Boolean
        ' This checks the untrimmed Text, so "ABC9EZ " with a trailing space returns False.
        If IsValid() AndAlso Len(Text) >= 3 AndAlso Text.Substring(Text.Length - 3) = "9EZ" Then
            Return True
        End If

        Return False

    End Function

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Select Case CStr(e.KeyChar)
            ' An asterisk never reaches the base key handling: it is either replaced by the null
            ' character or passed through unfiltered.
            Case "*"
                If Not mbAceitaAsterisco Then
                    e.KeyChar = ChrW(0)
                End If
            Case Else
                MyBase.OnKeyPress(e)
        End Select

    End Sub
End Class
End Namespace
