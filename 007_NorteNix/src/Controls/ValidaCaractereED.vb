' Carries one keystroke, the field's current text and its rules into ValidaCaractere.
' VlrMaxTamanho, VlrMaxDecimais and PosicaoCursor stay zero unless set.
Namespace Controls
Friend Class ValidaCaractereED

    Public Caracter As String
    Public Texto As String
    Public SomenteMaiusculas As Boolean
    Public TabelaCaracteres As prBaseText.UsoTabelaCaracteres
    Public CaracteresNaoAceitos As String
    Public CaracteresAceitos As String
    Public ComMascara As Boolean
    Public VlrMaxTamanho As Short
    Public VlrMaxDecimais As Short
    Public PosicaoCursor As Short
    Public Tipo As TipoDigitacao

End Class
End Namespace
