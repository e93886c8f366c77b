' Formats, validates and describes Brazilian personal documents: CPF/CNPJ masks with optional
' titles, check-digit tests for RS identity numbers, CPF, CNPJ and CNH, and texts for numeric
' codes. Every method is Shared and keeps no state, so calls can come in any order.
' FormataIdentidade builds its text on TipoIdentidade, and DescrOrgaoProfissional delegates to
' ManutBD. The validators left-pad input with zeros through VB6.Format before reading fixed
' positions. Each method wraps any exception in a new Exception with the same message and the
' original as inner exception.
Imports Microsoft.VisualBasic.Compatibility
Imports NorteNix.MDI.GDD
Namespace Util
''' <summary>
''' Classe para manipulação de pessoas físicas/jurídicas. Métodos de validade, descrição, etc.
''' </summary>
Public Class FisJur
    ''' <summary>
    ''' The numeric values matter: FormataCPFCNPJ compares the type with 1 and 4 directly, and
    ''' DescrFisJur uses the same codes 1 to 5 for its texts.
    ''' </summary>
    Enum TiposDeDocumentoDePessoa
        CPF = 1
        CNPJ = 2
        CPF_Conjuge = 3
        CPF_Responsavel = 4
        CPF_CNPJ_NaoObrigatorio = 5
    End Enum

    ''' <summary>
    ''' Formata um CPF ou CNPJ para mostrar de acordo com as máscaras estipuladas, com ou sem título explicativo do campo.
    ''' </summary>
    ''' <param name="tipoPessoa"></param>
    ''' <param name="nroCpfCnpj"></param>
    ''' <param name="comTitulo">Se igual a true, o título explicativo aparecerá (ex: "CPF: 646 464")</param>
    ''' <remarks> </remarks>
    Public Shared Function FormataCPFCNPJ(ByVal tipoPessoa As TiposDeDocumentoDePessoa, ByVal nroCpfCnpj As String, Optional ByVal comTitulo As Boolean = False, Optional ByVal comTituloCompleto As Boolean = False) As String
        ' With comTituloCompleto the title names the exact type, for example "CPF cônjuge";
        ' without it, the spouse and guardian types share the plain "CPF:" title.
        Try
            Dim sTitulo As String = "", sRetorno As String

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Determina (se optou por mostrar o título) o texto do título.
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If comTituloCompleto Then
                Select Case tipoPessoa
                    Case TiposDeDocumentoDePessoa.CPF
                        sTitulo = "CPF"
                    Case TiposDeDocumentoDePessoa.CNPJ
                        sTitulo = "CNPJ"
                    Case TiposDeDocumentoDePessoa.CPF_Conjuge
                        sTitulo = "CPF cônjuge"
                    Case TiposDeDocumentoDePessoa.CPF_Responsavel
                        sTitulo = "CPF responsável"
                    Case TiposDeDocumentoDePessoa.CPF_CNPJ_NaoObrigatorio
                        sTitulo = "CPF/CNPJ não obrigatório"
                    Case Else
                        sTitulo = ""
                End Select

                ' Types 5 and above produce no number at all, only the title when comTitulo is
                ' set; values above 5 fell to Case Else and get an empty title.
                If tipoPessoa > 4 Then
                    Return IIf(comTitulo, sTitulo, "")
                ElseIf tipoPessoa < 1 Then
                    ' Types below 1 are returned unformatted, but a number whose Val is 0 becomes
                    ' an empty string.
                    Return IIf(Val(nroCpfCnpj) = 0, "", nroCpfCnpj)
                Else
                    sTitulo &= ":"
                End If
            Else
                Select Case tipoPessoa
                    Case TiposDeDocumentoDePessoa.CPF, TiposDeDocumentoDePessoa.CPF_Conjuge, TiposDeDocumentoDePessoa.CPF_Responsavel
                        sTitulo = "CPF:"
                    Case TiposDeDocumentoDePessoa.CNPJ
                        sTitulo = "CNPJ:"
                    Case TiposDeDocumentoDePessoa.CPF_CNPJ_NaoObrigatorio
                        ' Without the full-title option, the not-required type returns nothing,
                        ' even when comTitulo is set.
                        Return ""
                    Case Else
                        Return IIf(Val(nroCpfCnpj) = 0, "", nroCpfCnpj)
                End Select
            End If

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Formata
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            sRetorno = Format(Val(nroCpfCnpj), IIf(tipoPessoa = TiposDeDocumentoDePessoa.CNPJ, "00\.000\.000/0000-00", "000\.000\.000-00"))

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Caso queira mostrar o título, une com o CNPJ.
            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            If comTitulo Then
                ' The title already ends in ":", so the result reads like "CPF: 012.345.678-90".
                sRetorno = sTitulo & " " & sRetorno
            End If

            Return sRetorno
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Valida número de registro geral (RS).
    ''' </summary>
    ''' <param name="NroIdentidade"></param>
    ''' <remarks> </remarks>
    Public Shared Function ValidaCiRS(ByVal NroIdentidade) As Boolean
        Dim Codigo1 As Short, Codigo2 As Short
        Dim NroRG As String, NroFormatado As String, Tamanho As Short, Soma As Integer, A As Integer
        Try
            ' The input must be exactly ten numeric characters after trimming. The first character
            ' is a check digit over characters 1 to 8, and the last one is a check digit over
            ' characters 0 to 8.
            NroRG = Trim(NroIdentidade)
            If Not IsNumeric(NroRG) Then
                Return False
            End If
            If Len(NroRG) <> 10 Then
                Return False
            End If

            'Calcula primeiro dígito verificador
            NroFormatado = VB6.Format(NroRG.Substring(1, 8), "00000000")
            Soma = 0
            For Tamanho = 0 To 7
                ' Characters 1 to 8 are weighted 2 to 9 from left to right.
                Soma = CInt(Soma + Val(NroFormatado.Substring(Tamanho, 1)) * (Tamanho + 2))
            Next Tamanho
            A = CInt(Soma Mod 11)
            ' A remainder of 0 or 1 maps to 1, so Codigo1 is always 1 to 9. A remainder of 3 gives
            ' 11 - 3 = 8.
            If A = 0 Or A = 1 Then
                Codigo1 = 1
            Else
                Codigo1 = CShort(11 - A)
            End If
            If FunGen.strRight(Codigo1, 1) <> NroRG.Substring(0, 1) Then
                Return False
            End If

            'Calcula segundo dígito verificador
            NroFormatado = VB6.Format(NroRG.Substring(0, 9), "000000000")
            Soma = 0
            For Tamanho = 8 To 0 Step -2
                ' Mod binds tighter than +, so each even-position digit adds (digit * 2) Mod 9. A
                ' 5 adds 10 Mod 9 = 1.
                Soma = CInt(Soma + Val(NroFormatado.Substring(Tamanho, 1)) * 2 Mod 9)
            Next Tamanho
            For Tamanho = 7 To 1 Step -2
                ' The odd positions 7, 5, 3 and 1 are added unweighted.
                Soma = CInt(Soma + Val(NroFormatado.Substring(Tamanho, 1)))
            Next Tamanho

            For Tamanho = 8 To 0 Step -2
                If NroFormatado.Substring(Tamanho, 1) = "9" Then
                    ' A 9 in an even position gives 18 Mod 9 = 0 in the first loop. This pass adds
                    ' 9 for it, so that digit counts as 9 in total.
                    Soma = Soma + 9
                End If
            Next Tamanho

            A = CInt(Soma Mod 10)
            ' A remainder of 0 maps to 1 instead of 10, so the expected last digit is 1 to 9.
            If A = 0 Then
                Codigo2 = 1
            Else
                Codigo2 = CShort(10 - A)
            End If
            If FunGen.strRight(Codigo2, 1) <> FunGen.strRight(NroRG, 1) Then
                Return False
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Valida número do CPF.
    ''' </summary>
    ''' <param name="CPF"></param>
    ''' <remarks> </remarks>
    Public Shared Function ValidaCPF(ByVal CPF) As Boolean
        Dim Multiplicador As Short, Digito As Short, Tamanho As Short, Resto As Short
        Dim Soma As Integer
        Try
            'Calcula primeiro dígito
            Dim NroStrCPF As String = VB6.Format(FunGen.TiraMascara(CPF, True, ".-"), "00000000000")
            Dim Nro As String = NroStrCPF.Substring(0, 9)
            Soma = 0
            Multiplicador = 1
            ' The first nine digits get weights 2 to 10, counting from the rightmost. For
            ' 111.444.777-35 the sum is 162, and 162 Mod 11 = 8 gives 11 - 8 = 3.
            For Tamanho = 8 To 0 Step -1
                Multiplicador = CShort(Multiplicador + 1)
                Soma = CInt(Soma + Val(Nro.Substring(Tamanho, 1)) * Multiplicador)
            Next Tamanho
            Resto = CShort(Soma Mod 11)
            Digito = CShort(11 - Resto)
            ' Remainders 0 and 1 give 11 and 10, and both become 0.
            If Digito > 9 Then
                Digito = 0
            End If
            ' Str puts a leading space before a non-negative number, which is why the comparison
            ' takes only the last character.
            If FunGen.strRight(Str(Digito), 1) <> NroStrCPF.Substring(9, 1) Then
                Return False
            End If
            'Calcula segundo dígito
            Nro = NroStrCPF.Substring(0, 10)
            Soma = 0
            Multiplicador = 1
            ' The second digit includes the first check digit, with weights 2 to 11. For
            ' 1114447773 the sum is 204, and 204 Mod 11 = 6 gives 11 - 6 = 5, the final "5".
            For Tamanho = 9 To 0 Step -1
                Multiplicador = CShort(Multiplicador + 1)
                Soma = CInt(Soma + Val(Nro.Substring(Tamanho, 1)) * Multiplicador)
            Next Tamanho
            Resto = CShort(Soma Mod 11)
            Digito = CShort(11 - Resto)
            If Digito > 9 Then
                Digito = 0
            End If
            If FunGen.strRight(Str(Digito), 1) <> NroStrCPF.Substring(10, 1) Then
                Return False
            End If
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Valida número do CNPJ.
    ''' </summary>
    ''' <param name="CNPJ"></param>
    ''' <remarks> </remarks>
    Public Shared Function ValidaCNPJ(ByVal CNPJ) As Boolean
        Dim NroStrCGC As String, Digito As Short, Resto As Short, Soma As Integer
        Dim Multiplicador As Short, posi As Short, PosDigito As Short
        Try
            'calcula os dois dígitos verificadores
            NroStrCGC = VB6.Format(FunGen.TiraMascara(CNPJ, True, ".-/"), "00000000000000")
            For PosDigito = 12 To 13
                Digito = 0
                Soma = 0
                Multiplicador = 2
                ' Weights start at 2 on the digit just left of the check digit and grow toward the
                ' left, wrapping from 9 back to 2. For position 12, positions 11 to 4 get 2 to 9,
                ' and positions 3 to 0 get 2 to 5.
                For posi = CShort(PosDigito - 1) To 0 Step -1
                    ' Digito briefly holds each weighted product here. It is reassigned to the
                    ' check digit after the loop.
                    Digito = CShort(Val(NroStrCGC.Substring(posi, 1)) * Multiplicador)
                    Multiplicador = CShort(Multiplicador + 1)
                    If Multiplicador > 9 Then
                        Multiplicador = 2
                    End If
                    Soma = Soma + Digito
                Next
                Resto = CShort(Soma Mod 11)
                ' As with CPF, remainders 0 and 1 both lead to a check digit of 0.
                Digito = 11 - Resto
                If Digito > 9 Then
                    Digito = 0
                End If
                If FunGen.strRight(Str(Digito), 1) <> NroStrCGC.Substring(PosDigito, 1) Then
                    Return False
                End If
            Next
            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Verifica se a CNH é valida
    ''' </summary>
    ''' <param name="sNro"></param>
    ''' <param name="bModeloNovo">Modelo de CNH com doze dígitos após a UF (padrão) ou com dez dígitos. </param>
    ''' <returns></returns>
    Public Shared Function ValidaCNH(ByVal sNro As String, Optional ByVal bModeloNovo As Boolean = True) As Boolean
        Dim iIntSoma As Short
        Dim iDigito As Short
        Dim iDigito1 As Short
        Dim iIndice As Short
        Dim iP As Short
        Dim i As Short
        Dim aNro() As Short
        Try
            ' The new model has 11 digits and the old one 9. Padding adds leading zeros, but a
            ' longer input is not cut, so only its first iP characters are read.
            iP = CType(IIf(bModeloNovo, 11, 9), Short)
            sNro = VB6.Format(sNro, New String("0"c, iP))
            ' ReDim sets the upper bound, so the array has iP + 1 slots and the last one is never
            ' filled.
            ReDim aNro(iP)
            For iIndice = 0 To iP - 1
                ' A non-digit character makes this conversion throw, and the Catch rethrows it
                ' instead of returning False.
                aNro(iIndice) = CType(sNro.Substring(iIndice, 1), Short)
            Next iIndice

            'CALCULO DO 1o. DIGITO VERIFICADOR

            If bModeloNovo Then
                iIntSoma = 0
                For i = 1 To 9
                    ' The first nine digits get weights 2 to 10 from left to right. A remainder
                    ' below 2 means a check digit of 0, otherwise 11 minus the remainder. A
                    ' remainder of 4 gives 7.
                    iIntSoma = CType(iIntSoma + (aNro(i - 1) * (i + 1)), Short)
                Next i
                iDigito = CType(iIntSoma Mod 11, Short)
                iDigito1 = CType(IIf(iDigito < 2, 0, (11 - iDigito)), Short)

                If iDigito1 <> aNro(9) Then
                    Return False
                End If

                'CALCULO DO 2o. DIGITO VERIFICADOR
                iIntSoma = 0
                For i = 1 To 9
                    ' The second check digit reuses the first nine digits with weights 3 to 11,
                    ' plus the first check digit times 2. The largest possible sum is 9 * 63 + 18
                    ' = 585, which fits in a Short.
                    iIntSoma = CType(iIntSoma + (aNro(i - 1) * (i + 2)), Short)
                Next i

                iIntSoma = CType(iIntSoma + (aNro(9) * 2), Short)
                iDigito = CType(iIntSoma Mod 11, Short)
                iDigito1 = CType(IIf(iDigito < 2, 0, (11 - iDigito)), Short)

                If iDigito1 <> aNro(10) Then
                    Return False
                End If
            Else
                iIntSoma = 0

                For i = 1 To 8
                    ' In the old model, digits 0 to 7 get descending weights 9 to 2, and the
                    ' single check digit sits at position 8.
                    iIntSoma = CType(iIntSoma + (aNro(i - 1) * (10 - i)), Short)
                Next i

                iDigito = CType(iIntSoma Mod 11, Short)
                iDigito1 = CType(IIf(iDigito < 2, 0, (11 - iDigito)), Short)

                If iDigito1 <> aNro(8) Then
                    Return False
                End If
            End If

            Return True
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Devolve a descrição do Orgao Profissional
    ''' </summary>
    ''' <param name="iCodigo"></param>
    ''' <remarks> </remarks>
    Public Shared Function DescrOrgaoProfissional(ByVal iCodigo) As String
        Try
            ' A new ManutBD is built on each call, and the code is looked up in the "ORGAOSPROF"
            ' domain. The text returned is whatever DescrDominio gives back.
            Dim oManut As New ManutBD("FSJ", 1, True)
            Return oManut.DescrDominio("ORGAOSPROF", iCodigo)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function


    ''' <summary>
    ''' Descrição do FisJur.
    ''' </summary>
    ''' <param name="iCodigo"></param>
    ''' <param name="bOficio"></param>
    ''' <remarks> </remarks>
    Public Shared Function DescrFisJur(ByVal iCodigo As Integer, Optional ByVal bOficio As Boolean = False) As String
        Try
            ' With bOficio, code 3 means "Ofício", and codes 4 and 5 have no text. Without it, the
            ' codes follow TiposDeDocumentoDePessoa and the full titles in FormataCPFCNPJ.
            If bOficio Then
                Select Case iCodigo
                    Case 1
                        Return "CPF"
                    Case 2
                        Return "CNPJ"
                    Case 3
                        Return "Ofício"
                    Case Else
                        Return ""
                End Select
            Else
                Select Case iCodigo
                    Case 1
                        Return "CPF"
                    Case 2
                        Return "CNPJ"
                    Case 3
                        Return "CPF cônjuge"
                    Case 4
                        Return "CPF responsável"
                    Case 5
                        Return "CPF/CNPJ não obrigatório"
                    Case Else
                        Return ""
                End Select
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Retorna o tipo de identidade baseado no código informado.
    ''' </summary>
    ''' <param name="codigo">tipo da Identidade</param>
    ''' <remarks></remarks>
    Public Shared Function TipoIdentidade(ByVal codigo) As String
        Try
            ' The codes 1 to 9 map to fixed texts, and any other value returns an empty string.
            ' FormataIdentidade relies on that empty result to fall back to "Identidade".
            Select Case codigo
                Case 1
                    Return "Carteira de Identidade Civil"
                Case 2
                    Return "Cart. Nacional de Habilitação"
                Case 3
                    Return "Carteira de Identidade Militar"
                Case 4
                    Return "Carteira de Trabalho"
                Case 5
                    Return "Passaporte"
                Case 6
                    Return "Cart. de Conselho Profissional"
                Case 7
                    Return "Cart. de Identidade Estrangeira"
                Case 8
                    Return "RG não obrigatório"
                Case 9
                    Return "Identidade"
                Case Else
                    Return ""
            End Select
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    ''' <summary>
    ''' Formata string identificando o número de Identidade conforme o Tipo da Identidade informado.
    ''' </summary>
    ''' <param name="Tipo"></param>
    ''' <param name="Nro"></param>
    ''' <param name="Orgao"></param>
    ''' <param name="uf"></param>
    ''' <remarks></remarks>
    Public Shared Function FormataIdentidade(ByVal Tipo, ByVal Nro, ByVal Orgao, Optional ByVal uf = "RS") As String
        Try
            ' Type 8 shows only its description, with no number. A type whose Val is 0, including
            ' non-numeric text, or a blank number gives an empty result.
            If Val(Tipo) = 8 Then 'RG não obrigatório
                Return Trim(TipoIdentidade(Tipo))
            ElseIf Val(Tipo) = 0 Or Trim(Nro) = "" Then
                Return ""
            Else
                Orgao = Trim(Orgao)
                uf = Trim(uf)
                Nro = Trim(Nro)
                FormataIdentidade = Trim(TipoIdentidade(Tipo))
                ' The result reads like "Carteira de Identidade Civil: Nº 1234567890 expedida por
                ' SSP - RS". Passports (type 5) use the masculine "expedido". An empty organ or UF
                ' leaves out its part, and both are uppercased.
                FormataIdentidade = IIf(FormataIdentidade = "", "Identidade", FormataIdentidade) _
                                    & ": Nº " & Nro & IIf(Orgao <> "", " expedid" & IIf(Val(Tipo) = 5, "o", "a") & " por " & UCase(Orgao), "") _
                                    & IIf(uf <> "", " - " & UCase(uf), "")
            End If
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function
End Class
End Namespace
