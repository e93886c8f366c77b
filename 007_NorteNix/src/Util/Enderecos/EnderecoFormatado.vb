' Builds two display lines from an EnderecoED: Linha1 joins street type, name, number, complement
' and neighbourhood, and Linha2 joins CEP, municipality, UF and country. Both functions read the
' private field instead of the Endereco property, so Endereco must be assigned or read once before
' either is called; until then the field is Nothing.
Namespace Util.Enderecos

    Public Class EnderecoFormatado

        Private moEndereco As NorteNix.Util.Enderecos.ED.EnderecoED = Nothing

        Public Property Endereco() As NorteNix.Util.Enderecos.ED.EnderecoED
            Get
                If moEndereco Is Nothing Then
                    moEndereco = New NorteNix.Util.Enderecos.ED.EnderecoED
                End If
                Return moEndereco
            End Get
            Set(ByVal Value As NorteNix.Util.Enderecos.ED.EnderecoED)
                moEndereco = Value
            End Set
        End Property


        Public Function Linha1() As String

            Const kSeparador As String = ", "
            Const kComplemento As String = "/"
            Const kSeparadorHifen As String = " - "
            Const kEspaco As String = " "
            Dim parBool As Boolean

            'Foi discutido que não exibiremos mais os logradouros que tiverem tipo vazio
            parBool = False
            ' A street type is printed only when it is non-empty. Example: type RUA, name DAS
            ' FLORES, Nro 120, complement AP 3, bairro CENTRO gives RUA DAS FLORES, 120/AP 3 -
            ' CENTRO. With type ROD and Nro 45 the number is written as KM 45 instead of after a
            ' comma, and Nro 0 prints no number.
            If moEndereco.Logradouro.TipoLogradouro <> "" Then parBool = True

            'Seta Logradouro
            Linha1 = IIf(parBool, Trim(moEndereco.Logradouro.TipoLogradouro) & " ", "") & _
            moEndereco.Logradouro.NomeLogradouro & _
            IIf(Trim(moEndereco.Logradouro.TipoLogradouro) = "ROD" And moEndereco.Nro > 0, " KM " & moEndereco.Nro, IIf(moEndereco.Nro > 0, kSeparador & moEndereco.Nro, ""))


            'Seta Complemento
            Linha1 = Linha1 & _
            IIf(Trim(moEndereco.Complemento) <> "", kComplemento & Trim(moEndereco.Complemento), "")

            'Seta Bairro
            Linha1 = Linha1 & _
            IIf(Trim(moEndereco.Logradouro.Bairro) <> "", kSeparadorHifen & moEndereco.Logradouro.Bairro, "")

        End Function

        Public Function Linha2() As String

            Const kEspaco As String = ""
            Const kSeparador As String = "/"
            Const kSeparadorHifen As String = " - "
            Const kCidadeImpres As String = "        "
            Const kEstadoImpres As String = "    "

            Dim sResultado As String

            ' Val reads the leading digits of the CEP text, so an empty or zero CEP yields 0 and
            ' is left out; otherwise the formatted CEP is followed by three spaces.
            sResultado = IIf(Val(moEndereco.Logradouro.CEP) > 0, FunEnd.FormataCep(moEndereco.Logradouro.CEP.ToString) & "   ", "")

            sResultado = sResultado & moEndereco.Logradouro.Municipio.NomeMunicipio

            ' UF and country are appended only when the CEP or municipality name produced some
            ' text.
            If Trim(sResultado) <> "" Then

                'Seta UF
                If Not IsNothing(moEndereco.Logradouro.Municipio.UF) Then 'não vai ter UF no caso de endereço internacional 
                    sResultado = sResultado & IIf(Trim(moEndereco.Logradouro.Municipio.UF) <> "", _
                        kSeparadorHifen & moEndereco.Logradouro.Municipio.UF, "")
                End If

                ' Pais goes through the lazy getter, so an unset country has an empty name and is
                ' skipped.
                If moEndereco.Pais.NomePais <> "" Then
                    sResultado = sResultado & IIf(Trim(moEndereco.Pais.NomePais) <> "", _
                                kSeparadorHifen & moEndereco.Pais.NomePais, "")
                End If
            End If


            Linha2 = sResultado

        End Function
    End Class
End Namespace
