' Filters single keystrokes for the project's text controls and provides small shared helpers for
' colours and focus. The ValidaCaractere overloads all lead to one method. The short forms pack
' their arguments into a ValidaCaractereED. The full form returns the character to insert, or an
' empty string to refuse it. The returned character may be changed: upper-cased, stripped of its
' accent, a dot turned into a comma, or a carriage return turned into a space. The checks for each
' field type use the private character-set constants, TestaAlfabetico, ValidaCaracterTipo and
' TiraAcento. Nothing is stored between calls, and every member is Shared.
Namespace Controls
Public Class FunCtrl

#Region " Componentes Auxiliares "

  ''' <summary>
  ''' Character sets tested with String.Contains: a one-character argument is accepted when it
  ''' appears anywhere in the set. An empty argument counts as found in every set, since Contains of
  ''' an empty string is True.
  ''' </summary>
  Private Const gsABCMai As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
  Private Const gsABCMin As String = "abcdefghijklmnopqrstuvwxyz"
  Private Const gsNros As String = "0123456789"
  Private Const gsAcenMai As String = "ÀÁÂÃÄÅÈÉÊËÌÍÎÏÒÓÔÕÖÙÚÛÜÇÑÝ"
  Private Const gsAcenMin As String = "àáâãäåèéêëìíîïòóôõöùúûüçñý"
  Private Const gsCaracEspMotorCambio As String = "-*"
  Private Const gsCaracEspMarca As String = " ./&-'´,()ºª:;"
  Private Const gsCaracEspNome As String = " ./&-'´,"
  Private Const gsCaracEspObservacoes As String = " ./&-'´,()ºª:;"
  ''' <summary>
  ''' Used as a set of letters, not as a word. VeiculoNroRTB accepts digits and any single letter
  ''' that occurs in it.
  ''' </summary>
  Friend Const gsRTB As String = "PROVISORIO"

  ''' <summary>
  ''' Finds the colour actually painted behind a control by climbing its parent chain. A transparent
  ''' parent sends the search one level up. A TabControl parent, or no parent at all, ends the
  ''' search with defaultColor. Example: a control on a transparent panel that sits on a form with a
  ''' solid colour gets the form's colour. Transparency is detected by comparing colour names.
  ''' </summary>
  Public Shared Function getBackColorParentNoTransparent(ByVal objControl As Control, ByVal defaultColor As System.Drawing.Color) As System.Drawing.Color

    Dim cor As System.Drawing.Color

    If Not objControl.Parent Is Nothing Then

      If TypeOf (objControl.Parent) Is System.Windows.Forms.TabControl Then
        getBackColorParentNoTransparent = defaultColor
        Exit Function
      End If

      cor = objControl.Parent.BackColor()

      If cor.Name = Color.Transparent.Name Then
        getBackColorParentNoTransparent = getBackColorParentNoTransparent(objControl.Parent, defaultColor)
      Else
        getBackColorParentNoTransparent = objControl.Parent.BackColor
      End If

    Else
      getBackColorParentNoTransparent = defaultColor
    End If

  End Function

  ''' <summary>
  ''' Fixed fore colour for the read-only state: always the system highlight colour.
  ''' </summary>
  Public Shared ReadOnly Property DefaultForeColorReadOnly() As System.Drawing.Color
    Get

      DefaultForeColorReadOnly = System.Drawing.SystemColors.Highlight

    End Get
  End Property

  ''' <summary>
  ''' Maps one accented letter from gsAcenMai or gsAcenMin to its unaccented letter and keeps its
  ''' case, e.g. "Ã" gives "A" and "ç" gives "c". Any other string, including longer ones, comes
  ''' back unchanged. Exceptions are rethrown wrapped with the same message.
  ''' </summary>
  Friend Shared Function TiraAcento(ByVal sCaracter As String) As String

    Dim objExcept As Exception

    Try

      Select Case sCaracter 'Esses códigos foram obtidos através da Tabela de Caracteres do Windows (sem autocorreção ["frações"] e com opção Unicode ativada)

        Case "À", "Á", "Â", "Ã", "Ä", "Å"
          Return "A"

        Case "È", "É", "Ê", "Ë"
          Return "E"

        Case "Ì", "Í", "Î", "Ï"
          Return "I"

        Case "Ò", "Ó", "Ô", "Õ", "Ö"
          Return "O"

        Case "Ù", "Ú", "Û", "Ü"
          Return "U"

        Case "Ç"
          Return "C"

        Case "Ñ"
          Return "N"

        Case "Ý"
          Return "Y"

        Case "à", "á", "â", "ã", "ä", "å"
          Return "a"

        Case "è", "é", "ê", "ë"
          Return "e"

        Case "ì", "í", "î", "ï"
          Return "i"

        Case "ò", "ó", "ô", "õ", "ö"
          Return "o"

        Case "ù", "ú", "û", "ü"
          Return "u"

        Case "ç"
          Return "c"

        Case "ñ"
          Return "n"

        Case "ý"
          Return "y"

        Case Else
          Return sCaracter

      End Select

    Catch objExcept
      Throw New Exception(objExcept.Message, objExcept)
    End Try

  End Function

#End Region

#Region " ValidaCaractere "

  ''' <summary>
  ''' Short form for callers that only know the field type. It turns off upper-casing and both
  ''' character tables, and sets mask mode on exactly when eTipo is Mascarado.
  ''' </summary>
  Friend Shared Function ValidaCaractere(ByVal sCaracter As String, _
                                         ByVal sTexto As String, _
                                         ByVal eTipo As TipoDigitacao) As String

    Return ValidaCaractere(sCaracter, sTexto, False, prBaseText.UsoTabelaCaracteres.NaoUsar, String.Empty, String.Empty, _
                              eTipo = TipoDigitacao.Mascarado, eTipo)
  End Function

  ''' <summary>
  ''' Packs the arguments into a ValidaCaractereED. VlrMaxTamanho, VlrMaxDecimais and PosicaoCursor
  ''' are not set here, so they stay zero. As a result the length and decimal limits are skipped,
  ''' and in a decimal field a dot is returned as typed by the early check.
  ''' </summary>
  Friend Shared Function ValidaCaractere(ByVal sCaracter As String, _
                                         ByVal sTexto As String, _
                                         ByVal bSomenteMaiusculas As Boolean, _
                                         ByVal iTabelaCaracteres As prBaseText.UsoTabelaCaracteres, _
                                         ByVal sCaracteresNaoAceitos As String, _
                                         ByVal sCaracteresAceitos As String, _
                                         ByVal bComMascara As Boolean, _
                                         ByVal eTipo As TipoDigitacao) As String

    Dim obj As New ValidaCaractereED

    obj.Caracter = sCaracter
    obj.Texto = sTexto
    obj.SomenteMaiusculas = bSomenteMaiusculas
    obj.TabelaCaracteres = iTabelaCaracteres
    obj.CaracteresNaoAceitos = sCaracteresNaoAceitos
    obj.CaracteresAceitos = sCaracteresAceitos
    obj.ComMascara = bComMascara
    obj.Tipo = eTipo

    Return ValidaCaractere(obj)

  End Function

  ''' <summary>
  ''' Steps run in a fixed order: upper-casing; backspace and grouping dot pass; accepted table
  ''' pass; accent stripping for the plain alphabetic types; refusal by the not-accepted table; mask
  ''' pass; then the check for the field type. The accepted table is checked before accents are
  ''' stripped and the refused table after. So an accented letter listed as accepted passes
  ''' unchanged, while a refused table must list the unaccented letter.
  ''' </summary>
  Friend Shared Function ValidaCaractere(ByVal objValid As ValidaCaractereED) As String

    Dim vValor() As String
    Dim sValor As String
    Dim objExcept As Exception

    Try

      With objValid

        'trata maiúsculas/minúsculas
        If .SomenteMaiusculas Then .Caracter = .Caracter.ToUpper

        'permite que certos caracteres de controle que são tratados pela aplicação
        ' A dot in a decimal field with no decimal count given (a text set in code or pasted, or
        ' a field with no decimals) is the grouping separator of a formatted value, as in
        ' "1.234,56", and is kept. A typed dot in a field with decimals becomes the comma below.
        If .Caracter = vbBack Or (.Caracter = "." And .Tipo = TipoDigitacao.NumericoComDecimais And .VlrMaxDecimais = 0) Then
          Return .Caracter
        End If

        If (.TabelaCaracteres = prBaseText.UsoTabelaCaracteres.UsarAceitos Or .TabelaCaracteres = prBaseText.UsoTabelaCaracteres.UsarAmbos) AndAlso _
                  (.CaracteresAceitos.Length > 0) AndAlso (.CaracteresAceitos.Contains(.Caracter)) Then
          Return .Caracter
        End If

        Select Case .Tipo
          Case TipoDigitacao.Alfabetico, _
                TipoDigitacao.AlfabeticoEspaco, _
                TipoDigitacao.AlfabeticoNumeros, _
                TipoDigitacao.AlfabeticoNumerosEspacoHifen
            ' Only these four types strip accents; the Acentuado types keep accented letters.
            ' CChar keeps just the first character of the result.
            .Caracter = CChar(FunCtrl.TiraAcento(.Caracter))
        End Select

        'faz validação genérica na tabela de caracteres não aceitos
        If (.TabelaCaracteres = prBaseText.UsoTabelaCaracteres.UsarNaoAceitos Or .TabelaCaracteres = prBaseText.UsoTabelaCaracteres.UsarAmbos) AndAlso _
                  (.CaracteresNaoAceitos.Length > 0) AndAlso (.CaracteresNaoAceitos.Contains(.Caracter)) Then
          Return ""
        End If

        ' In masked fields, format checks are left to the mask, so any character that survived the
        ' tables passes.
        If .ComMascara Then
          Return .Caracter
        End If

        Select Case .Tipo

          Case TipoDigitacao.QualquerCaracter
            Return .Caracter

          Case TipoDigitacao.Numerico
            If gsNros.Contains(.Caracter) = True Then
              Return .Caracter
            End If

          Case TipoDigitacao.NumericoComDecimais

            ' A typed dot is the decimal key and becomes a comma. A second comma is refused.
            If .Caracter.Equals(".") Then .Caracter = ","
            If (.Caracter.Equals(",")) And (.Texto.Contains(",")) Then Return ""

            ' VlrMaxTamanho counts digits only. For Texto "1.234,5" the stripped length is 5, so a
            ' limit of 5 refuses any further key.
            If .VlrMaxTamanho > 0 Then
              If .Texto.Replace(",", "").Replace(".", "").Length >= .VlrMaxTamanho Then
                Return ""
              End If
            End If

            If .VlrMaxDecimais > 0 Then

              ' Grouping dots become spaces and the decimal comma becomes a dot, so Split can
              ' separate the fraction. Example: Texto "12,34", VlrMaxDecimais 2, PosicaoCursor 4
              ' gives sValor "12.34" with the dot at index 2. The cursor is past the dot and the
              ' fraction "34" already has 2 digits, so the key is refused. With the cursor at 1
              ' the integer part can still grow.
              sValor = .Texto.Replace(".", " ").Replace(",", ".")

              If (sValor.Contains(".")) AndAlso (.PosicaoCursor > sValor.IndexOf(".")) Then

                vValor = sValor.Split(".")

                If vValor(1).Length >= .VlrMaxDecimais Then
                  Return ""
                End If

              End If

            End If

            ' A decimal field keeps only digits and the single comma.
            If gsNros.Contains(.Caracter) Or (.Caracter.Equals(",")) Then
              Return .Caracter
            End If

          Case TipoDigitacao.Alfabetico, _
                TipoDigitacao.AlfabeticoAcentuado

            If TestaAlfabetico(.Caracter) Then
              Return .Caracter
            End If

          Case TipoDigitacao.AlfabeticoEspaco

            If .Caracter.Equals(" ") Then
              Return .Caracter
            End If

            If TestaAlfabetico(.Caracter) Then
              Return .Caracter
            End If

          Case TipoDigitacao.AlfabeticoNumeros

            If (gsNros.Contains(.Caracter)) Or (TestaAlfabetico(.Caracter)) Then
              Return .Caracter
            End If

          Case TipoDigitacao.AlfabeticoAcentuadoNumeros

            If TestaAlfabetico(.Caracter) Then
              Return .Caracter
            End If

            If gsNros.Contains(.Caracter) = True Then
              Return .Caracter
            End If

          Case TipoDigitacao.AlfabeticoNumerosEspacoHifen

            If TestaAlfabetico(.Caracter) Then
              Return .Caracter
            End If

            If gsNros.Contains(.Caracter) = True Then
              Return .Caracter
            End If

            If " -".Contains(.Caracter) = True Then
              Return .Caracter
            End If

          ' Checks the accepted list whatever TabelaCaracteres says, so only listed characters get
          ' through.
          Case TipoDigitacao.SomenteTabelaAceitos

            If (.CaracteresAceitos.Contains(.Caracter)) Then
              Return .Caracter
            End If

          Case TipoDigitacao.VeiculoNroRENAVAM, _
               TipoDigitacao.VeiculoAnoFabricacao, _
               TipoDigitacao.VeiculoAnoModelo, _
               TipoDigitacao.VeiculoCilindradas, _
               TipoDigitacao.VeiculoPotencia, _
               TipoDigitacao.VeiculoQtdEixos, _
               TipoDigitacao.VeiculoLotacao, _
               TipoDigitacao.VeiculoNroCRV, _
               TipoDigitacao.VeiculoProtocolo

            If gsNros.Contains(.Caracter) Then
              Return .Caracter
            End If

          Case TipoDigitacao.NomeDePessoa, _
               TipoDigitacao.VeiculoNroMotor, _
               TipoDigitacao.VeiculoNroCaixaCambio, _
               TipoDigitacao.VeiculoObservacao, _
               TipoDigitacao.VeiculoMarca, _
               TipoDigitacao.VeiculoNroRTB

            ' Every type in this group except VeiculoObservacao is upper-cased before the check,
            ' because their sets in ValidaCaracterTipo hold only capitals.
            If .Tipo <> TipoDigitacao.VeiculoObservacao Then
              If Char.IsLower(CChar(.Caracter)) Then .Caracter = Char.ToUpper(CChar(.Caracter))
            End If

            If ValidaCaracterTipo(.Caracter, .Tipo) Then
              Return .Caracter
            End If

        End Select

        ' Reached only when no branch above returned, so a carriage return refused by its type is
        ' still kept as a space.
        If Asc(.Caracter).Equals(13) Then
          Return " "
        End If

      End With

      Return ""

    Catch objExcept
      Throw New Exception(objExcept.Message, objExcept)
    End Try

  End Function

  ''' <summary>
  ''' Character sets for the vehicle and name field types. A character outside the set, or a type
  ''' not listed, yields False, the function's default value after Exit Function.
  ''' </summary>
  Private Shared Function ValidaCaracterTipo(ByVal sCaracter As String, _
                                             ByVal Tipo As TipoDigitacao) As Boolean

    Select Case Tipo

      Case TipoDigitacao.VeiculoNroMotor
        If gsABCMai.Contains(sCaracter) Or _
           gsNros.Contains(sCaracter) Or _
           gsCaracEspMotorCambio.Contains(sCaracter) Then
          Return True
        Else
          Exit Function
        End If

      Case TipoDigitacao.VeiculoNroCaixaCambio
        If gsABCMai.Contains(sCaracter) Or _
           gsNros.Contains(sCaracter) Or _
           gsCaracEspMotorCambio.Contains(sCaracter) Then
          Return True
        Else
          Exit Function
        End If

      Case TipoDigitacao.VeiculoMarca
        If gsABCMai.Contains(sCaracter) Or _
           gsNros.Contains(sCaracter) Or _
           gsCaracEspMarca.Contains(sCaracter) Then
          Return True
        Else
          Exit Function
        End If

      Case TipoDigitacao.VeiculoNroRTB
        If gsNros.Contains(sCaracter) Or gsRTB.Contains(sCaracter) Then
          Return True
        Else
          Exit Function
        End If

      Case TipoDigitacao.NomeDePessoa
        If gsABCMai.Contains(sCaracter) Or _
           gsAcenMai.Contains(sCaracter) Or _
           gsNros.Contains(sCaracter) Or _
           gsCaracEspNome.Contains(sCaracter) Then
          Return True
        Else
          Exit Function
        End If

      Case TipoDigitacao.VeiculoObservacao
        If gsABCMai.Contains(sCaracter) Or _
           gsAcenMai.Contains(sCaracter) Or _
           gsABCMin.Contains(sCaracter) Or _
           gsAcenMin.Contains(sCaracter) Or _
           gsNros.Contains(sCaracter) Or _
           gsCaracEspObservacoes.Contains(sCaracter) Then
          Return True
        Else
          Exit Function
        End If

    End Select

  End Function

  ''' <summary>
  ''' True for any letter in the four letter sets, plain or accented, in either case. Digits and
  ''' symbols give False.
  ''' </summary>
  Private Shared Function TestaAlfabetico(ByVal sCaractere As String) As Boolean

    Dim objExcept As Exception

    Try

      If gsABCMai.Contains(sCaractere) Or _
         gsABCMin.Contains(sCaractere) Or _
         gsAcenMai.Contains(sCaractere) Or _
         gsAcenMin.Contains(sCaractere) Then

        Return True

      Else
        Return False
      End If


    Catch objExcept
      Throw New Exception(objExcept.Message, objExcept)
    End Try

  End Function

  ''' <summary>
  ''' True when the parent form's active control has the same Name as controle. The match is by
  ''' name, not by reference. A control with no parent form, or a form with no active control, gives
  ''' False.
  ''' </summary>
  Friend Shared Function VerificaFocus(ByVal controle As UserControl) As Boolean

    VerificaFocus = False

    If Not controle.ParentForm Is Nothing Then
      If Not controle.ParentForm.ActiveControl Is Nothing Then

        If controle.ParentForm.ActiveControl.Name = controle.Name Then VerificaFocus = True

      End If
    End If

  End Function

#End Region

End Class
End Namespace
