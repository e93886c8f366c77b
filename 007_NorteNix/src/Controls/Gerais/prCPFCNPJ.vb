' Masked text input for a CPF or CNPJ number. Tipo picks an 11-digit or 14-digit layout, clears
' the text and sets the matching mask. The Text setter left-pads non-blank input with zeros to
' that length, and IsValid recomputes the two mod-11 check digits from the text. Set Tipo before
' Text, because changing Tipo wipes the current value.
Namespace Controls.Gerais
Public Class prCPFCNPJ
	Inherits prBaseText
	Implements IprTextMask

	Private m_Tipo As TipoDocumento = TipoDocumento.CPF

	''' <summary>
	''' Fisica, Juridica and CNPJSocial share the values 1 and 2, so every check against CPF or CNPJ
	''' covers them too.
	''' </summary>
	Public Enum TipoDocumento
		CPF = 1
		CNPJ = 2
	    Fisica = CPF
	    Juridica = CNPJ
	    CNPJSocial = CNPJ
	End Enum

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        Try
            TipoTexto = TipoDigitacao.Mascarado
            Tipo = TipoDocumento.CPF
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Sub

	Public Overloads Overrides Property Text() As String
		Get
			Return Mybase.Text
		End Get
		Set(ByVal value As String)
			Try
				If Not value.Trim().Equals("") Then
					' Example: under CPF, "12345" becomes "00000012345". PadLeft never truncates,
					' so a longer value is kept as is.
					value = value.PadLeft(IIf(m_Tipo = TipoDocumento.CPF, 11, 14), "0")
				End If
				Mybase.Text = value
			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try
		End Set
	End Property

	Public Property Tipo() As TipoDocumento
		Get
			Return m_Tipo
		End Get
		Set(ByVal value As TipoDocumento)
			Try
				' Text is cleared while m_Tipo still holds the old type. A blank value skips
				' padding, so a number typed under one layout is never reread under the other.
				Me.Text = ""
				m_Tipo = value
				If m_Tipo = TipoDocumento.CPF Then
					Me.Mask = "###\.###\.###\-##"
				ElseIf m_Tipo = TipoDocumento.CNPJ Then
					Me.Mask = "##\.###\.###\/####\-##"
				End If
				Me.Refresh()
			Catch ex As Exception
				Throw New Exception(ex.Message, ex)
			End Try
		End Set
	End Property

    ''' <summary>
    ''' Throws instead of returning False when Text cannot be converted to a 64-bit integer, for
    ''' example when it is blank.
    ''' </summary>
    Public Function IsValid() As Boolean
        Try
            Dim lngSum As Long, iFactor As Integer, i As Integer, iMult As Integer, iEndPos As Integer, iStartPos As Integer
            Dim iDigit As Integer, strDocNum As String
            IsValid = False

            '/* Formata o documento */
            strDocNum = Format(System.Convert.ToInt64(Me.Text), IIf(Me.m_Tipo = TipoDocumento.CPF, "00000000000", "00000000000000"))
            '/* Calcula os dígitos verificadores */
            iStartPos = IIf(m_Tipo = TipoDocumento.CPF, 8, 11)
            iEndPos = IIf(m_Tipo = TipoDocumento.CPF, 9, 12)
            ' For CPF, iMult is 8 and then 9, so digits 0..8 and then 0..9 are summed to check
            ' positions 9 and 10. For CNPJ, iMult is 11 and then 12, checking positions 12 and 13.
            ' Weights start at 2 on the rightmost summed digit and rise going left.
            For iMult = iStartPos To iEndPos
                iFactor = 1                    '/* Coloca a variável iFactor com seu valor inicial */
                lngSum = 0                   '/* Coloca a variável lngSum com seu valor inicial*/
                For i = iMult To 0 Step -1
                    iFactor += 1                '/* Incrementa o fator */
                    ' CNPJ weights cycle through 2..9 and then restart at 2, while CPF weights
                    ' keep rising to 10 or 11.
                    If m_Tipo = TipoDocumento.CNPJ And iFactor > 9 Then iFactor = 2  '/* Verifica o valor do fator, e altera o valor inicial dependendo se é CPF ou CNPJ*/
                    lngSum += System.Convert.ToInt32(strDocNum.Substring(i, 1)) * iFactor
                Next

                ' Example: a sum of 100 gives 100 Mod 11 = 1 and then 11 - 1 = 10, which is above
                ' 9 and becomes 0. A remainder of 0 gives 11, which also becomes 0.
                iDigit = lngSum Mod 11
                iDigit = 11 - iDigit
                If iDigit > 9 Then iDigit = 0  '/* Coloca o dígito verificador */

                If iDigit <> System.Convert.ToInt32((strDocNum.Substring(iMult + 1, 1))) Then
                    IsValid = False
                    Exit Function
                End If
            Next

            '/* Retorna verdadeiro se cpfout.DigVef1 = CPF.substring(9,1) e cpfout.DigVer2 = CPF.substring(10,1)*/
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Property TextMask() As String Implements IprTextMask.TextMask
        Get
            Return MyBase.TextMask
        End Get
        Set(ByVal Value As String)
            Me.Text = Value
        End Set
    End Property
End Class
End Namespace
